''' <summary>
''' Checks that a help button opens the Hilfe window with the text for the current step and that its
''' OK button closes it again.
''' </summary>
Public Class HelpTests
    Inherits FormTest

    <Fact>
    Public Sub A_question_mark_opens_its_help_text_and_ok_closes_it()
        Dim f = ShowMainForm()
        f.Druckbehälter.Checked = True
        f.Hilfe_Aggregatzustand.PerformClick()
        Dim help = OpenForm(Of Hilfe)()
        Assert.StartsWith("Gasförmige Fluide:", help.Hilfefenster.Text)
        help.Button_ok.PerformClick()
        Assert.Null(OpenForm(Of Hilfe)())
    End Sub

End Class
