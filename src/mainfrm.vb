''' <summary>
''' Main MDI window that hosts most screens of the program and keeps the signed-in session's details
''' in public fields for the rest of the program to read. Its menu and toolbar handlers either
''' create a fresh child form, make it an MDI child and maximise it, or show a form's shared default
''' instance. The Load handler shows two modal dialogs before the window is usable. A timer tick
''' rebuilds the status bar text from the session fields and polls an rmdb object for a phone call
''' count, raising the Alert form when that count exceeds one.
''' </summary>
Public Class mainfrm
    ''' <summary>
    ''' Overwritten on every timer tick with the count from MonitorPhCalls; the starting value of 1
    ''' only matters until the first tick.
    ''' </summary>
    Public TotalCalls As Long = 1
    ''' <summary>
    ''' Session fields are public so other forms can assign them; within this class they are only
    ''' read, by the tick handler, the Load greeting and the user manager check.
    ''' </summary>
    Public companycode As String
    Public userid As Long
    Public loccode As String
    Public localcurrency As String = "Rs:"
    ''' <summary>
    ''' Compared as text against "200" in UserManagerToolStripMenuItem_Click to decide whether the
    ''' user manager opens.
    ''' </summary>
    Public userpower As String
    Public username As String

    Private m_ChildFormNumber As Integer = 0

    ''' <summary>
    ''' Each click creates a new instance, so repeated clicks open several independent copies;
    ''' setting WindowState before Show makes the child appear already maximised.
    ''' </summary>
    Private Sub ShowNewForm(ByVal sender As Object, ByVal e As EventArgs) Handles NewWindowToolStripMenuItem.Click

        Dim Childform As New fndorders
        Childform.MdiParent = Me
        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()
    End Sub

    ''' <summary>
    ''' The chosen path is only stored in a local that goes out of scope, so the selection has no
    ''' further effect here.
    ''' </summary>
    Private Sub OpenFile(ByVal sender As Object, ByVal e As EventArgs)
        Dim OpenFileDialog As New OpenFileDialog
        OpenFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        OpenFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"
        If OpenFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim FileName As String = OpenFileDialog.FileName
        End If
    End Sub

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Dim SaveFileDialog As New SaveFileDialog
        SaveFileDialog.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        SaveFileDialog.Filter = "Text Files (*.txt)|*.txt|All Files (*.*)|*.*"

        If SaveFileDialog.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then
            Dim FileName As String = SaveFileDialog.FileName
        End If
    End Sub

    Private Sub ExitToolsStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Application.Exit()
    End Sub

    Private Sub CutToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

    End Sub
    ''' <summary>
    ''' Despite the handler name this opens an invoice list rather than cascading; WindowState is
    ''' set after Show, so the child first appears at its default size and is then maximised.
    ''' </summary>
    Private Sub CascadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CascadeToolStripMenuItem.Click
        Dim Childform As New frminvoicelist
        Childform.MdiParent = Me
        Childform.Show()
        Childform.WindowState = FormWindowState.Maximized

    End Sub
    ''' <summary>
    ''' Opens a sales summary child instead of tiling windows; same show-then-maximise order as
    ''' above.
    ''' </summary>
    Private Sub TileVerticleToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileVerticalToolStripMenuItem.Click
        Dim Childform As New frmsalessummary
        Childform.MdiParent = Me
        Childform.Show()
        Childform.WindowState = FormWindowState.Maximized

    End Sub
    ''' <summary>
    ''' Only this layout handler actually rearranges the existing MDI children.
    ''' </summary>
    Private Sub TileHorizontalToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles TileHorizontalToolStripMenuItem.Click
        Me.LayoutMdi(System.Windows.Forms.MdiLayout.TileHorizontal)
    End Sub
    Private Sub ArrangeIconsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)
        Me.LayoutMdi(System.Windows.Forms.MdiLayout.ArrangeIcons)
    End Sub
    ''' <summary>
    ''' MdiChildren returns an array snapshot, so closing forms inside the loop does not disturb the
    ''' enumeration.
    ''' </summary>
    Private Sub CloseAllToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs)

        For Each ChildForm As Form In Me.MdiChildren
            ChildForm.Close()
        Next
    End Sub
 
    Private Sub FileMenu_Click(ByVal sender As Object, ByVal e As EventArgs) Handles FileMenu.Click

    End Sub

    ''' <summary>
    ''' Runs on each timer interval, so the status text and call check are refreshed continually
    ''' rather than once at startup.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Assigning the first segment replaces the whole label text, so the appends below never
        ' accumulate across ticks.
        stlbl.Text = "Company Code : " + companycode
        stlbl.Text = stlbl.Text + " Branch Code : " + loccode

        ' userid is a Long and needs CStr; with its default of 0 the label shows "User ID : 0".
        stlbl.Text = stlbl.Text + " User ID : " + CStr(userid)
        stlbl.Text = stlbl.Text + " User Name : " + username
        stlbl.Text = stlbl.Text + " User Type Cd: " + userpower

        ' Threshold for raising the alert: a count of 1 or less shows nothing.
        Dim ss1 As Long = 1
        Dim mdb As New rmdb
        ' The returned count is kept in the shared field, and the same value later selects which
        ' call to fetch.
        TotalCalls = mdb.MonitorPhCalls()
        ' For example, if MonitorPhCalls returns 3, the condition holds and "3" is passed to
        ' MGetLastCall; a return of 1 skips the block.
        If TotalCalls > ss1 Then
            Dim myobj As New rm
            ' The number passes through an rm object before it reaches the Alert form.
            myobj.PhoneNumber1 = mdb.MGetLastCall(CStr(TotalCalls))
            ' Alert is used as its default instance, so its PhoneNumber is set before Show and the
            ' same form is reused on later ticks.
            Alert.PhoneNumber = myobj.PhoneNumber1
            Alert.Show()
        End If
    End Sub
    Private Sub ProductsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ProductsToolStripMenuItem.Click
        Dim Childform As New FRMPRODUCT
        Childform.MdiParent = Me
        Childform.Show()
        Childform.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles OptionsToolStripMenuItem.Click
        Dim Childform As New frmorder
        Childform.MdiParent = Me
        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()

    End Sub

    Private Sub mainfrm_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

    End Sub

    ''' <summary>
    ''' Load runs before the main window is first drawn, so both dialogs appear ahead of it.
    ''' </summary>
    Private Sub mainfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' status must be assigned before ShowDialog so the dialog opens with the greeting already
        ' in place.
        GnMsgok.status = "Welcome " + username
        ' ShowDialog is modal and blocks, so the second message only appears after the welcome
        ' dialog is closed.
        GnMsgok.ShowDialog()
        Dim mymessage123 As New Mymessage
        mymessage123.ShowDialog()
    End Sub

    Private Sub InvoiceListToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceListToolStripMenuItem.Click
        Dim Childform As New frminvoicelist
        Childform.MdiParent = Me
        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()
    End Sub

    Private Sub KitchenInventoryItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim Childform As New frmfooditems
        Childform.MdiParent = Me
        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()
    End Sub

    Private Sub EditMenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub UndoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub CashReciptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub SalesRegisterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SalesRegisterToolStripMenuItem.Click
        Dim Childform As New frmsalesRegister
        Childform.MdiParent = Me

        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()
    End Sub

    Private Sub ProductwiseSalesSummaryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductwiseSalesSummaryToolStripMenuItem.Click
        Dim Childform As New frmproductwiseSales
        Childform.MdiParent = Me
        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()
    End Sub

    Private Sub ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub InvoiceRePrintToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InvoiceRePrintToolStripMenuItem.Click
        Dim Childform As New frmviewBills
        Childform.MdiParent = Me
        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()
    End Sub

    Private Sub CustomersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CustomersToolStripMenuItem.Click
        Dim Childform As New Frmcustomer
        Childform.MdiParent = Me
        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()
    End Sub

    ''' <summary>
    ''' Toolbar shortcut doing the same as CustomersToolStripMenuItem_Click, creating another
    ''' independent customer form per click.
    ''' </summary>
    Private Sub ToolStripButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton1.Click
        Dim Childform As New Frmcustomer
        Childform.MdiParent = Me
        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()
    End Sub

    ''' <summary>
    ''' Toolbar twin of OptionsToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Dim Childform As New frmorder
        Childform.MdiParent = Me
        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()
    End Sub

    ''' <summary>
    ''' Toolbar twin of ShowNewForm.
    ''' </summary>
    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Dim Childform As New fndorders
        Childform.MdiParent = Me
        Childform.WindowState = FormWindowState.Maximized
        Childform.Show()
    End Sub

    ''' <summary>
    ''' Toolbar twin of InvoiceListToolStripMenuItem_Click, but it maximises after Show as the
    ''' Cascade handler does.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        Dim Childform As New frminvoicelist
        Childform.MdiParent = Me
        Childform.Show()
        Childform.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' Toolbar twin of ProductsToolStripMenuItem_Click.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton5.Click
        Dim Childform As New FRMPRODUCT
        Childform.MdiParent = Me
        Childform.Show()
        Childform.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub KitchenOrderTicketToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles KitchenOrderTicketToolStripMenuItem.Click
        Dim Childform As New Frmtablebooking
        Childform.MdiParent = Me
        Childform.Show()
        Childform.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub TableStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim Childform As New tablestatus
        Childform.MdiParent = Me
        Childform.Show()
        Childform.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub PurchaseStockItemsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseStockItemsToolStripMenuItem.Click
        Dim Childform As New purchase
        Childform.MdiParent = Me
        Childform.Show()
        Childform.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub PurchaseOrderReceiptToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PurchaseOrderReceiptToolStripMenuItem.Click
        Dim Childform As New printpo
        Childform.MdiParent = Me
        Childform.Show()
        Childform.WindowState = FormWindowState.Maximized
    End Sub
    ''' <summary>
    ''' From here the master screens use the forms' default instances without setting MdiParent, so
    ''' they open as separate top-level windows and repeated clicks reuse the same instance instead
    ''' of opening copies.
    ''' </summary>
    Private Sub TableMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TableMasterToolStripMenuItem.Click
        tblmngr.Show()
    End Sub
    Private Sub VendorMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VendorMasterToolStripMenuItem.Click
        vendormst.Show()
    End Sub

    Private Sub StockStatusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockStatusToolStripMenuItem.Click
        frm_sssr.Show()
    End Sub

    Private Sub SupplierMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SupplierMasterToolStripMenuItem.Click
        SUPPLIERMASTER.Show()
    End Sub

    Private Sub BranchLocationMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BranchLocationMasterToolStripMenuItem.Click
        locationmaster.Show()
    End Sub

    Private Sub StockItemMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StockItemMasterToolStripMenuItem.Click
        stockitem.Show()
    End Sub

    Private Sub CommonSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommonSettingsToolStripMenuItem.Click
        comsettings.Show()
    End Sub

    Private Sub ProductToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ProductToolStripMenuItem.Click
        Frm_categorymst.Show()
    End Sub

    Private Sub TaxMasterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TaxMasterToolStripMenuItem.Click
        Frm_taxmst.Show()
    End Sub

    ''' <summary>
    ''' Only the exact text "200" passes; any other value, including an unassigned userpower, gets
    ''' the refusal message and no form.
    ''' </summary>
    Private Sub UserManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UserManagerToolStripMenuItem.Click
        If userpower <> "200" Then
            MsgBox("You dont have sufficient privilages to access this Module, Please contact Super user")
        Else
            ' Unlike the other default-instance screens, this one is made an MDI child, and
            ' MdiParent is set before Show so it opens inside the main window.
            newuser.MdiParent = Me
            newuser.Show()
        End If
    End Sub

    ''' <summary>
    ''' Opens the same invoice list form as the Cascade handler and the fourth toolbar button, each
    ''' click as a new instance.
    ''' </summary>
    Private Sub RecentBillsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecentBillsToolStripMenuItem.Click
        Dim Childform As New frminvoicelist
        Childform.MdiParent = Me
        Childform.Show()
        Childform.WindowState = FormWindowState.Maximized
    End Sub

    ''' <summary>
    ''' The backup form is modal, so the main window cannot be used until it closes.
    ''' </summary>
    Private Sub BackUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BackUpToolStripMenuItem.Click
        Dim bkp As New backup
        bkp.ShowDialog()
    End Sub
End Class
