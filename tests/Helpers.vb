<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Module Helpers

    ''' <summary>The program's default form instances, as its own code reaches them.</summary>
    ReadOnly Property Forms As bank_interface.My.MyProject.MyForms
        Get
            Return bank_interface.My.MyProject.Forms
        End Get
    End Property

    ''' <summary>A fresh data file of the test's own, then admin / admin at the login form.</summary>
    Sub LogIn()
        bankdata.Open(IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString() & ".xml"))
        Forms.Login.Show()
        Forms.Login.txtUser.Text = "admin"
        Forms.Login.txtPassword.Text = "admin"
        Forms.Login.btnLogin.PerformClick()
    End Sub

    ''' <summary>Runs the action and closes the message box that it shows; returns the box's text.</summary>
    Function Answer(ByVal action As Action) As String
        Dim text As String = Nothing
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick, Sub()
                                   For Each f As Form In Application.OpenForms
                                       If f.GetType().Name = "MessageBoxForm" Then
                                           text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
                                           f.Close()
                                           Exit For
                                       End If
                                   Next
                               End Sub
        timer.Start()
        action()
        timer.Dispose()
        Return text
    End Function
End Module
