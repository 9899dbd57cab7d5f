''' <summary>
''' Checks the chart window that DiagrammZeigen opens after a calculation by reading its pixels back
''' from the screen instead of inspecting controls. Each test fills the main form through Calculate,
''' clicks the button, finds the open Diagramme form and takes a Screenshot. PixelsOf then collects
''' every pixel of an exact colour: red and blue show that curves were drawn, and dark red marks the
''' operating point.
''' </summary>
Public Class ChartTests
    Inherits FormTest

    ''' <summary>
    ''' Reads the chart window's client area back from the X display.
    ''' </summary>
    Private Shared Function Screenshot(ByVal chart As Form) As Bitmap
        ' Pending paint messages are handled first, otherwise the copy could capture an unpainted
        ' or half-drawn window.
        Application.DoEvents()
        Dim shot As New Bitmap(chart.ClientSize.Width, chart.ClientSize.Height)
        Using g = Graphics.FromImage(shot)
            ' PointToScreen maps the client origin to screen coordinates, so the title bar and
            ' borders are left out and the copy matches the bitmap's client size.
            g.CopyFromScreen(chart.PointToScreen(Point.Empty), Point.Empty, shot.Size)
        End Using
        Return shot
    End Function

    Private Shared Function PixelsOf(ByVal shot As Bitmap, ByVal color As Color) As List(Of Point)
        Dim found As New List(Of Point)
        For x = 0 To shot.Width - 1
            For y = 0 To shot.Height - 1
                ' Colours are compared by ARGB value because Color equality also compares names,
                ' so a pixel read back as an unnamed colour would never equal Color.Red.
                If shot.GetPixel(x, y).ToArgb() = color.ToArgb() Then found.Add(New Point(x, y))
            Next
        Next
        Return found
    End Function

    <Fact>
    Public Sub The_chart_button_draws_the_diagram_with_the_point_marked()
        Dim f = ShowMainForm()
        Calculate(f, "Druckbehälter gas Gruppe1 Gruppe1_BetrSichV", "10", "50")
        f.DiagrammZeigen.PerformClick()
        Dim chart = OpenForm(Of Diagramme)()
        Dim shot = Screenshot(chart)
        Assert.NotEmpty(PixelsOf(shot, Color.Red))
        Assert.NotEmpty(PixelsOf(shot, Color.Blue))
        ' The axes run from 0,1 at x = 70 to 50000 at x = 560 and from 0,1 at y = 500 to 10000 at
        ' y = 40, so 50 l and 10 bar lie at about (302, 316).
        Dim point = PixelsOf(shot, Color.DarkRed)
        ' Averaging the dark red pixels gives the centre of the mark, and the range allows two
        ' pixels either side of the expected position.
        Assert.InRange(point.Average(Function(p) p.X), 300, 304)
        Assert.InRange(point.Average(Function(p) p.Y), 314, 318)
    End Sub

    <Theory>
    <InlineData("Druckbehälter gas Gruppe2 Gruppe2_BetrSichV", "4", "1000")>
    <InlineData("Druckbehälter flüssig Gruppe1 Gruppe1_BetrSichV", "20", "15")>
    <InlineData("Druckbehälter flüssig Gruppe2 Gruppe2_BetrSichV", "600", "20")>
    <InlineData("überhitzungsgefährdet", "10", "100")>
    <InlineData("Rohrleitung gas Gruppe1 Rohrfluid1", "10", "20")>
    <InlineData("Rohrleitung gas Gruppe2 RohrFluid2", "10", "300")>
    <InlineData("Rohrleitung flüssig Gruppe1 Rohrfluid1", "20", "150")>
    <InlineData("Rohrleitung flüssig Gruppe2 RohrFluid2", "20", "300")>
    Public Sub Each_other_diagram_is_drawn_with_the_point(ByVal choices As String, ByVal ps As String, ByVal vdn As String)
        Dim f = ShowMainForm()
        Calculate(f, choices, ps, vdn)
        f.DiagrammZeigen.PerformClick()
        Dim shot = Screenshot(OpenForm(Of Diagramme)())
        Assert.NotEmpty(PixelsOf(shot, Color.Red))
        Assert.NotEmpty(PixelsOf(shot, Color.DarkRed))
    End Sub

    <Fact>
    Public Sub A_point_outside_the_chart_gives_a_message_and_no_mark()
        Dim f = ShowMainForm()
        Calculate(f, "Rohrleitung gas Gruppe1 Rohrfluid1", "10", "20000")
        ' Diagram 6 is still reported on the main form even though the point lies outside the
        ' drawn area.
        Assert.Equal("6", f.Diagramm.Text)
        Assert.Equal({"Druckgerätedaten nicht im Darstellungsbereich des Diagramms"}, Messages(AddressOf f.DiagrammZeigen.PerformClick))
        ' The chart window still opens after the message, only without the dark red mark.
        Assert.Empty(PixelsOf(Screenshot(OpenForm(Of Diagramme)()), Color.DarkRed))
    End Sub

End Class
