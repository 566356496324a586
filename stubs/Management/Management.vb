' Stand-in for System.Management (WMI): "Select * From Win32_Processor" answers one processor
' whose ProcessorID is this machine's ID (/etc/machine-id).
Namespace System.Management

    Public Class ManagementObjectSearcher
        Implements IDisposable

        Public Sub New(ByVal queryString As String)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection From {New ManagementObject}
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Implements IDisposable

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                ' Any property name gives the machine ID here; WMI returns the named property
                ' instead.
                Return IO.File.ReadAllText("/etc/machine-id").Trim().ToUpperInvariant()
            End Get
        End Property

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

End Namespace
