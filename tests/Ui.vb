' Windows Forms under Mono is not safe across threads: one test at a time.
<Assembly: Xunit.CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Drives the forms as a user would: pumps messages and answers modal dialogs.</summary>
Public Module Ui

    ''' <summary>Processes window messages for a while, so that Load, timers and painting run.</summary>
    Public Sub Pump(Optional ByVal ms As Integer = 100)
        Dim vEnd As Date = Now.AddMilliseconds(ms)
        Do
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop While Now < vEnd
    End Sub

    ''' <summary>Raises a control's protected event On&lt;name&gt; with e, as a user's action does.</summary>
    Public Sub Raise(ByVal c As Object, ByVal name As String, ByVal e As EventArgs)
        c.GetType().GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {e.GetType()}, Nothing).Invoke(c, {e})
    End Sub

    ''' <summary>
    ''' Runs action, which opens a modal dialog (a form or a message box), and calls answer with that
    ''' dialog; answer must close it. Returns the dialog. Fails when no dialog opened, and closes one
    ''' that answer left open after ten seconds.
    ''' </summary>
    Public Function Modal(ByVal action As Action, ByVal answer As Action(Of Form)) As Form
        Dim vBefore As New List(Of Form)(Application.OpenForms.Cast(Of Form)())
        Dim vDialog As Form = Nothing
        Dim vError As Exception = Nothing
        Dim vStarted As Date = Now
        Dim vTimer As New Timer With {.Interval = 50}
        AddHandler vTimer.Tick,
            Sub()
                Dim vNew As Form = Application.OpenForms.Cast(Of Form)().LastOrDefault(
                    Function(f) f.Modal AndAlso f.Visible AndAlso Not vBefore.Contains(f))
                If vNew Is Nothing Then Exit Sub
                If vDialog Is Nothing Then
                    vDialog = vNew
                    Try
                        answer(vDialog)
                    Catch ex As Exception
                        vError = ex
                        vDialog.DialogResult = DialogResult.Cancel
                    End Try
                ElseIf Now > vStarted.AddSeconds(10) Then
                    vError = New Exception("the dialog '" & vNew.Text & "' was left open")
                    vNew.DialogResult = DialogResult.Cancel
                End If
            End Sub
        vTimer.Start()
        Try
            action()
        Finally
            vTimer.Stop()
            vTimer.Dispose()
        End Try
        If vError IsNot Nothing Then Throw New Exception("answering the dialog failed: " & vError.Message, vError)
        If vDialog Is Nothing Then Throw New Exception("no dialog opened")
        Return vDialog
    End Function

    ''' <summary>Answers a message box with the given button; returns the message box's text.</summary>
    Public Function MsgAnswer(ByVal action As Action, Optional ByVal result As DialogResult = DialogResult.OK) As String
        Dim vText As String = ""
        Modal(action, Sub(f)
                          vText = MessageText(f)
                          f.DialogResult = result
                      End Sub)
        Return vText
    End Function

    ''' <summary>The message a message box shows (Mono's MessageBoxForm keeps it in a private field).</summary>
    Public Function MessageText(ByVal box As Form) As String
        Dim vField As FieldInfo = box.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
        If vField Is Nothing Then Return box.Text
        Return CStr(vField.GetValue(box))
    End Function

End Module
