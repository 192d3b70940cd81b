''' <summary>
''' Module-level state shared across the program's forms: the login result and employee name,
''' Boolean authority and mode flags, two customer ids, and a two-decimal number formatter.
''' </summary>
Module ModuleGlobal
    Public LoginOK As Boolean = False
    Public EmployeName As String = ""
    Public Authority_Config As Boolean
    Public Authority_ReportDay As Boolean
    Public Authority_ReportMonth As Boolean
    Public Authority_ReportHide As Boolean
    Public Authority_OrderList As Boolean
    Public Authority_DelDB As Boolean
    Public Authority_EditProduct As Boolean
    Public Authority_EditCustomer As Boolean
    Public Customers_sale As Boolean
    Public cange_leng As Boolean = False
    Public Form_FormOrders As Boolean = False
    Public Ordering_customer_id As Integer
    Public Purchasing_customer_id As Integer

    Public Function FormatNumber000(ByVal number As Double) As String
        ' Always two decimals with digit grouping forced on; the leading zero and parentheses for
        ' negatives follow the regional defaults.
        Return FormatNumber(number, 2, TriState.UseDefault, TriState.UseDefault, TriState.True)
    End Function
End Module
