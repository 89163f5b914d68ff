Imports System.Reflection

''' <summary>
''' Runs a step of a form the way a user would. Each message box it opens is closed and what it said
''' is kept; each other window that opens (a modal dialog of the program) is handed to onForm once,
''' which fills it in and clicks, as a user would.
''' </summary>
Module Ui
    Function Run(action As Action, Optional onForm As Action(Of Form) = Nothing) As List(Of String)
        Dim seen As New List(Of String)
        Dim handled As New HashSet(Of Form)
        Dim before As New HashSet(Of Form)(Application.OpenForms.Cast(Of Form))
        Dim t As New Timer With {.Interval = 50}
        AddHandler t.Tick,
            Sub()
                For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                    If f.GetType().Name = "MessageBoxForm" Then
                        Dim text = f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                        seen.Add(f.Text & ": " & CStr(text?.GetValue(f)))
                        f.Close()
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
End Module
