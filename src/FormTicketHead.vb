Imports System.Drawing.Printing
Imports System.Text.RegularExpressions

''' <summary>
''' Never shown: holds the OPOS ticket printer and cash drawer and prints the tickets that the sales
''' window and the reports build, under the shop's header.
''' </summary>
Public Class FormTicketHead
    Dim prn_lines() As String
    Dim prn_line As Integer

    ''' <summary>
    ''' Puts the shop's header (C.I.F. only for an invoice) and the date or date range before the
    ''' text. With TicketChn the ticket goes to the Windows printer PrinterName without the OPOS
    ''' escape codes; otherwise to the OPOS printer named by CashDrawer, codes included.
    ''' </summary>
    Public Sub PrintTicket(ByVal text As String, ByVal from As Date, ByVal [to] As Date, ByVal factura As Boolean)
        If Not My.Settings.PrintTicket Then Exit Sub
        Dim CRLF As String = vbCrLf
        Dim ESC As String = Chr(27)
        Dim head As String = ESC & "|cA" & ESC & "|bC" & My.Settings.CompanyName & CRLF
        If My.Settings.CompanyName2 <> "" Then head = head & ESC & "|cA" & My.Settings.CompanyName2 & CRLF
        If factura Then head = head & ESC & "|cA" & "C.I.F.: " & My.Settings.TaxNo & CRLF
        head = head & ESC & "|cA" & My.Settings.Adress & "," & My.Settings.City & CRLF
        head = head & ESC & "|cA" & My.Settings.Region & " " & My.Settings.PostalCode & CRLF
        head = head & ESC & "|cA" & "Tel: " & My.Settings.Phone & "  Fax: " & My.Settings.Fax & CRLF
        If from.Date = [to].Date Then
            head = head & ESC & "|N" & "Fecha: " & from & CRLF
        Else
            head = head & ESC & "|N" & "Fecha: " & from & " - " & [to] & CRLF
        End If
        text = head & text & Replace(Space(My.Settings.NumericUpDownEndTicket), " ", CRLF)

        If My.Settings.TicketChn Then
            prn_lines = Regex.Replace(text, ESC & "(\|[0-9a-z#]*[A-Z])?", "").Split(New String() {CRLF}, StringSplitOptions.None)
            prn_line = 0
            PrintDocument1.PrinterSettings.PrinterName = My.Settings.PrinterName
            PrintDocument1.Print()
        Else
            ' 2 is the receipt station (PTR_S_RECEIPT).
            OPOSPOSPrinter1.Open(My.Settings.CashDrawer)
            OPOSPOSPrinter1.ClaimDevice(1000)
            OPOSPOSPrinter1.DeviceEnabled = True
            OPOSPOSPrinter1.PrintNormal(2, text)
            OPOSPOSPrinter1.CutPaper(90)
            OPOSPOSPrinter1.ReleaseDevice()
            OPOSPOSPrinter1.Close()
        End If
    End Sub

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim prn_font As New Font(FontFamily.GenericMonospace, 9)
        Dim y As Single = e.MarginBounds.Top
        Do While prn_line < prn_lines.Length AndAlso y + prn_font.GetHeight(e.Graphics) <= e.MarginBounds.Bottom
            e.Graphics.DrawString(prn_lines(prn_line), prn_font, Brushes.Black, e.MarginBounds.Left, y)
            y += prn_font.GetHeight(e.Graphics)
            prn_line += 1
        Loop
        e.HasMorePages = prn_line < prn_lines.Length
    End Sub

    ''' <summary>
    ''' Opens the drawer through the OPOS cash drawer named by CashDrawer.
    ''' </summary>
    Public Sub Open_CashDrawer()
        OPOSCashDrawer1.Open(My.Settings.CashDrawer)
        OPOSCashDrawer1.ClaimDevice(1000)
        OPOSCashDrawer1.DeviceEnabled = True
        OPOSCashDrawer1.OpenDrawer()
        OPOSCashDrawer1.ReleaseDevice()
        OPOSCashDrawer1.Close()
    End Sub
End Class
