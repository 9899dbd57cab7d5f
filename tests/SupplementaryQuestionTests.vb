''' <summary>
''' Checks the extra yes/no question that Los asks for some gas pipes before it shows a category.
''' The result stays hidden until the question is answered, and each answer recomputes the category
''' and the note in Besonderheit.
''' </summary>
Public Class SupplementaryQuestionTests
    Inherits FormTest

    <Fact>
    Public Sub A_gas_pipe_on_diagram_6_asks_whether_the_gas_is_unstable()
        Dim f = ShowMainForm()
        Assert.Empty(Calculate(f, "Rohrleitung gas Gruppe1 Rohrfluid1", "16", "150"))
        Assert.True(f.frame_Zusatz.Visible)
        Assert.Equal("Ist das Gas instabil?", f.Zusatz.Text)
        Assert.False(f.Frame_DGRL.Visible)

        f.Zusatz_ja.Checked = True
        Assert.True(f.Frame_DGRL.Visible)
        Assert.Equal("3", f.Kategorie.Text)
        Assert.Equal("instabiles Gas", f.Besonderheit.Text)

        ' Changing the answer takes effect without pressing Los again: at 16 bar and DN 150 the
        ' category drops from 3 to 2.
        f.Zusatz_nein.Checked = True
        Assert.Equal("2", f.Kategorie.Text)
        Assert.Equal("", f.Besonderheit.Text)
    End Sub

    <Fact>
    Public Sub A_gas_pipe_on_diagram_7_with_category_2_asks_whether_TS_is_over_350_degrees()
        Dim f = ShowMainForm()
        Assert.Empty(Calculate(f, "Rohrleitung gas Gruppe2 RohrFluid2", "10", "400"))
        Assert.Equal("Liegt die zulässige Betriebstemperatur TS über 350°C?", f.Zusatz.Text)
        f.Zusatz_ja.Checked = True
        Assert.Equal("3", f.Kategorie.Text)
        Assert.Equal("7", f.Diagramm.Text)
        Assert.Equal("Die Betriebstemperatur TS liegt über 350°C", f.Besonderheit.Text)
    End Sub

End Class
