''' <summary>
''' Draws log-log diagrams onto the form. Each Diagramm method sets the data range in the shared
''' fields x0, y0, xmax and ymax, resizes the form and computes pixels per decade into xskaliert and
''' yskaliert. It then calls Diagrammfeld for axes, ticks and titles, and adds boundary lines
''' through LinieZeichnen and labels through TextEinfügen. Every routine maps a value v to pixels as
''' (lg(v) - lg(origin)) * scale plus the pixel origin, with yneu flipping the vertical offset
''' because screen y grows downward. The range fields must be set before any drawing call, and
''' Diagrammfeld clears the surface, so it must run before the lines and text.
''' </summary>
Public Class Diagramme

    ''' <summary>
    ''' State of the current diagram: x0, y0, xmax and ymax bound the data range, xskaliert and
    ''' yskaliert are pixels per decade read by TextEinfügen and Punktzeichnen, and dyy is written
    ''' by Diagrammfeld. All are Single because the one As clause covers the whole list.
    ''' </summary>
    Public xskaliert, yskaliert, dyy, x0, y0, xmax, ymax As Single

    Public Sub Diagramme_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Sub Diagramm1()
        'y\xmm01, y0= xx0/yy0: Achskoordinaten, xmax, ymax Diagrammbegrenzung


        x0 = 0.1
        y0 = 0.1
        xmax = 50000
        ymax = 10000

        Size = New Size(xxDiagramm, yyDiagramm)

        'xskaliert, yskaliert => Skalierung d. Diagr.Ausdehnung in X,Y
        xskaliert = (xxmax - xx0) / (lg(xmax) - lg(x0))
        ' With x0 = 0.1 and xmax = 50000 the x range covers lg 50000 - lg 0.1 ≈ 5.70 decades, so a
        ' pixel span of 570 would give about 100 pixels per decade; y covers exactly 5 decades
        ' from 0.1 to 10000.
        yskaliert = (yymax - yy0) / (lg(ymax) - lg(y0))

        Diagrammfeld("Volumen in l.", "Druck in bar", "Diagramm 1")

        ' Pen type 2 is red. This line runs from x0 to xmax, so it must change together with xmax,
        ' as in Diagramm6 to Diagramm9 where it ends at 10000.
        LinieZeichnen(2, 0.1, 0.5, 50000, 0.5)


        ' Sloped lines join points with equal product of their coordinates, here 50 × 0.5 = 25 = 1
        ' × 25, and such lines are straight on log-log axes; the black lines below keep products
        ' 50, 200 and 1000.
        LinieZeichnen(3, 50, 0.5, 1, 25)
        LinieZeichnen(3, 1, 25, 1, 200)
        LinieZeichnen(3, 1, 1000, 2000, 0.5)
        LinieZeichnen(3, 1, 200, 0.1, 200)
        LinieZeichnen(1, 100, 0.5, 1, 50)
        LinieZeichnen(1, 400, 0.5, 1, 200)
        LinieZeichnen(1, 2000, 0.5, 1, 1000)
        LinieZeichnen(1, 1, 1000, 0.1, 1000)
        ' Positions are data values; TextEinfügen puts the top-left corner of the string there, so
        ' each label sits below and to the right of its point.
        TextEinfügen("Art. 4(3)", 13, 0.2, 2)
        TextEinfügen("I", 13, 40, 1)
        TextEinfügen("II", 13, 150, 1)
        TextEinfügen("III", 13, 400, 1)

        TextEinfügen("IV", 13, 300, 200)
        TextEinfügen("PS = 0,5", 11, 5000, 1)
    End Sub

    Sub Diagramm2()
        'y\xmm01, y0= xx0/yy0: Achskoordinaten, xmax, ymax Diagrammbegrenzung

        x0 = 0.1
        y0 = 0.1
        xmax = 50000
        ymax = 10000

        Size = New Size(xxDiagramm, yyDiagramm)

        'xskaliert, yskaliert => Skalierung d. Diagr.Ausdehnung in X,Y
        xskaliert = (xxmax - xx0) / (lg(xmax) - lg(x0))
        yskaliert = (yymax - yy0) / (lg(ymax) - lg(y0))

        Diagrammfeld("Volumen in l.", "Druck in bar", "Diagramm 2")

        LinieZeichnen(2, 0.1, 0.5, 50000, 0.5)


        LinieZeichnen(3, 100, 0.5, 1, 50)
        LinieZeichnen(3, 1, 50, 1, 1000)
        LinieZeichnen(1, 1, 1000, 2000, 0.5)
        LinieZeichnen(1, 400, 0.5, 1, 200)
        LinieZeichnen(3, 1, 1000, 0.1, 1000)
        LinieZeichnen(1, 750, 4, 50000, 4)
        ' 750 × 4 = 3000 = 1 × 3000, so this line also keeps a constant product, meeting the
        ' horizontal line at pressure 4.
        LinieZeichnen(1, 750, 4, 1, 3000)
        LinieZeichnen(1, 1, 3000, 0.1, 3000)
        TextEinfügen("Art. 4(3)", 13, 0.2, 2)
        TextEinfügen("I", 13, 120, 1)
        TextEinfügen("II", 13, 600, 1)
        TextEinfügen("III", 13, 5000, 1)

        TextEinfügen("IV", 13, 300, 200)
        TextEinfügen("PS = 0,5", 11, 3, 1)
    End Sub

    Sub Diagramm3()
        'y\xmm01, y0= xx0/yy0: Achskoordinaten, xmax, ymax Diagrammbegrenzung
        x0 = 0.1
        y0 = 0.1
        xmax = 50000
        ymax = 10000

        Size = New Size(xxDiagramm, yyDiagramm)

        'xskaliert, yskaliert => Skalierung d. Diagr.Ausdehnung in X,Y
        xskaliert = (xxmax - xx0) / (lg(xmax) - lg(x0))
        yskaliert = (yymax - yy0) / (lg(ymax) - lg(y0))

        Diagrammfeld("Volumen in l.", "Druck in bar", "Diagramm 3")

        LinieZeichnen(2, 0.1, 0.5, 50000, 0.5)

        ' 400 × 0.5 = 200 = 1 × 200 is the only sloped line here; the others are horizontal or
        ' vertical region borders.
        LinieZeichnen(3, 400, 0.5, 1, 200)
        LinieZeichnen(3, 1, 200, 1, 500)
        LinieZeichnen(3, 1, 500, 0.1, 500)
        LinieZeichnen(1, 20, 10, 50000, 10)
        LinieZeichnen(1, 1, 500, 1, 10000)
        LinieZeichnen(1, 1, 500, 50000, 500)
        TextEinfügen("Art. 4(3)", 13, 0.2, 2)
        TextEinfügen("I", 13, 400, 5)
        TextEinfügen("II", 13, 400, 50)
        TextEinfügen("III", 13, 400, 2000)
        TextEinfügen("II", 13, 0.3, 8000)


        TextEinfügen("PS = 0,5", 11, 5000, 1)


    End Sub

    Sub Diagramm4()
        'y\xmm01, y0= xx0/yy0: Achskoordinaten, xmax, ymax Diagrammbegrenzung
        x0 = 0.1
        y0 = 0.1
        xmax = 50000
        ymax = 10000

        Size = New Size(xxDiagramm, yyDiagramm)

        'xskaliert, yskaliert => Skalierung d. Diagr.Ausdehnung in X,Y
        xskaliert = (xxmax - xx0) / (lg(xmax) - lg(x0))
        yskaliert = (yymax - yy0) / (lg(ymax) - lg(y0))

        Diagrammfeld("Volumen in l.", "Druck in bar", "Diagramm 4")


        LinieZeichnen(2, 0.1, 0.5, 50000, 0.5)
        LinieZeichnen(3, 0.1, 1000, 10, 1000)
        ' Both ends give the product 10000: 10 × 1000 and 1000 × 10.
        LinieZeichnen(3, 10, 1000, 1000, 10)
        LinieZeichnen(3, 1000, 10, 50000, 10)
        LinieZeichnen(1, 10, 1000, 10, 10000)
        LinieZeichnen(1, 20, 500, 50000, 500)
        TextEinfügen("Art. 4(3)", 13, 0.2, 7)
        TextEinfügen("I", 13, 1000, 100)
        TextEinfügen("II", 13, 200, 5000)
        TextEinfügen("I", 13, 1, 5000)



        TextEinfügen("PS = 0,5", 11, 5000, 1)





    End Sub

    Sub Diagramm5()
        'y\xmm01, y0= xx0/yy0: Achskoordinaten, xmax, ymax Diagrammbegrenzung
        x0 = 0.1
        y0 = 0.1
        xmax = 50000
        ymax = 10000

        Size = New Size(xxDiagramm, yyDiagramm)

        'xskaliert, yskaliert => Skalierung d. Diagr.Ausdehnung in X,Y
        xskaliert = (xxmax - xx0) / (lg(xmax) - lg(x0))
        yskaliert = (yymax - yy0) / (lg(ymax) - lg(y0))

        Diagrammfeld("Volumen in l.", "Druck in bar", "Diagramm 5")


        LinieZeichnen(2, 0.1, 0.5, 50000, 0.5)
        LinieZeichnen(3, 2, 0.5, 2, 10000)
        ' Constant products 100 × 0.5 = 2 × 25 = 50 and 400 × 0.5 = 6.25 × 32 = 200.
        LinieZeichnen(1, 100, 0.5, 2, 25)
        LinieZeichnen(1, 400, 0.5, 6.25, 32)

        LinieZeichnen(1, 2, 32, 93.75, 32)
        ' 93.75 × 32 = 3000 = 1000 × 3.
        LinieZeichnen(1, 93.75, 32, 1000, 3)
        LinieZeichnen(1, 1000, 3, 1000, 0.5)
        TextEinfügen("Art. 4(3)", 13, 0.2, 300)
        TextEinfügen("I", 13, 5, 5)
        TextEinfügen("II", 13, 20, 5)
        TextEinfügen("III", 13, 200, 5)
        TextEinfügen("IV", 13, 2000, 32)
        TextEinfügen("PS = 0,5", 11, 3000, 1)

    End Sub
    ''' <summary>
    ''' Nominal size on x with xmax = 10000, so both axes cover exactly 5 decades from 0.1.
    ''' </summary>
    Sub Diagramm6()
        'y\xmm01, y0= xx0/yy0: Achskoordinaten, xmax, ymax Diagrammbegrenzung
        x0 = 0.1
        y0 = 0.1
        xmax = 10000
        ymax = 10000

        Size = New Size(xxDiagramm, yyDiagramm)

        'xskaliert, yskaliert => Skalierung d. Diagr.Ausdehnung in X,Y
        xskaliert = (xxmax - xx0) / (lg(xmax) - lg(x0))
        yskaliert = (yymax - yy0) / (lg(ymax) - lg(y0))

        Diagrammfeld("DN in mm", "Druck in bar", "Diagramm 6")


        LinieZeichnen(2, 0.1, 0.5, 10000, 0.5)
        LinieZeichnen(3, 25, 0.5, 25, 10000)
        LinieZeichnen(1, 100, 0.5, 100, 10)
        ' 100 × 10 = 1000 = 25 × 40; the line at 208 keeps 350 × 10 = 3500 = 100 × 35.
        LinieZeichnen(1, 100, 10, 25, 40)
        LinieZeichnen(1, 350, 0.5, 350, 10)
        LinieZeichnen(1, 350, 10, 100, 35)
        LinieZeichnen(1, 100, 35, 100, 10000)
        TextEinfügen("Art. 4(3)", 13, 0.5, 300)
        TextEinfügen("I", 13, 50, 5)
        TextEinfügen("II", 13, 50, 50)
        TextEinfügen("III", 13, 1000, 50)
        TextEinfügen("PS = 0,5", 11, 1000, 1)
    End Sub

    Sub Diagramm7()
        'y\xmm01, y0= xx0/yy0: Achskoordinaten, xmax, ymax Diagrammbegrenzung
        x0 = 0.1
        y0 = 0.1
        xmax = 10000
        ymax = 10000

        Size = New Size(xxDiagramm, yyDiagramm)

        'xskaliert, yskaliert => Skalierung d. Diagr.Ausdehnung in X,Y
        xskaliert = (xxmax - xx0) / (lg(xmax) - lg(x0))
        yskaliert = (yymax - yy0) / (lg(ymax) - lg(y0))

        Diagrammfeld("DN in mm", "Druck in bar", "Diagramm 7")


        LinieZeichnen(2, 0.1, 0.5, 10000, 0.5)

        ' 2000 × 0.5 = 1000 = 32 × 31.25; the black lines below keep products 3500 and 5000.
        LinieZeichnen(3, 2000, 0.5, 32, 31.25)

        LinieZeichnen(3, 32, 31.25, 32, 10000)

        LinieZeichnen(1, 7000, 0.5, 100, 35)
        LinieZeichnen(1, 100, 35, 100, 10000)
        LinieZeichnen(1, 10000, 0.5, 250, 20)
        LinieZeichnen(1, 250, 20, 250, 10000)
        TextEinfügen("Art. 4(3)", 13, 0.5, 10)
        TextEinfügen("I", 13, 60, 1000)
        TextEinfügen("II", 13, 150, 100)
        TextEinfügen("III", 13, 2000, 100)
        TextEinfügen("PS = 0,5", 11, 10, 1)
    End Sub

    Sub Diagramm8()
        'y\xmm01, y0= xx0/yy0: Achskoordinaten, xmax, ymax Diagrammbegrenzung
        x0 = 0.1
        y0 = 0.1
        xmax = 10000
        ymax = 10000

        Size = New Size(xxDiagramm, yyDiagramm)

        'xskaliert, yskaliert => Skalierung d. Diagr.Ausdehnung in X,Y
        xskaliert = (xxmax - xx0) / (lg(xmax) - lg(x0))
        yskaliert = (yymax - yy0) / (lg(ymax) - lg(y0))

        Diagrammfeld("DN in mm", "Druck in bar", "Diagramm 8")

        LinieZeichnen(2, 0.1, 0.5, 10000, 0.5)
        ' 4000 × 0.5 = 2000 = 25 × 80.
        LinieZeichnen(3, 4000, 0.5, 25, 80)
        LinieZeichnen(3, 25, 80, 25, 10000)
        LinieZeichnen(1, 200, 10, 10000, 10)
        LinieZeichnen(1, 25, 500, 10000, 500)
        TextEinfügen("Art. 4(3)", 13, 0.5, 300)
        TextEinfügen("I", 13, 4000, 5)
        TextEinfügen("II", 13, 4000, 60)
        TextEinfügen("III", 13, 4000, 2000)
        TextEinfügen("PS = 0,5", 11, 1, 1)
    End Sub


    Sub Diagramm9()
        'y\xmm01, y0= xx0/yy0: Achskoordinaten, xmax, ymax Diagrammbegrenzung
        x0 = 0.1
        y0 = 0.1
        xmax = 10000
        ymax = 10000

        Size = New Size(xxDiagramm, yyDiagramm)

        'xskaliert, yskaliert => Skalierung d. Diagr.Ausdehnung in X,Y
        xskaliert = (xxmax - xx0) / (lg(xmax) - lg(x0))
        yskaliert = (yymax - yy0) / (lg(ymax) - lg(y0))

        Diagrammfeld("DN in mm", "Druck in bar", "Diagramm 9")

        LinieZeichnen(2, 0.1, 0.5, 10000, 0.5)
        LinieZeichnen(3, 500, 10, 10000, 10)
        ' 500 × 10 = 5000 = 200 × 25.
        LinieZeichnen(3, 500, 10, 200, 25)
        LinieZeichnen(3, 200, 25, 200, 10000)
        LinieZeichnen(1, 200, 500, 10000, 500)
        TextEinfügen("Art. 4(3)", 13, 0.5, 300)
        TextEinfügen("I", 13, 4000, 50)
        TextEinfügen("II", 13, 4000, 2000)
        TextEinfügen("PS = 0,5", 11, 1000, 1)
    End Sub

    ''' <summary>
    ''' Marks one data point with a cross of two 16-pixel strokes and a dark red dot 10 pixels
    ''' across, centred on it. The scales come from the last Diagramm call. A point outside x0..xmax
    ''' or y0..ymax only raises a message box.
    ''' </summary>
    Sub Punktzeichnen(ByVal xs As Single, ByVal ys As Single)

        Dim DrawBuffer As Graphics = Me.CreateGraphics
        Dim Fuellfarbe As New SolidBrush(Color.DarkRed)
        Dim xpic, ypic As Integer
        Dim KoordPen As Pen = New Pen(Brushes.Black, 3)

        ' Bounds are inclusive, so a point exactly on xmax or ymax is still drawn.
        If xs < x0 Or xs > xmax Or ys < y0 Or ys > ymax Then
            MsgBox("Druckgerätedaten nicht im Darstellungsbereich des Diagramms")
        Else
            ' Assigning to the Integer xpic rounds to whole pixels.
            xpic = (lg(xs) - lg(x0)) * xskaliert + xx0
            ypic = yneu(((lg(ys) - lg(y0)) * yskaliert))
            DrawBuffer.DrawLine(KoordPen, xpic, ypic - 8, xpic, ypic + 8)
            DrawBuffer.DrawLine(KoordPen, xpic - 8, ypic, xpic + 8, ypic)
            DrawBuffer.FillEllipse(Fuellfarbe, xpic - 5, ypic - 5, 10, 10)

        End If
        KoordPen.Dispose()
        Fuellfarbe.Dispose()
        DrawBuffer.Dispose()


    End Sub

    ''' <summary>
    ''' An offset of 0 gives yyDiagramm - yy0, the row where Diagrammfeld draws the x-axis; negative
    ''' offsets land below it, as the tick labels use with yneu(-10).
    ''' </summary>
    Function yneu(ByVal yalt As Single)
        'Transformation y-Koordinate, da y-Achse um 180° gedreht

        yneu = yyDiagramm - yy0 - yalt
    End Function

    ''' <summary>
    ''' Screen x of a data value, rounded to whole pixels; x0 maps to xx0.
    ''' </summary>
    Function xinlgx(ByVal Wert As Single)
        xinlgx = CInt(Math.Round(((lg(Wert) - lg(x0)) * xskaliert)) + xx0)
    End Function

    ''' <summary>
    ''' Scaled vertical offset plus yy0, without the flip that yneu applies.
    ''' </summary>
    Function yinlgy(ByVal Wert As Single)
        yinlgy = CInt(Math.Round(((lg(Wert) - lg(y0)) * yskaliert)) + yy0)
    End Function

    ''' <summary>
    ''' All mapping rests on this; Math.Log10 gives negative infinity for zero and NaN for negative
    ''' input, so only positive coordinates can be placed.
    ''' </summary>
    Function lg(ByVal Wert As Single)

        lg = Math.Log10(Wert)
    End Function

    ''' <summary>
    ''' Clears the form and draws both axes, ticks with numbers and the three titles for the current
    ''' range. Ticks follow 1, 3, 10, 30 per decade.
    ''' </summary>
    Sub Diagrammfeld(ByVal TextX As String, ByVal TextY As String, ByVal Titel As String)


        Dim DrawBuffer As Graphics = Me.CreateGraphics
        Dim Font As New Font("Arial", 10)
        Dim Font2 As New Font("Arial", 14, FontStyle.Bold)
        Dim xIndex, yIndex, xIndexalt As Single
        Dim xmarkx, ymarky As Single
        Dim KoordPen As Pen = New Pen(Brushes.Black, 2)

        dyy = yymax - yy0

        DrawBuffer.Clear(Me.BackColor)

        ' The x-axis runs along row yyDiagramm - yy0 from xx0 to xxmax; the y-axis rises from the
        ' same corner to row yyDiagramm - yymax.
        DrawBuffer.DrawLine(KoordPen, xx0, yyDiagramm - yy0, xxmax, yyDiagramm - yy0)
        DrawBuffer.DrawLine(KoordPen, xx0, yyDiagramm - yy0, xx0, yyDiagramm - yymax)

        '======Gitter x =========================
        'startet immer mit einer ganzen zahl allerdings 1 große.
        'von 2 auf 3 geht auch
        'xIndex = Wert im ersten Kastel.
        xIndex = 10 ^ lg(x0)
        ' For x0 = 0.1, xIndexalt is 0.1 and the ratio 1 is below 3. xIndex therefore becomes 0.3,
        ' and after division by 10 the loop starts at 0.03, whose first step gives the tick 0.1.
        xIndexalt = 10 ^ Math.Round(lg(x0))

        'Anfang Endlosschleife:
        If (xIndex / xIndexalt) < 3 Then 'bestimmt das 1. mal aufrufen Ganzzahl
            xIndex = (10 ^ Math.Round(lg(x0))) * 3
        Else
            xIndex = 10 ^ (Math.Round(lg(x0) + 1))
        End If

        xIndex = xIndex / 10
        xmarkx = xIndex


        ' xmarkx is ten times the value before each step, so the loop stops once that exceeds
        ' xmax. With xmax = 50000 the ticks run 0.1, 0.3, 1, 3 … 10000, 30000; 30000 is drawn
        ' before the check ends the loop.
        Do Until xmarkx > xmax

            ' Str puts a leading space in front of a positive number. Index 1 is then the first
            ' digit, or "." or "0" for values under 1, so the characters are compared as text. A
            ' 3 there or at the end marks a 3-step value such as 3000 or .3, which is followed by
            ' a ten-step.
            If Str(xIndex).Substring(Str(xIndex).Length - 1, 1) = "3" Or Str(xIndex).Substring(1, 1) = "3" Then
                xmarkx = xIndex * 10
                xIndex = xIndex / 3 * 10
                ' Dividing by 3 and multiplying by 10 can leave a Single slightly off a power of
                ' ten. Taking lg of the value × 1000, widening by 1.01 and rounding snaps it back:
                ' near 3 this becomes about 3.03, rounds to 3, and 1000 / 1000 = 1.
                xIndex = (10 ^ Math.Round(1.01 * Math.Log10(xIndex * 1000))) / 1000
            Else
                xmarkx = xIndex * 10
                xIndex = xIndex * 3
            End If
            ' Pen type 4 is the 3-pixel black pen. The tick runs from y0 down to 0.9 × y0, about
            ' 0.046 decades below the x-axis.
            LinieZeichnen(4, xIndex, y0, xIndex, 0.9 * y0)
            'Text an der x-Achse abtragen:
            DrawBuffer.DrawString(Str(xIndex), Font, Brushes.Black, CSng(xinlgx(xIndex) - (3 * Str(xIndex).Length)), CSng(yneu(-10)))
        Loop
        'Ende x
        '-----------------------------------------------
        '===============================================
        'Anfang y
        'y Achsen Gitternetz
        'Anfang Endlosschleife:
        yIndex = 10 ^ lg(y0)
        ymarky = 10 ^ Math.Round(lg(y0))

        ' Same start rule and stepping as for x; with y0 = 0.1 and ymax = 10000 the ticks run 0.1,
        ' 0.3, 1 … 3000, 10000.
        If (yIndex / ymarky) < 3 Then
            yIndex = (10 ^ Math.Round(lg(y0))) * 3
        Else
            yIndex = 10 ^ (Math.Round(lg(y0) + 1))
        End If
        yIndex = yIndex / 10

        ymarky = yIndex
        Do Until ymarky > ymax

            If Str(yIndex).Substring(Str(yIndex).Length - 1, 1) = "3" Or Str(yIndex).Substring(1, 1) = "3" Then
                ymarky = yIndex * 10

                yIndex = yIndex / 3 * 10
                yIndex = (10 ^ Math.Round(1.01 * Math.Log10(yIndex * 1000))) / 1000
            Else
                ymarky = yIndex * 10

                yIndex = yIndex * 3
            End If
            ' Short tick left of the y-axis, from x0 to 0.9 × x0.
            LinieZeichnen(1, x0, yIndex, 0.9 * x0, yIndex)
            ' The label ends near the axis by shifting 6 pixels per character plus two, and is
            ' raised 5 pixels to sit beside its tick.
            DrawBuffer.DrawString(Str(yIndex), Font, Brushes.Black, xx0 - (6 * (Str(yIndex).Length + 2)), CSng(yneu(((lg(yIndex) - lg(y0)) * yskaliert)) - 5))

        Loop

        ' The y title sits 20 pixels above the top of the y-axis, and the x title 25 pixels below
        ' the x-axis near its end. The diagram title goes 35 pixels below the axis, starting 150
        ' pixels left of the form's middle.
        DrawBuffer.DrawString(TextY, Font, Brushes.Black, 2, yyDiagramm - (yymax + 20))
        DrawBuffer.DrawString(TextX, Font, Brushes.Black, xxmax - 100, yyDiagramm - (yy0 - 25))

        DrawBuffer.DrawString(Titel, Font2, Brushes.Black, CInt(xxDiagramm / 2) - 150, yyDiagramm - (yy0 - 35))
        KoordPen.Dispose()
        Font2.Dispose()
        Font.Dispose()
        DrawBuffer.Dispose()



    End Sub
    ''' <summary>
    ''' Draws a segment between two data points. penart 1 is black, 2 red and 3 blue, all 2 pixels
    ''' wide; 4 is black 3 pixels wide, and any other number falls back to the 2-pixel black pen.
    ''' The scale is recomputed from the range fields here, not read from xskaliert.
    ''' </summary>
    Sub LinieZeichnen(ByVal penart As Integer, ByVal lx1 As Single, ByVal ly1 As Single, ByVal lxmax As Single, _
        ByVal lymax As Single)

        Dim DrawBuffer As Graphics = Me.CreateGraphics


        Dim KoordPen As Pen
        Dim KoordPen1 As Pen
        Dim KoordPen2 As Pen

        Dim KoordPen3 As Pen
        Dim KoordPen0 As Pen
        Dim skalax, skalay As Single
        Dim xx1, xx2, yy1, yy2 As Integer

        KoordPen = New Pen(Brushes.Black, 2)
        KoordPen1 = New Pen(Brushes.Red, 2)
        KoordPen2 = New Pen(Brushes.Blue, 2)

        KoordPen3 = New Pen(Brushes.Black, 3)

        KoordPen0 = KoordPen
        Select Case penart
            Case 1
                KoordPen0 = KoordPen
            Case 2
                KoordPen0 = KoordPen1
            Case 3
                KoordPen0 = KoordPen2
            Case 4
                KoordPen0 = KoordPen3

        End Select

        skalax = ((xxmax - xx0) / (lg(xmax) - lg(x0)))


        skalay = ((yymax - yy0) / (lg(ymax) - lg(y0)))

        ' Integer assignment rounds; a value equal to x0 lands on xx0 and one equal to xmax on
        ' xxmax.
        xx1 = ((lg(lx1) - lg(x0)) * skalax) + xx0 '   ' transformieren in Pixel
        xx2 = ((lg(lxmax) - lg(x0)) * skalax) + xx0 '   ' transformieren in Pixel

        yy1 = yneu((lg(ly1) - lg(y0)) * skalay) ' transformieren in Pixel
        yy2 = yneu((lg(lymax) - lg(y0)) * skalay)
        'Malen
        DrawBuffer.DrawLine(KoordPen0, xx1, yy1, xx2, yy2)
        KoordPen.Dispose()
        KoordPen1.Dispose()
        KoordPen2.Dispose()
        KoordPen3.Dispose()
        DrawBuffer.Dispose()


    End Sub

    ''' <summary>
    ''' Handles the form's Load event with an empty body, so opening the form draws nothing by
    ''' itself.
    ''' </summary>
    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
    End Sub

    ''' <summary>
    ''' Bold Arial of the given size, placed by xskaliert and yskaliert, which a Diagramm method
    ''' must have set first.
    ''' </summary>
    Private Sub TextEinfügen(ByVal Text As String, ByVal Schriftgröße As Integer, ByVal xs As Single, ByVal ys As Single)

        Dim xpic, ypic As Single
        Dim DrawBuffer As Graphics = Me.CreateGraphics
        Dim Schrift = New Font("Arial", Schriftgröße, FontStyle.Bold)

        ' CInt rounds to whole pixels before the value is stored back as Single.
        xpic = CInt((lg(xs) - lg(x0)) * xskaliert + xx0)
        ypic = CInt(yneu(((lg(ys) - lg(y0)) * yskaliert)))

        DrawBuffer.DrawString(Text, Schrift, Brushes.Black, xpic, ypic)
        Schrift.Dispose()
        DrawBuffer.Dispose()


    End Sub


End Class
