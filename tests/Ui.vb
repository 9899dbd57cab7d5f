''' <summary>
''' Drives the program's forms on the test's own thread, as a user would: the main form is shown,
''' and message boxes are answered here, so that no test waits for a click.
''' </summary>
Module Ui

    Function ShowMainForm() As DGRL
        Dim f As New DGRL()
        f.Show()
        Application.DoEvents()
        Return f
    End Function

    ''' <summary>
    ''' Runs action and answers every message box that it shows with the box's default button.
    ''' Returns the messages in the order they were shown.
    ''' </summary>
    Function Messages(ByVal action As Action) As List(Of String)
        Dim shown As New List(Of String)
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick,
            Sub()
                For Each box In Application.OpenForms.Cast(Of Form).Where(Function(o) o.GetType().Name = "MessageBoxForm").ToArray()
                    shown.Add(CStr(box.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(box)))
                    box.Close()
                Next
            End Sub
        answer.Start()
        Try
            action()
        Finally
            answer.Dispose()
        End Try
        Return shown
    End Function

    Function OpenForm(Of T As Form)() As T
        Return Application.OpenForms.OfType(Of T)().SingleOrDefault()
    End Function

    ''' <summary>
    ''' Closes every window the test left open, so the next test starts as the program does.
    ''' </summary>
    Sub CloseAll()
        For Each f In Application.OpenForms.Cast(Of Form).ToArray()
            f.Close()
        Next
        Application.DoEvents()
    End Sub

End Module
