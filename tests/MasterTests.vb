''' <summary>
''' The master jobs of mainfrm's Masters menu: each form lists its table, adds a row through the
''' navigator, edits it, picks Active/Inactive in the Flag combo and saves through its
''' TableAdapterManager's UpdateAll; the saved row gets its key back and reads back on reopening.
''' </summary>
Public Class MasterTests
    ''' <summary>The default instance that a menu entry showed.</summary>
    Private Function Shown(Of T As Form)() As T
        Application.DoEvents()
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>
    ''' Pushes the filled controls' values into their bindings, as leaving each field does (Mono's
    ''' EndEdit does not pull them from the controls), then clicks Save.
    ''' </summary>
    Private Sub Save(ByVal saveItem As ToolStripItem, ByVal ParamArray typed() As Control)
        For Each box As Control In typed
            For Each b As Binding In box.DataBindings
                b.WriteValue()
            Next
        Next
        saveItem.PerformClick()
    End Sub

    ''' <summary>
    ''' Mono lists a BindingSource that reads a DataSet through another BindingSource as the one
    ''' item "DataViewManagerListItemTypeDescriptor" (.NET lists the table's rows), and its combo's
    ''' binding then throws: point it at the DataSet's table itself before the form loads.
    ''' </summary>
    Private Sub Unchain(ByVal bs As BindingSource, ByVal table As String)
        bs.DataSource = CType(bs.DataSource, BindingSource).DataSource
        bs.DataMember = table
    End Sub

    ''' <summary>
    ''' Clicks Add new. Mono's BindingSource.AddNew leaves the position on the row before (.NET
    ''' moves it to the new row, where the user then types): move there.
    ''' </summary>
    Private Sub AddNew(ByVal addItem As ToolStripItem, ByVal bs As BindingSource)
        addItem.PerformClick()
        bs.Position = bs.Count - 1
    End Sub

    ''' <summary>
    ''' Closes a master form as its window's close box does, so its menu entry opens a new one.
    ''' Mono's Binding cannot parse an empty box bound to a Decimal column (.NET makes it DBNull),
    ''' so its validation cancels the closing: let it close.
    ''' </summary>
    Private Sub Close(ByVal f As Form)
        AddHandler f.FormClosing, Sub(o, e) e.Cancel = False
        f.Close()
        Application.DoEvents()
        Assert.True(f.IsDisposed)
    End Sub

    Private Function Row(ByVal sql As String, ByVal filter As String) As DataRow
        Return Query(sql).Select(filter).Single()
    End Function

    Private Function Current(ByVal bs As BindingSource, ByVal column As String) As Object
        Return CType(bs.Current, DataRowView)(column)
    End Function

    <Fact>
    Public Sub CategoryMasterAddsEditsAndReadsBack()
        Dim name As String = "Cat" & Date.Now.Ticks
        RunUi(Sub()
                  Open(Main)
                  Main.ProductToolStripMenuItem.PerformClick()
                  Dim f = Shown(Of Frm_categorymst)()
                  Assert.Equal(Query("select SID from tblcategorymst").Rows.Count, f.TblcategorymstBindingSource.Count)
                  AddNew(f.BindingNavigatorAddNewItem, f.TblcategorymstBindingSource)
                  f.CategoryNameTextBox.Text = name
                  f.ComboBox1.SelectedIndex = 1
                  Save(f.TblcategorymstBindingNavigatorSaveItem, f.CategoryNameTextBox, f.ComboBox1)
                  Dim r = Row("select SID, CategoryName, Flag from tblcategorymst", "CategoryName='" & name & "'")
                  Assert.Equal(1D, CDec(r("Flag")))
                  Assert.Equal(CDec(r("SID")), Current(f.TblcategorymstBindingSource, "SID"))
                  f.CategoryNameTextBox.Text = name & "e"
                  f.ComboBox1.SelectedIndex = 0
                  Save(f.TblcategorymstBindingNavigatorSaveItem, f.CategoryNameTextBox, f.ComboBox1)
                  Close(f)
                  Main.ProductToolStripMenuItem.PerformClick()
                  f = Shown(Of Frm_categorymst)()
                  Dim back = f.Ds_productcategory.tblcategorymst.Select("SID=" & r("SID").ToString()).Single()
                  Assert.Equal(name & "e", back("CategoryName"))
                  Assert.Equal(0D, back("Flag"))
              End Sub)
    End Sub

    <Fact>
    Public Sub TaxMasterAddsEditsAndReadsBack()
        Dim name As String = "Tax" & Date.Now.Ticks
        RunUi(Sub()
                  Open(Main)
                  Main.TaxMasterToolStripMenuItem.PerformClick()
                  Dim f = Shown(Of Frm_taxmst)()
                  Assert.Equal(Query("select TaxCode from Tbltaxmst").Rows.Count, f.TbltaxmstBindingSource.Count)
                  AddNew(f.BindingNavigatorAddNewItem, f.TbltaxmstBindingSource)
                  f.TaxDescTextBox.Text = name
                  f.TaxRateTextBox.Text = "12.5"
                  f.ComboBox1.SelectedIndex = 1
                  Save(f.TbltaxmstBindingNavigatorSaveItem, f.TaxDescTextBox, f.TaxRateTextBox, f.ComboBox1)
                  Dim r = Row("select TaxCode, TaxDesc, TaxRate, Flag from Tbltaxmst", "TaxDesc='" & name & "'")
                  Assert.Equal(12.5D, CDec(r("TaxRate")))
                  Assert.Equal(1D, CDec(r("Flag")))
                  Assert.Equal(CDec(r("TaxCode")), Current(f.TbltaxmstBindingSource, "TaxCode"))
                  f.TaxRateTextBox.Text = "5"
                  f.ComboBox1.SelectedIndex = 0
                  Save(f.TbltaxmstBindingNavigatorSaveItem, f.TaxDescTextBox, f.TaxRateTextBox, f.ComboBox1)
                  Close(f)
                  Main.TaxMasterToolStripMenuItem.PerformClick()
                  f = Shown(Of Frm_taxmst)()
                  Dim back = f.Dstaxmst.Tbltaxmst.Select("TaxCode=" & r("TaxCode").ToString()).Single()
                  Assert.Equal(5D, CDec(back("TaxRate")))
                  Assert.Equal(0D, back("Flag"))
              End Sub)
    End Sub

    <Fact>
    Public Sub SupplierMasterAddsEditsAndReadsBack()
        Dim name As String = "Sup" & Date.Now.Ticks
        RunUi(Sub()
                  Open(Main)
                  Unchain(RESTAURANT_MANAGER.My.MyProject.Forms.SUPPLIERMASTER.TblflagmstBindingSource, "tblflagmst")
                  Main.SupplierMasterToolStripMenuItem.PerformClick()
                  Dim f = Shown(Of SUPPLIERMASTER)()
                  Assert.Equal(Query("select SUPPLIERID from TBLSUPPLIERMST").Rows.Count, f.TBLSUPPLIERMSTBindingSource.Count)
                  AddNew(f.BindingNavigatorAddNewItem, f.TBLSUPPLIERMSTBindingSource)
                  f.SUPPLIERNAMETextBox.Text = name
                  f.MOBILENOTextBox.Text = "9800011122"
                  f.ComboBox1.SelectedIndex = 1
                  Save(f.TBLSUPPLIERMSTBindingNavigatorSaveItem, f.SUPPLIERNAMETextBox, f.MOBILENOTextBox, f.ComboBox1)
                  Dim r = Row("select SUPPLIERID, SUPPLIERNAME, MOBILENO, FLAG from TBLSUPPLIERMST", "SUPPLIERNAME='" & name & "'")
                  Assert.Equal(9800011122D, CDec(r("MOBILENO")))
                  Assert.Equal(1D, CDec(r("FLAG")))
                  Assert.Equal(CDec(r("SUPPLIERID")), Current(f.TBLSUPPLIERMSTBindingSource, "SUPPLIERID"))
                  f.ComboBox1.SelectedIndex = 0
                  Save(f.TBLSUPPLIERMSTBindingNavigatorSaveItem, f.SUPPLIERNAMETextBox, f.MOBILENOTextBox, f.ComboBox1)
                  ' A supplier without the name and mobile number the table requires is refused
                  ' by the DataSet, and nothing is written.
                  Dim count As Integer = Query("select SUPPLIERID from TBLSUPPLIERMST").Rows.Count
                  AddNew(f.BindingNavigatorAddNewItem, f.TBLSUPPLIERMSTBindingSource)
                  Assert.Throws(Of NoNullAllowedException)(Sub() Save(f.TBLSUPPLIERMSTBindingNavigatorSaveItem, f.ComboBox1))
                  Assert.Equal(count, Query("select SUPPLIERID from TBLSUPPLIERMST").Rows.Count)
                  Close(f)
                  Unchain(RESTAURANT_MANAGER.My.MyProject.Forms.SUPPLIERMASTER.TblflagmstBindingSource, "tblflagmst")
                  Main.SupplierMasterToolStripMenuItem.PerformClick()
                  f = Shown(Of SUPPLIERMASTER)()
                  Assert.Equal(0D, f.DSSUPPLIERMASTER.TBLSUPPLIERMST.Select("SUPPLIERID=" & r("SUPPLIERID").ToString()).Single()("FLAG"))
              End Sub)
    End Sub

    <Fact>
    Public Sub VendorMasterStampsTheSessionAndReadsBack()
        Dim name As String = "Ven" & Date.Now.Ticks
        RunUi(Sub()
                  Open(Main)
                  Main.VendorMasterToolStripMenuItem.PerformClick()
                  Dim f = Shown(Of vendormst)()
                  Assert.Equal(Query("select vendorID, loccode from tblvendormst").Select("loccode=1").Length, f.TblvendormstBindingSource.Count)
                  AddNew(f.BindingNavigatorAddNewItem, f.TblvendormstBindingSource)
                  Threading.Thread.Sleep(200)
                  Application.DoEvents()
                  Assert.Equal("1", f.LoccodeTextBox.Text)
                  f.VendornameTextBox.Text = name
                  f.AddressTextBox.Text = "12 Market Road"
                  f.ComboBox1.SelectedIndex = 1
                  Save(f.TblvendormstBindingNavigatorSaveItem, f.VendornameTextBox, f.AddressTextBox, f.LoccodeTextBox, f.CompanycodeTextBox, f.ComboBox1)
                  Dim r = Row("select vendorID, vendorname, Address, loccode, companycode, Flag from tblvendormst", "vendorname='" & name & "'")
                  Assert.Equal(1D, CDec(r("loccode")))
                  Assert.Equal(1D, CDec(r("companycode")))
                  Assert.Equal(1D, CDec(r("Flag")))
                  Assert.Equal(CDec(r("vendorID")), Current(f.TblvendormstBindingSource, "vendorID"))
                  f.AddressTextBox.Text = "14 Market Road"
                  Save(f.TblvendormstBindingNavigatorSaveItem, f.VendornameTextBox, f.AddressTextBox, f.LoccodeTextBox, f.CompanycodeTextBox, f.ComboBox1)
                  Close(f)
                  Main.VendorMasterToolStripMenuItem.PerformClick()
                  f = Shown(Of vendormst)()
                  Assert.Equal("14 Market Road", f.Ds_vendormst.tblvendormst.Select("vendorID=" & r("vendorID").ToString()).Single()("Address"))
              End Sub)
    End Sub

    <Fact>
    Public Sub LocationMasterAddsEditsAndReadsBack()
        Dim code As String = (Date.Now.Ticks Mod 100000000).ToString()
        RunUi(Sub()
                  Open(Main)
                  Main.BranchLocationMasterToolStripMenuItem.PerformClick()
                  Dim f = Shown(Of locationmaster)()
                  Assert.Equal(Query("select Loccode from tbllocmst").Rows.Count, f.TbllocmstBindingSource.Count)
                  AddNew(f.BindingNavigatorAddNewItem, f.TbllocmstBindingSource)
                  f.LoccodeTextBox.Text = code
                  f.LocnameTextBox.Text = "Branch " & code
                  f.CityTextBox.Text = "Kochi"
                  f.ComboBox1.SelectedIndex = 1
                  f.ComboBox2.SelectedIndex = 0
                  Save(f.TbllocmstBindingNavigatorSaveItem, f.LoccodeTextBox, f.LocnameTextBox, f.CityTextBox, f.ComboBox1, f.ComboBox2)
                  Dim r = Row("select Loccode, locname, City, Flag, CompanyCode from tbllocmst", "Loccode='" & code & "'")
                  Assert.Equal("Kochi", r("City"))
                  Assert.Equal("1", r("Flag").ToString())
                  Assert.Equal("1", r("CompanyCode").ToString())
                  f.CityTextBox.Text = "Thrissur"
                  Save(f.TbllocmstBindingNavigatorSaveItem, f.LoccodeTextBox, f.LocnameTextBox, f.CityTextBox, f.ComboBox1, f.ComboBox2)
                  Close(f)
                  Main.BranchLocationMasterToolStripMenuItem.PerformClick()
                  f = Shown(Of locationmaster)()
                  Assert.Equal("Thrissur", f.Dslocation.tbllocmst.Select("Loccode='" & code & "'").Single()("City"))
              End Sub)
    End Sub

    <Fact>
    Public Sub TableMasterListsTheLocationsTablesAndReadsBack()
        Dim name As String = "T" & Date.Now.Ticks
        RunUi(Sub()
                  Open(Main)
                  Unchain(RESTAURANT_MANAGER.My.MyProject.Forms.tblmngr.TbllocmstBindingSource, "tbllocmst")
                  Main.TableMasterToolStripMenuItem.PerformClick()
                  Dim f = Shown(Of tblmngr)()
                  Assert.Equal(Query("select tblid, loccode from tblloctblmst").Select("loccode=1").Length, f.TblloctblmstBindingSource.Count)
                  AddNew(f.BindingNavigatorAddNewItem, f.TblloctblmstBindingSource)
                  f.TblnameTextBox.Text = name
                  f.ComboBox2.SelectedIndex = 1
                  f.ComboBox1.SelectedIndex = 0
                  Save(f.TblloctblmstBindingNavigatorSaveItem, f.TblnameTextBox, f.ComboBox1, f.ComboBox2)
                  Dim r = Row("select tblid, tblname, Flag, loccode from tblloctblmst", "tblname='" & name & "'")
                  Assert.Equal(1D, CDec(r("Flag")))
                  Assert.Equal(1D, CDec(r("loccode")))
                  Assert.Equal(CDec(r("tblid")), Current(f.TblloctblmstBindingSource, "tblid"))
                  Close(f)
                  Unchain(RESTAURANT_MANAGER.My.MyProject.Forms.tblmngr.TbllocmstBindingSource, "tbllocmst")
                  Main.TableMasterToolStripMenuItem.PerformClick()
                  f = Shown(Of tblmngr)()
                  Assert.Equal(name, f.Ds_tablconfig.tblloctblmst.Select("tblid=" & r("tblid").ToString()).Single()("tblname"))
              End Sub)
    End Sub
End Class
