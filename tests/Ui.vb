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
    ''' Checks the named radio buttons in order, as a user picks them, types PS and V or DN, and
    ''' presses Los. Returns the messages that Los showed.
    ''' </summary>
    Function Calculate(ByVal f As DGRL, ByVal choices As String, ByVal ps As String, ByVal vdn As String) As List(Of String)
        For Each name In choices.Split(" "c)
            DirectCast(f.Controls.Find(name, True).Single(), RadioButton).Checked = True
        Next
        f.EinDruck.Text = ps
        f.EinVDN.Text = vdn
        Return Messages(AddressOf f.Los.PerformClick)
    End Function

    ''' <summary>
    ''' Runs action and closes every message box that it shows, as the box's OK button does.
    ''' Returns the messages in the order they were shown; Mono's message box keeps its text in the
    ''' field msgbox_text.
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

''' <summary>
''' Base of the tests that open the program's windows: each closes what it left open.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
        CloseAll()
    End Sub

End Class
