''' <summary>
''' Customers (Frmcustomer, fndcustomer), the menu master (FRMPRODUCT, fndproduct) and the stock item
''' master (stockitem, findstockitem), opened from mainfrm as a user does.
''' </summary>
Public Class CustomerMenuTests

    ''' <summary>Picks the grid's first row as a user's click on it does and presses F10 there.</summary>
    Private Shared Sub PickFirst(ByVal dg As DataGridView)
        ' The find form's own filter must have narrowed the grid to exactly one row, so a second
        ' record with the same name or phone fails the test here rather than picking one of them.
        Assert.Equal(1, dg.Rows.Count)
        dg.CurrentCell = dg.Rows(0).Cells(2)
        ' fndproduct previews its keys (KeyPreview), fndcustomer takes F10 on its grid
        Raise(If(TypeOf dg.FindForm() Is fndproduct, CType(dg.FindForm(), Control), dg), "OnKeyDown", New KeyEventArgs(Keys.F10))
    End Sub

    ''' <summary>
    ''' Writes one tax row through the typed TableAdapter, then reads its TaxCode back by matching
    ''' the description in a fresh query. desc must therefore be unique among all tax rows, or the
    ''' first match is returned.
    ''' </summary>
    Private Shared Function NewTax(ByVal desc As String) As String
        Dim t As New dstaxmst.TbltaxmstDataTable
        Dim r As dstaxmst.TbltaxmstRow = t.NewTbltaxmstRow()
        r.TaxDesc = desc
        r.TaxRate = 5
        r.Flag = 0
        t.AddTbltaxmstRow(r)
        Call New dstaxmstTableAdapters.TbltaxmstTableAdapter().Update(t)
        ' desc goes between single quotes in a DataTable filter expression, so it must not contain
        ' a quote itself. The code is returned as a string; the test turns it into a Long for the
        ' combo and the view check.
        Return CStr(Query("select TaxCode, TaxDesc from Tbltaxmst").Select("TaxDesc='" & desc & "'")(0)("TaxCode"))
    End Function

    ''' <summary>
    ''' Adds one category row through the typed TableAdapter. Callers refer to it only by its name,
    ''' typed into a category box later.
    ''' </summary>
    Private Shared Sub NewCategory(ByVal name As String)
        Dim t As New ds_productcategory.tblcategorymstDataTable
        Dim r As ds_productcategory.tblcategorymstRow = t.NewtblcategorymstRow()
        r.CategoryName = name
        r.Flag = 0
        t.AddtblcategorymstRow(r)
        Call New ds_productcategoryTableAdapters.tblcategorymstTableAdapter().Update(t)
    End Sub

    ''' <summary>
    ''' This filters the whole customer table in memory by exact name, so the name must not hold a
    ''' single quote. An empty array means no row of that name was saved.
    ''' </summary>
    Private Shared Function Customer(ByVal name As String) As DataRow()
        Return Query("select * from tblcustomermst").Select("CustomerName='" & name & "'")
    End Function

    <Fact>
    Public Sub CustomerSavedFoundByNameAndPhoneAndUpdated()
        RunUi(Sub()
                  Dim name As String = Unique("Cust")
                  ' Right keeps the last 11 characters, here the clock ticks' low digits, so each
                  ' run gets a different phone. The leading 9 would only show if Ticks had fewer
                  ' than 11 digits.
                  Dim phone As String = Right("9" & DateTime.Now.Ticks.ToString(), 11)
                  Open(Main)
                  Main.CustomersToolStripMenuItem.PerformClick()
                  Dim frm = Child(Of Frmcustomer)()
                  frm.txtcustomername.Text = name
                  frm.txtaddressline1.Text = "12 Hill Road"
                  frm.txtaddressline2.Text = "Near Park"
                  frm.txtcity.Text = "Pune"
                  frm.txtdistrict.Text = "Pune Dt"
                  frm.txtstate.Text = "MH"
                  frm.txtpincode.Text = "411001"
                  frm.txtph2.Text = phone
                  ' Ticking the box fills the delivery fields from the address, as the next two
                  ' asserts check. The saved D-columns below come from that copy, not from
                  ' separate typing.
                  frm.CheckBox1.Checked = True
                  Assert.Equal("12 Hill Road", frm.txtdeladdressline1.Text)
                  Assert.Equal("411001", frm.txtdelpincode.Text)
                  frm.Button3.PerformClick()
                  Dim rows = Customer(name)
                  Assert.Single(rows)
                  ' Delivery columns carry the D prefix; their values match the main address
                  ' because of the copy above.
                  Assert.Equal("Near Park", rows(0)("Daddressline2"))
                  Assert.Equal("Pune Dt", rows(0)("Ddistrict"))
                  Assert.Equal(phone, rows(0)("ph2"))
                  ' CStr lets each check pass whether the column comes back as text or as a
                  ' number.
                  Assert.Equal("1", CStr(rows(0)("loccode")))
                  Assert.Equal("1", CStr(rows(0)("companycode")))
                  ' Kept to compare with the id the find form reports after the search by name.
                  Dim id As String = CStr(rows(0)("CUSTOMERID"))

                  ' Find by name loads it; find by phone loads it too.
                  frm = Child(Of Frmcustomer)()
                  ' The handler is registered before the click that opens fndcustomer. It types
                  ' the name and presses F10 on the single matching row.
                  WhenShown(Of fndcustomer)(Sub(f)
                                                f.txtcustomername.Text = name
                                                PickFirst(f.dg)
                                            End Sub)
                  frm.Button2.PerformClick()
                  ' After the search both the customer form and the main form must be usable
                  ' again.
                  Assert.True(frm.Enabled AndAlso Main.Enabled)
                  ' The chosen id is read from the My.Forms default instance of fndcustomer.
                  Assert.Equal(id, RESTAURANT_MANAGER.My.MyProject.Forms.fndcustomer.SelcustomerID)
                  Assert.Equal("Pune", frm.txtcity.Text)
                  frm.Button1.PerformClick()
                  ' Looked up again after Button1, so the phone search runs on whatever customer
                  ' form is open now rather than on the old reference.
                  frm = Child(Of Frmcustomer)()
                  WhenShown(Of fndcustomer)(Sub(f)
                                                ' The name box is cleared so that the phone alone
                                                ' has to find the record.
                                                f.txtcustomername.Text = ""
                                                f.TextBox2.Text = phone
                                                PickFirst(f.dg)
                                            End Sub)
                  frm.Button2.PerformClick()
                  Assert.Equal(name, frm.txtcustomername.Text)
                  Assert.Equal(phone, frm.txtph2.Text)
                  ' The update button is enabled once a record has been loaded; the refusal test
                  ' shows it stays off on a fresh form.
                  Assert.True(frm.Button4.Enabled)
                  frm.txtcity.Text = "Mumbai"
                  frm.txtremark.Text = "No onion"
                  frm.Button4.PerformClick()
                  ' The text must match the form's message word for word, spelling included.
                  Assert.Contains("Customer Information updated Sucessfully !", Messages)
                  rows = Customer(name)
                  Assert.Single(rows)
                  Assert.Equal("Mumbai", rows(0)("City"))
                  Assert.Equal("No onion", rows(0)("Remark"))
                  ' A delivery field left untouched must keep its saved value through the update.
                  Assert.Equal("Pune Dt", rows(0)("Ddistrict"))
              End Sub)
    End Sub

    <Fact>
    Public Sub CustomerWithoutNameOrPhoneIsRefused()
        RunUi(Sub()
                  Open(Main)
                  ' The toolbar button opens the same customer form as the menu item.
                  Main.ToolStripButton1.PerformClick()
                  Dim frm = Child(Of Frmcustomer)()
                  Dim name As String = Unique("NoPh")
                  frm.txtcustomername.Text = name
                  frm.txtaddressline1.Text = "a1"
                  frm.txtaddressline2.Text = "a2"
                  frm.txtcity.Text = "c"
                  frm.txtstate.Text = "s"
                  frm.txtpincode.Text = "123456"
                  frm.Button3.PerformClick()
                  ' The error sits on the first phone box even though no phone box was filled.
                  Assert.Equal("At least One Phone Number is Must", frm.err.GetError(frm.txtph1))
                  ' Nothing may be written when the save is refused.
                  Assert.Empty(Customer(name))
                  ' Now a phone is given and the name is blanked, so the name check is tested on
                  ' its own.
                  frm.txtph1.Text = "12345678901"
                  frm.txtcustomername.Text = ""
                  frm.Button3.PerformClick()
                  Assert.Equal("Customername cant be empty", frm.err.GetError(frm.txtcustomername))
                  ' After a refused save the same form instance stays open.
                  Assert.Same(frm, Child(Of Frmcustomer)())
                  ' No record was loaded, so updating stays unavailable.
                  Assert.False(frm.Button4.Enabled)
              End Sub)
    End Sub

    <Fact>
    Public Sub MenuItemSavedWithRecipeFoundAndUpdated()
        RunUi(Sub()
                  Dim item As String = Unique("Flour")
                  Dim prod As String = Unique("Naan")
                  ' A fresh tax code is used, so the product check can tell it apart from any
                  ' existing code.
                  Dim tax As String = NewTax(Unique("VAT"))
                  NewCategory(Unique("Dry"))
                  Open(Main)
                  Main.ProductsToolStripMenuItem.PerformClick()
                  Dim frm = Child(Of FRMPRODUCT)()
                  ' A new stock item from the new-item button, then a fresh form to list it.
                  WhenShown(Of stockitem)(Sub(f)
                                                f.txtitemname.Text = item
                                                f.txtmininvlevel.Text = "5"
                                                f.txtuom.Text = "kg"
                                                f.Button3.PerformClick()
                                            End Sub)
                  frm.Button6.PerformClick()
                  Assert.Contains("Record Saved Successfully!", Messages)
                  frm.Button1.PerformClick()
                  frm = Child(Of FRMPRODUCT)()
                  ' FindStringExact gives -1 when the new item is not listed, which would leave
                  ' nothing selected and fail the unit check below.
                  frm.ddstockitem.SelectedIndex = frm.ddstockitem.FindStringExact(item)
                  ' Choosing the stock item fills the unit from the item saved above.
                  Assert.Equal("kg", frm.txtuom.Text)
                  frm.txtqty.Text = "0.25"
                  ' First recipe line: 0.25 of the item.
                  frm.Button7.PerformClick()
                  ' a click under the grid's lines, and a second line deleted with the Delete key: Save writes what the grid shows
                  Dim line As Drawing.Rectangle = frm.dgingre.GetRowDisplayRectangle(0, False)
                  ' The click point is 60 pixels into the grid and half a row below the last line.
                  ' For example, a row at Y 22 with height 22 has Bottom 44, so the click lands at
                  ' Y 55, where no line exists.
                  Dim under As New MouseEventArgs(MouseButtons.Left, 1, line.X + 60, line.Bottom + line.Height \ 2, 0)
                  Raise(frm.dgingre, "OnMouseDown", under)
                  Raise(frm.dgingre, "OnMouseUp", under)
                  ' Second line, quantity 9, added after that click.
                  frm.txtqty.Text = "9"
                  frm.Button7.PerformClick()
                  ' Row 1 is the quantity-9 line. Making it current and selected lets the Delete
                  ' key remove that line only.
                  frm.dgingre.CurrentCell = frm.dgingre.Rows(1).Cells(1)
                  frm.dgingre.Rows(1).Selected = True   ' as a click on its row header does
                  Raise(frm.dgingre, "OnKeyDown", New KeyEventArgs(Keys.Delete))
                  frm.txtproductname.Text = prod
                  frm.txtrate.Text = "40"
                  frm.cmbtaxcode.SelectedValue = CLng(tax)
                  ' Save. The grid should now hold just the 0.25 line, and the asserts below check
                  ' that only that line was written.
                  frm.Button3.PerformClick()
                  Assert.Contains("Product Added Sucessfully!", Messages)
                  Dim p = Query("select * from vw_product").Select("ProductName='" & prod & "'")
                  Assert.Single(p)
                  Assert.Equal(tax, CStr(p(0)("TaxCode")))
                  ' CDec compares the rate as a decimal whatever numeric type the view returns.
                  Assert.Equal(40D, CDec(p(0)("Rate")))
                  Dim code As String = CStr(p(0)("ProductCode"))
                  ' ProductCode is compared without quotes, as a number.
                  Dim recipe = Query("select * from vw_tblingredidtls").Select("ProductCode=" & code)
                  Assert.Single(recipe)
                  Assert.Equal(item, recipe(0)("Itemname"))
                  ' Only the 0.25 line is stored; the deleted quantity-9 line is gone.
                  Assert.Equal(0.25D, CDec(recipe(0)("qty")))

                  ' Find it, change the rate, add a second recipe line and update.
                  frm = Child(Of FRMPRODUCT)()
                  ' The handler searches by the product name and picks the single hit with F10.
                  WhenShown(Of fndproduct)(Sub(f)
                                                f.txtproductname.Text = prod
                                                PickFirst(f.dg)
                                            End Sub)
                  frm.Button2.PerformClick()
                  Assert.True(frm.Enabled AndAlso Main.Enabled)
                  Assert.Equal(prod, frm.txtproductname.Text)
                  ' Both sides are converted to Long, so the check holds whatever numeric type the
                  ' combo's value has.
                  Assert.Equal(CLng(tax), CLng(frm.cmbtaxcode.SelectedValue))
                  ' The recipe grid is reloaded with the stock item name in column 1.
                  Assert.Equal(item, frm.dgingre.Rows(0).Cells(1).Value)
                  frm.txtrate.Text = "45"
                  frm.txtqty.Text = "1"
                  ' This adds a second line of quantity 1 to the loaded recipe before the update.
                  frm.Button7.PerformClick()
                  frm.Button4.PerformClick()
                  Assert.Contains("Product information Updated Sucessfully!", Messages)
                  Assert.Equal(45D, CDec(Query("select * from tblproductmst").Select("ProductCode=" & code)(0)("Rate")))
                  ' Sorted by qty ascending, so the two lines come back as 0.25 then 1, and index
                  ' 1 is the new line.
                  recipe = Query("select * from tblingredidtls").Select("productcode=" & code, "qty")
                  Assert.Equal(2, recipe.Length)
                  Assert.Equal(1D, CDec(recipe(1)("qty")))
              End Sub)
    End Sub

    <Fact>
    Public Sub MenuItemRefusesEmptyFieldsAndUnknownStockItems()
        RunUi(Sub()
                  Open(Main)
                  ' The message list is emptied so that the exact sequence checked at the end
                  ' holds only this test's messages.
                  Messages.Clear()
                  Main.ToolStripButton5.PerformClick()
                  Dim frm = Child(Of FRMPRODUCT)()
                  Dim prod As String = Unique("Empty")
                  frm.txtproductname.Text = prod
                  ' Index -1 leaves no tax selected, so the tax check fails along with the empty
                  ' rate.
                  frm.cmbtaxcode.SelectedIndex = -1
                  frm.Button3.PerformClick()
                  ' One save attempt sets both errors at once; the rate check does not stop the
                  ' tax check.
                  Assert.Equal("Rate Must be Filled", frm.err1.GetError(frm.txtrate))
                  Assert.Equal("Select TaxCode", frm.err1.GetError(frm.cmbtaxcode))
                  Assert.Empty(Query("select * from tblproductmst").Select("ProductName='" & prod & "'"))
                  ' Three add-line attempts follow: an empty quantity, a non-numeric quantity, and
                  ' an unknown item with a valid quantity.
                  frm.txtqty.Text = ""
                  frm.Button7.PerformClick()
                  frm.txtqty.Text = "1O"   ' a letter O typed for a zero
                  frm.Button7.PerformClick()
                  frm.ddstockitem.Text = Unique("NoSuchItem")
                  frm.txtqty.Text = "1"
                  frm.Button7.PerformClick()
                  ' The empty and the non-numeric quantity give the same message, and only the
                  ' third attempt reaches the item lookup.
                  Assert.Equal({"You must enter Quantity", "You must enter Quantity", "Invalid Item code or Item Name"}, Messages.ToArray())
                  ' The new-row placeholder is not counted. No attempt may have added a line.
                  Assert.Equal(0, frm.dgingre.Rows.Cast(Of DataGridViewRow).Count(Function(r) Not r.IsNewRow))
              End Sub)
    End Sub

    <Fact>
    Public Sub StockItemSavedFoundAndUpdated()
        RunUi(Sub()
                  Dim item As String = Unique("Rice")
                  Dim cat1 As String = Unique("Grain")
                  Dim cat2 As String = Unique("Bulk")
                  NewCategory(cat1)
                  NewCategory(cat2)
                  Open(Main)
                  Messages.Clear()
                  Main.StockItemMasterToolStripMenuItem.PerformClick()
                  ' The stock item form is found in Application.OpenForms after DoEvents has let
                  ' it show. Single fails if a second one is open.
                  Application.DoEvents()
                  Dim frm As stockitem = Application.OpenForms.OfType(Of stockitem)().Single()
                  frm.Button3.PerformClick()
                  ' An empty save reports all four problems in this order, the last because empty
                  ' text is not numeric either.
                  Assert.Equal({"Item Name can't be empty", "You must mention minimum inventory Level", "You must enter Unit of Measurement", "Minimum Inventory Level should be Numeric !"}, Messages.ToArray())
                  frm.txtitemname.Text = item
                  frm.txtmininvlevel.Text = "10"
                  frm.txtuom.Text = "kg"
                  frm.dditemcategory.Text = cat1
                  frm.txtmininvlevel.Text = "1O"   ' a letter O typed for a zero
                  Messages.Clear()
                  frm.Button3.PerformClick()
                  ' With the other fields filled, "1O" alone is refused, by the numeric check.
                  Assert.Equal({"Minimum Inventory Level should be Numeric !"}, Messages.ToArray())
                  frm.txtmininvlevel.Text = "10"
                  frm.Button3.PerformClick()
                  Dim rows = Query("select * from vw_stockitems").Select("Itemname='" & item & "'")
                  Assert.Single(rows)
                  Assert.Equal(cat1, rows(0)("CategoryName"))
                  ' A new item is saved with Flag 0; after rbinactive is checked, the update below
                  ' saves 1.
                  Assert.Equal("0", CStr(rows(0)("Flag")))

                  ' The name box is emptied, and the callback finds the item by scanning grid
                  ' column 2 for the name.
                  frm.txtitemname.Text = ""
                  WhenShown(Of findstockitem)(Sub(f)
                                                ' First throws if the saved item is not listed,
                                                ' which fails the test there.
                                                Dim i As Integer = f.dg.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(2).Value) = item).Index
                                                f.dg.CurrentCell = f.dg.Rows(i).Cells(2)
                                            End Sub)
                  frm.Button2.PerformClick()
                  Assert.Equal(item, frm.txtitemname.Text)
                  Assert.Equal(cat1, frm.dditemcategory.Text)
                  ' Loading an item enables the update button.
                  Assert.True(frm.Button4.Enabled)
                  frm.txtmininvlevel.Text = "3"
                  frm.dditemcategory.Text = cat2
                  frm.rbinactive.Checked = True
                  frm.Button4.PerformClick()
                  rows = Query("select * from vw_stockitems").Select("Itemname='" & item & "'")
                  Assert.Single(rows)
                  Assert.Equal(cat2, rows(0)("CategoryName"))
                  Assert.Equal(3D, CDec(rows(0)("Mininvlevel")))
                  ' Flag turns to 1 because rbinactive was checked before the update.
                  Assert.Equal("1", CStr(rows(0)("Flag")))

                  ' F12 on an item whose code is no order's number bills nothing and says so.
                  SqlHelper.ExecuteNonQuery(New rmdb().getConnection, CommandType.Text, "insert into tblstockitemmst (Itemcode, Itemname, Flag, Mininvlevel, UOM, itemcategory) select max(Itemcode) + 1000000000, 'Salt', 0, 1, 'kg', max(itemcategory) from tblstockitemmst")
                  ' The Salt row's code is the old maximum plus 1000000000, so it is now the
                  ' maximum. If the highest code was 57, Salt gets 1000000057.
                  Dim code As Long = CLng(Query("select max(Itemcode) from tblstockitemmst").Rows(0)(0))
                  ' The BILL seed is read before the attempt, so it can be compared afterwards.
                  Dim bill As Object = Query("select Doctype, LastNO from tblseedmst").Select("Doctype='BILL'")(0)("LastNO")
                  ' Set to Yes before F12, so a yes/no question during the attempt is answered
                  ' Yes.
                  Answer = DialogResult.Yes
                  WhenShown(Of findstockitem)(Sub(f)
                                                ' The row is matched by the code in column 1, and
                                                ' column 2 is made the current cell.
                                                f.dg.CurrentCell = f.dg.Rows.Cast(Of DataGridViewRow).First(Function(r) CLng(r.Cells(1).Value) = code).Cells(2)
                                                Raise(f, "OnKeyDown", New KeyEventArgs(Keys.F12))
                                            End Sub)
                  frm.Button2.PerformClick()
                  ' StartsWith is used because the message goes on after this opening text.
                  Assert.StartsWith("Invoice Generation failed", Messages.Last())
                  ' The failed attempt must leave the bill number seed where it was.
                  Assert.Equal(bill, Query("select Doctype, LastNO from tblseedmst").Select("Doctype='BILL'")(0)("LastNO"))
              End Sub)
    End Sub
End Class
