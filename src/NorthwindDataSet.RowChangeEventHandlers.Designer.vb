Partial Public Class NorthwindDataSet
    Inherits Global.System.Data.DataSet
    
    Public Delegate Sub Order_Subtotals_Month_FRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Subtotals_Month_FRowChangeEvent)
    
    Public Delegate Sub Order_Top_Not_ProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Top_Not_ProductsRowChangeEvent)
    
    Public Delegate Sub Order_Top_ProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As Order_Top_ProductsRowChangeEvent)
    
    Public Delegate Sub OrderingMainRowChangeEventHandler(ByVal sender As Object, ByVal e As OrderingMainRowChangeEvent)
    
    Public Delegate Sub OrderingRowChangeEventHandler(ByVal sender As Object, ByVal e As OrderingRowChangeEvent)
    
    Public Delegate Sub OrdersRowChangeEventHandler(ByVal sender As Object, ByVal e As OrdersRowChangeEvent)
    
    Public Delegate Sub Orders_ticketRowChangeEventHandler(ByVal sender As Object, ByVal e As Orders_ticketRowChangeEvent)
    
    Public Delegate Sub PayDetailsEnd_CustomersRowChangeEventHandler(ByVal sender As Object, ByVal e As PayDetailsEnd_CustomersRowChangeEvent)
    
    Public Delegate Sub PayDetailsText_CustomersRowChangeEventHandler(ByVal sender As Object, ByVal e As PayDetailsText_CustomersRowChangeEvent)
    
    Public Delegate Sub PayDetails_CustomersRowChangeEventHandler(ByVal sender As Object, ByVal e As PayDetails_CustomersRowChangeEvent)
    
    Public Delegate Sub PayDetails_CustomersTotalRowChangeEventHandler(ByVal sender As Object, ByVal e As PayDetails_CustomersTotalRowChangeEvent)
    
    Public Delegate Sub ProductsNameRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsNameRowChangeEvent)
    
    Public Delegate Sub ProductsRowChangeEventHandler(ByVal sender As Object, ByVal e As ProductsRowChangeEvent)
    
    Public Delegate Sub PurchaseRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchaseRowChangeEvent)
    
    Public Delegate Sub Purchase_DetailsRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_DetailsRowChangeEvent)
    
    Public Delegate Sub Purchase_Qry_TotalRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_Qry_TotalRowChangeEvent)
    
    Public Delegate Sub Purchase_Subtotals_DayRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_Subtotals_DayRowChangeEvent)
    
    Public Delegate Sub Purchase_Subtotals_Day_NewRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_Subtotals_Day_NewRowChangeEvent)
    
    Public Delegate Sub Purchase_Subtotals_Day_New_paymodeRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase_Subtotals_Day_New_paymodeRowChangeEvent)
    
    Public Delegate Sub Purchase__Subtotals_Day_FRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase__Subtotals_Day_FRowChangeEvent)
    
    Public Delegate Sub Purchase__ticketRowChangeEventHandler(ByVal sender As Object, ByVal e As Purchase__ticketRowChangeEvent)
    
    Public Delegate Sub PurchasingMainRowChangeEventHandler(ByVal sender As Object, ByVal e As PurchasingMainRowChangeEvent)
    
    Public Delegate Sub ShippersRowChangeEventHandler(ByVal sender As Object, ByVal e As ShippersRowChangeEvent)
    
    Public Delegate Sub StockofBarcodeRowChangeEventHandler(ByVal sender As Object, ByVal e As StockofBarcodeRowChangeEvent)
    
    Public Delegate Sub StreeNameRowChangeEventHandler(ByVal sender As Object, ByVal e As StreeNameRowChangeEvent)
    
    Public Delegate Sub StringRowChangeEventHandler(ByVal sender As Object, ByVal e As StringRowChangeEvent)
    
    Public Delegate Sub VouchersRowChangeEventHandler(ByVal sender As Object, ByVal e As VouchersRowChangeEvent)
    
    Public Delegate Sub bigProductRowChangeEventHandler(ByVal sender As Object, ByVal e As bigProductRowChangeEvent)
    
End Class
