Imports System.Drawing.Printing

''' <summary>
''' 制作条形码: the products chosen in the grid get NumericUpDown1 labels each, printed on the bar-code
''' printer of the settings as FormPurchase's Button15 prints the purchased lines.
''' </summary>
Public Class FormBarcodeSelect

    ' Code 39 characters and, three hex digits each, their nine bars and spaces (1 = wide).
    Private Const Code39Chars As String = "0123456789ABCDEFGHIJKLMNOPQRSTUVWXYZ-. $/+%*"
    Private Const Code39Bits As String = "03412106116003113007002512406410904914801911805800D10C04C01C1030431420131120520071060460161810C11C00911900D00851840C40A80A208A02A094"

    Private Sub FormBarcodeSelect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ProductsTableAdapter.Fill(Me.NorthwindDataSet.Products)
    End Sub

    ''' <summary>
    ''' Products without a bar code are left out.
    ''' </summary>
    Private Sub ButtonPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonPrint.Click
        BarcodeDataSet.Barcode.Clear()
        For Each row As DataGridViewRow In ProductsDataGridView.SelectedRows
            Dim product As NorthwindDataSet.ProductsRow = CType(row.DataBoundItem, DataRowView).Row
            If Not product.IsBarCodeNull AndAlso product.BarCode <> "" Then
                For n As Integer = 1 To NumericUpDown1.Value
                    BarcodeDataSet.Barcode.AddBarcodeRow(product.ProductID, product.BarCode)
                Next
            End If
        Next
        If BarcodeDataSet.Barcode.Count = 0 Then Exit Sub
        PrintBarcodes(BarcodeDataSet.Barcode)
    End Sub

    ''' <summary>
    ''' Prints the bar codes in Code 39 on PrinterBarCodeName, RType columns × rows a page ("3*8";
    ''' other types one label a page), previewed first when CheckBoxPreview is set.
    ''' </summary>
    Friend Shared Sub PrintBarcodes(ByVal barcodes As barcodeDataSet.BarcodeDataTable)
        Dim doc As New PrintDocument
        Dim k As Integer = 0
        doc.PrinterSettings.PrinterName = My.Settings.PrinterBarCodeName
        ' The preview renders the pages once and its print button renders them again.
        AddHandler doc.BeginPrint, Sub() k = 0
        AddHandler doc.PrintPage, Sub(sender As Object, e As PrintPageEventArgs)
                                      Dim cols As Integer = 1, rows As Integer = 1
                                      If My.Settings.RType Like "#*#" Then
                                          cols = Split(My.Settings.RType, "*")(0)
                                          rows = Split(My.Settings.RType, "*")(1)
                                      End If
                                      Dim w As Single = e.MarginBounds.Width / cols, h As Single = e.MarginBounds.Height / rows
                                      For i As Integer = 0 To cols * rows - 1
                                          If k = barcodes.Count Then Exit For
                                          Dim code As String = barcodes(k).BarCode.ToUpper
                                          Dim x As Single = e.MarginBounds.Left + (i Mod cols) * w + w * 0.05
                                          Dim y As Single = e.MarginBounds.Top + (i \ cols) * h + h * 0.1
                                          Dim unit As Single = w * 0.9 / (16 * (code.Length + 2))
                                          For Each c As Char In "*" & code & "*"
                                              Dim bits As Integer = Convert.ToInt32(Code39Bits.Substring(Code39Chars.IndexOf(c) * 3, 3), 16)
                                              For b As Integer = 8 To 0 Step -1
                                                  Dim bar As Single = IIf((bits >> b) And 1, 3 * unit, unit)
                                                  If b Mod 2 = 0 Then e.Graphics.FillRectangle(Brushes.Black, x, y, bar, h * 0.55!)
                                                  x += bar
                                              Next
                                              x += unit
                                          Next
                                          ' The number goes under the bars as outlines: Mono prints DrawString text at another scale.
                                          Dim text As New Drawing2D.GraphicsPath
                                          text.AddString(code, FontFamily.GenericSansSerif, 0, Math.Min(h * 0.2!, w * 1.4! / code.Length), New PointF(e.MarginBounds.Left + (i Mod cols) * w + w * 0.05, y + h * 0.6), StringFormat.GenericDefault)
                                          e.Graphics.FillPath(Brushes.Black, text)
                                          k += 1
                                      Next
                                      e.HasMorePages = k < barcodes.Count
                                  End Sub
        If My.Settings.CheckBoxPreview Then
            Dim preview As New PrintPreviewDialog
            preview.Document = doc
            preview.ShowDialog()
        Else
            doc.Print()
        End If
    End Sub
End Class
