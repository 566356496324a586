''' <summary>
''' The masters of mainfrm's Masters menu, as a user keeps them: Add new, type, choose in the Flag
''' (and location) combos, Add new at once while the box typed or the list chosen last has the
''' focus, the second record, Save; close the window, open it again from the menu, look the records
''' up with the navigator and read the DB.
''' </summary>
Public Class MasterTests
    ''' <summary>The form that a menu entry showed.</summary>
    Private Function Shown(Of T As Form)(ByVal item As ToolStripItem) As T
        ' The click shows the form, DoEvents lets its load run, and Last takes the newest instance
        ' of T if older ones are still open.
        item.PerformClick()
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>Closes the window, which must go, so that the menu opens it anew.</summary>
    Private Sub Close(ByVal f As Form)
        ' DoEvents lets the close finish. The form must be disposed, so the next menu click builds
        ' a new one that reads the database again instead of showing the rows still held in
        ' memory.
        f.Close()
        Application.DoEvents()
        Assert.True(f.IsDisposed)
    End Sub

    ''' <summary>Clicks Move next from the first record until the box shows the text.</summary>
    Private Sub Find(ByVal nav As BindingNavigator, ByVal box As Control, ByVal text As String)
        ' Starts at the first record and checks before each move, so a match on the first record
        ' needs no click. The loop runs at most Count times, and the assert fails with the last
        ' text shown when no record matches.
        nav.MoveFirstItem.PerformClick()
        For i As Integer = 1 To nav.BindingSource.Count
            If box.Text = text Then Exit For
            nav.MoveNextItem.PerformClick()
        Next
        Assert.Equal(text, box.Text)
    End Sub

    ''' <summary>The rows of a query, each as "value|value|...".</summary>
    Private Function Rows(ByVal sql As String) As String()
        ' Each value is formatted by its own ToString, so the strings follow the column's .NET
        ' type, as the "5.0000" rates below show.
        Return Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
    End Function

    <Fact>
    Public Sub TaxMasterAddsTwoTaxesWithTheirFlags()
        ' Unique names keep these rows apart from others in the shared database and let the final
        ' query pick them by name.
        Dim names() As String = {Unique("Tax"), Unique("Tax")}
        RunUi(Sub()
                  Open(Main)
                  Dim f = Shown(Of Frm_taxmst)(Main.TaxMasterToolStripMenuItem)
                  For i As Integer = 0 To 1
                      ' Each pass adds and fills one record: the first gets flag index 1 and rate
                      ' 5, the second index 0 and rate 12.5.
                      ClickItem(f.BindingNavigatorAddNewItem)
                      ' The new row's empty rate box lets the focus go.
                      Assert.True(f.TaxDescTextBox.Focus())
                      Assert.Equal("", f.TaxDescTextBox.Text)
                      f.TaxDescTextBox.Text = names(i)
                      f.ComboBox1.SelectedIndex = 1 - i
                      ' The focus moves into the rate box before it is typed into, as when a user
                      ' tabs there.
                      f.TaxRateTextBox.Focus()
                      f.TaxRateTextBox.Text = {"5", "12.5"}(i)
                  Next
                  ' One save writes both new rows.
                  ClickItem(f.TbltaxmstBindingNavigatorSaveItem)
                  Close(f)
                  ' Reopened from the menu, the form shows what was saved rather than what was
                  ' typed.
                  f = Shown(Of Frm_taxmst)(Main.TaxMasterToolStripMenuItem)
                  For i As Integer = 0 To 1
                      Find(f.TbltaxmstBindingNavigator, f.TaxDescTextBox, names(i))
                      ' The flag list's index comes back as set: 1 for the first tax, 0 for the
                      ' second.
                      Assert.Equal(1 - i, f.ComboBox1.SelectedIndex)
                  Next
              End Sub)
        ' Ordered by TaxCode, the first tax holds rate 5 with Flag 1 and the second 12.5 with Flag
        ' 0. List index 1 is therefore stored as Flag 1, and index 0 as Flag 0.
        Assert.Equal({"5.0000|1", "12.5000|0"}, Rows("select TaxRate, Flag from Tbltaxmst where TaxDesc in ('" & String.Join("','", names) & "') order by TaxCode"))
    End Sub

    <Fact>
    Public Sub CategoryMasterAddsTwoCategoriesWithTheirFlags()
        Dim names() As String = {Unique("Cat"), Unique("Cat")}
        RunUi(Sub()
                  Open(Main)
                  Dim f = Shown(Of Frm_categorymst)(Main.ProductToolStripMenuItem)
                  For i As Integer = 0 To 1
                      ClickItem(f.BindingNavigatorAddNewItem)
                      Assert.Equal("", f.CategoryNameTextBox.Text)
                      f.CategoryNameTextBox.Text = names(i)
                      ' The focus goes to the flag list before choosing, so the name box is left
                      ' the way a user leaves it.
                      f.ComboBox1.Focus()
                      f.ComboBox1.SelectedIndex = 1 - i
                  Next
                  ClickItem(f.TblcategorymstBindingNavigatorSaveItem)
                  ' The saved row's list still shows its flag.
                  Assert.Equal("Active", f.ComboBox1.Text)
                  Close(f)
                  f = Shown(Of Frm_categorymst)(Main.ProductToolStripMenuItem)
                  For i As Integer = 0 To 1
                      Find(f.TblcategorymstBindingNavigator, f.CategoryNameTextBox, names(i))
                      Assert.Equal(1 - i, f.ComboBox1.SelectedIndex)
                  Next
              End Sub)
        ' By SID the first category holds Flag 1 and the second Flag 0.
        Assert.Equal({"1", "0"}, Rows("select Flag from tblcategorymst where CategoryName in ('" & String.Join("','", names) & "') order by SID"))
    End Sub

    <Fact>
    Public Sub TableMasterAddsAndEditsTheLocationsTables()
        Dim names() As String = {Unique("T"), Unique("T")}
        RunUi(Sub()
                  Open(Main)
                  Dim f = Shown(Of tblmngr)(Main.TableMasterToolStripMenuItem)
                  For i As Integer = 0 To 1
                      ClickItem(f.BindingNavigatorAddNewItem)
                      Assert.Equal("", f.TblnameTextBox.Text)
                      f.TblnameTextBox.Text = names(i)
                      ' ComboBox2 holds the flag and ComboBox1 the location; index 0 of the
                      ' location list is what ends as loccode 1 below.
                      f.ComboBox2.SelectedIndex = 1 - i
                      f.ComboBox1.Focus()
                      f.ComboBox1.SelectedIndex = 0
                  Next
                  ClickItem(f.TblloctblmstBindingNavigatorSaveItem)
                  Close(f)
                  f = Shown(Of tblmngr)(Main.TableMasterToolStripMenuItem)
                  ' The count label equals the number of loccode 1 tables in the database, so the
                  ' navigator lists only that location's tables.
                  Assert.Equal("of " & Rows("select tblid from tblloctblmst where loccode = 1").Length, f.BindingNavigatorCountItem.Text)
                  Find(f.TblloctblmstBindingNavigator, f.TblnameTextBox, names(0))
                  ' The first table comes back with flag index 1 and location index 0.
                  Assert.Equal({1, 0}, {f.ComboBox2.SelectedIndex, f.ComboBox1.SelectedIndex})
                  ' Its flag is changed to index 0 and saved, so both tables end with Flag 0.
                  f.ComboBox2.SelectedIndex = 0
                  ClickItem(f.TblloctblmstBindingNavigatorSaveItem)
              End Sub)
        ' Both rows hold Flag 0 and loccode 1: the first through the edit, the second as added.
        Assert.Equal({"0|1", "0|1"}, Rows("select Flag, loccode from tblloctblmst where tblname in ('" & String.Join("','", names) & "') order by tblid"))
    End Sub

    <Fact>
    Public Sub VendorMasterStampsTheSessionsLocationOnNewVendors()
        Dim names() As String = {Unique("Ven"), Unique("Ven")}
        RunUi(Sub()
                  Open(Main)
                  Dim f = Shown(Of vendormst)(Main.VendorMasterToolStripMenuItem)
                  For i As Integer = 0 To 1
                      ClickItem(f.BindingNavigatorAddNewItem)
                      ' Timer1 fills in the branch and company of the blank new record.
                      Threading.Thread.Sleep(300)
                      Application.DoEvents()
                      Assert.Equal("", f.VendornameTextBox.Text)
                      f.VendornameTextBox.Text = names(i)
                      f.ComboBox1.SelectedIndex = 1 - i
                      f.AddressTextBox.Focus()
                      f.AddressTextBox.Text = "12 Market Road"
                  Next
                  ClickItem(f.TblvendormstBindingNavigatorSaveItem)
                  Close(f)
                  f = Shown(Of vendormst)(Main.VendorMasterToolStripMenuItem)
                  ' As with tables, the count label matches the vendors of loccode 1 only.
                  Assert.Equal("of " & Rows("select vendorID from tblvendormst where loccode = 1").Length, f.BindingNavigatorCountItem.Text)
                  For i As Integer = 0 To 1
                      Find(f.TblvendormstBindingNavigator, f.VendornameTextBox, names(i))
                      Assert.Equal(1 - i, f.ComboBox1.SelectedIndex)
                  Next
              End Sub)
        ' Each vendor keeps the typed address and gets loccode 1 and companycode 1 without either
        ' being typed. The flags are 1 for the first vendor and 0 for the second.
        Assert.Equal({"12 Market Road|1|1|1", "12 Market Road|1|1|0"}, Rows("select Address, loccode, companycode, Flag from tblvendormst where vendorname in ('" & String.Join("','", names) & "') order by vendorID"))
    End Sub

    <Fact>
    Public Sub LocationMasterAddsBranchesWithTheirStatus()
        ' The ticks modulo 100000000 give up to eight digits. The suffixes 0 and 1 then make two
        ' codes that differ only in the last digit, so ordering by Loccode puts codes(0) first.
        Dim code As String = CStr(Date.Now.Ticks Mod 100000000)
        Dim codes() As String = {code & "0", code & "1"}
        RunUi(Sub()
                  Open(Main)
                  Dim f = Shown(Of locationmaster)(Main.BranchLocationMasterToolStripMenuItem)
                  For i As Integer = 0 To 1
                      ClickItem(f.BindingNavigatorAddNewItem)
                      Assert.Equal("", f.LoccodeTextBox.Text)
                      f.LoccodeTextBox.Text = codes(i)
                      f.LocnameTextBox.Text = "Branch " & codes(i)
                      f.ComboBox2.SelectedIndex = 0
                      ' The phone ends with i, giving "0484 22230" and "0484 22231".
                      f.PhTextBox.Text = "0484 2223" & i
                      f.ComboBox1.Focus()
                      f.ComboBox1.SelectedIndex = 1 - i
                  Next
                  ClickItem(f.TbllocmstBindingNavigatorSaveItem)
                  Close(f)
                  f = Shown(Of locationmaster)(Main.BranchLocationMasterToolStripMenuItem)
                  For i As Integer = 0 To 1
                      Find(f.TbllocmstBindingNavigator, f.LoccodeTextBox, codes(i))
                      ' Each branch comes back with its flag index and with ComboBox2 at index 0,
                      ' which is saved as CompanyCode 1.
                      Assert.Equal({1 - i, 0}, {f.ComboBox1.SelectedIndex, f.ComboBox2.SelectedIndex})
                  Next
              End Sub)
        ' Ordered by code, the first branch holds Flag 1 and the second Flag 0, both with
        ' CompanyCode 1.
        Assert.Equal({"1|0484 22230|1", "0|0484 22231|1"}, Rows("select Flag, Ph, CompanyCode from tbllocmst where Loccode in ('" & String.Join("','", codes) & "') order by Loccode"))
    End Sub

    <Fact>
    Public Sub SupplierMasterAddsAndEditsSuppliers()
        Dim names() As String = {Unique("Sup"), Unique("Sup")}
        RunUi(Sub()
                  Open(Main)
                  Dim f = Shown(Of SUPPLIERMASTER)(Main.SupplierMasterToolStripMenuItem)
                  For i As Integer = 0 To 1
                      ClickItem(f.BindingNavigatorAddNewItem)
                      ' A new row's list shows no flag, so the user picks one (FLAG may not be null).
                      Assert.Equal({"", ""}, {f.SUPPLIERNAMETextBox.Text, f.ComboBox1.Text})
                      Assert.True(f.SUPPLIERNAMETextBox.Focus())
                      f.SUPPLIERNAMETextBox.Text = names(i)
                      f.ComboBox1.SelectedIndex = 1 - i
                      f.MOBILENOTextBox.Focus()
                      ' The number ends with i, giving 9800011120 and 9800011121.
                      f.MOBILENOTextBox.Text = "980001112" & i
                  Next
                  ClickItem(f.TBLSUPPLIERMSTBindingNavigatorSaveItem)
                  Close(f)
                  f = Shown(Of SUPPLIERMASTER)(Main.SupplierMasterToolStripMenuItem)
                  ' Only the first supplier is edited: its flag goes from index 1 to 0 and its
                  ' number to 9800011129.
                  Find(f.TBLSUPPLIERMSTBindingNavigator, f.SUPPLIERNAMETextBox, names(0))
                  Assert.Equal(1, f.ComboBox1.SelectedIndex)
                  f.ComboBox1.SelectedIndex = 0
                  f.MOBILENOTextBox.Text = "9800011129"
                  ClickItem(f.TBLSUPPLIERMSTBindingNavigatorSaveItem)
              End Sub)
        ' The first row shows the edit, while the second keeps the Flag 0 and number it was added
        ' with.
        Assert.Equal({"0|9800011129", "0|9800011121"}, Rows("select FLAG, MOBILENO from TBLSUPPLIERMST where SUPPLIERNAME in ('" & String.Join("','", names) & "') order by SUPPLIERID"))
    End Sub
End Class
