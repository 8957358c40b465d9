''' <summary>
''' Gives COM clients the computer name and user name, each read from a new late-bound
''' WScript.Network object created on every property read; the three constants supply the GUIDs that
''' ComClass needs.
''' </summary>
<ComClass(Network.ClassId, Network.InterfaceId, Network.EventsId)> _
Public Class Network

    Public Const ClassId As String = "e1e6cd67-36d6-4226-b28d-3c26fc5ba913"
    Public Const InterfaceId As String = "62b8f1d9-6064-47f7-9161-93daedc8f31e"
    Public Const EventsId As String = "26c965eb-62ec-4d9d-a560-64ea7e0a57ee"

    Public Sub New()
        MyBase.New()
    End Sub

    Public Overloads ReadOnly Property ComputerName() As String
        Get
            ' Any error, such as WScript.Network being unavailable, jumps to the label and returns
            ' an empty string rather than raising to the COM caller.
            On Error GoTo Exception

            Dim objNetwork As Object = CreateObject("WScript.Network")
            Return objNetwork.ComputerName()
Exception:
            Return ""
        End Get
    End Property

    Public Overloads ReadOnly Property UserName() As String
        Get
            ' Uses the same empty-string fallback as ComputerName.
            On Error GoTo Exception

            Dim objNetwork As Object = CreateObject("WScript.Network")
            Return objNetwork.UserName()
Exception:
            Return ""
        End Get
    End Property


End Class
