''' <summary>
''' Checks the print dialog Drucktext end to end: a calculation fills its text, the user's own note
''' is put in front, and the job goes to a real printer whose PDF output is then read back.
''' PdfsSince lists the PDFs written since printing started, and PdfText extracts their text with
''' the pdftotext tool, so the PDF printer and that tool must both be installed. The second test
''' covers a printer name that does not exist.
''' </summary>
Public Class PrintTests
    Inherits FormTest

    Private Shared Function PdfsSince(ByVal start As Date) As IEnumerable(Of IO.FileInfo)
        Dim folder As New IO.DirectoryInfo(IO.Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF"))
        ' The folder may not exist before the first job, and an empty result lets the polling loop
        ' keep waiting.
        If Not folder.Exists Then Return {}
        ' Files of zero length are left out, so a PDF that has not been written yet is not read.
        Return folder.GetFiles("*.pdf").Where(Function(p) p.LastWriteTimeUtc >= start AndAlso p.Length > 0)
    End Function

    ''' <summary>
    ''' The PDF's text without spaces: pdftotext now and then splits a word where glyphs stand apart.
    ''' </summary>
    Private Shared Function PdfText(ByVal pdf As IO.FileInfo) As String
        ' The trailing "-" makes pdftotext write to standard output, which is read to the end
        ' before waiting so that a full pipe cannot block the process.
        Using pdftotext = Process.Start(New ProcessStartInfo("pdftotext", """" & pdf.FullName & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True, .StandardOutputEncoding = Text.Encoding.UTF8})
            Dim text = pdftotext.StandardOutput.ReadToEnd()
            pdftotext.WaitForExit()
            Return text.Replace(" ", "")
        End Using
    End Function

    ''' <summary>
    ''' The printer is the CUPS PDF printer that the README sets up as the default: each job
    ''' becomes a PDF under $HOME/PDF.
    ''' </summary>
    <Fact>
    Public Sub The_print_button_prints_the_own_note_and_the_printout_on_the_chosen_printer()
        Dim f = ShowMainForm()
        Calculate(f, "Rohrleitung gas Gruppe1 Rohrfluid1", "10", "400")
        f.cmd_Drucken.PerformClick()
        Dim page = OpenForm(Of Drucktext)()
        Dim printout = page.TextBox1.Text
        page.Drucken1.PerformClick()
        Assert.True(page.TextBox_EigenerText.Visible)
        Dim note = "Projekt Kühlwasser, Anlage 4711"
        page.TextBox_EigenerText.Text = note
        DirectCast(page.Controls("cmd_EigenerText"), Button).PerformClick()
        Assert.Equal(note & vbCrLf & vbCrLf & printout, page.TextBox_alles.Text)
        Assert.Contains("PDF", page.ComboBox1.Items.Cast(Of String))
        Assert.Equal(New Printing.PrinterSettings().PrinterName, page.ComboBox1.Text)

        ' The start is set one second early, so a PDF whose write time is rounded down still
        ' counts.
        Dim start = Date.UtcNow.AddSeconds(-1)
        page.JetztDrucken.PerformClick()
        Dim deadline = Date.UtcNow.AddSeconds(60)
        Dim text As String = Nothing
        ' Printing finishes on its own schedule: the loop polls every half second for up to a
        ' minute and keeps only a PDF that contains the note, which skips PDFs from other jobs.
        Do Until text IsNot Nothing OrElse Date.UtcNow > deadline
            Threading.Thread.Sleep(500)
            text = PdfsSince(start).Select(AddressOf PdfText).FirstOrDefault(Function(t) t.Contains(note.Replace(" ", "")))
        Loop
        Assert.NotNull(text)
        For Each line In {"Druckgeräteart...........Rohrleitung", "Nenndurchmesser.......... 400 mm", "Kategorie DGRL........... 3", "Diagramm Anh. 3 DGRL..... 6", "Wiederkehrende Prüfung nach § 16 BetrSichV durch", "zugelassene Überwachungsstelle (ZÜS)"}
            ' Spaces are removed from the expected lines as well, to match PdfText.
            Assert.Contains(line.Replace(" ", ""), text)
        Next
    End Sub

    <Fact>
    Public Sub A_printer_name_that_is_not_installed_gives_a_message_instead_of_a_crash()
        Dim page As New Drucktext()
        page.Show()
        page.Drucken1.PerformClick()
        DirectCast(page.Controls("cmd_EigenerText"), Button).PerformClick()
        page.ComboBox1.Text = "Kein Drucker"
        Assert.Equal({"Der Drucker ""Kein Drucker"" ist nicht installiert."}, Messages(AddressOf page.JetztDrucken.PerformClick))
        Assert.True(page.Visible)
    End Sub

End Class
