Imports System.Reflection

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives FormMain as a user does: the form is shown, and each modal dialog that a click opens
''' is read and closed from a timer that ticks inside the dialog's own loop.
''' </summary>
Friend Module Ui

    Sub WithForm(test As Action(Of WindowsApplication1.FormMain))
        Dim form As New WindowsApplication1.FormMain()
        form.Show()
        Application.DoEvents()
        Try
            test(form)
        Finally
            form.Close()
            form.Dispose()
        End Try
    End Sub

    ''' <summary>
    ''' Runs the action and returns each dialog it opened as "caption|text". Each dialog is
    ''' closed as Cancel, or answered with its accept button when accept is set.
    ''' </summary>
    Function Dialogs(action As Action, Optional accept As Boolean = False) As List(Of String)
        Dim seen As New List(Of String)
        Dim timer As New Timer With {.Interval = 100}
        AddHandler timer.Tick,
            Sub()
                For Each open As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    If TypeOf open Is WindowsApplication1.FormMain Then Continue For
                    Dim text As FieldInfo = open.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                    seen.Add(open.Text & "|" & If(text Is Nothing, "", CStr(text.GetValue(open))))
                    If accept Then open.BeginInvoke(New Action(AddressOf open.AcceptButton.PerformClick)) Else open.Close()
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return seen
    End Function

End Module
