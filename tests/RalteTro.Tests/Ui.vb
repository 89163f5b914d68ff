Imports System.Reflection

''' <summary>
''' Runs a step of a form the way a user would, closing each message box it opens and keeping
''' what it said, so that a test can go on through the program's own dialogs.
''' </summary>
Module Ui
    Function Run(action As Action) As List(Of String)
        Dim seen As New List(Of String)
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        seen.Add(f.Text & ": " & CStr(text?.GetValue(f)))
                        f.Close()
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
End Module
