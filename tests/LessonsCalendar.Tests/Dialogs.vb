''' <summary>
''' Answers the modal dialogs (message boxes, file dialogs, the program's own dialogs) that open
''' while a test runs an action, so that no dialog is left open.
''' </summary>
Public Module Dialogs

    ''' <summary>
    ''' Runs the action; each modal dialog that opens meanwhile goes to the next answer in turn
    ''' (with none left it is cancelled, or after a failed answer given No, so that a window asking
    ''' to save its changes closes). Returns the text of each dialog seen.
    ''' </summary>
    Public Function Answering(ByVal action As Action, ByVal ParamArray answers() As Action(Of Form)) As List(Of String)
        Dim seen As New List(Of String)
        Dim queue As New Queue(Of Action(Of Form))(answers)
        ' Dialogs already open belong to an outer call.
        Dim handled As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim busy As Boolean = False
        Dim failure As Exception = Nothing
        Dim tmr As New Timer With {.Interval = 300}
        AddHandler tmr.Tick,
            Sub()
                If busy Then Exit Sub
                For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If frm.Modal AndAlso frm.Visible AndAlso Not handled.Contains(frm) Then
                        handled.Add(frm)
                        seen.Add(DialogText(frm))
                        busy = True
                        Try
                            If queue.Count > 0 Then queue.Dequeue()(frm) Else frm.DialogResult = If(failure Is Nothing, DialogResult.Cancel, DialogResult.No)
                        Catch ex As Exception
                            failure = ex
                            ' Later, as the window may ask something on closing, which this tick then can't answer.
                            frm.BeginInvoke(Sub() frm.DialogResult = DialogResult.Cancel)
                        End Try
                        busy = False
                        Exit For
                    End If
                Next
            End Sub
        tmr.Start()
        Try
            action()
        Finally
            tmr.Stop()
            tmr.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("An answer failed", failure)
        Return seen
    End Function

    Public Function Reply(ByVal result As DialogResult) As Action(Of Form)
        Return Sub(frm) frm.DialogResult = result
    End Function

    ''' <summary>Presses the dialog's button of that text, as a user does.</summary>
    Public Function Press(ByVal sButton As String) As Action(Of Form)
        Return Sub(frm) AllControls(frm).OfType(Of Button).First(Function(btn) btn.Text = sButton).PerformClick()
    End Function

    Private Function AllControls(ByVal ctl As Control) As IEnumerable(Of Control)
        Return ctl.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>A message box's own text, else the window's title.</summary>
    Private Function DialogText(ByVal frm As Form) As String
        Dim fld = frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        If fld Is Nothing Then Return frm.Text
        Return CStr(fld.GetValue(frm))
    End Function

    ''' <summary>Types the file name into a file dialog and presses Save or Open.</summary>
    Public Function ChooseFile(ByVal sFile As String) As Action(Of Form)
        Return Sub(frm)
                   frm.Controls.OfType(Of ComboBox).First(Function(cbo) cbo.DropDownStyle = ComboBoxStyle.DropDown).Text = sFile
                   frm.Controls.OfType(Of Button).First(Function(btn) btn.Text = "Save" OrElse btn.Text = "Open").PerformClick()
               End Sub
    End Function
End Module
