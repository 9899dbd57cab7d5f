' Classifies a pressure device (vessel, device at risk of overheating, or pipe) into a DGRL
' category from its pressure, its volume or nominal diameter, its fluid state and its fluid group,
' and then works out who does the BetrSichV inspections before first use and the recurring ones,
' with their maximum intervals. Choosing a device type resets the inputs, and choosing a state
' runs the matching *_Zustand layout. Los_Click runs Checken, Berechnung and zusatz_handle in that
' order. zusatz_handle either asks one yes/no question or calls BildschirmAusgabe at once. The
' fields kat, IDiagramm, PrüfInbetr, wiedPrüf, Tabelle_BetrSichV, Text_Fristen, Druck, Volumen, DN
' and PSVV carry results from Berechnung to the display, the chart window and the printable
' report. Any input change calls Ergebnisse_löschen, so results from earlier inputs never stay on
' screen.
Option Explicit On
Public Class DGRL
    ''' <summary>
    ''' DGRL category found by Berechnung: -1 means outside the DGRL, 0 means Art. 4(3), and 1 to 4
    ''' are categories; a "yes" to the extra question forces it to 3.
    ''' </summary>
    Dim kat As Integer
    ''' <summary>
    ''' Number of the chart (1 to 9) chosen by Berechnung; zusatz_handle, BildschirmAusgabe and
    ''' DiagrammZeigen_Click all branch on it.
    ''' </summary>
    Dim IDiagramm As Integer
    ''' <summary>
    ''' Recurring-inspection body: 0 none, 1 competent person (bP), 2 ZÜS, as mapped in
    ''' BildschirmAusgabe; Berechnung also picks the interval text from this value.
    ''' </summary>
    Dim wiedPrüf As Integer
    ''' <summary>
    ''' Body for the inspection before first use, with the same 0/1/2 coding as wiedPrüf.
    ''' </summary>
    Dim PrüfInbetr As Integer
    Dim Prüfobjekt, fluidgruppe As String
    Dim Aggregatzustand(1) As String
    ''' <summary>
    ''' Number of the BetrSichV table shown in the result; pipe branches set 0 when no table
    ''' applies.
    ''' </summary>
    Dim Tabelle_BetrSichV As Integer
    ''' <summary>
    ''' Text_Fristen keeps its last value between runs. BildschirmAusgabe replaces the display with
    ''' "nicht erforderlich" whenever wiedPrüf is 0, so an old interval text is not shown in that
    ''' case.
    ''' </summary>
    Dim Text_PrüfInbetr, Text_wiedPrüf, Text_Fristen As String
    ''' <summary>
    ''' Volumen and DN are both read from the same input box, EinVDN; which one the calculation uses
    ''' depends on the selected device type.
    ''' </summary>
    Dim Druck, Volumen, DN As Double
    ''' <summary>
    ''' Either PS*V (bar*l) or PS*DN (bar*mm), rounded by Runden for display and for the report
    ''' only.
    ''' </summary>
    Dim PSVV As Double
    ''' <summary>
    ''' Raw input texts from Checken, with any decimal point already changed to a comma; Berechnung
    ''' converts them again each time it runs.
    ''' </summary>
    Dim EDruck, EVDN As String
    ''' <summary>
    ''' Set by Checken; Los_Click and Zusatz_berechnung1 only compute or display when it is True.
    ''' </summary>
    Dim richtig As Boolean
    ''' <summary>
    ''' Module names for the conformity procedures, indexes 0 to 14, filled in by BildschirmAusgabe
    ''' each time it runs.
    ''' </summary>
    Dim M(14) As String
    Dim Ausgabetext As String
    ''' <summary>
    ''' Help texts for pipe fluid properties, used at indexes 1 to 5: 1 is the gas version, 5 the
    ''' liquid version, 2 is shared by both states, 3 covers acute toxicity category 1 and 4 is the
    ''' "no relevant property" text used by the report.
    ''' </summary>
    Dim Fluid_Rohrleitung(6) As String
    Dim Fluidgruppe_1_BetrSichV As String
    Dim Rohr_BetrSichV As String
    Dim Htext As String
    ''' <summary>
    ''' Declared without a type, so its elements are Object. It holds the texts that the three pipe
    ''' help buttons open; the gas and flüssig handlers point it at different Fluid_Rohrleitung
    ''' entries.
    ''' </summary>
    Dim Fluidtext(6)
    ''' <summary>
    ''' Note text that Zusatz_berechnung1 puts into Besonderheit when the extra question is answered
    ''' with yes; zusatz_handle sets it and Ergebnisse_löschen clears it.
    ''' </summary>
    Dim Besonderheittext As String

    ''' <summary>
    ''' Runs once when the form loads. It fixes the chart geometry, builds the long help texts that
    ''' the help buttons show later, writes the introduction and leaves the form with no device type
    ''' chosen.
    ''' </summary>
    Public Sub DGRL_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Diagrammgröße for both axes, 600 each, plus the start and end values xx0/xxmax and
        ' yy0/yymax; they are set only here, at form load.
        xxDiagramm = 600 ' Diagrammgröße : x-Achse
        xx0 = 70
        xxmax = 560
        yyDiagramm = 600 ' Diagrammgröße : y-Achse
        yy0 = 100
        yymax = 560
        ' Für die Berechnung den Gefahrenhinweis H314 hinzugefügt
        ' 1.2017
        Fluidgruppe_1_BetrSichV = "BetrSichV, Anlage 2, " & _
            "Abschnitt 4, Nr 2.3" & vbCrLf _
            & "b)  Fluidgruppe 1 im Sinne dieses Abschnitts umfasst Fluide, die nach Anhang I der Verordnung " _
            & "(EG) Nr. 1272/2008 zu kennzeichnen sind als " & vbCrLf _
            & "aa) explosive Stoffe/Gemische mit den Gefahrenhinweisen H200, H201, H202, H203, H204 oder H205," & vbCrLf _
            & "bb) entzündbare Gase mit den Gefahrenhinweisen H220 oder H221," & vbCrLf _
            & "cc) entzündbare Flüssigkeiten mit den Gefahrenhinweisen H224, H225 oder H226," & vbCrLf _
            & "dd) pyrophore Flüssigkeiten mit dem Gefahrenhinweis H250," & vbCrLf _
            & "ee) akut toxisch mit den Gefahrenhinweisen H300, H310 oder H330," & vbCrLf _
            & "ff) oxidierende Flüssigkeiten mit den Gefahrenhinweisen H271 oder H272," & vbCrLf _
            & "gg) oxidierende Gase mit dem Gefahrenhinweis H270." & vbCrLf _
            & "Entzündbare Flüssigkeiten, die mit dem Gefahrenhinweis H226 zu kennzeichnen sind, zählen nur dann zur Fluidgruppe 1, wenn sie einen Flammpunkt von höchstens 55 Grad Celsius haben und die bei der Verwendung maximal zulässige Temperatur über dem Flammpunkt liegt. Die Fluidgruppe 2 umfasst alle Fluide, die nicht unter Fluidgruppe 1 genannt sind." & vbCrLf _
            & "c)  Ätzend sind Stoffe und Gemische, die mit dem Gefahrenhinweis H314 zu kennzeichnen sind."

        ' Gas-pipe fluid properties text, shown by help button 1 while gas is selected.
        Fluid_Rohrleitung(1) = "Eigenschaften nach Verordnung (EG) Nr. 1272/2008 " & vbCrLf _
                                & " – entzündbare Gase mit den" _
                                & "Gefahrenhinweisen H220 oder H221," & vbCrLf _
                                & " – entzündbare Flüssigkeiten mit den " _
                                & "Gefahrenhinweisen H224 oder H225," & vbCrLf _
                                & " – entzündbare Flüssigkeiten, wenn bei" _
                                & "der Verwendung die maximal zulässige " _
                                & "Temperatur über dem Flammpunkt " _
                                & "liegt, aber begrenzt auf einen " _
                                & "Flammpunkt von 55 Grad Celsius, " _
                                & "mit dem Gefahrenhinweis H226," & vbCrLf _
                                & " – pyrophore Flüssigkeiten mit dem " _
                                & "Gefahrenhinweis H250," & vbCrLf _
                                & " – akut toxisch mit dem Gefahrenhinweis " _
                                & "H300, H310 oder H330." & vbCrLf _
                                & "Für akut toxische Fluide der Kategorie 1 sind " _
                                & "in der Anmerkung zu Tabelle 8, Anlage 2, " _
                                & "Abschnitt 4 besondere Prüfbedingungen aufgeführt."
        ' Neue Werte nach 1272/2008 hinzugefügt
        Fluid_Rohrleitung(2) = "Eigenschaften nach Verordnung (EG) Nr. 1272/2008 " _
                              & vbCrLf _
                               & " - entzündbare Flüssigkeiten, wenn die" _
                               & "Flüssigkeit höchstens bis zum Flammpunkt " _
                               & "erwärmt wird, aber begrenzt auf einen" _
                               & "Flammpunkt von 55 Grad Celsius, " _
                               & "mit dem Gefahrenhinweis H226 " & vbCrLf _
                               & " – ätzend mit dem Gefahrenhinweis H314"
        ' Text for acutely toxic category 1 fluids in gas pipes; help button 3 only appears for
        ' gas, so only the gas layout reaches it.
        Fluid_Rohrleitung(3) = "Eigenschaften nach Verordnung (EG) Nr. 1272/2008 " _
                               & vbCrLf _
                               & "Für akut toxische Fluide der Kategorie 1 sind " _
                               & "in der Anmerkung zu Tabelle 8, Anlage 2, " _
                               & "Abschnitt 4 besondere Prüfbedingungen aufgeführt." _
                              & "Bei Rohrleitungen mit DN > 25 und PS > 0,5 bar für Gase, Dämpfe oder überhitzte Flüssigkeiten, die nach Anhang I der Verordnung (EG) Nr. 1272/2008 als akut toxisch Kategorie 1 mit den Gefahrenhinweisen H300, H310 oder H330 zu kennzeichnen sind, müssen die Prüfungen vor Inbetriebnahme und die wiederkehrenden Prüfungen von einer zugelassenen Überwachungsstelledurchgeführt werden."

        ' Text for a fluid with none of the properties the BetrSichV uses; cmd_Drucken prints it
        ' when no hazardous pipe property applies.
        Fluid_Rohrleitung(4) = "Keine  Gefährlichkeitseigenschaften aus der " _
                               & "Verordnung (EG) Nr. 1272/2008, " _
                               & "die von der BetrSichV herangezogen werden."
        ' Liquid-pipe version of the properties text: the same as index 1 without the
        ' flammable-gas entry, mapped to help button 1 by flüssig_CheckedChanged.
        Fluid_Rohrleitung(5) = "Eigenschaften nach Verordnung (EG) Nr. 1272/2008 " _
                               & vbCrLf _
                               & " – entzündbare Flüssigkeiten mit den " _
                               & "Gefahrenhinweisen H224 oder H225," & vbCrLf _
                               & " – entzündbare Flüssigkeiten, wenn bei" _
                               & "der Verwendung die maximal zulässige " _
                               & "Temperatur über dem Flammpunkt " _
                               & "liegt, aber begrenzt auf einen " _
                               & "Flammpunkt von 55 Grad Celsius, " _
                               & "mit dem Gefahrenhinweis H226, " & vbCrLf _
                               & " – pyrophore Flüssigkeiten mit dem " _
                               & "Gefahrenhinweis H250," & vbCrLf _
                               & " – akut toxisch mit dem Gefahrenhinweis " _
                               & "H300, H310 oder H330."
        ' Introduction text. It stays visible until Eingaben_zurücksetzen hides it on the first device
        ' type selection.
        Beschreibung.Text = "Mit diesem Programm können Sie die Kategorien von Druckgeräten bestimmen und " _
               & "Prüfzuständigkeiten und Prüffristen ermitteln. " & vbCrLf _
               & " Die Druckgeräterichtlinie 2014/68/EU unterscheidet nach den Druckgerätearten und " _
               & "unter Berücksichtigunge des Aggragatzustandes und der Gefährlichkeit  des Fluides, bestimmt durch " _
               & "die Fludigruppe. Mit diesen Angaben wird die Kategorie (1 bis 4) ermittelt. Je nach Kategorie sind " _
               & "bestimmte Module und Kombinationen vorgeschrieben, die angezeigt werden. " _
               & "Die Fluidgruppen 1 oder 2 ergeben sich aus der Einstufung der Merkmale nach der EG-VErordnung 1272/2008, hier ist ggf. das Sciherheitsdatenblatt des jeweiligen Stoffes heranzuziehen. " _
               & "Ein Gas gilt als gasförmig, wenn der Dampfdruck über 0,5 bar liegt oder bei Flüssigkeiten der Dampfdruck des Fluides bei der höchsten zulässigen Temperatur TSmax über 0,5 bar liegen kann. " _
               & "Bei Anwendung der Druckgeräterichtlinie ist der Ausschluss nach Art. 1, Abs. 2 zu beachten (z.B. überdimensionierte Maschinenteile, Rohrfernleitungen, einfache Druckbehälter. " _
               & "Es müssen ggf. die Anmerkungen in den Leitlinien zu der Druckgeräterichtlinie berücksichtigt werden." & vbCrLf & vbCrLf _
               & "Neben den Angaben zur Druckgeräterichtlinie müssen noch zusätzliche Eingaben für die Einstufung der Prüfpflichten nach der Betriebssicherheitserordnung eingeben werden. " _
               & "Insbesondere unterscheidet sich die Einstufung der Gefährlichkeitsmerkmale der beiden Rechtsbereiche. Die Fluidgruppen 1 der DGRL und BetrSichV sind nicht identisch. Fluide, die unter Berücksichtigung von TSmax über den Flammpunkt > 55°C erhitzt werden können sind im Gegensatz der DGRL bei der BetrSichV nicht in die Fludigruppe 1 eingeteilt. Die Einstufung der Gefährlichkeitsmerkmale für Rohrleitungen sind in den Diagrammen 7 bis 11 in der Anlage 2 Anhang 4 BetrSichV aufgeführt. Die Kriterien der Verordnung können über die Hilfebottons abgefragt werden." _
               & "Die Betriebssicherheitsverordnung sieht für die einzelnen Druckgeräte = Anlagenteile äußere, innere und Festigkeitsprüfungen vor. Die Prüfzuständigkeit kann in dem Programm ermittelt werden (befähigte Person oder zugelassene Überwachungsstelle). In der BetrSichV sind Maximalfristen für die wiederkehrenden Prüfungen aufgeführt (Tabelle 1 für ZÜS-Prüfungen), die in dem Programm ausgegeben werden. Bei der Anwendung der BetrSichV sind ggf. die Regelungen für besonder Druckbehälter zu beachten, die in der Anlage 2, Abschnitt 4 Nr. 6 ff aufgeführt sind (z.B. Druckbehälter in Kälteanlagen, Flüssiggasbehälter)" _
               & vbCrLf & vbCrLf & "Für die Richtigkeit der ermittelten Angaben wird keine Gewähr übernommen."
        ' No device type is preselected, so the data frame and Los stay hidden until the user
        ' picks one.
        Druckbehälter.Checked = False
        überhitzungsgefährdet.Checked = False
        Rohrleitung.Checked = False
        ' The introduction is widened and shown in place of the input frames, which appear only
        ' after a device type is chosen.
        Beschreibung.Width = 655
        Beschreibung.Visible = True
        Frame_Betriebsdaten.Visible = False
        Los.Visible = False
    End Sub
    ''' <summary>
    ''' Hides every input frame and unchecks the state buttons, so a newly chosen device type starts
    ''' from an empty layout. Unchecking a checked button raises its CheckedChanged handler.
    ''' </summary>
    Private Sub Eingaben_zurücksetzen()
        Frame_Aggregatzustand.Visible = False
        Frame_BetrSichV.Visible = False
        Frame_DGRL.Visible = False
        Frame_Fluidgruppe_DGRL.Visible = False
        Frame_Fluidgruppe_BetrSichV.Visible = False
        Frame_Rohrleitung.Visible = False
        Frame_Betriebsdaten.Visible = False
        Beschreibung.Visible = False
        frame_Zusatz.Visible = False
        gas.Checked = False
        flüssig.Checked = False
    End Sub
    ''' <summary>
    ''' Clears every result field, hides the result frames, the print button and the chart button,
    ''' and closes the chart window, so nothing computed from earlier inputs stays visible. Every
    ''' handler for an input change calls it.
    ''' </summary>
    Private Sub Ergebnisse_löschen()
        Besonderheittext = ""
        Besonderheit.Text = ""
        Kategorie.Text = ""
        Konformitätsbewertungsverfahren.Text = ""
        Diagramm.Text = ""
        Zusatz_ja.Checked = False
        Zusatz_nein.Checked = False
        Druckinhaltsprodukt.Text = ""
        Frame_BetrSichV.Visible = False
        Frame_DGRL.Visible = False
        Fenster_PrüfInbetr.Text = ""
        Fenster_wiedPrüf.Text = ""
        Hinweis.Visible = False
        Hinweis.Text = ""
        Hinweis2.Visible = False
        Hinweis2.Text = ""
        Hinweis3.Visible = False
        Hinweis3.Text = ""
        Hilfe_besondereres_Druckgerät.Visible = False
        Fenster_Fristen.Text = ""
        Besonderheit.Text = ""
        Frame_BetrSichV.Visible = False
        Frame_DGRL.Visible = False
        frame_Zusatz.Visible = False
        cmd_Drucken.Visible = False
        DiagrammZeigen.Visible = False
        ' Closing the chart window here keeps it from showing a point drawn for old inputs.
        Diagramme.Close()
        Ausgabetext = ""

    End Sub
    ''' <summary>
    ''' Runs both when gas becomes checked and when it becomes unchecked. It clears results,
    ''' reapplies the layout of the checked device type and, for pipes, sets up the four gas options
    ''' for pipe fluid properties.
    ''' </summary>
    Private Sub gas_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles gas.CheckedChanged
        Ergebnisse_löschen()
        frame_Zusatz.Visible = False
        If Druckbehälter.Checked = True Then
            Druckbehälter_Zustand()
        End If
        If überhitzungsgefährdet.Checked = True Then
            überhitzungsgefährdet_zustand()
        End If
        If Rohrleitung.Checked = True Then
            Rohrleitung_Zustand()
        End If
        ' Gas pipes offer four property options: Rohrfluid3 means acutely toxic category 1 and
        ' Rohrfluid4 means none. Berechnung and Checken rely on this meaning of the buttons.
        If Rohrleitung.Checked = True Then
            Rohrfluid1.Checked = False
            RohrFluid2.Checked = False
            Rohrfluid3.Checked = False
            Rohrfluid4.Checked = False
            Label_Rohrfluid1.Visible = True
            Label_Rohrfluid2.Visible = True
            Label_Rohrfluid3.Visible = True
            Label_Rohrfluid4.Visible = True
            Rohrfluid1.Visible = True
            RohrFluid2.Visible = True
            Rohrfluid3.Visible = True
            Rohrfluid4.Visible = True
            Label_Rohrfluid1.Text = "entzündbare Gase H220 oder H221, " _
                & "entzündbare Flüssigkeit H224 oder H225, " _
                              & "entzündbare Flüssigkeiten H226 und bei der Verwendung " _
                              & "liegt TSmax über dem Flammpunkt aber begrenzt auf T Fl von 55°C," _
                              & "pyrophore Flüssigkeiten H250, akut toxisch H300, H310, H330 Kat. 2 - 4"
            Label_Rohrfluid2.Text = "entzündbare Flüssigkeit H226 und Erwärmung " _
                            & "bis T Fl begrenzt auf T Fl von 55°C, ätzend H314"
            Label_Rohrfluid3.Text = "akut toxisch H300, H310, H330 Kat. 1"
            Label_Rohrfluid4.Text = "keine der oben aufgeführten Eigenschaften"
            Hilfe_Fluid_Rohrleitung1.Visible = True
            Hilfe_Fluid_Rohrleitung2.Visible = True
            Hilfe_Fluid_Rohrleitung3.Visible = True
            ' Help buttons 1 to 3 open the gas texts; flüssig_CheckedChanged points indexes 1 and
            ' 2 at the liquid texts instead.
            Fluidtext(1) = Fluid_Rohrleitung(1)
            Fluidtext(2) = Fluid_Rohrleitung(2)
            Fluidtext(3) = Fluid_Rohrleitung(3)
        End If

    End Sub
    ''' <summary>
    ''' The liquid counterpart of gas_CheckedChanged: liquid pipes get only three property options.
    ''' </summary>
    Private Sub flüssig_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles flüssig.CheckedChanged

        Ergebnisse_löschen()
        frame_Zusatz.Visible = False
        If Druckbehälter.Checked = True Then
            Druckbehälter_Zustand()
        End If
        If überhitzungsgefährdet.Checked = True Then
            überhitzungsgefährdet_zustand()
        End If
        If Rohrleitung.Checked = True Then
            Rohrleitung_Zustand()
        End If
        ' For liquids Rohrfluid3 means "keine" and Rohrfluid4 is hidden, so Berechnung treats
        ' Rohrfluid3 as "not covered by the BetrSichV tables", and cmd_Drucken prints the index-4
        ' text for it.
        If Rohrleitung.Checked = True Then
            Rohrfluid1.Checked = False
            RohrFluid2.Checked = False
            Rohrfluid3.Checked = False
            Rohrfluid4.Checked = False
            Label_Rohrfluid1.Visible = True
            Label_Rohrfluid2.Visible = True
            Label_Rohrfluid3.Visible = True
            Label_Rohrfluid4.Visible = False
            Rohrfluid1.Visible = True
            RohrFluid2.Visible = True
            Rohrfluid3.Visible = True
            Rohrfluid4.Visible = False
            Label_Rohrfluid1.Text = "entzündbare Flüssigkeit H224 und H225, " _
                & "entzündbare Flüssigkeiten H226 und bei der Verwendung " _
                & "liegt TSmax über dem Flammpunkt aber begrenzt auf T Fl von 55°C, " _
                & "pyrophore Flüssigkeiten H250, akut toxisch H300, H310, H330"
            Label_Rohrfluid2.Text = "entzündbare Flüssigkeit H226 und Erwärmung bis T Fl begrenzt auf T Fl von 55°C, ätzend H314"
            Label_Rohrfluid3.Text = "keine der oben aufgeführten Eigenschaften"
            Hilfe_Fluid_Rohrleitung1.Visible = True
            Hilfe_Fluid_Rohrleitung2.Visible = True
            Hilfe_Fluid_Rohrleitung3.Visible = False
            ' Index 1 gets the liquid text (5). Index 3 keeps whatever it held, but its help
            ' button is hidden for liquids.
            Fluidtext(1) = Fluid_Rohrleitung(5)
            Fluidtext(2) = Fluid_Rohrleitung(2)
        End If

    End Sub

    ''' <summary>
    ''' Each fluid-group or pipe-property change clears the results, so Los must be pressed again
    ''' before anything is shown.
    ''' </summary>
    Private Sub Gruppe1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gruppe1.CheckedChanged
        Ergebnisse_löschen()
        frame_Zusatz.Visible = False
    End Sub
    Private Sub Gruppe2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gruppe2.CheckedChanged
        Ergebnisse_löschen()
        frame_Zusatz.Visible = False
    End Sub
    Private Sub Gruppe1_BetrSichV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gruppe1_BetrSichV.CheckedChanged
        Ergebnisse_löschen()
        frame_Zusatz.Visible = False

    End Sub
    Private Sub Gruppe2_BetrSichV_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Gruppe2_BetrSichV.CheckedChanged
        Ergebnisse_löschen()
        frame_Zusatz.Visible = False
    End Sub
    ''' <summary>
    ''' Shared handler for the two pipe options that name hazardous properties.
    ''' </summary>
    Private Sub mitMerkmal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rohrfluid1.CheckedChanged, RohrFluid2.CheckedChanged
        Ergebnisse_löschen()
        frame_Zusatz.Visible = False
    End Sub
    ''' <summary>
    ''' Shared handler for the remaining two pipe options, Rohrfluid3 and Rohrfluid4.
    ''' </summary>
    Private Sub ohneMerkmal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rohrfluid3.CheckedChanged, Rohrfluid4.CheckedChanged
        Ergebnisse_löschen()
        frame_Zusatz.Visible = False
    End Sub
    Private Sub EinDruck_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinDruck.TextChanged
        ' falls Druck oder Nenndurchmesseränderte werden, müssen die Zusatzinformationen gelöscht werde
        Ergebnisse_löschen()
        frame_Zusatz.Visible = False
    End Sub
    Private Sub EinVDN_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EinVDN.TextChanged
        ' falls Druck oder Nenndurchmesseränderte werden, müssen die Zusatzinformationen gelöscht werde
        Ergebnisse_löschen()
        frame_Zusatz.Visible = False
    End Sub

    ''' <summary>
    ''' Answering the extra question updates the category and the display right away, without
    ''' pressing Los again.
    ''' </summary>
    Private Sub Zusatz_ja_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zusatz_ja.CheckedChanged
        Zusatz_berechnung1()
    End Sub

    Private Sub Zusatz_nein_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zusatz_nein.CheckedChanged
        Zusatz_berechnung1()
    End Sub

    ''' <summary>
    ''' Choosing a vessel first shows only the state frame; the fluid-group and operating-data
    ''' frames appear when gas or flüssig is chosen, through Druckbehälter_Zustand.
    ''' </summary>
    Private Sub Druckbehälter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Druckbehälter.CheckedChanged
        Eingaben_zurücksetzen()
        Ergebnisse_löschen()
        Frame_Aggregatzustand.Visible = True
        Hilfe_Aggregatzustand.Visible = True
    End Sub

    ''' <summary>
    ''' Devices at risk of overheating need neither state nor fluid group; Checken accepts both as
    ''' missing for this type. Pressure and volume input and Los are therefore shown at once.
    ''' </summary>
    Private Sub überhitzungsgefährdet_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles überhitzungsgefährdet.CheckedChanged
        Eingaben_zurücksetzen()
        Ergebnisse_löschen()
        Frame_Aggregatzustand.Visible = False
        Hilfe_Aggregatzustand.Visible = False
        Kategorie.Text = "" ' TextBox Diagramm auf Null
        Frame_Fluidgruppe_DGRL.Visible = False
        Hilfe_FluidgruppeDGRL.Visible = False
        Frame_Fluidgruppe_BetrSichV.Visible = False
        Hilfe_FluidgruppeBetrSichV.Visible = False
        Frame_Betriebsdaten.Visible = True
        Label_bar.Visible = True
        EinDruck.Visible = True
        Label_PS.Visible = True
        Frame_Rohrleitung.Visible = False
        Label_V_DN.Text = "Volumen"
        EinVDN.Visible = True
        Labellmm.Text = "ltr."
        frame_Zusatz.Visible = False
        Los.Visible = True

    End Sub

    ''' <summary>
    ''' Same as for vessels: the pipe layout appears only after a state is chosen, through
    ''' Rohrleitung_Zustand.
    ''' </summary>
    Private Sub Rohrleitung_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Rohrleitung.CheckedChanged
        Eingaben_zurücksetzen()
        Ergebnisse_löschen()
        Frame_Aggregatzustand.Visible = True
        Hilfe_Aggregatzustand.Visible = True
    End Sub

    ''' <summary>
    ''' Vessel layout: both fluid-group frames are needed, because Berechnung uses the DGRL group
    ''' and Checken requires the BetrSichV group, and the second input is a volume in litres.
    ''' </summary>
    Private Sub Druckbehälter_Zustand()
        ' setzt die Anzeigen für die Eingaben bei Druckbehäter
        Ergebnisse_löschen()
        Kategorie.Text = "" ' TextBox Diagramm auf Null
        Frame_Aggregatzustand.Visible = True
        Hilfe_Aggregatzustand.Visible = True
        Frame_Fluidgruppe_DGRL.Visible = True
        Hilfe_FluidgruppeDGRL.Visible = True
        Frame_Fluidgruppe_BetrSichV.Visible = True
        Hilfe_FluidgruppeBetrSichV.Visible = True
        Frame_Rohrleitung.Visible = False
        Frame_Betriebsdaten.Visible = True
        Label_bar.Visible = True
        EinDruck.Visible = True
        Label_PS.Visible = True
        Label_V_DN.Text = "Volumen"
        EinVDN.Visible = True
        Labellmm.Text = "ltr."
        frame_Zusatz.Visible = False
        Los.Visible = True
    End Sub

    ''' <summary>
    ''' Same layout as überhitzungsgefährdet_CheckedChanged, reapplied when the state buttons
    ''' change.
    ''' </summary>
    Private Sub überhitzungsgefährdet_zustand()
        Ergebnisse_löschen()
        Kategorie.Text = "" ' TextBox Diagramm auf Null
        Frame_Aggregatzustand.Visible = False
        Hilfe_Aggregatzustand.Visible = False
        Frame_Fluidgruppe_DGRL.Visible = False
        Hilfe_FluidgruppeDGRL.Visible = False
        Frame_Fluidgruppe_BetrSichV.Visible = False
        Hilfe_FluidgruppeBetrSichV.Visible = False
        Frame_Betriebsdaten.Visible = True
        Label_bar.Visible = True
        EinDruck.Visible = True
        Label_PS.Visible = True
        Frame_Rohrleitung.Visible = False
        Label_V_DN.Text = "Volumen"
        EinVDN.Visible = True
        Labellmm.Text = "ltr."
        frame_Zusatz.Visible = False
        Los.Visible = True
    End Sub
    ''' <summary>
    ''' Pipe layout: the BetrSichV group frame is hidden because the pipe property options
    ''' (Frame_Rohrleitung) take its place, and the second input becomes a nominal diameter in mm.
    ''' </summary>
    Private Sub Rohrleitung_Zustand()
        Ergebnisse_löschen()
        Kategorie.Text = "" ' TextBox Diagramm auf Null
        Frame_Aggregatzustand.Visible = True
        Hilfe_Aggregatzustand.Visible = True
        Frame_Fluidgruppe_DGRL.Visible = True
        Hilfe_FluidgruppeDGRL.Visible = True
        Frame_Fluidgruppe_BetrSichV.Visible = False
        Hilfe_FluidgruppeBetrSichV.Visible = False
        Frame_Betriebsdaten.Visible = True
        Label_bar.Visible = True
        EinDruck.Visible = True
        Label_PS.Visible = True
        Frame_Rohrleitung.Visible = True
        Label_V_DN.Text = "Nenndurchmesser DN"
        EinVDN.Visible = True
        Labellmm.Text = "mm"
        frame_Zusatz.Visible = False

        Los.Visible = True
    End Sub
    ''' <summary>
    ''' Order matters: Checken fills EDruck and EVDN and sets richtig. Berechnung reads both values.
    ''' zusatz_handle needs the kat and IDiagramm that Berechnung produces.
    ''' </summary>
    Private Sub Los_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Los.Click
        Checken()
        If richtig = True Then
            Berechnung()
            zusatz_handle()
        End If
    End Sub

    ''' <summary>
    ''' Checks the inputs and sets richtig. Missing choices, non-numeric values and DGRL/BetrSichV
    ''' combinations that contradict each other each clear it and show one message box.
    ''' </summary>
    Sub Checken()
        EDruck = EinDruck.Text
        EVDN = EinVDN.Text
        ' Zahlen mit Punkt in Werte mit Komma umwandeln
        EDruck = EDruck.Replace(".", ",")
        ' For example, "2.5" becomes "2,5", so both decimal marks are accepted when the current
        ' culture uses the comma.
        EVDN = EVDN.Replace(".", ",")
        richtig = True
        'Checken, ob alle Checkboxen für die Prüfparmeter angeclickt sind
        If gas.Checked = False And flüssig.Checked = False And überhitzungsgefährdet.Checked = False Then
            ' The state check is waived only for devices at risk of overheating.
            richtig = False
        End If
        ' The DGRL fluid group is required for vessels and pipes alike.
        If Gruppe1.Checked = False And Gruppe2.Checked = False And überhitzungsgefährdet.Checked = False Then
            richtig = False
        End If
        ' A pipe needs one of the four property options.
        If Rohrfluid1.Checked = False And RohrFluid2.Checked = False And Rohrfluid3.Checked = False And Rohrfluid4.Checked = False And Rohrleitung.Checked = True Then
            richtig = False
        End If
        ' The BetrSichV group is required only for vessels; pipes use the property options
        ' instead.
        If Gruppe1_BetrSichV.Checked = False And Gruppe2_BetrSichV.Checked = False And Druckbehälter.Checked = True Then
            richtig = False
        End If
        ' A single message covers all the missing-choice cases above, and the numeric checks are
        ' then skipped.
        If richtig = False Then MsgBox("Eingaben in Auswahlboxen unvollständig")

        If richtig = True Then
            ' Checken, ob die Eingaben in Zahlen umgewandelt werden können (Text, falsche Einheiten)
            richtig = IsNumeric(EDruck) And richtig
            ' Both values must pass; the And keeps richtig False once either check fails.
            richtig = IsNumeric(EVDN) And richtig
            ' The combination check below still runs after this message, but richtig is already
            ' False, so nothing is computed.
            If richtig = False Then MsgBox("Eingabewert(e) für die Betriebsdaten nicht im numerischem Format")

            ' Checken, ob die Kombinationen (DGRL und BetrSichV sind nicht identisch) ok sind
            If Rohrleitung.Checked = True Then
                ' In VB, And binds tighter than Or, so this reads as (group 2 and option 1) or
                ' (group 2 and option 3): DGRL group 2 contradicts a gas the BetrSichV rates as
                ' hazardous or acutely toxic category 1.
                If gas.Checked = True Then
                    If Gruppe2.Checked = True And Rohrfluid1.Checked = True Or Gruppe2.Checked = True And Rohrfluid3.Checked = True Then
                        richtig = False
                        MsgBox("Fluidgefährlichkeitseigenschaften der DGRL und BetrSichV nicht kompatibel")
                    End If
                Else

                    ' For liquids only option 1 is hazardous, because option 3 means "keine".
                    If Gruppe2.Checked = True And Rohrfluid1.Checked = True Then
                        richtig = False
                        MsgBox("Fluidgefährlichkeitseigenschaften der DGRL und BetrSichV nicht kompatibel")
                    End If
                End If
            End If
        End If

    End Sub

    ''' <summary>
    ''' Yes forces kat to 3 and displays at once without recalculating, so the inspection duties
    ''' from the last Berechnung stay unchanged. No runs Berechnung again, which restores the
    ''' category a previous yes may have overwritten, and then displays.
    ''' </summary>
    Private Sub Zusatz_berechnung1()
        If Zusatz_ja.Checked = True Then
            kat = 3
            If richtig = True Then BildschirmAusgabe()
            ' The note is set after BildschirmAusgabe.
            Besonderheit.Text = Besonderheittext
        End If
        If Zusatz_nein.Checked = True Then
            Besonderheit.Text = ""
            ' Berechnung reuses the EDruck and EVDN kept from the last Checken, so the answer is
            ' applied to the values last checked.
            Berechnung()
            If richtig = True Then BildschirmAusgabe()
        End If
    End Sub
    ''' <summary>
    ''' Converts the inputs, then runs separate If blocks for each device type, state and fluid
    ''' group; only the block matching the checked options has any effect. Each block sets kat,
    ''' IDiagramm and Tabelle_BetrSichV, and for kat above 0 also PrüfInbetr, wiedPrüf and
    ''' Text_Fristen. Inside a block, later Ifs overwrite earlier ones, so the order of the
    ''' statements encodes which rule wins.
    ''' </summary>
    Sub Berechnung()
        Los.Visible = True
        '========================== ab hier die einzelnen Berechnungen
        Druck = CDbl(EDruck)
        ' Volumen and DN get the same number; vessel blocks read Volumen, pipe blocks read DN.
        Volumen = CDbl(EVDN)
        DN = CDbl(EVDN)
        ' Only the displayed product is rounded; every range test below multiplies the unrounded
        ' Druck and Volumen or DN again.
        PSVV = Druck * Volumen
        Runden(PSVV)
        ' Reset so that a block which matches no inspection range leaves "no inspection" rather
        ' than the result of the previous run.
        wiedPrüf = 0
        PrüfInbetr = 0
        ' The note on special devices is shown on every calculation, whatever the device type.
        Hinweis3.Visible = True
        Hinweis3.ForeColor = Color.Red
        Hinweis3.Text = "Abweichende Prüffristen können sich für Druckbehälter nach BetrSichV Anhang 2, " _
            & "Abschnitt 4 Nr. 7 ergeben."
        Hilfe_besondereres_Druckgerät.Visible = True

        ' 1. Druckbehälter, gas, group1 (Dia3a)
        If Druckbehälter.Checked = True Then
            ' Vessel, gas, DGRL group 1. With V up to 1 l the pressure alone decides; above 1 l
            ' the PS*V thresholds are applied from high to low so the last match wins. Example: PS
            ' 10 bar, V 15 l gives 150: up to 1000 gives 3, up to 200 gives 2, not up to 50, so
            ' kat = 2.
            If gas.Checked = True Then
                If Gruppe1.Checked = True Then
                    If Volumen <= 1 Then
                        If Druck <= 200 Then kat = 0
                        If Druck > 200 And Druck <= 1000 Then kat = 3
                        If Druck > 1000 Then kat = 4
                    Else 'V >1
                        ' Every PS*V value passes one of the first or fourth tests, so kat is
                        ' always set on this path; the pressure rule over 1000 bar then raises it
                        ' to 4, and 25 or less drops it to 0.
                        If Druck * Volumen <= 1000 Then kat = 3
                        If Druck * Volumen <= 200 Then kat = 2
                        If Druck * Volumen <= 50 Then kat = 1
                        If Druck * Volumen > 1000 Then kat = 4
                        If Druck > 1000 Then kat = 4
                        If Druck * Volumen <= 25 Then kat = 0
                    End If
                    ' Volumes up to 0.1 l count as category 0 whatever the pressure, and pressures
                    ' up to 0.5 bar then override everything with -1; this order puts the pressure
                    ' test above the volume test.
                    If Volumen <= 0.1 Then kat = 0
                    If Druck <= 0.5 Then kat = -1
                    IDiagramm = 1
                    Tabelle_BetrSichV = 3

                    ' Festlegung der Kategorie beendet, Ermittlung Prüfzuständigkeit
                    If kat <= 0 Then
                        ' Categories 0 and -1 need no inspection; the same message is written
                        ' again by the final block of Berechnung.
                        PrüfInbetr = 0
                        wiedPrüf = 0
                        Hinweis.Visible = True
                        If kat = -1 Then
                            Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte nicht unter die DGRL fällt."
                        End If
                        If kat = 0 Then
                            Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte unter Art. 4(3) DGRL fällt."
                        End If
                    Else
                        ' Inspection ranges, in bar and litres. Over 1 l and up to 200 l with PS*V
                        ' over 25 up to 200: bP for both. Over 200 l with 0.5 < PS ≤ 1: bP for
                        ' both. The later blocks raise the initial inspection, or both
                        ' inspections, to ZÜS.
                        If Not (Volumen <= 1) Then
                            If (Volumen <= 200) And Druck > 0.5 Then
                                If Druck * Volumen > 25 Then
                                    If Druck * Volumen <= 200 Then
                                        PrüfInbetr = 1 : wiedPrüf = 1
                                    End If
                                End If
                            End If
                            If (Volumen > 200) And Druck > 0.5 Then
                                If Druck <= 1 Then
                                    PrüfInbetr = 1 : wiedPrüf = 1
                                End If
                            End If
                        End If
                        If Volumen <= 1 Then
                            If Druck > 200 Then
                                If Druck <= 1000 Then
                                    PrüfInbetr = 2 : wiedPrüf = 1
                                End If
                            End If
                        End If
                        ' Example: PS 10 bar, V 50 l gives PS*V 500. That is category 3, and this
                        ' range applies, so PrüfInbetr = 2 (ZÜS) and wiedPrüf = 1 (bP).
                        If Not (Volumen <= 1) Then
                            If Druck > 1 Then
                                If Druck <= 1000 Then
                                    If Druck * Volumen > 200 Then
                                        If Druck * Volumen <= 1000 Then
                                            PrüfInbetr = 2 : wiedPrüf = 1
                                        End If
                                    End If
                                End If
                            End If
                        End If
                        If Volumen <= 1 Then
                            If Druck > 1000 Then
                                PrüfInbetr = 2 : wiedPrüf = 2
                            End If
                        End If
                        If Not (Volumen <= 1) Then
                            If Druck > 1 Then
                                If Druck * Volumen > 1000 Then
                                    PrüfInbetr = 2 : wiedPrüf = 2
                                End If
                            End If
                        End If

                        ' The interval text holds three slash-separated maximum intervals in
                        ' years. If wiedPrüf stayed 0, the earlier text stays, and
                        ' BildschirmAusgabe replaces it on screen with "nicht erforderlich".
                        If wiedPrüf = 1 Then
                            Text_Fristen = "<=10 J./ <= 10 J. / <= 10 (15) J."
                        End If
                        If wiedPrüf = 2 Then
                            Text_Fristen = "<= 2 J./ <= 5 J./ <= 10 J"
                        End If

                        Fenster_Fristen.Visible = True
                        Fenster_Fristen.Text = Text_Fristen

                    End If
                End If
            End If
        End If

        ' 2. Druckbehälter, gas, group2 (Dia3b)
        If Druckbehälter.Checked = True Then
            ' Vessel, gas, DGRL group 2 (any vessel gas case without group 1 checked). Up to 1 l
            ' the pressure alone decides. Above 1 l the tests again run so that the last match
            ' wins.
            If gas.Checked = True Then
                If Gruppe1.Checked = False Then
                    If Volumen <= 1 Then
                        If Druck <= 1000 Then kat = 0
                        If Druck > 1000 And Druck <= 3000 Then kat = 3
                        If Druck > 3000 Then kat = 4

                    Else
                        If Druck * Volumen > 3000 Then kat = 4
                        ' Large low-pressure vessels are capped at 3. Example: PS 4 bar, V 1000 l
                        ' gives 4000: over 3000 gives 4, then PS ≤ 4 with V ≥ 750 gives 3, and the
                        ' later tests do not match, so kat = 3.
                        If Druck <= 4 And Volumen >= 750 Then kat = 3
                        If Druck * Volumen <= 3000 Then kat = 3
                        If Druck <= 3000 And Druck > 1000 And Volumen <= 1 Then kat = 3
                        If Druck * Volumen <= 1000 Then kat = 2
                        If Druck * Volumen <= 200 Then kat = 1
                        If Druck * Volumen <= 50 Then kat = 0
                    End If
                    ' The same final overrides as for group 1: 0.1 l or less gives 0, and 0.5 bar
                    ' or less gives -1, with the pressure test last.
                    If Volumen <= 0.1 Then kat = 0
                    If Druck <= 0.5 Then kat = -1
                    IDiagramm = 2
                    Tabelle_BetrSichV = 4

                    ' Festlegung der Kategorie beendet, Ermittlung Prüfzuständigkeit
                    '==============================================================
                    If kat <= 0 Then
                        PrüfInbetr = 0
                        wiedPrüf = 0
                        Hinweis.Visible = True
                        If kat = -1 Then
                            Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte nicht unter die DGRL fällt."
                        End If
                        If kat = 0 Then
                            Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte unter Art. 4(3) DGRL fällt."
                        End If
                    Else
                        'Falls Prüfung ermittelt wurde
                        '*****************************

                        If Not (Volumen <= 1) Then
                            ' bP for both when PS*V lies over 50 up to 200 with V up to 200 l, or
                            ' when 0.5 < PS ≤ 1 bar with V over 200 l; the lower bound of 50
                            ' matches the category 0 limit of this group.
                            If Volumen <= 200 Then
                                If Druck > 0.5 Then
                                    If Druck * Volumen > 50 Then
                                        If Druck * Volumen <= 200 Then
                                            PrüfInbetr = 1 : wiedPrüf = 1
                                        End If
                                    End If
                                End If
                            End If
                            If Volumen > 200 Then
                                If Druck > 0.5 Then
                                    If Druck <= 1 Then
                                        PrüfInbetr = 1 : wiedPrüf = 1
                                    End If
                                End If
                            End If
                        End If

                        ' ZÜS for the initial inspection and bP for recurring ones when PS*V lies
                        ' over 200 up to 1000; above 1000, or over 1000 bar with V up to 1 l, both
                        ' inspections go to ZÜS.
                        If Not (Volumen <= 1) Then
                            If Druck > 1 Then
                                If Druck * Volumen > 200 Then
                                    If Druck * Volumen <= 1000 Then
                                        PrüfInbetr = 2 : wiedPrüf = 1
                                    End If
                                End If
                            End If
                        End If
                        If Volumen <= 1 Then
                            If Druck > 1000 Then
                                PrüfInbetr = 2 : wiedPrüf = 2
                            End If
                        End If
                        If Not (Volumen <= 1) Then
                            If Druck > 1 Then
                                If Druck * Volumen > 1000 Then
                                    PrüfInbetr = 2 : wiedPrüf = 2
                                End If
                            End If
                        End If
                        If wiedPrüf = 1 Then
                            Text_Fristen = "<=10 J./ <= 10 J. / <= 10 (15) J."
                        End If
                        If wiedPrüf = 2 Then
                            Text_Fristen = "<= 2 J./ <= 5 J./ <= 10 J"
                        End If
                        Fenster_Fristen.Visible = True
                        Fenster_Fristen.Text = Text_Fristen

                    End If


                End If
            End If


        End If

        ' 3. Druckbehälter, flüssig, group1 (Dia4a)
        If Druckbehälter.Checked = True Then
            ' Vessel, liquid, DGRL group 1; "not gas" stands for flüssig, because Checken requires
            ' one of the two. kat starts at 0 and the three pressure bands (over 500, over 10 up
            ' to 500, over 0.5 up to 10 bar) each set it once. Example: PS 20 bar, V 20 l gives
            ' 400 > 200 with V > 1, so kat = 2.
            If gas.Checked = False Then
                If Gruppe1.Checked = True Then
                    kat = 0
                    If Druck > 500 Then
                        If Volumen > 1 Then
                            kat = 3
                        Else
                            kat = 2
                        End If
                    End If
                    If Druck <= 500 Then
                        If Druck > 10 Then
                            If Druck * Volumen > 200 Then
                                If Volumen > 1 Then
                                    kat = 2
                                Else
                                    kat = 0
                                End If
                            Else
                                kat = 0
                            End If
                        End If
                    End If
                    If Druck > 0.5 Then
                        If Druck <= 10 Then
                            If Druck * Volumen > 200 Then
                                kat = 1
                            Else
                                kat = 0
                            End If
                        End If
                    End If
                    ' Pressures up to 0.5 bar always give -1, whichever band matched before.
                    If Druck <= 0.5 Then kat = -1

                    IDiagramm = 3
                    Tabelle_BetrSichV = 5
                    ' Festlegung der Kategorie beendet, Ermittlung Prüfzuständigkeit
                    If kat <= 0 Then
                        PrüfInbetr = 0
                        wiedPrüf = 0
                        Hinweis.Visible = True
                        If kat = -1 Then
                            Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte nicht unter die DGRL fällt."
                        End If
                        If kat = 0 Then
                            Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte unter Art. 4(3) DGRL fällt."
                        End If
                    Else
                        'Falls Prüfung ermittelt wurde
                        If Druck > 0.5 Then
                            ' In the band over 0.5 up to 10 bar, PS*V over 200 means bP for both
                            ' inspections.
                            If Druck <= 10 Then
                                If Druck * Volumen > 200 Then
                                    PrüfInbetr = 1 : wiedPrüf = 1
                                End If
                            End If
                        End If
                        If Volumen <= 1 Then
                            If Druck > 500 Then
                                If Druck * Volumen <= 1000 Then
                                    PrüfInbetr = 1 : wiedPrüf = 1
                                End If
                            End If
                        End If
                        If Volumen <= 1 Then
                            If Druck > 500 Then
                                If Druck * Volumen > 1000 Then
                                    If Druck * Volumen <= 10000 Then
                                        PrüfInbetr = 2 : wiedPrüf = 1
                                    End If
                                End If
                            End If
                        End If
                        ' ZÜS for the initial inspection and bP for recurring ones: over 500 bar
                        ' up to PS*V 10000, or over 10 up to 500 bar with PS*V over 200 and V over
                        ' 1 l. Example: PS 20, V 20 gives 400, so 2/1.
                        If Not (Volumen <= 1) Then
                            If Druck > 500 Then
                                If Druck * Volumen <= 10000 Then
                                    PrüfInbetr = 2 : wiedPrüf = 1
                                End If
                            End If
                        End If
                        If Not (Volumen <= 1) Then
                            If Druck > 10 Then
                                If Druck <= 500 Then
                                    If Druck * Volumen > 200 Then
                                        PrüfInbetr = 2 : wiedPrüf = 1
                                    End If
                                End If
                            End If
                        End If
                        ' Above 500 bar with PS*V over 10000, both inspections go to ZÜS,
                        ' overriding the ranges above.
                        If Druck > 500 Then
                            If Druck * Volumen > 10000 Then
                                PrüfInbetr = 2 : wiedPrüf = 2
                            End If
                        End If
                        If wiedPrüf = 1 Then
                            Text_Fristen = "<=10 J./ <= 10 J. / <= 10 (15) J."
                        End If
                        If wiedPrüf = 2 Then
                            Text_Fristen = "<= 2 J./ <= 5 J./ <= 10 J"
                        End If

                        Fenster_Fristen.Visible = True
                        Fenster_Fristen.Text = Text_Fristen

                    End If
                End If
            End If
        End If
        ' 4. Druckbehälter, flüssig, group2 (Dia4b)
        If Druckbehälter.Checked = True Then
            ' Vessel, liquid, DGRL group 2. kat stays 0 unless a high band matches. Example: PS
            ' 600 bar, V 20 l gives 12000 > 10000 with V > 10, so kat = 2; PS 1500 bar, V 5 l
            ' gives 7500 and matches only the rule over 1000 bar with V ≤ 10, so kat = 1.
            If gas.Checked = False Then
                If Gruppe1.Checked = False Then
                    kat = 0
                    If Druck * Volumen > 10000 Then
                        If Druck > 500 Then
                            If Volumen > 10 Then
                                kat = 2
                            End If
                        End If
                    End If
                    If Druck > 1000 Then
                        If Volumen <= 10 Then
                            kat = 1
                        End If
                    End If
                    If Druck * Volumen > 10000 Then
                        If Druck > 10 Then
                            If Druck <= 500 Then
                                kat = 1
                            End If
                        End If
                    End If
                    ' As in the other vessel blocks, 0.5 bar or less overrides everything with -1.
                    If Druck <= 0.5 Then kat = -1

                    IDiagramm = 4
                    Tabelle_BetrSichV = 6
                    ' Festlegung der Kategorie beendet, Ermittlung Prüfzuständigkeit
                    If kat <= 0 Then
                        PrüfInbetr = 0
                        wiedPrüf = 0
                        Hinweis.Visible = True
                        If kat = -1 Then
                            Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte nicht unter die DGRL fällt."
                        End If
                        If kat = 0 Then
                            Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte unter Art. 4(3) DGRL fällt."
                        End If

                    Else
                        'Falls Prüfung ermittelt wurde
                        If Volumen <= 1 Then
                            ' bP for both only in the small range over 1000 bar with V up to 1 l
                            ' and PS*V up to 1000.
                            If Druck > 1000 Then
                                If Druck * Volumen <= 1000 Then
                                    PrüfInbetr = 1 : wiedPrüf = 1
                                End If
                            End If
                        End If
                        ' Example: PS 1500, V 5 gives 7500, which lies in the range over 1000 up
                        ' to 10000, so 2/1 (ZÜS initial, bP recurring).
                        If Volumen <= 10 Then
                            If Druck > 1000 Then
                                If Druck * Volumen > 1000 Then
                                    If Druck * Volumen <= 10000 Then
                                        PrüfInbetr = 2 : wiedPrüf = 1
                                    End If
                                End If
                            End If
                        End If
                        If Druck > 10 Then
                            If Druck <= 500 Then
                                If Druck * Volumen > 10000 Then
                                    PrüfInbetr = 2 : wiedPrüf = 1
                                End If
                            End If
                        End If
                        ' Over 500 bar with PS*V over 10000, both go to ZÜS; with PS over 10 up to
                        ' 500 bar only the initial one does.
                        If Druck > 500 Then
                            If Druck * Volumen > 10000 Then
                                PrüfInbetr = 2 : wiedPrüf = 2
                            End If
                        End If
                        If wiedPrüf = 1 Then
                            Text_Fristen = "<=10 J./ <= 10 J. / <= 10 (15) J."
                        End If
                        If wiedPrüf = 2 Then
                            Text_Fristen = "<= 2 J./ <= 5 J./ <= 10 J"
                        End If

                        Fenster_Fristen.Visible = True
                        Fenster_Fristen.Text = Text_Fristen

                    End If
                End If
            End If
        End If
        ' 5. Überhitzungsgefährdetes Druckgerät  (Dia9)
        If überhitzungsgefährdet.Checked = True Then
            ' Device at risk of overheating: one ElseIf chain, so the first matching test decides.
            ' Example: PS 10 bar, V 100 l gives 1000: not up to 50, not up to 200, then up to 3000
            ' with PS ≤ 32 and V ≤ 1000, so kat = 3. Anything beyond these limits is 4.
            If Druck <= 0.5 Then
                kat = -1
            ElseIf Volumen <= 2 Then
                kat = 0
            ElseIf Druck * Volumen <= 50 Then
                kat = 1
            ElseIf Druck * Volumen <= 200 And Druck <= 32 Then
                kat = 2
            ElseIf Druck * Volumen <= 3000 And Druck <= 32 And Volumen <= 1000 Then
                kat = 3
            Else
                kat = 4
            End If

            ' Chart 5 and BetrSichV table 1 belong to this device type.
            IDiagramm = 5
            Tabelle_BetrSichV = 1

            ' Festlegung der Kategorie beendet, Ermittlung Prüfzuständigkeit
            If kat <= 0 Then
                PrüfInbetr = 0
                wiedPrüf = 0
                Hinweis.Visible = True
                If kat = -1 Then
                    Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte nicht unter die DGRL fällt."
                End If
                If kat = 0 Then
                    Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte unter Art. 4(3) DGRL fällt."
                End If
            Else
                'Falls Prüfung ermittelt wurde
                If Volumen > 2 Then
                    ' Over 2 l, 0.5 < PS ≤ 32 bar and PS*V up to 200 gives bP for both
                    ' inspections.
                    If Druck > 0.5 Then
                        If Druck <= 32 Then
                            If Druck * Volumen <= 200 Then
                                PrüfInbetr = 1 : wiedPrüf = 1
                            End If
                        End If
                    End If
                End If

                ' Example: PS 10, V 100 gives PS*V 1000, which lies in the range over 200 up to
                ' 1000, so ZÜS initial and bP recurring.
                If Volumen <= 1000 Then
                    If Druck > 0.5 Then
                        If Druck <= 32 Then
                            If Druck * Volumen > 200 Then
                                If Druck * Volumen <= 1000 Then
                                    PrüfInbetr = 2 : wiedPrüf = 1
                                End If
                            End If
                        End If
                    End If
                End If

                ' Volumes over 1000 l, PS*V over 1000, or any pressure over 32 bar (with V over 2
                ' l) put both inspections on ZÜS.
                If Volumen > 1000 Then
                    If Druck > 0.5 Then
                        If Druck <= 32 Then
                            PrüfInbetr = 2 : wiedPrüf = 2
                        End If
                    End If
                End If

                If Volumen <= 1000 Then
                    If Druck > 0.5 Then
                        If Druck <= 32 Then
                            If Druck * Volumen > 1000 Then
                                PrüfInbetr = 2 : wiedPrüf = 2
                            End If
                        End If
                    End If
                End If

                If Volumen > 2 Then
                    If Druck > 32 Then
                        PrüfInbetr = 2 : wiedPrüf = 2
                    End If
                End If
                If wiedPrüf = 1 Then
                    Text_Fristen = "<=10 J./ <= 10 J. / <= 10 (15) J."
                End If
                ' Recurring ZÜS intervals for this device type differ from those for vessels.
                If wiedPrüf = 2 Then
                    Text_Fristen = "<= 1 J./ <= 3 J./ <= 9 J"
                End If

                Fenster_Fristen.Visible = True
                Fenster_Fristen.Text = Text_Fristen

            End If

        End If

        ' Prüfung der Rohrleitungen
        If Rohrleitung.Checked = True Then
            '6. gas, Rohrleitung, group 1 (Dia7)
            If gas.Checked = True Then
                ' Gas pipe, DGRL group 1 (chart 6): starts at 3 and lowers it in steps. Example:
                ' PS 20 bar, DN 150 gives PS*DN 3000: DN over 100, PS over 10 up to 35 and 3000 ≤
                ' 3500, so 2; not 1000 or less, so kat = 2. PS 5, DN 50: DN ≤ 100 gives 2, then
                ' PS*DN 250 ≤ 1000 with DN ≤ 100 gives 1.
                If Gruppe1.Checked = True Then
                    kat = 3
                    IDiagramm = 6
                    If DN <= 100 Then
                        kat = 2
                    ElseIf Druck <= 10 Then
                        If DN <= 350 Then
                            kat = 2
                        End If
                    ElseIf Druck >= 10 Then
                        ' This branch is reached only for PS over 10 bar, because values up to 10
                        ' take the branch above.
                        If Druck <= 35 Then
                            If Druck * DN <= 3500 Then
                                kat = 2
                            End If
                        End If
                    End If
                    If Druck * DN <= 1000 Then
                        If DN <= 100 Then kat = 1
                    End If
                    ' DN up to 25 gives 0, and 0.5 bar or less then gives -1, in that order.
                    If DN <= 25 Then
                        kat = 0
                    End If
                    If Druck <= 0.5 Then kat = -1
                End If
                If Gruppe1.Checked = False Then
                    ' Gas pipe, group 2 (chart 7): each pair of tests lowers kat by one. Example:
                    ' PS 10 bar, DN 300 gives 3000: DN over 250 but 3000 ≤ 5000 gives 2; DN over
                    ' 100 but 3000 ≤ 3500 gives 1; DN over 32 and 3000 > 1000, so kat = 1.
                    kat = 3 ' stellt auf Diagramm 7 der DGRL
                    If DN <= 250 Then
                        kat = 2
                    ElseIf Druck * DN <= 5000 Then
                        kat = 2
                    End If
                    If DN <= 100 Then
                        kat = 1
                    ElseIf Druck * DN <= 3500 Then
                        kat = 1
                    End If
                    If DN <= 32 Then
                        kat = 0
                    ElseIf Druck * DN <= 1000 Then
                        kat = 0
                    End If
                    If Druck <= 0.5 Then kat = -1
                    IDiagramm = 7
                End If
                ' Tabelle der BetrSichV festlegen und evtl. Zusatzbedingungen prüfen
                If Rohrfluid1.Checked = True Then
                    ' Rohrfluid1 for gas: with DN over 25 and PS over 0.5, PS*DN up to 2000 means
                    ' bP for both, and above 2000 ZÜS for both. These duties are set without
                    ' looking at kat; the final block resets them to 0 when kat ≤ 0.
                    Tabelle_BetrSichV = 8 ' siehe auch Abschnitt 3
                    If DN > 25 Then
                        If Druck > 0.5 Then
                            If Druck * DN <= 2000 Then
                                PrüfInbetr = 1 : wiedPrüf = 1
                            End If
                        End If
                    End If
                    If DN > 25 Then
                        If Druck > 0.5 Then
                            If Druck * DN > 2000 Then
                                PrüfInbetr = 2 : wiedPrüf = 2
                            End If
                        End If
                    End If
                End If

                ' Rohrfluid2 for gas: no inspection up to PS*DN 1000, bP for both over 1000 up to
                ' 2000, ZÜS for both above 2000, all only for DN over 32.
                If RohrFluid2.Checked = True Then
                    Tabelle_BetrSichV = 9
                    If DN > 32 Then
                        If Druck > 0.5 Then
                            If Druck * DN > 1000 Then
                                If Druck * DN <= 2000 Then
                                    PrüfInbetr = 1 : wiedPrüf = 1
                                End If
                            End If
                        End If
                    End If
                    If DN > 32 Then
                        If Druck > 0.5 Then
                            If Druck * DN > 2000 Then
                                PrüfInbetr = 2 : wiedPrüf = 2
                            End If
                        End If
                    End If
                End If

                ' Acutely toxic category 1 gas: with DN over 25, PS over 0.5 and a DGRL category,
                ' both inspections always go to ZÜS, and the reason is shown in Hinweis and
                ' Hinweis2.
                If Rohrfluid3.Checked = True Then
                    Tabelle_BetrSichV = 8
                    If DN > 25 Then
                        If Druck > 0.5 Then
                            If kat > 0 Then ' Festlegung Prüfzuständigkeit
                                PrüfInbetr = 2 : wiedPrüf = 2 ' nach Anmerkung (3)
                                Hinweis.Visible = True
                                Hinweis2.Visible = True
                                Hinweis.Text = "Höherstufung, weil Fluid akut toxisch"
                                Hinweis2.Text = "siehe Anmerkung zur Tab. 8 "
                            End If
                        End If
                    End If
                End If

                ' No relevant property: no BetrSichV table and no inspection.
                If Rohrfluid4.Checked = True Then
                    Tabelle_BetrSichV = 0
                    PrüfInbetr = 0
                    wiedPrüf = 0
                End If

            End If


            ' 7.  Rohrleitung flüssig, group 1 (Dia8)
            If gas.Checked = False Then

                ' Liquid pipe, group 1 (chart 8): 3, then 2 for PS up to 500, 1 for PS up to 10,
                ' and 0 when DN ≤ 25 or PS*DN ≤ 2000. Example: PS 20, DN 150 gives 3000: up to 500
                ' bar gives 2, not up to 10, DN over 25 and 3000 > 2000, so kat = 2.
                If Gruppe1.Checked = True Then
                    kat = 3
                    If Druck <= 500 Then kat = 2
                    If Druck <= 10 Then
                        kat = 1
                    End If
                    If DN <= 25 Then
                        kat = 0
                    ElseIf Druck * DN <= 2000 Then
                        kat = 0
                    End If
                    If Druck <= 0.5 Then kat = -1
                    IDiagramm = 8
                End If

                ' 7.  Rohrleitung flüssig, group2 (Dia9)
                If Gruppe1.Checked = False Then
                    ' Liquid pipe, group 2 (chart 9): at most 2. Example: PS 30 bar, DN 250 gives
                    ' 7500: up to 500 bar gives 1; DN over 200, PS over 10 and 7500 > 5000, so
                    ' none of the 0 tests match and kat = 1.
                    kat = 2
                    If Druck <= 500 Then kat = 1
                    If DN <= 200 Then
                        kat = 0
                    ElseIf Druck <= 10 Then
                        kat = 0
                    ElseIf Druck * DN <= 5000 Then
                        kat = 0
                    End If
                    If Druck <= 0.5 Then kat = -1
                    IDiagramm = 9
                End If
                '------------ Tabelle und Prüfzuständigkeit 
                If Rohrfluid1.Checked = True Then
                    ' Liquid Rohrfluid1 has only a ZÜS range: PS*DN over 2000 with DN over 25;
                    ' below that both duties stay 0.
                    Tabelle_BetrSichV = 10 ' siehe auch Abschnitt 3
                    If DN > 25 Then
                        If Druck > 0.5 Then
                            If Druck * DN > 2000 Then
                                PrüfInbetr = 2 : wiedPrüf = 2
                            End If
                        End If
                    End If
                    ' Pipe interval texts have a dash as their middle entry.
                    If wiedPrüf = 1 Then
                        Text_Fristen = "<=10 J./ - / <= 10 (15) J."
                    End If
                    If wiedPrüf = 2 Then
                        Text_Fristen = "<= 5 J./ -/ <= 5 J."
                    End If

                    Fenster_Fristen.Visible = True
                    Fenster_Fristen.Text = Text_Fristen
                End If

                ' Liquid Rohrfluid2: ZÜS for both only when DN over 200, PS over 10 and PS*DN over
                ' 5000, the same limits as category 1 in chart 9.
                If RohrFluid2.Checked = True Then
                    Tabelle_BetrSichV = 11
                    If DN > 200 Then
                        If Druck > 10 Then
                            If Druck * DN > 5000 Then
                                PrüfInbetr = 2 : wiedPrüf = 2
                            End If
                        End If
                    End If
                    If wiedPrüf = 1 Then
                        Text_Fristen = "<=10 J./ - / <= 10 (15) J."
                    End If
                    If wiedPrüf = 2 Then
                        Text_Fristen = "<= 5 J./ -/ <= 5 J."
                    End If

                    Fenster_Fristen.Visible = True
                    Fenster_Fristen.Text = Text_Fristen

                End If
                ' For liquids Rohrfluid3 means "keine", so no table and no inspection apply; the
                ' final block may still replace this note when kat ≤ 0.
                If Rohrfluid3.Checked = True Then
                    Tabelle_BetrSichV = 0
                    PrüfInbetr = 0 : wiedPrüf = 0
                    Hinweis.Visible = True
                    Hinweis.Text = "Fluid nicht in den Tabellen der BetrSichV erfasst"
                End If
                If wiedPrüf = 1 Then
                    Text_Fristen = "<=10 J./ - / <= 10 (15) J."
                End If
                If wiedPrüf = 2 Then
                    Text_Fristen = "<= 5 J./ -/ <= 5 J."
                End If

                Fenster_Fristen.Visible = True
                Fenster_Fristen.Text = Text_Fristen

            End If
            ' This assignment at pipe level is the one that gives gas pipes their interval text;
            ' for liquids it repeats the same mapping.
            If wiedPrüf = 1 Then
                Text_Fristen = "<=10 J./ - / <= 10 (15) J."
            End If
            If wiedPrüf = 2 Then
                Text_Fristen = "<= 5 J./ -/ <= 5 J."
            End If

            Fenster_Fristen.Visible = True
            Fenster_Fristen.Text = Text_Fristen

        End If


        ' Falls keine prüfpflichtige Kategorie festegelegt eine Meldung ausgeben
        If kat <= 0 Then
            ' Common ending for every device type. Any kat ≤ 0 clears the inspection duties,
            ' including those the pipe property branches set from DN and pressure alone, and
            ' writes the message.
            PrüfInbetr = 0 : wiedPrüf = 0
            Hinweis.Visible = True
            If kat = -1 Then
                Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte nicht unter DGRL fällt."
            End If
            If kat = 0 Then
                Hinweis.Text = "nicht prüfpflichtig, da Druckgeräte unter Art. 4(3) DGRL fällt."
            End If
        End If

    End Sub
    Private Sub Button_Zusatz_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Runs the same extra-question step that follows Los.
        zusatz_handle()
    End Sub

    Private Sub zusatz_handle()
        ' Only charts 6 and 7 have an extra question. While the question is shown, the output
        ' waits until Zusatz_ja or Zusatz_nein is chosen, which calls Zusatz_berechnung1.
        ' Otherwise the result is displayed at once.
        If IDiagramm = 7 And kat = 2 Then
            ' Zusatzinformaton zu Diagramm 7 , falls kat = 2 ist
            frame_Zusatz.Visible = True
            Zusatz.Text = "Liegt die zulässige Betriebstemperatur TS über 350°C?"
            ' Text that Zusatz_berechnung1 shows if the answer is yes; a yes there also sets kat
            ' to 3.
            Besonderheittext = "Die Betriebstemperatur TS liegt über 350°C"

        ElseIf IDiagramm = 6 And (kat = 1 Or kat = 2) Then
            ' Zusatzinformaton zu Diagramm 6 , falls kat = 1 oder 2 ist
            frame_Zusatz.Visible = True
            Zusatz.Text = "Ist das Gas instabil?"
            Besonderheittext = "instabiles Gas"
        Else
            ' No question is needed, so the result of Berechnung is shown directly.
            BildschirmAusgabe()
        End If
    End Sub
    ''' <summary>
    ''' Applies the extra answer to kat for charts 7 (kat 2) and 6 (kat 1 or 2): yes raises kat to 3
    ''' and fills Besonderheit, and no clears it.
    ''' </summary>
    Private Sub zusatz_Eingabe()
        If IDiagramm = 7 Then
            If kat = 2 Then
                ' In a single-line If, both statements after Then run only when the condition
                ' holds.
                If Zusatz_ja.Checked = True Then kat = 3 : Besonderheit.Text = "Betriebstemperatur TS > 350°C"
                If Zusatz_nein.Checked = True Then Besonderheit.Text = ""
            End If

        End If
        If IDiagramm = 6 Then
            If kat = 1 Or kat = 2 Then
                frame_Zusatz.Visible = True
                Zusatz.Text = "Ist das Gas instabil?"
                If Zusatz_ja.Checked = True Then kat = 3 : Besonderheit.Text = "Instabiles Gas"
                If Zusatz_nein.Checked = True Then Besonderheit.Text = ""

            End If
        End If

    End Sub
    ''' <summary>
    ''' Shows the result of Berechnung (or of a forced kat 3): makes the result frames visible,
    ''' writes chart, product, table and inspection bodies, and builds the category and
    ''' conformity-module text from kat.
    ''' </summary>
    Sub BildschirmAusgabe()
        Frame_BetrSichV.Visible = True
        Frame_DGRL.Visible = True
        cmd_Drucken.Visible = True
        DiagrammZeigen.Visible = True

        Druckinhaltsprodukt.Text = Druck * Volumen ' PSV als Druck * Volumen , dann erst die Rundung erfolgt
        ' The label tells a volume product from a diameter product; pipes show PS * D.
        If Druckbehälter.Checked = True Or überhitzungsgefährdet.Checked = True Then
            Label_PSV.Text = "PS * V"
        Else
            Label_PSV.Text = "PS * D"
        End If
        Diagramm.Text = IDiagramm
        ' The displayed product is the rounded PSVV, which replaces the unrounded value written
        ' above.
        Druckinhaltsprodukt.Text = PSVV
        Tabelle_Betriebssicherheitsverordnung.Text = Tabelle_BetrSichV
        Fenster_Fristen.Text = Text_Fristen
        ' Maps the 0/1/2 coding to the names of the inspecting bodies.
        Select Case PrüfInbetr
            Case 0
                Fenster_PrüfInbetr.Text = "enfällt"
            Case 1
                Fenster_PrüfInbetr.Text = "befähigte Person (bP)"
            Case 2
                Fenster_PrüfInbetr.Text = "zugelassene Überwachungsstelle (ZÜS)"
        End Select

        Select Case wiedPrüf
            Case 0
                Fenster_wiedPrüf.Text = "enfällt"
                ' Overrides the interval text written above, because with no recurring inspection
                ' no interval applies.
                Fenster_Fristen.Text = "nicht erforderlich"
            Case 1
                Fenster_wiedPrüf.Text = "befähigte Person (bP)"
            Case 2
                Fenster_wiedPrüf.Text = "zugelassene Überwachungsstelle (ZÜS)"
        End Select


        ' Erstellung Text KAT und KM
        M(0) = "gute Ingenieurpraxis"
        ' Module texts are rebuilt on every display; several category texts below combine them
        ' with " + " and line breaks.
        M(1) = "A: Interne Fertigungskontrolle"
        M(2) = "A2: Interne Fertigungskontrolle mit Überwachung der Abnahme"
        M(3) = "B: EU-Baumusterprüfung (Baumuster)"
        M(4) = "B: EU-Baumusterprüfung (Entwurfsmuster)"
        M(5) = "C2: Konformität mit der Bauart"
        M(6) = "D: Konformität mit der Bauart, Qualitätssicherung Produktionsprozess"
        M(7) = "D1: Qualitätssicherung Produktionsprozess"
        M(8) = "E: Konformität mit der Bauart Qualitätssicherung Druckgerät"
        M(9) = "E1: Qualitätssicherung Endabnahme und Prüfung der Druckgeräte"
        M(10) = "F: Konformität mit der Bauart Prüfung der Druckgeräte"
        M(11) = "G: Einzelprüfung"
        M(12) = "H: Umfassende Qualitätssicherung"
        M(13) = "H1: Umfassende Qualitätssicherung mit Entwurfsprüfung"
        M(14) = "Nicht im Geltungsbereich der DGRL (Art. 1 (1)) "
        ' Both -1 and 0 show "-" as category; the conformity text tells them apart (outside the
        ' DGRL or good engineering practice).
        If kat <= 0 Then
            Kategorie.Text = "-"
        End If
        If kat = -1 Then
            Kategorie.Text = "-"
            Konformitätsbewertungsverfahren.Text = M(14) + " "
        End If
        If kat = 0 Then
            Kategorie.Text = "-"
            Konformitätsbewertungsverfahren.Text = M(0) + " "
        End If
        If kat = 1 Then
            Kategorie.Text = "1"
            Konformitätsbewertungsverfahren.Text = M(1) + " oder höherwertig"
        End If
        If kat = 2 Then
            Kategorie.Text = "2"
            ' Category 2 lists A2, D1 or E1, each "oder höherwertig".
            Konformitätsbewertungsverfahren.Text = M(2) + vbCrLf + "oder " + M(7) + vbCrLf + "oder " + M(9) + " oder höherwertig"
        End If
        If kat = 3 Then
            Kategorie.Text = "3"
            ' Category 3 uses B (design type) with D or F, or B (production type) with E or C2.
            Konformitätsbewertungsverfahren.Text = M(4) + " + " + M(6) + vbCrLf + "oder " + M(4) + " + " + M(10) + vbCrLf _
                + "oder " + M(3) + " + " + M(8) + vbCrLf + "oder " + M(3) + " + " + M(5) + vbCrLf + " oder höherwertig"

        End If
        If kat = 4 Then
            Kategorie.Text = "4"
            ' Category 4 offers B with D or F, G, or H1.
            Konformitätsbewertungsverfahren.Text = M(3) + " + " + M(6) + vbCrLf + "oder " + M(3) + " + " + M(10) + vbCrLf + "oder " + M(11) + vbCrLf + "oder " + M(13)
        End If

    End Sub


    ''' <summary>
    ''' Opens the chart window and draws the chart chosen by IDiagramm, then marks the device's
    ''' point. For pipes Volumen holds the DN, because both read the same input, so the point is
    ''' plotted at the DN.
    ''' </summary>
    Private Sub DiagrammZeigen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiagrammZeigen.Click
        Diagramme.Show()
        ' The new window's first paint must come before the drawing, or it wipes the chart.
        Application.DoEvents()
        Select Case IDiagramm
            Case 1
                Diagramme.Diagramm1()
            Case 2
                Diagramme.Diagramm2()
            Case 3
                Diagramme.Diagramm3()
            Case 4
                Diagramme.Diagramm4()
            Case 5
                Diagramme.Diagramm5()
            Case 6
                Diagramme.Diagramm6()
            Case 7
                Diagramme.Diagramm7()
            Case 8
                Diagramme.Diagramm8()
            Case 9
                Diagramme.Diagramm9()
        End Select
        ' The point is always plotted as (Volumen, Druck), after the chart is drawn.
        Diagramme.Punktzeichnen(Volumen, Druck)
    End Sub
    Private Sub Hilfe_Aggregatzustand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hilfe_Aggregatzustand.Click
        ' Help text on gaseous and liquid fluids, for the state choice.
        Htext = "Gasförmige Fluide: " & vbCrLf _
         & "Gase, verflüssigte Gase, unter Druck " & _
            "gelöste Gase, Dämpfe und diejenigen " & _
            "Flüssigkeiten,deren Dampfdruck bei der " & _
            "zulässigen maximalen Temperatur um " & _
            "mehr als 0,5 bar über dem normalen " & _
            "Atmosphärendruck (1013 mbar) liegt." _
            & vbCrLf & vbCrLf _
        & "Flüssige Fluide:" & vbCrLf _
        & "Fluide, die bei der höchsten zugelassenen Temperatur TS " & _
            "einen Dampfdruck von maximal 0,5 bar " & _
            "ausweisen."
        ' Every help button goes through Hilfefenster_öffnen, which opens a new window each time.
        Hilfefenster_öffnen(Htext)

    End Sub
    Private Sub Hilfe_FluidgruppeDGRL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hilfe_FluidgruppeDGRL.Click
        ' Help text on the DGRL fluid groups, matching Gruppe1 and Gruppe2.
        Htext = "Art. 13 DGRL - Einstufung von Druckgeräten " & vbCrLf & vbCrLf & _
"..." & vbCrLf & _
"Gruppe 1, die aus Stoffen und Gemischen gemäß den Definitionen in Artikel 2 Nummern 7 und 8 der Verordnung " & _
"(EG) Nr. 1272/2008 besteht  welche entsprechend den folgenden Klassen  physikalischer Gefahren oder Gesundheitsgefahren nac  " & _
"Anhang I Teile 2 und 3 der genannten Verordnung als gefährlich eingestuft sind:" & vbCrLf & _
"i)   instabile explosive  Stoffe/Gemische oder explosive Stoffe/Gemische der Unterklassen  1.1,  " & _
"1.2,  1.3,  1.4  und  1.5; " & vbCrLf & _
"ii)  entzündbare Gase der Kategorien 1 und 2;" & vbCrLf & _
"iii) oxidierende Gase  der  Kategorie  1;" & vbCrLf & _
"iv)  entzündbare Flüssigkeiten  der Kategorien 1 und 2;" & vbCrLf & _
"v)   entzündbare Flüssigkeiten der Kategorie 3, wenn die maximal zulässige Temperatur über dem Flammpunkt liegt," & vbCrLf & _
"vi)  entzündbare Feststoffe der Kategorien 1 und 2;" & vbCrLf & _
"vii) selbstzersetzliche Stoffe und Gemische der Typen A bis F;" & vbCrLf & _
"viii)pyrophore Flüssigkeiten  der  Kategorie  1;" & vbCrLf & _
"ix)  pyrophore Feststoffe der Kategorie   1;" & vbCrLf & _
"x)   Stoffe und Gemische, die in Berührung mit Wasser entzündbare Gase entwickeln, " & _
"der Kategorien 1, 2 und 3;" & vbCrLf & _
"xi)  oxidierende Flüssigkeiten der Kategorien 1, 2 und 3;" & vbCrLf & _
"xii) oxidierende Feststoffe der Kategorien 1, 2 und 3;" & vbCrLf & _
"xiii)organische Peroxide  der  Typen  A  bis  F;" & vbCrLf & _
"xiv) akute orale Toxizität, Kategorien 1 und 2;" & vbCrLf & _
"xv)  akute  dermale  Toxizität,  Kategorien  1  und  2;" & vbCrLf & _
"xvi) akute  inhalative  Toxizität,  Kategorien  1,  2  und  3;" & vbCrLf & _
"xvii)spezifische  Zielorgan-Toxizität — einmalige Exposition, Kategorie 1." & vbCrLf & vbCrLf & _
"Zudem umfasst Gruppe 1 in Druckgeräten enthaltene Stoffe und  Gemische, deren maximal zulässige Temperatur " & _
"TS über dem Flammpunkt des Fluids liegt;" & vbCrLf & vbCrLf & _
"b)  Gruppe  2,  die  aus  unter  Buchstabe  a  nicht  genannten  Stoffen  und  Gemischen  besteht." & vbCrLf & vbCrLf & _
"(2) Setzt sich ein Behälter aus mehreren Kammern zusammen, so wird der Behälter in die " & _
"höchste Kategorie der einzelnen  Kammern  eingestuft. Befinden sich unterschiedliche Fluide in einer Kammer, " & _
"so erfolg  die  Einstufung  nach jenem  Fluid,  welches  die  höchste  Kategorie  erfordert."
        Hilfefenster_öffnen(Htext)


    End Sub
    Private Sub Hilfe_besondereres_Druckgerät_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hilfe_besondereres_Druckgerät.Click
        ' Help text listing the special pressure devices that Hinweis3 refers to after each
        ' calculation.
        Htext = "7. Besondere Prüfanforderungen für bestimmte Druckanlagen und Anlagenteile" & vbCrLf & _
        "Die in den Nummern 4 und 5 genannten Prüfungen sind für die nachfolgend aufgeführten " & _
        "Druckanlagen undAnlagenteile nach den sich aus Tabelle 12 ergebenden Maßgaben durchzuführen...." & vbCrLf & vbCrLf & _
"7.1  Röhrenöfen in verfahrenstechnischen Anlagen" & vbCrLf & _
"7.2  Kälte- und Wärmepumpenanlagen" & vbCrLf & _
"7.3  Nicht direkt beheizte Wärmeerzeuger und Ausdehnungsgefäße in Heizungs- und Kälteanlagen " & _
    "sowie Wassererwärmungsanlagen für Trink - und Brauchwasser" & vbCrLf & _
"7.4  Druckanlagen und Anlagenteile für die Erzeugung von Wasserdampf oder " & _
        "Heißwasser durch Wärmerückgewinnung" & vbCrLf & _
"7.5  Rohrleitungen mit Prüfprogramm" & vbCrLf & _
"7.6  Flaschen für Atemschutzgeräte für Arbeits- und Rettungszwecke sowie für Tauchgeräte" & vbCrLf & _
"7.7  Druckbehälter mit Gaspolstern in Druckflüssigkeitsanlagen" & vbCrLf & _
"7.8  Druckbehälter als Anlagenteile in elektrischen Schaltgeräten und Schaltanlagen" & vbCrLf & _
" 7.9  Schalldämpfer, die in Rohrleitungen eingebaut sind" & vbCrLf & _
"7.10 Druckbehälter von Feuerlöschgeräten und Löschmittelbehälter" & vbCrLf & _
"7.11 Druckbehälter und Rohrleitungen mit Auskleidung oder Ausmauerung" & vbCrLf & _
"7.12 Ortsfeste Druckbehälter für körnige oder staubförmige Güter" & vbCrLf & _
"7.13 Fahrzeugbehälter für flüssige, körnige oder staubförmige Güter" & vbCrLf & _
"7.14 Druckbehälter für Gase oder Gasgemische in flüssiger oder gasförmiger Phase" & vbCrLf & _
"7.15 Druckbehälter und daran angeschlossene überwachungsbedürftige " & _
     "Rohrleitungen für kalt verflüssigte Gase oder Gasgemische" & vbCrLf & _
"7.16 Rotierende dampfbeheizte Zylinder" & vbCrLf & _
"7.17 Steinhärtekessel" & vbCrLf & _
"7.18 Druckbehälter und Rohrleitungen aus Glas" & vbCrLf & _
"7.19 Druckbehälter in Wärmeübertragungsanlagen mit Wärmeträgerölen" & vbCrLf & _
"7.20 Versuchsautoklaven zur Durchführung von Versuchen mit unbekanntem Reaktionsablauf" & vbCrLf & _
"7.21 Heizplatten in Wellpappenerzeugungsanlagen" & vbCrLf & _
"7.22 Pneumatische Weinpressen (Membranpressen, Schlauchpressen)" & vbCrLf & _
"7.23 Plattenwärmetauscher" & vbCrLf & _
"7.24 Lagerbehälter für Lebensmittel" & vbCrLf & _
"7.25 Verwendungsfertige Druckanlagen und Druckgeräte in verwendungsfertigen Maschinen" & vbCrLf & _
"7.26 Druckanlagen, die bestimmungsgemäß für den ortsveränderlichen Einsatz verwendet werden" & vbCrLf & _
"7.27 Ortsfeste Füllanlagen für Gase" & vbCrLf & _
"7.28 Druckbehälter mit Schnellverschlüssen" & vbCrLf & _
"7.29 Ortsbewegliche Druckgeräte nach Nummer 2.1 Satz 2 Buchstabe b" & vbCrLf & _
"7.30 Druckbehälter mit Einbauten "

        Hilfefenster_öffnen(Htext)
    End Sub
    Private Sub Hilfe_FluidgruppeBetrSichV_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hilfe_FluidgruppeBetrSichV.Click
        ' Shows the BetrSichV fluid-group text built in DGRL_Load.
        Hilfefenster_öffnen(Fluidgruppe_1_BetrSichV)
    End Sub
    Private Sub Hilfe_Fluid_Rohrleitung1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hilfe_Fluid_Rohrleitung1.Click
        ' Opens whichever text the last state handler put in Fluidtext(1): gas or liquid version.
        Hilfefenster_öffnen(Fluidtext(1))

    End Sub
    Private Sub Hilfe_Fluid_Rohrleitung2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hilfe_Fluid_Rohrleitung2.Click
        Hilfefenster_öffnen(Fluidtext(2))
    End Sub

    Private Sub Hilfe_Fluid_Rohrleitung3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hilfe_Fluid_Rohrleitung3.Click
        ' Only visible for gas pipes, where index 3 holds the text on acute toxicity category 1.
        Hilfefenster_öffnen(Fluidtext(3))
    End Sub
    ''' <summary>
    ''' Creates a new Hilfe form on each call, so several help windows can be open at once; the text
    ''' is set after Show.
    ''' </summary>
    Sub Hilfefenster_öffnen(ByVal hhtext As String)
        Dim Hilfeform As New Hilfe
        Hilfeform.Show()
        Hilfeform.Hilfefenster.Text = hhtext
    End Sub

    ''' <summary>
    ''' Pads A on the right with dots up to Länge characters. Example: "Volumen" (7 characters) with
    ''' Länge 25 gets 18 dots. Text already at or over Länge runs zero loop passes and is kept
    ''' whole.
    ''' </summary>
    Sub string_formatieren_links(ByRef A As String, ByVal Länge As Integer)
        Dim B As String
        B = A
        For S As Integer = (A.Length + 1) To Länge
            B = B + "."
        Next
        A = B
        ' Setzt an den Text von links ein "." bis die Länge erreicht wird
    End Sub
    ''' <summary>
    ''' Pads A on the left with dots up to Länge. Example: "12" with Länge 5 becomes "...12"; longer
    ''' text is unchanged.
    ''' </summary>
    Sub string_formatieren_rechts(ByRef A As String, ByVal Länge As Integer)
        Dim B As String
        B = ""
        For S As Integer = (A.Length + 1) To Länge
            B = B + "."
        Next
        B = B & (A)
        ' Setzt vor den Text von links "." bis die Länge erreicht wird
        A = B
    End Sub

    Private Sub Hinweis3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Hinweis3.TextChanged

    End Sub
    ' übertragen der Ausgabe in die Textbox Drucktext
    Sub Ausgabezeile1(ByRef Ausgabetext As String, ByVal Groesse As String, ByVal sWert As String, ByVal Wertdezimalen As Integer, ByVal Einheit As String)
        Dim Wert As String
        Wert = sWert + " " + Einheit
        ' Länge bis zum Ende des Parameternames
        Dim Länge1 As Integer
        ' Länge bis zum Ende des Werts
        Dim Länge2 As Integer
        Länge1 = 25
        Länge2 = 10
        '-----------------------------------------------
        string_formatieren_links(Groesse, Länge1)
        string_formatieren_links(Wert, Länge2)

        Ausgabetext = Ausgabetext + vbCrLf + Groesse + Wert

    End Sub
    ' übertragen der Ausgabe in die Textbox Drucktext
    Sub Ausgabezeile2(ByRef Ausgabetext As String, ByVal Groesse As String, ByVal Wert As String)
        Dim Länge1 As Integer
        Länge1 = 25
        string_formatieren_links(Groesse, Länge1)
        string_formatieren_links(Wert, Länge1)
        Ausgabetext = Ausgabetext + vbCrLf + Groesse + Wert

    End Sub
    ' übertragen der Ausgabetextes in die Textbox Drucktext
    Sub Ausgabezeile3(ByRef Ausgabetext As String, ByVal Text As String)
        ' übertraägt den Ausgabetext in die Drukttext
        Ausgabetext = Ausgabetext + vbCrLf + Text

    End Sub
    ''' <summary>
    ''' Builds the printable report in Titel, which the Ausgabezeile helpers extend through ByRef,
    ''' with one branch per device type. Inspection bodies and notes are read from the result
    ''' controls, so the report repeats what BildschirmAusgabe last showed.
    ''' </summary>
    Private Sub cmd_Drucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmd_Drucken.Click
        Dim Wert, Titel As String
        Titel = "Ausgabe der Berechnung für die Einstufung eines Druckgerätes" & vbCrLf
        If Druckbehälter.Checked = True Then
            Ausgabezeile2(Titel, "Druckgeräteart", "Druckbehälter")
            Ausgabezeile1(Titel, "zulässiger Druck PS", Str(Druck), 2, " bar")
            Ausgabezeile1(Titel, "Volumen", Str(Volumen), 2, "l.")
            If Gruppe1.Checked = True Then
                Wert = "1"

            Else
                Wert = "2"
            End If
            Ausgabezeile2(Titel, "Fluidgruppe DGRL", Wert)
            If Gruppe1_BetrSichV.Checked = True Then
                Wert = "1"

            Else
                Wert = "2"
            End If
            Ausgabezeile2(Titel, "Fluidgruppe nach BetrSichV", Wert + "  (siehe Anlage 2, Abschnitt 4, Nr 2.3)")
            If gas.Checked = True Then
                Wert = "gasförmig / überhitzt"
            Else
                Wert = "flüssig"
            End If
            Ausgabezeile2(Titel, "Aggregatzustand", Wert)
            Titel = Titel + vbCrLf
            Ausgabezeile3(Titel, "Ergebnisse auf Grundlage der DGRL 2014/68EU")
            Ausgabezeile1(Titel, "Druckinhaltsprodukt", Str(PSVV), 2, " bar*l.")
            ' Str puts a leading space before positive numbers, for example " 3"; categories 0 and
            ' -1 are replaced by words.
            Wert = Str(kat)
            If kat = 0 Then Wert = "Art. 4(3) gute Ingenieurpraxis"
            If kat = -1 Then Wert = "Nicht im Anwendungsbereich der DGRL"
            Ausgabezeile2(Titel, "Kategorie DGRL", Wert)
            Ausgabezeile2(Titel, "Diagramm Anh. 3 DGRL", Str(IDiagramm))
            If Not Besonderheit.Text = "" Then
                Ausgabezeile2(Titel, "Besonderheit", Besonderheit.Text)
            End If

            Titel = Titel + vbCrLf
            Ausgabezeile3(Titel, "Ergebnisse auf Grundlage der Betriebssicherheitsverordnung 2018")


            Ausgabezeile3(Titel, "Prüfung vor Inbetriebnahme nach § 15 BetrSichV durch")
            Ausgabezeile3(Titel, Fenster_PrüfInbetr.Text)

            If Not Hinweis.Text = "" Then
                Ausgabezeile2(Titel, "Hinweis", Hinweis.Text)
            End If

            Ausgabezeile3(Titel, "Wiederkehrende Prüfung nach § 16 BetrSichV durch")
            Ausgabezeile3(Titel, Fenster_wiedPrüf.Text)

            If Not Hinweis2.Text = "" Then
                Ausgabezeile2(Titel, "Hinweis", Hinweis2.Text)
            End If

        ElseIf überhitzungsgefährdet.Checked = True Then
            Ausgabezeile2(Titel, "Druckgeräteart", "überhitzungsgefährdetes Druckgerät")
            Ausgabezeile2(Titel, " ", "Dampfkessel")
            Ausgabezeile1(Titel, "zulässiger Druck PS", Str(Druck), 2, "bar")
            Ausgabezeile1(Titel, "Volumen", Str(Volumen), 2, " ltr.")
            Titel = Titel + vbCrLf
            Ausgabezeile3(Titel, "Ergebnisse auf Grundlage der DGRL 2014/68EU")
            Ausgabezeile1(Titel, "Druckdurchinhaltsprodukt", Str(PSVV), 2, " bar*l.")
            Wert = Str(kat)
            If kat = 0 Then Wert = "Art. 4(3) gute Ingenieurpraxis"
            If kat = -1 Then Wert = "Nicht im Anwendungsbereich der DGRL"
            Ausgabezeile2(Titel, "Kategorie DGRL", Wert)
            Ausgabezeile2(Titel, "Diagramm Anh. 3 DGRL", Str(IDiagramm))
            If Not Besonderheit.Text = "" Then
                Ausgabezeile2(Titel, "Besonderheit", Besonderheit.Text)
            End If

            Titel = Titel + vbCrLf
            Ausgabezeile3(Titel, "Ergebnisse auf Grundlage der Betriebssicherheitsverordnung 2018")
            Ausgabezeile3(Titel, "Prüfung vor Inbetriebnahme nach § 15 BetrSichV durch")
            Ausgabezeile3(Titel, Fenster_PrüfInbetr.Text)
            If Not Hinweis.Text = "" Then
                Ausgabezeile2(Titel, "Hinweis", Hinweis.Text)
            End If
            Ausgabezeile3(Titel, "Wiederkehrende Prüfung nach § 16 BetrSichV durch")
            Ausgabezeile3(Titel, Fenster_wiedPrüf.Text)

            If Not Hinweis2.Text = "" Then
                Ausgabezeile2(Titel, "Hinweis", Hinweis2.Text)
            End If
        ElseIf Rohrleitung.Checked = True Then
            Ausgabezeile2(Titel, "Druckgeräteart", "Rohrleitung")
            Ausgabezeile1(Titel, "zulässiger Druck PS", Str(Druck), 2, " bar")
            Ausgabezeile1(Titel, "Nenndurchmesser", Str(DN), 2, " mm")
            If Gruppe1.Checked = True Then
                Wert = "1"
            Else
                Wert = "2"
            End If
            Ausgabezeile2(Titel, "Fluidgruppe DGRL", Wert)
            Titel = Titel + vbCrLf
            Ausgabezeile3(Titel, "Stoffeigenschaften für die Bewertung nach der BetrSichV")
            ' For liquids Fluidtext(1) holds the liquid text, so option 1 prints the text matching
            ' the chosen state.
            If Rohrfluid1.Checked = True Then
                Rohr_BetrSichV = Fluidtext(1) ' Fluid ist gefährlich, tritt Ex aus
            ElseIf RohrFluid2.Checked = True Then
                Rohr_BetrSichV = Fluid_Rohrleitung(2) ' kein Gefahr für Explosion oder Austritt
            ElseIf Rohrfluid3.Checked = True Then
                Rohr_BetrSichV = Fluid_Rohrleitung(3) '  Fluid sehr gefährlich, kein ZusatzKriterium angebracht
                If flüssig.Checked = True Then Rohr_BetrSichV = Fluid_Rohrleitung(4) ' für Flüssigkeiten heißt Rohrfluid3 "keine"
            ElseIf Rohrfluid4.Checked = True Then
                Rohr_BetrSichV = Fluid_Rohrleitung(4)
            End If

            TextFormatieren(Rohr_BetrSichV, 75) ' Der Text wird so formattiert, dass kein Absatz
            ' mitten im Wort stattfindet. Längenangabe in Kopfzeile angeben
            Ausgabezeile3(Titel, Rohr_BetrSichV)
            If gas.Checked = True Then
                Wert = "gasförmig/ überhitzt"
            Else
                Wert = "flüssig"
            End If
            Ausgabezeile2(Titel, "Aggregatzustand", Wert)
            Titel = Titel + vbCrLf + "-------------------------------------------------------------------"
            Ausgabezeile3(Titel, ">>>> Ergebnisse auf Grundlage der DGRL 2014/68EU")
            Ausgabezeile1(Titel, "Druckdurchmesserprodukt", Str(PSVV), 2, " bar*mm")
            Wert = Str(kat)
            If kat = 0 Then Wert = "Art. 4(3) gute Ingenieurpraxis"
            If kat = -1 Then Wert = "Nicht im Anwendungsbereich der DGRL"
            Ausgabezeile2(Titel, "Kategorie DGRL", Wert)
            Ausgabezeile2(Titel, "Diagramm Anh. 3 DGRL", Str(IDiagramm))
            If Not Besonderheit.Text = "" Then
                Ausgabezeile2(Titel, "Besonderheit", Besonderheit.Text)
            End If

            Titel = Titel + vbCrLf + "-------------------------------------------------------------------"
            Ausgabezeile3(Titel, ">>>> Ergebnisse auf Grundlage der Betriebssicherheitsverordnung")
            Ausgabezeile3(Titel, "Prüfung vor Inbetriebnahme nach § 15 BetrSichV durch")
            Ausgabezeile3(Titel, Fenster_PrüfInbetr.Text)
            If Not Hinweis.Text = "" Then
                Ausgabezeile2(Titel, "Hinweis", Hinweis.Text)
            End If
            Ausgabezeile3(Titel, "Wiederkehrende Prüfung nach § 16 BetrSichV durch")
            Ausgabezeile3(Titel, Fenster_wiedPrüf.Text)
            If Not Hinweis2.Text = "" Then
                Ausgabezeile2(Titel, "Hinweis", Hinweis2.Text)
            End If
        End If

        ' The finished report goes into the first text box of Drucktext, which is then shown.
        Drucktext.TextBox1.Text = Titel '            ' Formularname 1. TextBox Name des Textfensters
        Drucktext.Show()            ' zeigt das Formular an
    End Sub

    ''' <summary>
    ''' Rounds to two decimals only when the value is not whole; whole values such as 500 stay as
    ''' they are. Math.Round rounds halves to even by default. Example: PS 2.5 × V 3.333 = 8.3325,
    ''' times 100 is 833.25, rounded to 833, divided by 100 gives 8.33.
    ''' </summary>
    Private Sub Runden(ByRef AusgabeDouble As Double)
        If (Math.Round(AusgabeDouble) - AusgabeDouble <> 0) Then
            AusgabeDouble = Math.Round(AusgabeDouble * 100) / 100
        End If

    End Sub

End Class
