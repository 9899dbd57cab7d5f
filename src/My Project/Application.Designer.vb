Namespace My

    ''' <summary>
    ''' The compiler's My template supplies Sub Main, which runs this application. DGRL is the
    ''' main form.
    ''' </summary>
    Partial Friend Class MyApplication

        <Global.System.Diagnostics.DebuggerStepThrough()> _
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.WindowsApplication1.DGRL
        End Sub

    End Class

End Namespace
