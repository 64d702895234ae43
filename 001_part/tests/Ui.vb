''' <summary>
''' Drives the program as a user does: the main window built as Module_soft.Main builds it, and
''' the modal windows (MessageBox, the program's dialogs) answered in turn from a Forms timer.
''' </summary>
Module Ui
    Private ReadOnly pending As New Queue(Of Action(Of Form))
    ''' <summary>The text of each MessageBox answered, in order.</summary>
    Public ReadOnly Messages As New List(Of String)

    ''' <summary>Builds the main window with no saved settings and runs its Load.</summary>
    Function OpenMain(Optional ByVal keepConfig As Boolean = False) As redblue
        If Not keepConfig Then IO.File.Delete(IO.Path.Combine(Application.StartupPath, "cofig.cfg"))
        Messages.Clear()
        Dim main As New redblue
        main.Show()
        Application.DoEvents()
        Return main
    End Function

    ''' <summary>Runs SQL on data\daletou.mdb beside the program and returns the first column of the first row.</summary>
    Function Sql(ByVal text As String) As Object
        Using db As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & IO.Path.Combine(Application.StartupPath, "data", "daletou.mdb") & ";Pooling=False")
            db.Open()
            Return New Mono.Data.Sqlite.SqliteCommand(text, db).ExecuteScalar()
        End Using
    End Function

    ''' <summary>Queues what to do with each modal window that the code under test opens next.</summary>
    Sub Answer(ByVal ParamArray actions() As Action(Of Form))
        For Each a In actions
            pending.Enqueue(a)
        Next
        Dim ticker As New Timer With {.Interval = 30}
        AddHandler ticker.Tick, AddressOf Tick
        ticker.Start()
    End Sub

    ''' <summary>Closes a modal window with the given result, noting a MessageBox's text.</summary>
    Function Reply(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(f)
                   Dim text = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                   If text IsNot Nothing Then Messages.Add(CStr(text.GetValue(f)))
                   f.DialogResult = result
               End Sub
    End Function

    ''' <summary>Answers a file dialog (under Mono a form of its own): types the path as the file name and presses its OK button.</summary>
    Function FileName(ByVal path As String) As Action(Of Form)
        Return Sub(f)
                   For Each c As Control In f.Controls
                       If TypeOf c Is ComboBox AndAlso CType(c, ComboBox).DropDownStyle = ComboBoxStyle.DropDown Then c.Text = path
                   Next
                   CType(f.AcceptButton, Button).PerformClick()
               End Sub
    End Function

    ''' <summary>Toggles the main window's number buttons so that just these front and back numbers are picked.</summary>
    Sub Pick(ByVal main As redblue, ByVal front As String, ByVal back As String)
        Check(main.Panel_redball, front.Split(" "c))
        Check(main.Panel_blueball, back.Split(" "c))
    End Sub

    ''' <summary>Checks just the number buttons of a panel whose text is one of these numbers.</summary>
    Sub Check(ByVal panel As Panel, ByVal ParamArray nums() As String)
        For Each cb As CheckBox In panel.Controls
            cb.Checked = nums.Contains(cb.Text.Trim)
        Next
    End Sub

    ''' <summary>The ticket lines of the main window's result grid, as shown.</summary>
    Function Lines(ByVal main As redblue) As String()
        Return (From r As DataGridViewRow In main.DataGridView_touzhu.Rows Select CStr(r.Cells(1).Value)).ToArray()
    End Function

    ''' <summary>Clicks a control that has no PerformClick, such as a condition's name label.</summary>
    Sub Click(ByVal c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Runs an action in a modal window of type T, then closes it with the result.</summary>
    Function InDialog(Of T As Form)(ByVal act As Action(Of T), Optional ByVal result As DialogResult = DialogResult.OK) As Action(Of Form)
        Return Sub(f)
                   act(CType(f, T))
                   If f.Visible Then f.DialogResult = result
               End Sub
    End Function

    Private Sub Tick(ByVal sender As Object, ByVal e As EventArgs)
        If pending.Count = 0 Then CType(sender, Timer).Dispose() : Exit Sub
        Dim top As Form = Nothing
        For Each f As Form In Application.OpenForms
            If f.Modal AndAlso f.Visible Then top = f
        Next
        If top IsNot Nothing Then pending.Dequeue()(top)
    End Sub
End Module
