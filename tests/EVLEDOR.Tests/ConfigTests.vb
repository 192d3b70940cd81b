Imports System.IO
Imports EVLEDOR

Public Class ConfigTests
    ''' <summary>
    ''' Show runs the form's Load handler, so the tabs and controls hold their loaded values before
    ''' a test sets them.
    ''' </summary>
    Private Function OpenConfig() As FormConfig
        Dim f As New FormConfig
        f.Show()
        Return f
    End Function

    <Fact>
    Public Sub SavedShopDetailsAndOptionsReadBack()
        FreshDatabase()
        Dim f = OpenConfig()
        ' Any message box raised while registering or saving is answered OK, so the clicks below
        ' return without anyone at the screen.
        MessageBoxes.AnswerWith(DialogResult.OK)
        f.TabControl1.SelectedTab = f.TabPageREG
        ' The registration name is what later comes back as TaxNo, so the same text goes to
        ' TextBoxREG_Name and is compared with TaxNo.
        f.TextBoxREG_Name.Text = "B12345678"
        f.TextBoxREG_Key.Text = "12345678"
        f.ButtonREG.PerformClick()
        f.TextBoxCompanyName.Text = "Cafe Prueba"
        f.TextBoxFoot1.Text = "Gracias"
        f.CheckBoxAutoFillCash.Checked = True
        ' The line-width box takes a number through Value; 40 must come back unchanged as
        ' PrnOneLineWords.
        f.TextBoxPrnOneLineWordsN.Value = 40
        f.ButtonSave.PerformClick()
        ' config.ini in the working folder is removed before Reload, so the values asserted are
        ' the ones the settings kept from ButtonSave.
        File.Delete("config.ini")
        EVLEDOR.My.MySettings.Default.Reload()
        Assert.Equal("Cafe Prueba", EVLEDOR.My.MySettings.Default.CompanyName)
        Assert.Equal("Gracias", EVLEDOR.My.MySettings.Default.foot_txt)
        Assert.Equal("B12345678", EVLEDOR.My.MySettings.Default.TaxNo)
        Assert.True(EVLEDOR.My.MySettings.Default.AutoFillCash)
        Assert.Equal(40, EVLEDOR.My.MySettings.Default.PrnOneLineWords)
    End Sub

    <Fact>
    Public Sub WrongKeyLeavesTheCopyUnregisteredAndTheDemoKeySetsTheDemoFlag()
        FreshDatabase()
        ' IamSuke is cleared first, so the True asserted after the second key can only come from
        ' that key.
        EVLEDOR.My.MySettings.Default.IamSuke = False
        Dim f = OpenConfig()
        MessageBoxes.AnswerWith(DialogResult.OK)
        f.TabControl1.SelectedTab = f.TabPageREG
        f.TextBoxREG_Name.Text = "B12345678"
        ' A wrong key must leave PanelHead disabled, leave IamSuke False and raise no message at
        ' all.
        f.TextBoxREG_Key.Text = "ABCDEFGHIJKLMNOP"
        f.ButtonREG.PerformClick()
        Assert.False(f.PanelHead.Enabled)
        Assert.False(EVLEDOR.My.MySettings.Default.IamSuke)
        Assert.Empty(MessageBoxes.Texts)
        f.TextBoxREG_Key.Text = "12345678"
        f.ButtonREG.PerformClick()
        Assert.True(f.PanelHead.Enabled)
        Assert.True(EVLEDOR.My.MySettings.Default.IamSuke)
        f.Close()
    End Sub

    <Fact>
    Public Sub BackupThenRestoreBringsTheDatabaseBack()
        Dim db = FreshDatabase()
        ' The backup folder must exist before ButtonBack writes a file into it.
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Bakup"))
        Dim f = OpenConfig()
        MessageBoxes.AnswerWith(DialogResult.OK)
        f.TabControl1.SelectedTab = f.TabPageDBAdmin
        Dim before = File.ReadAllBytes(db)
        ' The list before the backup is kept, so the new file is found as the one entry not in it;
        ' Single fails if the click added none or more than one.
        Dim listed = f.ComboBoxDBbakList.Items.Cast(Of String).ToList()
        f.ButtonBack.PerformClick()
        Dim made = f.ComboBoxDBbakList.Items.Cast(Of String).Except(listed).Single()
        Dim adapter As New NorthwindDataSetTableAdapters.ProductsTableAdapter
        ' Emptying Products changes the database file, so the byte comparison after the restore
        ' shows that the restore brought the file back.
        adapter.DeleteAllQuery()
        Assert.NotEqual(before, File.ReadAllBytes(db))
        f.ComboBoxDBbakList.Text = made
        f.ButtonRestore.PerformClick()
        Assert.Equal(before, File.ReadAllBytes(db))
        ' The backup made here is deleted, so the folder does not grow from one run to the next.
        File.Delete(Path.Combine(Application.StartupPath, "Bakup", made))
        f.Close()
    End Sub

    <Fact>
    Public Sub WriteOffEmptiesTheChosenTables()
        FreshDatabase()
        Directory.CreateDirectory(Path.Combine(Application.StartupPath, "Bakup"))
        Dim data As New NorthwindDataSet
        Dim products As New NorthwindDataSetTableAdapters.ProductsTableAdapter
        Dim customers As New NorthwindDataSetTableAdapters.CustomersTableAdapter
        products.Fill(data.Products)
        ' One product is saved so that emptying the table can be seen as a count going from 1 to
        ' 0.
        Dim row = data.Products.NewProductsRow()
        row.ProductName = "Agua"
        row.UserCode = "A1"
        data.Products.AddProductsRow(row)
        products.Update(data.Products)
        Dim f = OpenConfig()
        ' Yes answers the confirmation that ButtonClearDates asks for.
        MessageBoxes.AnswerWith(DialogResult.Yes)
        ' Every other table box is unchecked, so only Products should be emptied; Customers,
        ' filled in the fresh database, must keep its rows.
        For Each box In New CheckBox() {f.CheckBoxJinhuo, f.CheckBoxJinhuoTongji, f.CheckBoxXiaoshou, f.CheckBoxXiaoshoutongji, f.CheckBoxKucun, f.CheckBoxDaijinquan, f.CheckBoxNoFapiao}
            box.Checked = False
        Next
        f.CheckBoxShangpin.Checked = True
        f.TabControl1.SelectedTab = f.TabPageDBbackup
        f.ButtonClearDates.PerformClick()
        products.Fill(data.Products)
        customers.Fill(data.Customers)
        Assert.Equal(0, data.Products.Count)
        Assert.NotEqual(0, data.Customers.Count)
        f.Close()
    End Sub
End Class
