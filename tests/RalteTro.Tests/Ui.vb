Imports System.Reflection

''' <summary>
''' Runs a step of a form the way a user would. Each message box it opens is closed and what it said
''' is kept; each other window that opens (a modal dialog of the program) is handed to onForm once,
''' which fills it in and clicks, as a user would. With an answer, each message box is answered with it
''' instead (Yes to a question).
''' </summary>
Module Ui
    Function Run(action As Action, Optional onForm As Action(Of Form) = Nothing, Optional answer As DialogResult = DialogResult.None) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        If answer <> DialogResult.None AndAlso Not handled.Add(f) Then Continue For
                        Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        seen.Add(f.Text & ": " & CStr(text?.GetValue(f)))
                        If answer = DialogResult.None Then f.Close() Else f.DialogResult = answer
                    ElseIf onForm IsNot Nothing AndAlso f.Visible AndAlso Not before.Contains(f) AndAlso handled.Add(f) Then
                        onForm(f)
                    End If
                Next
            End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
        End Try
        Return seen
    End Function

    ''' <summary>
    ''' Opens a dialog over a window as the program does, presses the button that closes it (the
    ''' closeButton of the dialog that opens) and answers Yes; tells whether the dialog opened and the window
    ''' under it takes input again (under Mono a dialog that disposes itself in its handler leaves it disabled).
    ''' </summary>
    Function ClosedAndUnderEnabled(under As Form, open As Action, closeButton As Func(Of Form, Button)) As Boolean
        Dim pressed = False
        Run(open,
            Sub(w)
                Dim b = closeButton(w)
                If b Is Nothing Then Return
                pressed = True
                w.BeginInvoke(New MethodInvoker(AddressOf b.PerformClick))
            End Sub, DialogResult.Yes)
        Return pressed AndAlso under.Enabled
    End Function
End Module
