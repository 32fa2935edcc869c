''' <summary>
''' Stand-in for WMI (System.Management), which Mono leaves unimplemented: any query answers one
''' object whose every property is this machine's id, read from /etc/machine-id.
''' </summary>
Namespace Global.System.Management
    Public Class ManagementObjectSearcher
        Public Sub New(query As String)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection From {New ManagementObject}
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return IO.File.ReadAllText("/etc/machine-id").Trim()
            End Get
        End Property
    End Class
End Namespace
