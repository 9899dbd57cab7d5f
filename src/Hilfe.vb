''' <summary>
''' Closes the form when Button_ok is clicked; the Load and Hilfefenster TextChanged handlers are
''' empty, so loading or editing the text does nothing extra.
''' </summary>
Public Class Hilfe

    Private Sub Button_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_ok.Click
        Me.Close()
    End Sub

    Private Sub Hilfefenster_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hilfefenster.TextChanged

    End Sub

    Public Sub Hilfe_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

End Class
