''' <summary>
''' Late-binds an object by ProgId and prints its computer name, then user name.
''' </summary>
Module Program

    Sub Main()
        Dim objNetwork As Object = CreateObject("LocalMachine.Network")
        Console.WriteLine(objNetwork.ComputerName)
        Console.WriteLine(objNetwork.UserName)
    End Sub

End Module
