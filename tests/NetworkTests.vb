''' <summary>
''' xUnit facts checking that each new LocalMachine.Network reports the same machine and user names
''' Environment returns directly.
''' </summary>
Public Class NetworkTests

    <Fact>
    Public Sub ComputerNameIsThisMachinesName()
        Assert.Equal(Environment.MachineName, New LocalMachine.Network().ComputerName)
    End Sub

    <Fact>
    Public Sub UserNameIsTheCurrentUsersName()
        Assert.Equal(Environment.UserName, New LocalMachine.Network().UserName)
    End Sub

End Class
