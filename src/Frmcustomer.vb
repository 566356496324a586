' Lets a user add a new customer or edit an existing one, with billing and delivery addresses, up
' to five phone numbers and a remark. Save and Update both copy the text boxes into an rm object
' and hand it to rmdb, after customervalidateme passes. Find opens the fndcustomer dialog, then
' GetCustomerData loads the chosen row from vw_customerdtl into the boxes and sets editkey, which
' Update needs. After a successful save or update the form closes and a fresh blank instance is
' opened under mainfrm. A checkbox copies the billing address into the delivery fields or clears
' them.
Imports System.Data.SqlClient

Public Class Frmcustomer

    ''' <summary>
    ''' Holds the customer id picked through the finder, and only GetCustomerData sets it. Empty
    ''' means no customer is loaded, which makes Button4_Click refuse to update.
    ''' </summary>
    Dim editkey As String = ""
    Private Sub Frmcustomer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim db As New Gncomm
        ' Update stays disabled until GetCustomerData loads a customer, so a fresh form only
        ' offers Save.
        Button4.Enabled = False
    End Sub

    Private Sub Frmcustomer_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Keeps the header banner as wide as the form whenever the form is resized.
        gnheader.Width = Me.Width
    End Sub

    Private Sub ToolStripContainer1_BottomToolStripPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Panel1_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel1.Paint

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Save
        If customervalidateme() = True Then
            ' Reached only when every required field passes validation. Every value is copied as
            ' raw text, including the masked pin and phone boxes.
            Dim rm As New rm
            rm.CustomerName = txtcustomername.Text

            rm.addressline1 = txtaddressline1.Text
            rm.addressline2 = txtaddressline2.Text
            rm.addressline3 = txtaddressline3.Text
            rm.city = txtcity.Text
            rm.district = txtdistrict.Text
            rm.state = txtstate.Text
            rm.pin = txtpincode.Text

            rm.Deladdressline1 = txtdeladdressline1.Text
            rm.Deladdressline2 = txtdeladdressline2.Text
            rm.Deladdressline3 = txtdeladdressline3.Text
            rm.Delcity = txtdelcity.Text
            rm.Delstate = txtdelstate.Text
            rm.DelDistrict = txtdeldistrict.Text
            rm.DelPin = txtdelpincode.Text

            rm.PhoneNumber1 = txtph1.Text
            rm.PhoneNumber2 = txtph2.Text
            rm.PhoneNumber3 = txtph3.Text
            rm.PhoneNumber4 = txtph4.Text
            rm.PhoneNumber5 = txtph5.Text
            rm.Remark = txtremark.Text
            ' Company and location come from the main MDI form, so a new customer is tied to the
            ' current company and location. The update path does not set these two.
            rm.companycode = mainfrm.companycode
            rm.loccode = mainfrm.loccode

            Dim dbrm As New rmdb
            Try
                ' If CreateCustomer throws, the catch shows the message and the form stays open
                ' with the user's input intact. Close and reopen happen only after it returns.
                dbrm.CreateCustomer(rm)
                ' On success the form is closed and disposed, then a new blank Frmcustomer is
                ' shown as a child of mainfrm. The next entry therefore starts with empty fields
                ' and an empty editkey.
                Me.Close()
                Me.Dispose()
                Dim frm As New Frmcustomer
                frm.MdiParent = mainfrm
                frm.Show()
                ' A new GnMsgok instance is shown without blocking. The update path instead uses
                ' the default instance modally.
                Dim msg As New GnMsgok
                msg.status = "Customer Information Added Sucessfully !"
                msg.Show()
            Catch ex As Exception
                MsgBox("Unable to Save Record Error Info:" & ex.Message)
            End Try
        End If
    End Sub

    Private Function customervalidateme() As Boolean

        Dim yesno As Boolean = True
        err.Clear()

        If txtcustomername.Text = "" Then
            err.SetError(Me.txtcustomername, "Customername cant be empty")
            yesno = False
        End If
        If txtaddressline1.Text = "" Then
            err.SetError(Me.txtaddressline1, "Addressline 1  Cant be Empty")
            yesno = False
        End If
        If txtaddressline2.Text = "" Then
            err.SetError(Me.txtaddressline2, "Addressline 2  Cant be Empty")
            yesno = False
        End If
        If txtcity.Text = "" Then
            err.SetError(Me.txtcity, "City  Cant be Empty")
            yesno = False
        End If
        If txtstate.Text = "" Then
            err.SetError(Me.txtstate, "State  Cant be Empty")
            yesno = False
        End If
        If txtpincode.Text = "" Then
            err.SetError(Me.txtpincode, "Pincode  Cant be Empty")
            yesno = False
        End If


        If txtaddressline1.Text = "" Then
            err.SetError(Me.txtaddressline1, "Addressline 1  Cant be Empty")
            yesno = False
        End If
        ' Fails only when all five phone boxes are empty, so filling only txtph3 passes. The error
        ' is always attached to txtph1.
        If txtph1.Text = "" And txtph2.Text = "" And txtph3.Text = "" And txtph4.Text = "" And txtph5.Text = "" Then
            err.SetError(Me.txtph1, "At least One Phone Number is Must")
            yesno = False
        End If

        Return yesno
    End Function

    Private Sub txtdelpincode_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs)

    End Sub

    Private Sub txtdelpincode_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

    End Sub

    Private Sub txtdelpincode_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub txtdelpincode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtdelpincode.LostFocus


    End Sub

    Private Sub txtdelpincode_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtdelpincode.MaskInputRejected

    End Sub

    Private Sub txtpincode_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtpincode.LostFocus


    End Sub

    Private Sub txtpincode_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtpincode.MaskInputRejected

    End Sub

    Private Sub txtph1_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtph1.MaskInputRejected

    End Sub

    Private Sub txtph4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtph4.LostFocus

    End Sub

    Private Sub txtph4_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtph4.MaskInputRejected

    End Sub

    Private Sub txtph5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtph5.LostFocus

    End Sub

    Private Sub txtph5_MaskInputRejected(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MaskInputRejectedEventArgs) Handles txtph5.MaskInputRejected

    End Sub

    ''' <summary>
    ''' Copies each billing field into its delivery counterpart once, at the moment the box is
    ''' checked. Later edits to the billing address are not mirrored.
    ''' </summary>
    Private Sub fillDeliveryadd()
        txtdeladdressline1.Text = txtaddressline1.Text
        txtdeladdressline2.Text = txtaddressline2.Text
        txtdeladdressline3.Text = txtaddressline3.Text
        txtdelcity.Text = txtcity.Text
        txtdelstate.Text = txtstate.Text
        txtdeldistrict.Text = txtdistrict.Text
        txtdelpincode.Text = txtpincode.Text
    End Sub

    ''' <summary>
    ''' Unchecking wipes every delivery field, including anything the user typed there by hand.
    ''' </summary>
    Private Sub cleardeliveryadd()
        txtdeladdressline1.Text = ""
        txtdeladdressline2.Text = ""
        txtdeladdressline3.Text = ""
        txtdelcity.Text = ""
        txtdelstate.Text = ""
        txtdeldistrict.Text = ""
        txtdelpincode.Text = ""
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            fillDeliveryadd()
        Else : cleardeliveryadd()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' ShowDialog blocks until the finder closes, and only then is SelcustomerID read and
        ' loaded.
        fndcustomer.ShowDialog()
        GetCustomerData(fndcustomer.SelcustomerID)
        ' Disables Save once a customer is loaded, so the same record cannot be inserted again as
        ' a new customer.
        Button3.Enabled = False
    End Sub

    ''' <summary>
    ''' Runs a parameterised query against vw_customerdtl and fills each text box from the first row
    ''' of the first table. Delivery columns carry a D prefix. Ends by enabling Update.
    ''' </summary>
    Private Sub GetCustomerData(ByVal CustomerID As String)
        'When User select a customer from Find option Calls this Sub
        'Shows details of the selected Customer

        Dim rmdb As New rmdb
        Dim ds As DataSet
        ' editkey is taken from the finder's selection, the same value Button2_Click passes in as
        ' CustomerID.
        editkey = fndcustomer.SelcustomerID
        ds = SqlHelper.ExecuteDataset(rmdb.getConnection(), CommandType.Text, "Select * from vw_customerdtl where customerid=@customerid", New SqlParameter("@customerid", CustomerID))

        txtcustomername.Text = ds.Tables(0).Rows(0)("Customername")

        txtaddressline1.Text = ds.Tables(0).Rows(0)("Addressline1")
        txtaddressline2.Text = ds.Tables(0).Rows(0)("Addressline2")
        txtaddressline3.Text = ds.Tables(0).Rows(0)("Addressline3")
        txtcity.Text = ds.Tables(0).Rows(0)("City")
        txtdistrict.Text = ds.Tables(0).Rows(0)("district")
        txtstate.Text = ds.Tables(0).Rows(0)("State")
        txtpincode.Text = ds.Tables(0).Rows(0)("pin")

        txtdeladdressline1.Text = ds.Tables(0).Rows(0)("Daddressline1")
        txtdeladdressline2.Text = ds.Tables(0).Rows(0)("Daddressline2")
        txtdeladdressline3.Text = ds.Tables(0).Rows(0)("Daddressline3")
        txtdelcity.Text = ds.Tables(0).Rows(0)("Dcity")
        txtdelstate.Text = ds.Tables(0).Rows(0)("Dstate")
        txtdeldistrict.Text = ds.Tables(0).Rows(0)("Ddistrict")
        txtdelpincode.Text = ds.Tables(0).Rows(0)("Dpin")

        txtph1.Text = ds.Tables(0).Rows(0)("ph1")
        txtph2.Text = ds.Tables(0).Rows(0)("ph2")
        txtph3.Text = ds.Tables(0).Rows(0)("ph3")
        txtph4.Text = ds.Tables(0).Rows(0)("ph4")
        txtph5.Text = ds.Tables(0).Rows(0)("ph5")

        txtremark.Text = ds.Tables(0).Rows(0)("Remark")
        Button4.Enabled = True
    End Sub
    ''' <summary>
    ''' Checks in this order: a customer must be loaded, then validation must pass, and only then is
    ''' the record sent to editCustomer.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Update

        If editkey = "" Then
            MsgBox("You must select a Customer First ", vbExclamation)
            Exit Sub
        End If
        If customervalidateme() = True Then
            Dim rm As New rm
            ' The stored editkey tells editCustomer which existing record to change.
            rm.customerid = editkey
            rm.CustomerName = txtcustomername.Text

            rm.addressline1 = txtaddressline1.Text
            rm.addressline2 = txtaddressline2.Text
            rm.addressline3 = txtaddressline3.Text
            rm.city = txtcity.Text
            rm.district = txtdistrict.Text
            rm.state = txtstate.Text
            rm.pin = txtpincode.Text

            rm.Deladdressline1 = txtdeladdressline1.Text
            rm.Deladdressline2 = txtdeladdressline2.Text
            rm.Deladdressline3 = txtdeladdressline3.Text
            rm.Delcity = txtdelcity.Text
            rm.Delstate = txtdelstate.Text
            rm.DelDistrict = txtdeldistrict.Text
            rm.DelPin = txtdelpincode.Text

            rm.PhoneNumber1 = txtph1.Text
            rm.PhoneNumber2 = txtph2.Text
            rm.PhoneNumber3 = txtph3.Text
            rm.PhoneNumber4 = txtph4.Text
            rm.PhoneNumber5 = txtph5.Text
            rm.Remark = txtremark.Text

            Dim dbrm As New rmdb
            Try
                ' If editCustomer throws, the message is shown and the form keeps its loaded data
                ' for another try.
                dbrm.editCustomer(rm)
                Me.Close()
                Me.Dispose()
                Dim frm As New Frmcustomer
                frm.MdiParent = mainfrm
                frm.Show()
                ' Uses the default GnMsgok instance shown modally, so the user must dismiss the
                ' confirmation before continuing.
                GnMsgok.status = "Customer Information updated Sucessfully !"

                GnMsgok.ShowDialog()
            Catch ex As Exception
                MsgBox("Unable to Save Record Error Info:" & ex.Message)
            End Try
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Exit without saving
        Me.Close()

    End Sub

    ''' <summary>
    ''' Closes the current form and opens a new blank instance, discarding any unsaved input and the
    ''' loaded editkey.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'New Customer
        Me.Close()
        Dim frm As New Frmcustomer
        frm.MdiParent = mainfrm
        frm.Show()
        Button4.Enabled = False
    End Sub

End Class
