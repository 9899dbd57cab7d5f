''' <summary>
''' Checks the text that the print button puts into Drucktext: its layout of dotted labels and
''' values, the fluid class text for the chosen pipe, and the line wrapping done by TextFormatieren.
''' Printout runs a calculation on a fresh main form and returns that text.
''' </summary>
Public Class PrintoutTests
    Inherits FormTest

    Private Shared Function Printout(ByVal choices As String, ByVal ps As String, ByVal dn As String) As String
        Dim f = ShowMainForm()
        Calculate(f, choices, ps, dn)
        f.cmd_Drucken.PerformClick()
        Return OpenForm(Of Drucktext)().TextBox1.Text
    End Function

    <Fact>
    Public Sub The_printout_button_shows_inputs_and_results_of_a_pipe()
        Dim text = Printout("Rohrleitung gas Gruppe1 Rohrfluid1", "10", "400")
        ' The text is split on CRLF with empty entries kept, so each element is exactly one
        ' printed line.
        Dim lines = text.Split({vbCrLf}, StringSplitOptions.None)
        Assert.Equal("Ausgabe der Berechnung für die Einstufung eines Druckgerätes", lines(0))
        ' Lines are compared whole, dots and double spaces included, so any change to the padding
        ' fails here.
        For Each line In {"Druckgeräteart...........Rohrleitung..............", "zulässiger Druck PS...... 10  bar..", "Nenndurchmesser.......... 400  mm..",
                          "Fluidgruppe DGRL.........1........................", "Aggregatzustand..........gasförmig/ überhitzt.....",
                          "Druckdurchmesserprodukt.. 4000  bar*mm", "Kategorie DGRL........... 3.......................", "Diagramm Anh. 3 DGRL..... 6.......................",
                          "Prüfung vor Inbetriebnahme nach § 15 BetrSichV durch", "zugelassene Überwachungsstelle (ZÜS)"}
            Assert.Contains(line, lines)
        Next
        ' The fluid class text is wrapped at 75 characters, after the last space.
        Assert.Contains(" – entzündbare Flüssigkeiten, wenn beider Verwendung die maximal zulässige ", lines)
        Assert.Contains("Temperatur über dem Flammpunkt liegt, aber begrenzt auf einen Flammpunkt ", lines)
        Assert.All(lines, Sub(l) Assert.True(l.Length <= 76, l))
    End Sub

    <Fact>
    Public Sub A_liquid_pipe_prints_the_text_of_its_own_fluid_class()
        Dim text = Printout("Rohrleitung flüssig Gruppe2 Rohrfluid3", "10", "100")
        ' Liquid class 3 means no hazard property, so its own text appears and the toxic text of
        ' gas class 3 does not.
        Assert.Contains("Keine  Gefährlichkeitseigenschaften", text)
        Assert.DoesNotContain("akut toxische Fluide der Kategorie 1", text)
        text = Printout("Rohrleitung flüssig Gruppe1 Rohrfluid1", "10", "100")
        Assert.Contains("pyrophore Flüssigkeiten", text)
        Assert.DoesNotContain("entzündbare Gase", text)
    End Sub

    <Fact>
    Public Sub TextFormatieren_breaks_after_the_last_space_before_the_limit()
        Dim text = "aaaa bbbb cccc"
        TextFormatieren(text, 10)
        ' With a limit of 10, "aaaa bbbb " fills ten characters up to its last space, so the break
        ' goes after it and "cccc" becomes the last line, and the whole result begins and ends
        ' with a line break.
        Assert.Equal(vbCrLf & "aaaa bbbb " & vbCrLf & "cccc" & vbCrLf, text)
        ' A line break already in the text starts the count anew.
        text = "aa" & vbCrLf & "bbbb cccc dd"
        TextFormatieren(text, 10)
        Assert.Equal(vbCrLf & "aa" & vbCrLf & "bbbb cccc " & vbCrLf & "dd" & vbCrLf, text)
    End Sub

End Class
