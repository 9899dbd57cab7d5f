Module Globales

    'für grafikfenster:
    Public xxDiagramm As Single 'xx-Wert an der Stelle des Y-Achsenpunkts im Diagramm
    Public xx0 As Single 'xx-Wert am unteren Punkt des Grafik-Kastens
    Public xxmax As Single 'evtl Diagrammhöhe+xx0

    Public yyDiagramm As Single 'yy-Wert an der Stelle des Y-Achsenpunkts im Diagramm
    Public yy0 As Single 'yy-Wert am unteren Punkt des Grafik-Kastens
    Public yymax As Single 'evtl Diagrammhöhe+yy0

    ''' <summary>
    ''' Wraps Text in place, breaking after the last space before iZulLänge. The result starts and
    ''' ends with a line break. With limit 10, "aaaa bbbb cccc" becomes CrLf "aaaa bbbb " CrLf
    ''' "cccc" CrLf.
    ''' </summary>
    Public Sub TextFormatieren(ByRef Text As String, ByVal iZulLänge As Integer)
        'sorgt dafür, dass Textfenster automatisch umbricht
        'brecht bei Leerzeichen um, ausser, wenn Leerzeichen weit am Anfang steht bzw ZeilenLänge überschritten ist
        Dim Text1 As String = ""
        Dim Zeile As String = ""
        Dim dl As Integer = 0
        Dim akt_Zeilenlänge As Integer = 0
        Dim storeZeilenlänge As Integer = 0
        Dim Zeilenanfang As Integer = 0
        akt_Zeilenlänge = 0
        ' Each CrLf becomes a single "#", so one character resets the line count. A "#" already in
        ' the input also comes out as a line break.
        Text = Text.Replace(vbCrLf, "#")
        dl = Text.Length
        ' The last characters are not scanned here; they are appended after the loop.
        While akt_Zeilenlänge < dl - 2 'so laaaaaaaaange wie Text
            akt_Zeilenlänge = akt_Zeilenlänge + 1 'schrittwiese: textlänge kontrollieren
            storeZeilenlänge = storeZeilenlänge + 1
            If Text(akt_Zeilenlänge) = "#" Then storeZeilenlänge = 0
            'wenn Zeilenlänge zu lange wird, zurückschauen zum nächsten Leerzeichen
            If storeZeilenlänge = iZulLänge Then 'Prüfen, ob aktuelle Zeilenlänge die zulässige Länge erreicht
                storeZeilenlänge = storeZeilenlänge + 1 'aktuelle Zeilenlänge +1
                akt_Zeilenlänge = akt_Zeilenlänge + 1 'für Text
                'Startposition aktueller Zeile bestimmen: zurueckgehen bis einleerzeichen gefunden, letzte zeichen belassen
                While Text(akt_Zeilenlänge) <> " " And storeZeilenlänge > 1
                    storeZeilenlänge = storeZeilenlänge - 1
                    akt_Zeilenlänge = akt_Zeilenlänge - 1
                End While
                If storeZeilenlänge = 1 Then storeZeilenlänge = iZulLänge : akt_Zeilenlänge = akt_Zeilenlänge + iZulLänge
                Zeile = ""
                ' The space found by the backward scan stays at the end of this line.
                For l = Zeilenanfang To akt_Zeilenlänge
                    Zeile = Zeile & Text(l) 'Zeile ab Zeilenanfang zusammensetzen
                Next
                Zeilenanfang = akt_Zeilenlänge + 1 'merken, wo nächste Zeile anfängt
                Text1 = Text1 & vbCrLf & Zeile 'zeile ist fertig
                storeZeilenlänge = 0
            End If
        End While

        ' Whatever follows the last break becomes the final line.
        Text1 = Text1 & vbCrLf
        For l = Zeilenanfang To dl - 1
            If l <= dl - 1 Then
                Text1 = Text1 & Text(l)
            End If
        Next
        Text1 = Text1 & vbCrLf
        Text = Text1
        Text = Text.Replace("#", vbCrLf)
    End Sub

End Module
