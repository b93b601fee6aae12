Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the program's forms the way a user would: answers its message boxes.</summary>
Module Ui
    ''' <summary>Runs the action; every message box it shows is answered with the given button. Returns their texts.</summary>
    Function Answering(ByVal answer As DialogResult, ByVal action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Watching(Sub(watch)
                     For Each box As Form In Application.OpenForms.Cast(Of Form)().ToList()
                         If box.GetType().Name = "MessageBoxForm" AndAlso box.DialogResult = DialogResult.None Then
                             seen.Add(CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box)))
                             box.DialogResult = answer
                         End If
                     Next
                 End Sub, action)
        Return seen
    End Function

    ''' <summary>Runs the action while a timer calls tick every 30 ms, so that a test can deal with the modal windows the action opens.</summary>
    Sub Watching(ByVal tick As Action(Of Timer), ByVal action As Action)
        Dim watch As New Timer With {.Interval = 30}
        AddHandler watch.Tick, Sub() tick(watch)
        watch.Start()
        Try
            action()
        Finally
            watch.Stop()
        End Try
    End Sub

    ''' <summary>Logs in through the login form as the program starts it; returns the main menu it opens, loaded for this user.</summary>
    Function LogIn(ByVal user As String, ByVal password As String) As NORRIREX.mainMenu
        Environment.CurrentDirectory = AppDomain.CurrentDomain.BaseDirectory
        Dim loginWindow As NORRIREX.loginForm = Global.NORRIREX.My.MyProject.Forms.loginForm
        loginWindow.Show()
        loginWindow.tbxUsername.Text = user
        loginWindow.tbxPassword.Text = password
        Assert.Empty(Messages(Sub() loginWindow.btnLogin.PerformClick()))
        Dim opened As NORRIREX.mainMenu = Global.NORRIREX.My.MyProject.Forms.mainMenu
        Assert.True(opened.Visible)
        opened.Hide()
        ' The program loads its main menu once, for the user of its one login: each login here
        ' stands for a new start, so a new main menu is set up by its Load for this user.
        Dim menu As New NORRIREX.mainMenu
        menu.Show()
        Return menu
    End Function

    ''' <summary>Runs the action and returns the texts of the message boxes it shows, each answered OK.</summary>
    Function Messages(ByVal action As Action) As List(Of String)
        Return Answering(DialogResult.OK, action)
    End Function

    ''' <summary>Clicks the entry of the form's menu strips that shows the bar item's caption, as a user does.</summary>
    Sub ClickMenu(ByVal form As Form, ByVal item As DevExpress.XtraBars.BarItem)
        form.Controls.OfType(Of MenuStrip)().SelectMany(Function(strip) MenuEntries(strip.Items)).First(Function(entry) entry.Text = item.Caption).PerformClick()
    End Sub

    ''' <summary>Clicks the form's menu entry for the bar item and returns the screen of that type it opened.</summary>
    Function OpenFromMenu(Of T As Form)(ByVal form As Form, ByVal item As DevExpress.XtraBars.BarItem) As T
        ClickMenu(form, item)
        Return Application.OpenForms.OfType(Of T)().Last()
    End Function

    ''' <summary>The menu entries with those of their drop-downs, in menu order.</summary>
    Private Function MenuEntries(ByVal items As ToolStripItemCollection) As IEnumerable(Of ToolStripMenuItem)
        Return items.OfType(Of ToolStripMenuItem)().SelectMany(Function(entry) {entry}.Concat(MenuEntries(entry.DropDownItems)))
    End Function
End Module

''' <summary>What a user does with the mouse and keyboard that code can't call directly.</summary>
Module Keyboard
    ''' <summary>Moves the focus out of the control, raising its Leave event.</summary>
    Sub LeaveControl(ByVal control As Control)
        GetType(Control).GetMethod("OnLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(control, {EventArgs.Empty})
    End Sub

    ''' <summary>Clicks with the mouse the middle of the grid's cell in the row and the column of the field.</summary>
    Sub ClickCell(ByVal grid As DevExpress.XtraGrid.GridControl, ByVal row As Integer, ByVal field As String)
        Dim cells = grid.Controls.OfType(Of DataGridView)().Single()
        Dim box = cells.GetCellDisplayRectangle(cells.Columns.Cast(Of DataGridViewColumn)().Single(Function(c) c.DataPropertyName = field).Index, row, False)
        Dim click As New MouseEventArgs(MouseButtons.Left, 1, box.X + box.Width \ 2, box.Y + box.Height \ 2, 0)
        For Each name In {"OnMouseDown", "OnMouseUp"}
            GetType(DataGridView).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(cells, {click})
        Next
    End Sub
End Module

''' <summary>The program's database, read and set up the way its screens do.</summary>
Module Database
    Function Query(ByVal sql As String, ParamArray values() As Object) As DataTable
        Dim table As New DataTable
        Using connection As New SqlClient.SqlConnection(assetModule.getSqlConnectionStr())
            Dim command As New SqlClient.SqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Call New SqlClient.SqlDataAdapter(command).Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>The first value the query gives; Nothing when it gives no rows.</summary>
    Function Scalar(ByVal sql As String, ParamArray values() As Object) As Object
        Dim table As DataTable = Query(sql, values)
        Return If(table.Rows.Count > 0, table.Rows(0)(0), Nothing)
    End Function
End Module
