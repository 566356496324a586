''' <summary>
''' Lets the user pick a date range and load two purchase-id dropdowns, then print the purchase
''' orders whose ids fall between the two chosen ids. Changing either date picker builds
''' month/day/year strings from both pickers and refills both dropdowns with the same query, so the
''' two lists always show the same range. The print button queries vw_purchaseorderprint for that id
''' span, hands the rows to the print_po1 report and shows it in the crv viewer.
''' </summary>
Public Class printpo

    ''' <summary>
    ''' The query drops the time of day from purchasedt by flooring its float form, so a purchase
    ''' late on the to-date still matches. Value and display member are both purchaseid, so
    ''' SelectedValue is the id itself.
    ''' </summary>
    Private Sub fillpurchaseids(ByVal fromdt As String, ByVal todt As String, ByVal cmb As ComboBox)
        Dim rp As New rmdb

        cmb.ValueMember = "purchaseid".ToString
        cmb.DisplayMember = "purchaseid".ToString
        cmb.DataSource = SqlHelper.ExecuteDataset(rp.getConnection, CommandType.Text, "Select purchaseid from tblpurchasemst where cast(floor(cast(purchasedt as float))as datetime) >= '" & fromdt & "' and cast(floor(cast(purchasedt as float))as datetime) <= '" & todt & "'").Tables(0)


    End Sub

    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ddto.SelectedIndexChanged
    End Sub

    Private Sub todt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles todt.ValueChanged
        Dim fd, td As String
        ' Month, day and year are joined without zero padding: the third day of the fourth month
        ' becomes 4/3/ followed by the year.
        fd = fromdt.Value.Month & "/" & fromdt.Value.Day & "/" & fromdt.Value.Year
        td = todt.Value.Month & "/" & todt.Value.Day & "/" & todt.Value.Year
        fillpurchaseids(fd, td, ddfrom)
        fillpurchaseids(fd, td, ddto)

    End Sub

    Private Sub fromdt_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles fromdt.ValueChanged
        Dim fd, td As String
        fd = fromdt.Value.Month & "/" & fromdt.Value.Day & "/" & fromdt.Value.Year
        td = todt.Value.Month & "/" & todt.Value.Day & "/" & todt.Value.Year
        fillpurchaseids(fd, td, ddfrom)
        fillpurchaseids(fd, td, ddto)

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim rp As New rmdb

        ' Single quotes in each selected id are doubled so the value stays inside its quoted
        ' literal.
        print_po1.SetDataSource(rp.fillgrid("Select * from vw_purchaseorderprint where purchaseid >= '" & Replace(CStr(ddfrom.SelectedValue), "'", "''") & "' and purchaseid <='" & Replace(CStr(ddto.SelectedValue), "'", "''") & "'"))
        With crv
            ' The report source is set only after SetDataSource, so the viewer shows the rows just
            ' loaded.
            .ReportSource = print_po1
            .Refresh()
        End With
    End Sub

    Private Sub printpo_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize

    End Sub
End Class
