Option Strict On
Option Explicit On

Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "9.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings), MySettings)

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Adress() As String
            Get
                Return CType(Me("Adress"), String)
            End Get
            Set(ByVal value As String)
                Me("Adress") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property City() As String
            Get
                Return CType(Me("City"), String)
            End Get
            Set(ByVal value As String)
                Me("City") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CompanyName() As String
            Get
                Return CType(Me("CompanyName"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property CompanyName2() As String
            Get
                Return CType(Me("CompanyName2"), String)
            End Get
            Set(ByVal value As String)
                Me("CompanyName2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Fax() As String
            Get
                Return CType(Me("Fax"), String)
            End Get
            Set(ByVal value As String)
                Me("Fax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Phone() As String
            Get
                Return CType(Me("Phone"), String)
            End Get
            Set(ByVal value As String)
                Me("Phone") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property PostalCode() As String
            Get
                Return CType(Me("PostalCode"), String)
            End Get
            Set(ByVal value As String)
                Me("PostalCode") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Region() As String
            Get
                Return CType(Me("Region"), String)
            End Get
            Set(ByVal value As String)
                Me("Region") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property TaxNo() As String
            Get
                Return CType(Me("TaxNo"), String)
            End Get
            Set(ByVal value As String)
                Me("TaxNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property foot_txt() As String
            Get
                Return CType(Me("foot_txt"), String)
            End Get
            Set(ByVal value As String)
                Me("foot_txt") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property foot_txt2() As String
            Get
                Return CType(Me("foot_txt2"), String)
            End Get
            Set(ByVal value As String)
                Me("foot_txt2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property foot_txt3() As String
            Get
                Return CType(Me("foot_txt3"), String)
            End Get
            Set(ByVal value As String)
                Me("foot_txt3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property NAME() As String
            Get
                Return CType(Me("NAME"), String)
            End Get
            Set(ByVal value As String)
                Me("NAME") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property REG() As String
            Get
                Return CType(Me("REG"), String)
            End Get
            Set(ByVal value As String)
                Me("REG") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property ID() As String
            Get
                Return CType(Me("ID"), String)
            End Get
            Set(ByVal value As String)
                Me("ID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property IamSuke() As Boolean
            Get
                Return CType(Me("IamSuke"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IamSuke") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property IamLanderix() As Boolean
            Get
                Return CType(Me("IamLanderix"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("IamLanderix") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=|DataDirectory|\Data\data.mdb")> _
        Public Property ConnectionString() As String
            Get
                Return CType(Me("ConnectionString"), String)
            End Get
            Set(ByVal value As String)
                Me("ConnectionString") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Language() As String
            Get
                Return CType(Me("Language"), String)
            End Get
            Set(ByVal value As String)
                Me("Language") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property Ancenty_ID() As String
            Get
                Return CType(Me("Ancenty_ID"), String)
            End Get
            Set(ByVal value As String)
                Me("Ancenty_ID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("50")> _
        Public Property INVOICE_PERCENT() As Decimal
            Get
                Return CType(Me("INVOICE_PERCENT"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("INVOICE_PERCENT") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property todo100() As Boolean
            Get
                Return CType(Me("todo100"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("todo100") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CtotalVisible() As Boolean
            Get
                Return CType(Me("CtotalVisible"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CtotalVisible") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property PayForOrthers() As Boolean
            Get
                Return CType(Me("PayForOrthers"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PayForOrthers") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property PRINT_PREVIEW() As Boolean
            Get
                Return CType(Me("PRINT_PREVIEW"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PRINT_PREVIEW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoShowPay() As Boolean
            Get
                Return CType(Me("AutoShowPay"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoShowPay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property DtoOneTicket() As Boolean
            Get
                Return CType(Me("DtoOneTicket"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("DtoOneTicket") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoFillCash() As Boolean
            Get
                Return CType(Me("AutoFillCash"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoFillCash") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property StockEdit() As Boolean
            Get
                Return CType(Me("StockEdit"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("StockEdit") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CheckBoxMutilPay() As Boolean
            Get
                Return CType(Me("CheckBoxMutilPay"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CheckBoxMutilPay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property RadioButtonLoadAll() As Boolean
            Get
                Return CType(Me("RadioButtonLoadAll"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("RadioButtonLoadAll") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property PrintTicket() As Boolean
            Get
                Return CType(Me("PrintTicket"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PrintTicket") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property PrnA4() As Boolean
            Get
                Return CType(Me("PrnA4"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PrnA4") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property MultiUser() As Boolean
            Get
                Return CType(Me("MultiUser"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MultiUser") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoOpenSaleWindow() As Boolean
            Get
                Return CType(Me("AutoOpenSaleWindow"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoOpenSaleWindow") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoLogin() As Boolean
            Get
                Return CType(Me("AutoLogin"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoLogin") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property SmartChkPID() As Boolean
            Get
                Return CType(Me("SmartChkPID"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("SmartChkPID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property TicketChn() As Boolean
            Get
                Return CType(Me("TicketChn"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("TicketChn") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property FacturaNoStock() As Boolean
            Get
                Return CType(Me("FacturaNoStock"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("FacturaNoStock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property PrintTaxDetails() As Boolean
            Get
                Return CType(Me("PrintTaxDetails"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PrintTaxDetails") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property MinimaToSysbar() As Boolean
            Get
                Return CType(Me("MinimaToSysbar"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("MinimaToSysbar") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property AutoBak() As Boolean
            Get
                Return CType(Me("AutoBak"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("AutoBak") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Restaurant() As Boolean
            Get
                Return CType(Me("Restaurant"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Restaurant") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ProductID() As Boolean
            Get
                Return CType(Me("ProductID"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProductID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property ProductName() As Boolean
            Get
                Return CType(Me("ProductName"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("ProductName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Quantity() As Boolean
            Get
                Return CType(Me("Quantity"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Quantity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Tax() As Boolean
            Get
                Return CType(Me("Tax"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Tax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property Discount() As Boolean
            Get
                Return CType(Me("Discount"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("Discount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property UnitPrice() As Boolean
            Get
                Return CType(Me("UnitPrice"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("UnitPrice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property BProductID() As Boolean
            Get
                Return CType(Me("BProductID"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BProductID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property BProductName() As Boolean
            Get
                Return CType(Me("BProductName"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BProductName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property BQuantity() As Boolean
            Get
                Return CType(Me("BQuantity"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BQuantity") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property BTax() As Boolean
            Get
                Return CType(Me("BTax"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BTax") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property BDiscount() As Boolean
            Get
                Return CType(Me("BDiscount"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BDiscount") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property BUnitPrice() As Boolean
            Get
                Return CType(Me("BUnitPrice"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("BUnitPrice") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property PayFormStay() As Boolean
            Get
                Return CType(Me("PayFormStay"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("PayFormStay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("True")> _
        Public Property add_product_stock() As Boolean
            Get
                Return CType(Me("add_product_stock"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("add_product_stock") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property NewImportFuction() As Boolean
            Get
                Return CType(Me("NewImportFuction"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("NewImportFuction") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("None")> _
        Public Property CashDrawer() As String
            Get
                Return CType(Me("CashDrawer"), String)
            End Get
            Set(ByVal value As String)
                Me("CashDrawer") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("SRP-350")> _
        Public Property PrinterName() As String
            Get
                Return CType(Me("PrinterName"), String)
            End Get
            Set(ByVal value As String)
                Me("PrinterName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("SRP-350")> _
        Public Property PrinterCookName() As String
            Get
                Return CType(Me("PrinterCookName"), String)
            End Get
            Set(ByVal value As String)
                Me("PrinterCookName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("SRP-350")> _
        Public Property PrinterBarCodeName() As String
            Get
                Return CType(Me("PrinterBarCodeName"), String)
            End Get
            Set(ByVal value As String)
                Me("PrinterBarCodeName") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("None")> _
        Public Property ListBoxSerialPortNames() As String
            Get
                Return CType(Me("ListBoxSerialPortNames"), String)
            End Get
            Set(ByVal value As String)
                Me("ListBoxSerialPortNames") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("None")> _
        Public Property CashCom() As String
            Get
                Return CType(Me("CashCom"), String)
            End Get
            Set(ByVal value As String)
                Me("CashCom") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property Table() As String
            Get
                Return CType(Me("Table"), String)
            End Get
            Set(ByVal value As String)
                Me("Table") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property DateFormat() As Integer
            Get
                Return CType(Me("DateFormat"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("DateFormat") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("5")> _
        Public Property NumericUpDownEndTicket() As Integer
            Get
                Return CType(Me("NumericUpDownEndTicket"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("NumericUpDownEndTicket") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property AutobakDay() As Integer
            Get
                Return CType(Me("AutobakDay"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AutobakDay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property AutobakNumber() As Integer
            Get
                Return CType(Me("AutobakNumber"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("AutobakNumber") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("42")> _
        Public Property PrnOneLineWords() As Integer
            Get
                Return CType(Me("PrnOneLineWords"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PrnOneLineWords") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PrintTicketLang1() As Integer
            Get
                Return CType(Me("PrintTicketLang1"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PrintTicketLang1") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PrintTicketLang2() As Integer
            Get
                Return CType(Me("PrintTicketLang2"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PrintTicketLang2") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("0")> _
        Public Property PrintTicketLang3() As Integer
            Get
                Return CType(Me("PrintTicketLang3"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PrintTicketLang3") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("2000-01-01")> _
        Public Property BakDate() As Date
            Get
                Return CType(Me("BakDate"), Date)
            End Get
            Set(ByVal value As Date)
                Me("BakDate") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property AutoLoginID() As String
            Get
                Return CType(Me("AutoLoginID"), String)
            End Get
            Set(ByVal value As String)
                Me("AutoLoginID") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property AutoLoginPW() As String
            Get
                Return CType(Me("AutoLoginPW"), String)
            End Get
            Set(ByVal value As String)
                Me("AutoLoginPW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property EditPW() As String
            Get
                Return CType(Me("EditPW"), String)
            End Get
            Set(ByVal value As String)
                Me("EditPW") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property CheckBoxPreview() As Boolean
            Get
                Return CType(Me("CheckBoxPreview"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("CheckBoxPreview") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("")> _
        Public Property RType() As String
            Get
                Return CType(Me("RType"), String)
            End Get
            Set(ByVal value As String)
                Me("RType") = value
            End Set
        End Property

        'The TableAdapters read NorthwindConnectionString; FormConfig writes the database path to ConnectionString.
        Public ReadOnly Property NorthwindConnectionString() As String
            Get
                Return Me.ConnectionString
            End Get
        End Property
    End Class
End Namespace

Namespace My

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(), _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()> _
    Friend Module MySettingsProperty

        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")> _
        Friend ReadOnly Property Settings() As Global.EVLEDOR.My.MySettings
            Get
                Return Global.EVLEDOR.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
