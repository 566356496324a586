' Maintains product records and their ingredient lists from one MDI child form. Load fills the
' tax-code and stock-item dropdowns and builds the in-memory table dt (inside ds) that the grid
' dgingre shows; Button7 appends ingredient rows to it. Button3 validates and inserts a product,
' looks its code up by name, then writes each dt row as an ingredient. Button2 loads an existing
' product and its ingredients into the form, and Button4 updates it, replacing all of its
' ingredient rows. After a successful save the form disposes itself and opens a fresh copy.
Imports System.Data.SqlClient
Public Class FRMPRODUCT
    ''' <summary>
    ''' Code of the product loaded through Button2; Button4 refuses to update while it is still
    ''' empty.
    ''' </summary>
    Dim producteditkey As String = ""
    ''' <summary>
    ''' Holds dt once Load adds it, so ds.Tables(0) is dt and editingre's Fill into "tblstockitems"
    ''' lands in the same table.
    ''' </summary>
    Dim ds As New DataSet("tblstockitemsds")
    Dim dt As New DataTable("tblstockitems")
    ''' <summary>
    ''' Product code that ingredient rows are written under; set by the name lookup after an insert,
    ''' or from the chosen product before an edit.
    ''' </summary>
    Dim global_productcode As String
    Dim editmode As Boolean = False
    ''' <summary>
    ''' Opens another blank instance under mainfrm and disables Button4 on this instance.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fm As New FRMPRODUCT
        fm.MdiParent = mainfrm
        fm.Show()
        Button4.Enabled = False
    End Sub
    ''' <summary>
    ''' Checks all three fields instead of stopping at the first, so each empty one gets its own
    ''' marker; earlier markers are cleared first, and True comes back only when none is empty.
    ''' </summary>
    Private Function validateme() As Boolean
        Dim flg As Boolean = True
        err1.Clear()
        If txtproductname.Text = "" Then
            err1.SetError(txtproductname, "Productname Must be Filled")
            flg = False
        End If
        If txtrate.Text = "" Then
            err1.SetError(txtrate, "Rate Must be Filled")
            flg = False
        End If
        If cmbtaxcode.Text = "" Then
            err1.SetError(cmbtaxcode, "Select TaxCode")
            flg = False
        End If
        Return flg
        

    End Function
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If validateme() = True Then
            Createproduct()
        End If

    End Sub
    ''' <summary>
    ''' Status is "0" when rbA is checked and "1" otherwise, the same coding GETPRODUCT reads back
    ''' from Flag.
    ''' </summary>
    Private Sub Createproduct()
        Dim pr As New product
        Dim dob As New rmdb
        pr.ProductName = txtproductname.Text
        pr.ProductRate = txtrate.Text
        pr.TaxCode = cmbtaxcode.SelectedValue
        If rbA.Checked = True Then
            pr.Status = "0"
        Else
            pr.Status = "1"
        End If

        dob.CreatePRoduct(pr)
        ' The new code is only known after the insert, so it is fetched by name; with duplicate
        ' names the scalar query returns the first row the database gives.
        global_productcode = GETPRODUCTCODE(txtproductname.Text)
        ' Must come after the previous line, because saveingredi writes every row under
        ' global_productcode.
        saveingredi()
        ' The replacement form opens before the confirmation dialog, so the message appears over a
        ' blank form.
        Me.Close()
        Me.Dispose()
        Dim fr As New FRMPRODUCT
        fr.MdiParent = mainfrm
        fr.Show()

        Dim p As New GnMsgok
        p.status = "Product Added Sucessfully!"
        p.ShowDialog()

    End Sub
    ''' <summary>
    ''' Any exception from the update or the ingredient replacement is shown on the rate box and the
    ''' form stays open. The product row is updated before the ingredients, so a failure in
    ''' updateingredi leaves the new product fields saved.
    ''' </summary>
    Private Sub editproduct()
        Try
            Dim pr As New product
            Dim dob As New rmdb
            pr.ProductName = txtproductname.Text
            pr.ProductRate = txtrate.Text
            pr.TaxCode = cmbtaxcode.SelectedValue
            pr.Productcode = producteditkey
            If rbA.Checked = True Then
                pr.Status = "0"
            Else
                pr.Status = "1"
            End If
            dob.editPRoduct(pr)
            updateingredi()
        
        Catch ex As Exception
            err1.SetError(txtrate, ex.Message)
            Exit Sub
        End Try
        Me.Close()
        Me.Dispose()
        Dim fr As New FRMPRODUCT
        fr.MdiParent = mainfrm
        fr.Show()

        Dim p As New GnMsgok
        p.status = "Product information Updated Sucessfully!"
        p.ShowDialog()

    End Sub
    Private Sub Filltaxcode()
        Dim dob As New rmdb
        cmbtaxcode.ValueMember = "Taxcode".ToString
        cmbtaxcode.DisplayMember = "taxdesc".ToString
        ' ValueMember and DisplayMember are set before DataSource, so SelectedValue yields the tax
        ' code as soon as the table binds.
        cmbtaxcode.DataSource = SqlHelper.ExecuteDataset(dob.getConnection, CommandType.Text, "Select taxcode,taxdesc from tbltaxmst").Tables(0)

    End Sub

    Private Sub FRMPRODUCT_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AutoSize = False ' Mono applies AutoSize to a maximized form and grows it without end; .NET keeps a maximized form's size
        Filltaxcode()
        Button4.Enabled = False
        fillstockitems()
        ' The columns itemcode, itemname, qty and uom are the names that savetmp fills
        ' positionally and saveingredi reads by name.
        ds.Tables.Add(dt)
        dt.Columns.Add("itemcode", GetType(Long))
        dt.Columns.Add("itemname", GetType(String))
        dt.Columns.Add("qty", GetType(Double))
        dt.Columns.Add("uom", GetType(String))
        editmode = False
        dgingre.AutoGenerateColumns = False
        dgingre.AllowUserToAddRows = False ' Mono adds a blank row to dt as soon as the grid's new-row line gets the current cell
    End Sub

    Private Sub cmbtaxcode_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbtaxcode.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Shows the finder modally, loads whatever it selected, then enables Button4 and disables
    ''' Button3.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        fndproduct.ShowDialog()
        GETPRODUCT(fndproduct.Selproduct)
        Button4.Enabled = True
        Button3.Enabled = False
       
    End Sub
    ''' <summary>
    ''' Reads only the first returned row; when no product matches, Rows(0) throws.
    ''' </summary>
    Private Sub GETPRODUCT(ByVal Productcode As String)
        Dim dob As New rmdb
        producteditkey = Productcode
        global_productcode = Productcode
        Dim ds As DataSet = SqlHelper.ExecuteDataset(dob.getConnection, CommandType.Text, "Select * from  tblproductmst where productcode=@productcode", New SqlParameter("@productcode", producteditkey))
        txtproductname.Text = ds.Tables(0).Rows(0)("productname")
        txtrate.Text = ds.Tables(0).Rows(0)("Rate")
        ' Converted to Long before assignment, since SelectedValue matching compares the bound
        ' value with its type.
        cmbtaxcode.SelectedValue = CLng(ds.Tables(0).Rows(0)("Taxcode"))
        If CStr(ds.Tables(0).Rows(0)("Flag")) = "0" Then
            rbA.Checked = True
        Else
            rbb.Checked = True
        End If
        editingre(global_productcode)
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If producteditkey = "" Then
            MsgBox("Select a Product !", MsgBoxStyle.Exclamation)
            Exit Sub
        End If
        If validateme() = True Then
            editproduct()
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Close()
    End Sub

    Private Sub ddstockitem_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ddstockitem.LostFocus
      
    End Sub

    ''' <summary>
    ''' Refreshes the unit box from the stock-item view each time the dropdown selection changes.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddstockitem.SelectedIndexChanged

        txtuom.Text = filluom(ddstockitem.SelectedValue)
    End Sub

    Private Sub TextBox4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtuom.TextChanged

    End Sub

    Private Sub rbstock_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub rbstock_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Lists only stock items whose flag is '0'.
    ''' </summary>
    Private Sub fillstockitems()
        Dim dob As New rmdb
        ddstockitem.ValueMember = "itemcode".ToString
        ddstockitem.DisplayMember = "itemname".ToString
        ddstockitem.DataSource = SqlHelper.ExecuteDataset(dob.getConnection, CommandType.Text, "Select itemcode,itemname  from vw_stockitems where flag='0'").Tables(0)
    End Sub
    ''' <summary>
    ''' Returns the unit from a scalar query; when the query throws, the function ends without a
    ''' Return and yields Nothing.
    ''' </summary>
    Private Function filluom(ByVal itemcode As String) As String
        Try
            Dim ft As String
            Dim dob As New rmdb
            ft = SqlHelper.ExecuteScalar(dob.getConnection, CommandType.Text, "Select uom from vw_stockitems where itemcode=@itemcode", New SqlParameter("@itemcode", itemcode))
            Return ft
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Adds a row in the column order itemcode, itemname, qty, uom, then rebinds the grid to dt so
    ''' the new row shows.
    ''' </summary>
    Private Sub savetmp(ByVal productcode As String, ByVal productname As String, ByVal qty As Double, ByVal uom As String)
        dgingre.AutoGenerateColumns = False

        dt.Rows.Add(productcode, productname, qty, uom)
        dgingre.DataSource = ds.Tables(0)

    End Sub
    Private Sub dgingre_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dgingre.CellContentClick

    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
    
         ' An empty quantity, or text that is not a number, is rejected before savetmp converts it
         ' to Double.
         If Not IsNumeric(txtqty.Text) Then
             MsgBox("You must enter Quantity")
             Exit Sub
         End If
         Dim dob As New rmdb
         ' Confirms the typed name exists in the stock-item master; the reader is closed on both
         ' paths.
         Dim rd As SqlDataReader = SqlHelper.ExecuteReader(dob.getConnection, CommandType.Text, "select itemcode from tblstockitemmst where itemname=@itemname", New SqlParameter("@itemname", ddstockitem.Text))
         If rd.Read = False Then
             rd.Close()
             MsgBox("Invalid Item code or Item Name")
             Exit Sub
         End If
         rd.Close()
         ' Load sets editmode to False, so the selected item code becomes the row's itemcode.
         If editmode = False Then
             savetmp(ddstockitem.SelectedValue, ddstockitem.Text, txtqty.Text, txtuom.Text)
         Else
             savetmp(global_productcode, ddstockitem.Text, txtqty.Text, txtuom.Text)
         End If

    End Sub
    ''' <summary>
    ''' Makes one stored-procedure call per row of dt, each with the same product code; an empty dt
    ''' writes nothing.
    ''' </summary>
    Private Sub saveingredi()
        Dim dob As New rmdb
        For Each row As DataRow In dt.Rows
            Dim param(10) As SqlParameter
            param(1) = New SqlParameter("@productcode", global_productcode)
            param(2) = New SqlParameter("@itemcode", row("itemcode"))
            param(3) = New SqlParameter("@qty", row("qty"))
            param(4) = New SqlParameter("@uom", row("uom"))
            SqlHelper.ExecuteNonQuery(dob.getConnection, CommandType.StoredProcedure, "sp_saveingredi", param)
        Next

    End Sub
    ''' <summary>
    ''' Deletes every ingredient of the product, then inserts one per grid row. It reads the grid's
    ''' first, third and fourth cells as item code, quantity and unit, so those columns' order
    ''' matters. Since Load turns off the new-row line, every grid row holds data.
    ''' </summary>
    Private Sub updateingredi()
        Dim dob As New rmdb
        SqlHelper.ExecuteNonQuery(dob.getConnection, CommandType.Text, "delete from tblingredidtls where productcode=@productcode", New SqlParameter("@productcode", global_productcode))
        For Each row As DataGridViewRow In dgingre.Rows
            Dim ind As Object = row.Index
            Dim param(10) As SqlParameter
            param(1) = New SqlParameter("@productcode", global_productcode)
            param(2) = New SqlParameter("@itemcode", dgingre.Rows(ind).Cells(0).Value)
            param(3) = New SqlParameter("@qty", dgingre.Rows(ind).Cells(2).Value)
            param(4) = New SqlParameter("@uom", dgingre.Rows(ind).Cells(3).Value)
            SqlHelper.ExecuteNonQuery(dob.getConnection, CommandType.StoredProcedure, "sp_editingredi", param)
        Next
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    
    End Sub
    ''' <summary>
    ''' Returns the first product code whose name matches, or Nothing when none does.
    ''' </summary>
    Private Function GETPRODUCTCODE(ByVal PRODUCTNAME As String) As String
        Dim v As String
        Dim dob As New rmdb
        v = SqlHelper.ExecuteScalar(dob.getConnection, CommandType.Text, "SELECT productcode from tblproductmst where productname=@productname", New SqlParameter("@productname", PRODUCTNAME))
        Return v
    End Function
   
    Private Sub editingre(ByVal productcode As String)
        Dim dob As New rmdb
        Dim da As New SqlDataAdapter("Select * from vw_tblingredidtls where productcode=@productcode", dob.getConnection)
        da.SelectCommand.Parameters.AddWithValue("@productcode", productcode)
        ' Clears dt first so ingredients from an earlier product do not pile up. Fill then adds
        ' any view column missing from dt.
        dt.Rows.Clear()
        da.Fill(ds, "tblstockitems")

        dgingre.DataSource = ds.Tables(0)
    End Sub

    Private Sub Label10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label10.Click

    End Sub

    Private Sub txtqty_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtqty.TextChanged

    End Sub

    ''' <summary>
    ''' Reloads the stock-item dropdown whenever Button5 gets focus.
    ''' </summary>
    Private Sub Button5_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button5.GotFocus
        fillstockitems()
    End Sub

    ''' <summary>
    ''' Shows the stockitem dialog modally.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        stockitem.ShowDialog()
    End Sub
End Class
