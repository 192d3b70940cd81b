Imports System.Data.SqlClient
Imports System.Text
Public Class FormMain

    'PARA CONFIGURAR Y CREAR ARCHIVO (.ini)
    Public sinifilename As String = Windows.Forms.Application.StartupPath & "\setting.ini"

    ''' <summary>
    ''' Set only when a known customer starts a new order.
    ''' </summary>
    Public customer_id As String = Nothing
    ''' <summary>
    ''' Set when the input matches an open order, and cleared when that lookup throws.
    ''' </summary>
    Public Ordering_customer_id As String = Nothing

    ''' <summary>
    ''' Kept as the raw text from setting.ini. It is not parsed or checked here.
    ''' </summary>
    Public INVOICE_PERCENT As String
    Public b As String


    ''' <summary>
    ''' Ansi import of the Win32 INI reader. nSize is the buffer capacity in characters, and the
    ''' return value is the number of characters copied.
    ''' </summary>
    Public Declare Ansi Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal nSize As UInt32, ByVal lpFileName As String) As UInt32
    Public Declare Ansi Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpReturnedString As System.Text.StringBuilder, ByVal lpFileName As String) As UInt32

    Private Sub FormMain_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        'FORZAR HACER FOCO EN EL CONTROL
        TxtBoxInput.Focus()
    End Sub

    Private Sub FormMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.OrderingMainTableAdapter.Fill(Me.NorthwindDataSet.OrderingMain)

        'CARGAR PORCETAJE DE FACTURA A INVOICE_PERCENT
        Dim a As UInt32
        ' This local b hides the field b, so the field is never set here.
        Dim b As UInt32
        Dim sSeccion As String
        Dim sCampo As String
        Dim sSalida As New System.Text.StringBuilder(512)

        'CONFIGURAR PARA VER (.ini)
        sSeccion = "CONFIG"
        sCampo = "INVOICE_PERCENT"
        ' This must match the StringBuilder capacity of 512, or the call could write past the
        ' buffer.
        b = Convert.ToUInt32(512)
        ' If the file or the CONFIG/INVOICE_PERCENT key is missing, the empty default is copied,
        ' so INVOICE_PERCENT becomes "". Values longer than 511 characters are cut off.
        a = GetPrivateProfileString(sSeccion, sCampo, "", sSalida, b, sinifilename)
        INVOICE_PERCENT = sSalida.ToString()

        'OCULTAR BARRA DE NAVEGACION DEL DATAGRID.
        OrderingMainBindingNavigator.Visible = False

    End Sub

    ''' <summary>
    ''' KeyPreview is on, so these keys reach the form even while the text box or grid has focus.
    ''' Empty cases do nothing. Any other key puts focus back on the input box.
    ''' </summary>
    Private Sub FormMain_KeyUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp

        Select Case e.KeyCode
            Case Keys.F1
            Case Keys.F2
                FormMenu.Show()
            Case Keys.F3
                FormCustomer.Show()
            Case Keys.F4
            Case Keys.F5
                FormReportNew.Show()
            Case Keys.F6
                OpenTable()
            Case Keys.F7
            Case Keys.F8
            Case Keys.F9
            Case Keys.F10
            Case Keys.F11
            Case Keys.F12
                FormConfig.Show()
            Case Else
                'FORZAR HACER FOCO EN EL CONTROL
                TxtBoxInput.Focus()
        End Select

    End Sub

    ''' <summary>
    ''' This refills every time the form is activated, so orders changed on other screens show up.
    ''' ClearBeforeFill is on, so rows are not duplicated.
    ''' </summary>
    Private Sub FormMain_Activated(sender As Object, e As System.EventArgs) Handles Me.Activated
        'ACTUALIZAR LAS MESAS EN TRABAJO
        Me.OrderingMainTableAdapter.Fill(Me.NorthwindDataSet.OrderingMain)
    End Sub

    Private Sub TxtBoxInput_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBoxInput.KeyUp
        'SI SE PRESIONA LA TECLA 13 (ENTER)
        If e.KeyValue = "13" Then
            OpenTable()
        End If
    End Sub

    Private Sub ButtonMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormMenu.Show()
    End Sub

    Private Sub ButtonCatalogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub ButtonClearTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormOrders.Show()
    End Sub

    Private Sub ButtonCustomer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormCustomer.Show()
    End Sub

    Private Sub ButtonReport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormReportNew.Show()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormReportNew.Show()
    End Sub

    Private Sub OrderingMainDataGridView_CellMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellMouseEventArgs) Handles OrderingMainDataGridView.CellMouseClick

        ' Row index -1 is the header row, so header clicks are ignored.
        If e.RowIndex >= 0 Then
            TxtBoxInput.Text = OrderingMainDataGridView.Rows(e.RowIndex).Cells("Phone_Ordering").Value
            Dim customerIDt As String = Nothing
            'SI EXISTE UNA MESA CON EL CLIENTE.
            Try
                customerIDt = OrderingMainTableAdapter.ScalarQueryOrdringByC_No(TxtBoxInput.Text)
                Ordering_customer_id = customerIDt
                FormOrders.Show()
            Catch ex As Exception

            End Try
        End If

    End Sub

    Private Sub FormMain_LocationChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LocationChanged

    End Sub

    Private Sub ButtonConfig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        FormConfig.Show()
    End Sub

    Private Sub ButtonOpenTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenTable()
    End Sub

    Private Sub OpenTable()
        'VALIDAR
        If TxtBoxInput.Text = Nothing Then
            'VALIDAR: INGRESO DE DATO.
            Exit Sub
        End If

        'O MESA EN LA BASE DE DATOS.
        Dim customerIDt As String = Nothing

        'SI EXISTE UNA MESA CON EL CLIENTE.
        Try
            customerIDt = OrderingMainTableAdapter.ScalarQueryOrdringByC_No(TxtBoxInput.Text)
            If customerIDt = Nothing Then Throw New InvalidOperationException()
            Ordering_customer_id = customerIDt
            FormOrders.Show()

        Catch ex As Exception
            ' The customer lookup runs only if the order query threw or found no order. If FormOrders.Show
            ' threw instead, customerIDt is already set and nothing else happens.
            Ordering_customer_id = Nothing

            'SI NO EXISTE UNA MESA CON EL CLIENTE.
            'VERIFICAR: EXISTE EL CLIENTE EN LA TABLA DE CLIENTES.
            'SI EXISTE ABRE LA MESA (SOLO SI EL CAMPO ES NUMERICO)
            'SINO ABRE FORMULARIO DE CLIENTES PARA EL REGISTRO EL CLIENTE.

            If customerIDt = Nothing Then
                Dim dataset1TA As New NorthwindDataSetTableAdapters.CustomersTableAdapter
                ' Nothing here means no customer matches the input, so registration opens instead.
                customerIDt = Me.CustomersTableAdapter.ScalarQueryCID(TxtBoxInput.Text)
                'SI EXISTE UN CLIENTE CON EL NOMBRE BUSCADO.
                If customerIDt <> Nothing Then
                    TxtBoxInput.Text = ""
                    customer_id = customerIDt
                    'ABRIR ORDEN 
                    FormOrders.Show()
                    Me.Hide()
                Else
                    FormCustomer.Show()
                End If
            End If
        End Try

    End Sub

    Private Sub OrderingMainDataGridView_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles OrderingMainDataGridView.KeyUp
        Try
            ' With an empty grid CurrentCell is Nothing, and the exception is swallowed below. And
            ' evaluates both sides.
            If OrderingMainDataGridView.CurrentCell.RowIndex >= 0 And e.KeyCode = Keys.Enter Then
                TxtBoxInput.Text = OrderingMainDataGridView.Rows(OrderingMainDataGridView.CurrentCell.RowIndex).Cells("Phone_Ordering").Value
                Dim customerIDt As String = Nothing
                'SI EXISTE UNA MESA CON EL CLIENTE.
                customerIDt = OrderingMainTableAdapter.ScalarQueryOrdringByC_No(TxtBoxInput.Text)
                Ordering_customer_id = customerIDt
                FormOrders.Show()
            End If
        Catch ex As Exception

        End Try

    End Sub

    Private Sub ButtonChangeTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'CAMBIO DE MESA
        FormPrint.Show()
    End Sub

    Private Sub ButtoCompTable_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'PAGO PARCIAL
    End Sub

    Private Sub ButtonPay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'PAGO TOTAL
    End Sub

    Private Sub ButtonQu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        'PEDIR LA CUENTA
    End Sub

    Private Sub OrderingMainDataGridView_CellContentClick(sender As Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles OrderingMainDataGridView.CellContentClick

    End Sub

    Private Sub TxtBoxInput_TextChanged(sender As Object, e As System.EventArgs) Handles TxtBoxInput.TextChanged

    End Sub
End Class
