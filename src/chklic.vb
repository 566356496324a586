' Reads the processor ID through WMI, either encrypted with a fixed passphrase or as plain text,
' and compares a string with the contents of a license file. Both read functions return from
' inside the loop at the first Win32_Processor object, so on a machine with several processors
' only the first ID is used.
Imports System.Management
Public Class chklic

    Public Function read_licId() As String
        Dim Mos As New ManagementObjectSearcher("Select * From Win32_Processor")
        Dim MoC As ManagementObjectCollection = _
            Mos.Get
        Dim Mo As ManagementObject

        For Each Mo In MoC
            Dim c As New Crypter
            Return c.EncryptString128Bit(Mo("ProcessorID"), "LICENSE_PASSPHRASE_PLACEHOLDER")
        Next

        Mos.Dispose()
        Mos = Nothing
        Mo.Dispose()
        Mo = Nothing
    End Function

    Public Function read_licIdvalue() As String
        Dim Mos As New ManagementObjectSearcher("Select * From Win32_Processor")
        Dim MoC As ManagementObjectCollection = _
            Mos.Get
        Dim Mo As ManagementObject

        For Each Mo In MoC
            Return Mo("ProcessorID")
        Next

        Mos.Dispose()
        Mos = Nothing
        Mo.Dispose()
        Mo = Nothing
    End Function

    Public Function valdatelic(ByVal Filestr As String, ByVal Idstr As String) As Boolean
        ' Returns True only when the two strings match exactly.
        If (Filestr = Idstr) Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' The text of cherry.lic in the working folder, or "" when there is none.
    ''' </summary>
    Public Function readlic_file() As String
        ' The relative path is resolved against the current working directory, which is not always
        ' the folder that holds the executable.
        If Not System.IO.File.Exists("cherry.lic") Then Return ""
        Return System.IO.File.ReadAllText("cherry.lic")
    End Function
End Class
