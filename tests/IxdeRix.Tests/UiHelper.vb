Imports System.Reflection

''' <summary>
''' Answers the message boxes and dialogs that the code under test opens, so that no test hangs.
''' A Windows Forms timer on the test's thread looks at the open forms while a modal loop runs.
''' </summary>
Public Module UiHelper

    Private ReadOnly timers As New List(Of Timer)

    Private Function Watch(ByVal look As Action) As Timer
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick, Sub() look()
        t.Start()
        timers.Add(t)
        Return t
    End Function

    ''' <summary>Stops every watcher that an earlier call started.</summary>
    Public Sub StopWatching()
        For Each t As Timer In timers
            t.Stop()
            t.Dispose()
        Next
        timers.Clear()
    End Sub

    ''' <summary>Answers every message box with the result; the list collects their texts.</summary>
    Public Function AnswerMessageBoxes(ByVal result As DialogResult) As List(Of String)
        StopWatching()
        Dim texts As New List(Of String)
        Watch(Sub()
                  For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                      If f.GetType.Name = "MessageBoxForm" AndAlso f.Visible Then
                          Dim field As FieldInfo = f.GetType.GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                          texts.Add(If(field Is Nothing, f.Text, CStr(field.GetValue(f))))
                          f.DialogResult = result
                      End If
                  Next
              End Sub)
        Return texts
    End Function

    ''' <summary>Picks the value in a grid's combo cell (row -1: the new-row line) as a user does: the cell, a key, the item in its
    ''' list with the mouse, or with the keys and then the key given (Enter, Tab); Nothing picks none. True when the list had the
    ''' focus, as keys need.</summary>
    Public Function Vaelg(ByVal g As DataGridView, ByVal raekke As Integer, ByVal kolonne As Integer, ByVal vaerdi As Object, Optional ByVal tast As Keys = Keys.None) As Boolean
        g.CurrentCell = g(kolonne, If(raekke < 0, g.NewRowIndex, raekke))
        Application.DoEvents()
        g.BeginEdit(False)
        Dim liste = CType(g.EditingControl, ComboBox), fokus = liste.Focused
        If vaerdi IsNot Nothing Then liste.SelectedValue = vaerdi
        If tast <> Keys.None Then
            GetType(Control).GetMethod("OnPreviewKeyDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(liste, {New PreviewKeyDownEventArgs(tast)})
        Else
            GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(liste, {EventArgs.Empty})
        End If
        Return fokus
    End Function

    ''' <summary>Clicks the point of the control as a user does, with the X server's pointer (xdotool), and lets the program take it.</summary>
    Public Sub Klik(ByVal c As Control, ByVal p As Drawing.Point)
        p = c.PointToScreen(p)
        Xdotool(String.Format("mousemove --sync {0} {1} click 1", p.X, p.Y))
    End Sub

    ''' <summary>Runs xdotool (keys as a user presses them: "key alt+Down") and lets the program take what it did.</summary>
    Public Sub Xdotool(ByVal handling As String)
        Process.Start("xdotool", handling).WaitForExit()
        Dim slut = Now.AddMilliseconds(400)
        While Now < slut
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Runs the action once on the next visible dialog of type T that opens after this call.</summary>
    Public Sub OnDialog(Of T As Form)(ByVal action As Action(Of T))
        Dim done As Boolean = False
        Dim before As List(Of Form) = Application.OpenForms.Cast(Of Form).ToList()
        Watch(Sub()
                  If done Then Exit Sub
                  Dim f As T = Application.OpenForms.OfType(Of T).FirstOrDefault(Function(x) x.Visible AndAlso Not before.Contains(x))
                  If f IsNot Nothing Then
                      done = True
                      action(f)
                  End If
              End Sub)
    End Sub

End Module
