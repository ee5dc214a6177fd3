' Hosts UserControlAuth in a Form, as another program would.
Module HostControl

    Sub Main()
        Dim host As New Form With {.Text = "UserControlAuth", .AutoSize = True}
        host.Controls.Add(New jalbeTor.UserControlAuth())
        Application.Run(host)
    End Sub

End Module
