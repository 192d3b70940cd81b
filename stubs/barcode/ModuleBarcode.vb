' Stand-in for barcode.exe, the separate barcode printing program that FormMainMenu's 打印条形码
' starts with Process.Start("barcode.exe"). It only shows a window saying what it is.
Module ModuleBarcode
    Sub Main()
        Dim form As New Form With {.Text = "barcode", .Size = New Size(400, 150)}
        form.Controls.Add(New Label With {.Text = "条形码程序 barcode.exe 的替身 (stand-in for the barcode program)", .Dock = DockStyle.Fill, .TextAlign = ContentAlignment.MiddleCenter})
        Application.Run(form)
    End Sub
End Module
