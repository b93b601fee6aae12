Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms the way a user would: answers its message boxes.</summary>
Module Ui
    ''' <summary>Runs the action; every message box it shows is answered with the given button. Returns their texts.</summary>
    Function Answering(ByVal answer As DialogResult, ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim watch As New Timer With {.Interval = 30}
        AddHandler watch.Tick, Sub()
                                   For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                       If box.GetType().Name = "MessageBoxForm" AndAlso box.DialogResult = DialogResult.None Then
                                           seen.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                                           box.DialogResult = answer
                                       End If
                                   Next
                               End Sub
        watch.Start()
        Try
            action()
        Finally
            watch.Stop()
        End Try
        Return seen
    End Function

    ''' <summary>Logs in through the login form as the program starts it; returns the main menu it opens.</summary>
    Function LogIn(ByVal user As String, ByVal password As String) As NORRIREX.mainMenu
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim loginWindow As NORRIREX.loginForm = Global.NORRIREX.My.MyProject.Forms.loginForm
        loginWindow.Show()
        loginWindow.tbxUsername.Text = user
        loginWindow.tbxPassword.Text = password
        Assert.Empty(Messages(Sub() loginWindow.btnLogin.PerformClick()))
        Return Global.NORRIREX.My.MyProject.Forms.mainMenu
    End Function

    ''' <summary>Runs the action and returns the texts of the message boxes it shows, each answered OK.</summary>
    Function Messages(ByVal action As Action) As List(Of String)
        Return Answering(DialogResult.OK, action)
    End Function
End Module
