Partial Class NorthwindDataSet
    Partial Class Purchase__ticketDataTable

    End Class

    Partial Class Purchase_Subtotals_Day_NewDataTable

    End Class

End Class
