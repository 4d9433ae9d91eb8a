' Stand-in for WMI (System.Management), which this machine lacks: it answers only the
' members that Register.vb calls. A query of Win32_BIOS gives one object whose
' SerialNumber is this machine's id, read from /etc/machine-id; any other query, or a
' machine without that file, throws ManagementException.
Namespace System.Management

    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ManagementObject
        Private ReadOnly values As Dictionary(Of String, Object)

        Friend Sub New(ByVal values As Dictionary(Of String, Object))
            Me.values = values
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return values(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly queryString As String

        Public Sub New(ByVal scope As String, ByVal queryString As String)
            Me.queryString = queryString
        End Sub

        Public Function [Get]() As List(Of ManagementObject)
            If Not queryString.EndsWith(" FROM Win32_BIOS", StringComparison.OrdinalIgnoreCase) Then Throw New ManagementException("Invalid class: " & queryString)
            If Not IO.File.Exists("/etc/machine-id") Then Throw New ManagementException("No BIOS serial number on this machine")
            Dim bios As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            bios("SerialNumber") = IO.File.ReadAllText("/etc/machine-id").Trim()
            Return New List(Of ManagementObject) From {New ManagementObject(bios)}
        End Function
    End Class

End Namespace
