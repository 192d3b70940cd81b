''' <summary>
''' A form that edits three persisted settings: a preview flag, a type string and the barcode
''' printer name. Load fills the controls from My.Settings and lists the installed printers. Each
''' control change writes its setting and saves at once. Closing the form writes the printer and
''' type values again, so the last shown text is kept.
''' </summary>
Public Class FormBarcodeConfig

    ''' <summary>
    ''' This initial value is never read, because Load replaces it with the PrinterBarCodeName
    ''' setting before comparing.
    ''' </summary>
    Dim PrinterCookName As String = My.Settings.PrinterCookName

    Private Sub CheckBoxPreview_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxPreview.CheckedChanged
        My.Settings.CheckBoxPreview = CheckBoxPreview.Checked
        My.Settings.Save()
    End Sub

    Private Sub FormConfig_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        My.Settings.PrinterBarCodeName = PrintCookComboBox.Text
        My.Settings.RType = ComboBoxType.Text
        My.Settings.Save()
    End Sub

    Private Sub FormConfig_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        CheckBoxPreview.Checked = My.Settings.CheckBoxPreview
        ComboBoxType.Text = My.Settings.RType
        ' The list is cleared first so that a repeated Load does not add the printers twice.
        PrintCookComboBox.Items.Clear()
        PrinterCookName = My.Settings.PrinterBarCodeName
        For i As Integer = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1 Step 1
            PrintCookComboBox.Items.Add(System.Drawing.Printing.PrinterSettings.InstalledPrinters.Item(i))
        Next
        For i As Integer = 0 To System.Drawing.Printing.PrinterSettings.InstalledPrinters.Count - 1 Step 1
            ' Only the installed printer whose name equals the saved one is selected; with no
            ' match nothing is selected.
            If System.Drawing.Printing.PrinterSettings.InstalledPrinters.Item(i) = PrinterCookName Then
                ' Setting SelectedIndex raises SelectedIndexChanged, which saves this same name
                ' back to the settings.
                PrintCookComboBox.SelectedIndex = i
            End If
        Next
    End Sub

    Private Sub PrintCookComboBox_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintCookComboBox.SelectedIndexChanged
        My.Settings.PrinterBarCodeName = PrintCookComboBox.Text
        My.Settings.Save()
    End Sub

    Private Sub ComboBoxType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxType.SelectedIndexChanged
        My.Settings.RType = ComboBoxType.Text
        My.Settings.Save()
    End Sub

End Class
