''' <summary>
''' Checks what Los reports on the main form: the DGRL category, the diagram, the conformity
''' procedures and the BetrSichV inspection duties, along with the messages it shows for bad input.
''' Every test goes through Calculate, which checks radio buttons by name in the given order, types
''' PS and V or DN, and returns the message boxes Los raised, so an empty list means the input was
''' accepted. The theory covers one case per diagram, and the facts cover validation, decimal input
''' and one special inspection rule.
''' </summary>
Public Class ClassifyTests
    Inherits FormTest

    <Fact>
    Public Sub Los_shows_category_modules_and_inspections_of_a_vessel()
        Dim f = ShowMainForm()
        Assert.Empty(Calculate(f, "Druckbehälter gas Gruppe1 Gruppe1_BetrSichV", "10", "50"))
        Assert.True(f.Frame_DGRL.Visible)
        Assert.True(f.Frame_BetrSichV.Visible)
        Assert.Equal("3", f.Kategorie.Text)
        ' 10 bar times 50 l gives 500, shown without decimals.
        Assert.Equal("500", f.Druckinhaltsprodukt.Text)
        Assert.Equal("PS * V", f.Label_PSV.Text)
        Assert.Equal("1", f.Diagramm.Text)
        Assert.StartsWith("B: EU-Baumusterprüfung (Entwurfsmuster) + D: Konformität mit der Bauart", f.Konformitätsbewertungsverfahren.Text)
        Assert.Equal("3", f.Tabelle_Betriebssicherheitsverordnung.Text)
        Assert.Equal("zugelassene Überwachungsstelle (ZÜS)", f.Fenster_PrüfInbetr.Text)
        Assert.Equal("befähigte Person (bP)", f.Fenster_wiedPrüf.Text)
        Assert.Equal("<=10 J./ <= 10 J. / <= 10 (15) J.", f.Fenster_Fristen.Text)
        Assert.True(f.DiagrammZeigen.Visible)
        Assert.True(f.cmd_Drucken.Visible)
    End Sub

    <Fact>
    Public Sub Checken_refuses_incomplete_choices_non_numbers_and_incompatible_pipe_classes()
        Dim f = ShowMainForm()
        ' Only three of the four groups are chosen, so Los stops before showing any result frame.
        Assert.Equal({"Eingaben in Auswahlboxen unvollständig"}, Calculate(f, "Druckbehälter gas Gruppe1", "10", "50"))
        Assert.False(f.Frame_DGRL.Visible)
        ' Only the BetrSichV group is picked here, and the earlier choices stay checked from the
        ' previous call, so the failure comes from the unit text in PS alone.
        Assert.Equal({"Eingabewert(e) für die Betriebsdaten nicht im numerischem Format"}, Calculate(f, "Gruppe1_BetrSichV", "10 bar", "50"))
        Assert.False(f.Frame_DGRL.Visible)

        ' Both classes are tried with gas group 2, and each must be refused with the frames of
        ' both regulations hidden.
        For Each gasClass In {"Rohrfluid1", "Rohrfluid3"}
            Assert.Equal({"Fluidgefährlichkeitseigenschaften der DGRL und BetrSichV nicht kompatibel"}, Calculate(f, "Rohrleitung gas Gruppe2 " & gasClass, "10", "100"))
            Assert.False(f.Frame_DGRL.Visible)
            Assert.False(f.Frame_BetrSichV.Visible)
        Next
        ' For liquids the third class means "none", which goes with group 2.
        Assert.Empty(Calculate(f, "flüssig Gruppe2 Rohrfluid3", "10", "100"))
        Assert.True(f.Frame_DGRL.Visible)
    End Sub

    <Fact>
    Public Sub A_decimal_point_is_read_as_the_German_decimal_comma()
        Dim f = ShowMainForm()
        Assert.Empty(Calculate(f, "Druckbehälter gas Gruppe2 Gruppe2_BetrSichV", "2.5", "33.333"))
        ' 2.5 and 33.333 are read as 2,5 and 33,333, and 2,5 × 33,333 = 83,3325 is shown rounded
        ' to two decimals as 83,33.
        Assert.Equal("83,33", f.Druckinhaltsprodukt.Text)
    End Sub

    ''' <summary>
    ''' One case of each of Berechnung's blocks, the nine diagrams.
    ''' </summary>
    <Theory>
    <InlineData("Druckbehälter gas Gruppe1 Gruppe1_BetrSichV", "0,5", "50", "-", "1", "nicht prüfpflichtig, da Druckgeräte nicht unter DGRL fällt.")>
    <InlineData("Druckbehälter gas Gruppe2 Gruppe2_BetrSichV", "4", "1000", "3", "2", "")>
    <InlineData("Druckbehälter flüssig Gruppe1 Gruppe1_BetrSichV", "20", "15", "2", "3", "")>
    <InlineData("Druckbehälter flüssig Gruppe2 Gruppe2_BetrSichV", "600", "20", "2", "4", "")>
    <InlineData("überhitzungsgefährdet", "10", "100", "3", "5", "")>
    <InlineData("Rohrleitung gas Gruppe1 Rohrfluid1", "10", "20", "-", "6", "nicht prüfpflichtig, da Druckgeräte unter Art. 4(3) DGRL fällt.")>
    <InlineData("Rohrleitung gas Gruppe2 RohrFluid2", "10", "300", "1", "7", "")>
    <InlineData("Rohrleitung flüssig Gruppe1 Rohrfluid1", "20", "150", "2", "8", "")>
    <InlineData("Rohrleitung flüssig Gruppe2 RohrFluid2", "20", "300", "1", "9", "")>
    Public Sub Berechnung_gives_category_and_diagram_for_each_block(ByVal choices As String, ByVal ps As String, ByVal vdn As String, ByVal category As String, ByVal diagram As String, ByVal note As String)
        ' The cases with category "-" put the device outside the inspection duty and explain why
        ' in Hinweis, and all the other cases expect Hinweis to be empty.
        Dim f = ShowMainForm()
        Assert.Empty(Calculate(f, choices, ps, vdn))
        Assert.Equal(category, f.Kategorie.Text)
        Assert.Equal(diagram, f.Diagramm.Text)
        Assert.Equal(note, f.Hinweis.Text)
    End Sub

    <Fact>
    Public Sub A_liquid_group_2_vessel_over_1000_bar_with_PS_V_over_1000_needs_a_ZÜS_before_commissioning()
        Dim f = ShowMainForm()
        ' 2000 bar times 2 l gives 4000, over both limits in the test name, yet the category is
        ' only 1 while the first inspection still needs a ZÜS.
        Assert.Empty(Calculate(f, "Druckbehälter flüssig Gruppe2 Gruppe2_BetrSichV", "2000", "2"))
        Assert.Equal("1", f.Kategorie.Text)
        Assert.Equal("zugelassene Überwachungsstelle (ZÜS)", f.Fenster_PrüfInbetr.Text)
        Assert.Equal("befähigte Person (bP)", f.Fenster_wiedPrüf.Text)
        Assert.Equal("<=10 J./ <= 10 J. / <= 10 (15) J.", f.Fenster_Fristen.Text)
    End Sub

End Class
