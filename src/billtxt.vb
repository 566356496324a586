' Writes a plain-text bill for one bill number to D:\MyFile1.txt when the button is clicked. It
' runs three readers on vw_billprinting: one gives the header row, one loops over every item line,
' and one returns the summed amount for the grand total. The Finally block closes each reader that
' was opened, and then the writer and the stream, even when a query throws.
Imports System.IO
Imports System.Data.SqlClient
Imports System.Data.OleDb
Public Class billtxt

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fs As New FileStream("D:\MyFile1.txt", FileMode.Create)
        Dim sw As New StreamWriter(fs)
        Dim mydbobj As New rmdb()
        Dim rt As SqlDataReader = Nothing
        Dim rt1 As SqlDataReader = Nothing
        Dim rs As SqlDataReader = Nothing
        Dim rowno As Integer
        Try
            rt = SqlHelper.ExecuteReader(mydbobj.getConnection, CommandType.Text, "Select * from vw_billprinting where billno='108'")
            rt1 = SqlHelper.ExecuteReader(mydbobj.getConnection, CommandType.Text, "Select * from vw_billprinting where billno='108'")

            ' A format item such as {0,15} right-aligns its value in a field 15 characters wide
            ' and pads it with spaces on the left.
            sw.WriteLine("{0,15}", "THE Demo Restaurant")
            sw.WriteLine("{0,15}", "Address")
            sw.WriteLine("{0,15}", "Ph---")
            ' Only the first row supplies the bill number, date and table. If the bill has no
            ' rows, Read returns False and the Item calls that follow fail.
            rt1.Read()
            sw.WriteLine("-----------------------------------------------------------------------")
            sw.WriteLine("{0,7}{1,7} {2,10}{3,10},{4,10}{5,10}", "BILL NO:", rt1.Item("bILLNO"), " Bill Date:", rt1.Item("Billdt1"), "Table:", rt1.Item("tblname"))

            sw.WriteLine("-----------------------------------------------------------------------")
            sw.WriteLine("{0,20}{1,7}{2,10}{3,10}{4,10}{5,10}", "Item", "Qty", "Rate", "Disc(%) ", "TaxRate(%) ", "Amount")
            sw.WriteLine("-----------------------------------------------------------------------")

            While (rt.Read())
                sw.WriteLine("{0,20}{1,7}{2,10}{3,10}{4,10}{5,10}", rt.Item("productname"), rt.Item("qty"), rt.Item("rate"), rt.Item("discount"), rt.Item("taxrate"), rt.Item("Amount"))

            End While
            sw.WriteLine("-----------------------------------------------------------------------")
            rs = SqlHelper.ExecuteReader(mydbobj.getConnection, CommandType.Text, "Select sum(amount) as Totamt from vw_billprinting where billno='108'")
            rs.Read()
            ' Math.Round with no digit count rounds halves to even, so a total of 12.5 prints as
            ' 12 and 13.5 prints as 14.
            sw.WriteLine("{0,35}{1,7}{2,10}", "Grand Total Rs:", ":", Math.Round(rs.Item("totamt")))

            sw.WriteLine("-----------------------------------------------------------------------")
            sw.WriteLine(" .")
            sw.WriteLine("")
            sw.WriteLine("E & O.E")
        Finally
            If rs IsNot Nothing Then rs.Close()
            If rt1 IsNot Nothing Then rt1.Close()
            If rt IsNot Nothing Then rt.Close()
            ' The writer is closed before the stream so that its buffered text reaches the file
            ' first.
            sw.Close()
            fs.Close()
        End Try
    End Sub
End Class
