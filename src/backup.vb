''' <summary>
''' Writes the rows of every table of the database, with their schema, to the XML file in txtfile.
''' </summary>
Public Class backup

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            txtfile.Text = SaveFileDialog1.FileName
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If txtfile.Text = "" Then
            GnMsgok.status = "Choose the backup file first"
            GnMsgok.ShowDialog()
            Exit Sub
        End If
        Dim db As New rmdb
        Dim ds As New DataSet("dbo")
        Dim t As DataTable
        ' The tables of the dbo schema; views are left out since their rows come from the tables.
        For Each r As DataRow In SqlHelper.ExecuteDataset(db.getConnection, CommandType.Text, "Select table_name from information_schema.tables where table_schema='dbo' and table_type='BASE TABLE'").Tables(0).Rows
            t = SqlHelper.ExecuteDataset(db.getConnection, CommandType.Text, "Select * from [" & r(0) & "]").Tables(0)
            t.TableName = r(0)
            ds.Tables.Add(t.Copy)
        Next
        ds.WriteXml(txtfile.Text, XmlWriteMode.WriteSchema)
        GnMsgok.status = "Backup saved to " & txtfile.Text
        GnMsgok.ShowDialog()
        Me.Close()
    End Sub
End Class
