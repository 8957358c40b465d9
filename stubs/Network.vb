' Stand-in for Windows Script Host's WScript.Network object, which this machine lacks.
' Under Mono, CreateObject("WScript.Network") finds it by its ProgId.
<Runtime.InteropServices.ProgId("WScript.Network")>
Public Class Network

    Public ReadOnly Property ComputerName() As String
        Get
            Return Environment.MachineName
        End Get
    End Property

    Public ReadOnly Property UserName() As String
        Get
            Return Environment.UserName
        End Get
    End Property

End Class
