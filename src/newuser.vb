Imports System.Text

''' <summary>
''' Adds users for the company and location set on mainfrm, and edits a user picked from the grid.
''' Button1 creates and Button2 updates; the form switches which of the two is enabled.
''' </summary>
Public Class newuser
    ''' <summary>
    ''' Holds the UserID of the grid row clicked last. It is reassigned on every content click and
    ''' used only to fetch that row.
    ''' </summary>
    Dim userid1 As String

    Private Sub filldg()
        ' Lists only the users of mainfrm's current company code and location code. Single quotes
        ' are doubled so a value such as O'Neil becomes O''Neil and still forms one SQL literal.
        dg.DataSource = (New rmdb).fillgrid("Select Userid,username from tblusermst where companycode='" & Replace(My.Forms.mainfrm.companycode, "'", "''") & "' and loccode='" & Replace(My.Forms.mainfrm.loccode, "'", "''") & "'")
        For Each row As DataGridViewRow In dg.Rows ' Mono does not show a link column's Text (UseColumnTextForLinkValue): the cells hold it
            row.Cells("sl").Value = sl.Text
        Next
    End Sub

    Private Sub newuser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        filldg()
        ' Update stays off until a grid row is loaded, because updateuser finds its row through
        ' the username that the load puts in txtusername.
        Button2.Enabled = False
    End Sub

    Private Sub createuser()
        ' The four checks run in order (username, password, confirmation, then match). The first
        ' one that fails shows its message and returns before anything reaches the database.
        If txtusername.Text = "" Then
            MsgBox("You must enter username to continue ")
            Exit Sub
        End If
        If txtpwd1.Text = "" Then
            MsgBox("You must Enter password to continue ")
            Exit Sub
        End If
        If txtpwd2.Text = "" Then
            MsgBox(" You must Enter confirm  Password to continue ")
            Exit Sub
        End If
        If txtpwd1.Text <> txtpwd2.Text Then
            MsgBox("Confirm Password doesnt match with given Password ")
            Exit Sub
        End If
        Dim usertype As String
        ' A checked rb1 gives userpower 100 and anything else gives 200. dg_CellContentClick reads
        ' it back the same way: 100 selects rb1 and any other value selects rb2.
        If rb1.Checked = True Then
            usertype = "100"
        Else
            usertype = "200"
        End If
        Dim Status As Integer
        ' A checked rba gives flag 0, otherwise 1. The integer is quoted when it is inserted, so
        ' it reaches the database as '0' or '1'.
        If rba.Checked = True Then
            Status = 0
        Else
            Status = 1
        End If
        Dim c As New rmdb
        Dim objcount As Object
        ' The count is not filtered by company or location, so a username taken anywhere in the
        ' table blocks creation. This keeps usernames unique, which updateuser relies on.
        objcount = SqlHelper.ExecuteScalar(c.getConnection, CommandType.Text, "SELECT COUNT(*) FROM TBLUSERMST WHERE USERNAME='" & Replace(txtusername.Text, "'", "''") & "'")
        If objcount >= 1 Then
            MsgBox("User Already Exists , Please select a Different user Name ")
            Exit Sub
        End If
        Dim isql As StringBuilder = New StringBuilder()
        isql.Append("insert into tblusermst")
        isql.Append("(username,pwdsalt,userpower,flag,companycode,loccode)")
        isql.Append("values(")
        isql.Append("'" & Replace(txtusername.Text, "'", "''") & "'")
        ' The password column receives SaltPassword's result. txtpwd2 is used because the checks
        ' above have made it equal to txtpwd1.
        isql.Append(",'" & SaltPassword(txtpwd2.Text) & "'")
        isql.Append(",'" & usertype & "'")
        isql.Append(",'" & Status & "'")
        isql.Append(",'" & Replace(My.Forms.mainfrm.companycode, "'", "''") & "'")
        isql.Append(",'" & Replace(My.Forms.mainfrm.loccode, "'", "''") & "')")
        SqlHelper.ExecuteNonQuery(c.getConnection, CommandType.Text, isql.ToString())
        Dim saveok As GnMsgok
        saveok = New GnMsgok
        saveok.status = "Record Saved Successfully !"
        saveok.ShowDialog()
        ' Only the username box is cleared here. The password boxes and radio buttons keep their
        ' values for the next entry.
        txtusername.Text = ""
        filldg()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        createuser()
    End Sub

    Private Sub dg_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles dg.CellContentClick
        userid1 = CStr(dg.CurrentRow.Cells("UserID").Value) ' Mono finds grid columns by name with case: the designer's names
        ' Only a click in the sl column loads the user; a click in any other column just records
        ' userid1.
        If e.ColumnIndex = dg.Columns("sl").Index Then
            Dim dt As New DataTable
            Dim obj As New rmdb
            dt = obj.fillgrid("select * from tblusermst where userid='" & Replace(userid1, "'", "''") & "'")
            ' When no row matches, the form is left as it was.
            If dt.Rows.Count >= 1 Then
                txtusername.Text = CStr(dt.Rows(0).Item("username"))
                txtusername.BackColor = Color.Gray
                ' The username is locked because updateuser uses it both as the new value and as
                ' the WHERE key.
                txtusername.ReadOnly = True
                Button1.Enabled = False
                Button2.Enabled = True

                ' Flag is compared as the string "0". Any other value checks rbb.
                If CStr(dt.Rows(0).Item("Flag")) = "0" Then
                    rba.Checked = True
                    rbb.Checked = False
                Else
                    rba.Checked = False
                    rbb.Checked = True
                End If
                If CStr(dt.Rows(0).Item("userpower")) = "100" Then
                    rb1.Checked = True
                    rb2.Checked = False
                Else
                    rb1.Checked = False
                    rb2.Checked = True
                End If
            End If
        End If
    End Sub

    Private Sub updateuser()
        If txtusername.Text = "" Then
            MsgBox("You must enter username to continue ")
            Exit Sub
        End If
        ' A password is required here too, because every update rewrites pwdsalt.
        If txtpwd1.Text = "" Then
            MsgBox("You must Enter password to continue ")
            Exit Sub
        End If
        If txtpwd2.Text = "" Then
            MsgBox(" You must Enter confirm  Password to continue ")
            Exit Sub
        End If
        If txtpwd1.Text <> txtpwd2.Text Then
            MsgBox("Confirm Password doesnt match with given Password ")
            Exit Sub
        End If
        Dim usertype As String
        If rb1.Checked = True Then
            usertype = "100"
        Else
            usertype = "200"
        End If
        Dim Status As Integer
        If rba.Checked = True Then
            Status = 0
        Else
            Status = 1
        End If
        Dim c As New rmdb
        Dim isql As StringBuilder = New StringBuilder()
        isql.Append("update tblusermst")
        isql.Append(" set username='" & Replace(txtusername.Text, "'", "''") & "'")
        isql.Append(",pwdsalt='" & SaltPassword(txtpwd2.Text) & "'")
        isql.Append(",userpower='" & usertype & "'")
        isql.Append(",flag='" & Status & "'")
        ' The row is matched on username, not userid1, and not on company or location.
        isql.Append(" where username='" & Replace(txtusername.Text, "'", "''") & "'")
        SqlHelper.ExecuteNonQuery(c.getConnection, CommandType.Text, isql.ToString())
        Dim saveok As GnMsgok
        saveok = New GnMsgok
        saveok.status = "Record Updated Successfully !"
        saveok.ShowDialog()
        ' Returns the form to create mode: the username is unlocked, Button1 is re-enabled and
        ' Button2 is disabled.
        txtusername.Text = ""
        txtusername.BackColor = SystemColors.Window
        txtusername.ReadOnly = False
        Button1.Enabled = True
        Button2.Enabled = False
        filldg()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        updateuser()
    End Sub
End Class
