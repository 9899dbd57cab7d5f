''' <summary>
''' Checks that changing any input after a calculation throws the shown result away, closing the
''' chart window and hiding the result frames and buttons, so an old result is not shown beside new
''' inputs.
''' </summary>
Public Class ClearingTests
    Inherits FormTest

    <Fact>
    Public Sub Typing_in_an_input_clears_the_shown_result()
        Dim f = ShowMainForm()
        Calculate(f, "Druckbehälter gas Gruppe1 Gruppe1_BetrSichV", "10", "50")
        Assert.Equal("3", f.Kategorie.Text)
        f.DiagrammZeigen.PerformClick()
        Assert.NotNull(OpenForm(Of Diagramme)())
        ' Only the text changes and Los is not pressed again, so the clearing comes from the
        ' change itself.
        f.EinDruck.Text = "100"
        Assert.Null(OpenForm(Of Diagramme)())
        Assert.False(f.Frame_DGRL.Visible)
        Assert.False(f.Frame_BetrSichV.Visible)
        Assert.False(f.DiagrammZeigen.Visible)
        Assert.Equal("", f.Kategorie.Text)
    End Sub

    <Fact>
    Public Sub Every_pipe_fluid_class_clears_the_shown_result()
        Dim f = ShowMainForm()
        Calculate(f, "Rohrleitung gas Gruppe2 RohrFluid2", "10", "200")
        Assert.Equal("9", f.Tabelle_Betriebssicherheitsverordnung.Text)
        f.Rohrfluid4.Checked = True
        Assert.False(f.Frame_BetrSichV.Visible)
        Assert.Equal("", f.Kategorie.Text)
        ' Rohrfluid4 stays checked, so the new calculation uses it and the BetrSichV table becomes
        ' 0.
        Calculate(f, "Rohrfluid4", "10", "200")
        Assert.Equal("0", f.Tabelle_Betriebssicherheitsverordnung.Text)
        f.RohrFluid2.Checked = True
        Assert.False(f.Frame_BetrSichV.Visible)
    End Sub

End Class
