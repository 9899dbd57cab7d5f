''' <summary>
''' A form that leads through three views: showing TextBox1, entering an extra text, then picking a
''' printer. The typed text, a blank line and TextBox1's text are merged into TextBox_alles. That
''' merged text is sent to the chosen printer as one page. Each button click toggles control
''' visibility to move between the views.
''' </summary>
Public Class Drucktext
    

    Public Sub Drucktext_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Sets up the first view, where only TextBox1, Drucken1 and zurück1 are visible.
        ComboBox1.Visible = False
        TextBox1.Visible = True
        TextBox_EigenerText.Visible = False
        cmd_EigenerText.Visible = False
        lbl_Druckerauswahl.Visible = False
        JetztDrucken.Visible = False
        Drucken1.Visible = True
        zurück1.Visible = True
        cmd_EigenerText.Visible = False
        TextBox_alles.Visible = False
        Lbl_EigenerText.Visible = False
        

    End Sub
    Private Sub Drucken1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Drucken1.Click

        TextBox1.Visible = False
        TextBox_EigenerText.Visible = True
        cmd_EigenerText.Visible = True
        Drucken1.Visible = False
        zurück1.Visible = False
        TextBox_alles.Visible = False
        TextBox_EigenerText.Visible = True
        cmd_EigenerText.Visible = True
        Lbl_EigenerText.Visible = True


        

    End Sub

    Private Sub cmd_EigenerText_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmd_EigenerText.Click

        ' A new PrintDocument starts on the system default printer, so it is used only to read
        ' that printer's name.
        Dim pd As New System.Drawing.Printing.PrintDocument
        lbl_Druckerauswahl.Visible = True
        ComboBox1.Text = ""
        ComboBox1.Visible = True
        JetztDrucken.Visible = True

        ' For example, "Hallo" and "Liste" become "Hallo", two line breaks, then "Liste".
        TextBox_alles.Text = TextBox_EigenerText.Text + vbCrLf + vbCrLf + TextBox1.Text

        ComboBox1.Items.Clear()
        For Each prt In System.Drawing.Printing.PrinterSettings.InstalledPrinters
            ComboBox1.Items.Add(prt)
        Next

        ' Preselects the default printer, which the list from InstalledPrinters also holds.
        ComboBox1.Text = pd.PrinterSettings.PrinterName
        pd.Dispose()

    
    End Sub

    Private Sub PrintDocument1_printpage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' The page is drawn with the form's font. Changing TextBox_alles's font only alters the
        ' on-screen box, and each replaced font is disposed after the swap.
        Dim ersetzteSchrift As Font = TextBox_alles.Font
        TextBox_alles.Font = New System.Drawing.Font("Courier New", 8, FontStyle.Regular)
        ersetzteSchrift.Dispose()

        ' HasMorePages is never set, so all the text goes on a single page at 50,50.
        e.Graphics.DrawString(TextBox_alles.Text, Me.Font, Brushes.Black, 50, 50)
        ersetzteSchrift = TextBox_alles.Font
        TextBox_alles.Font = New System.Drawing.Font("Courier New", 8, FontStyle.Regular)
        ersetzteSchrift.Dispose()
    End Sub


    
    Public Sub zurück1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zurück1.Click
        Me.Hide()

        Me.Close()


    End Sub

    Private Sub JetztDrucken_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JetztDrucken.Click

        ' The list holds the installed printers. A name typed that is not among them is refused
        ' here, before the printer settings or Print throw on it.
        If Not ComboBox1.Items.Contains(ComboBox1.Text) Then
            MsgBox("Der Drucker """ & ComboBox1.Text & """ ist nicht installiert.")
            Exit Sub
        End If
        ' Returns to the first view, but shows the merged text in place of TextBox1.
        ComboBox1.Visible = False
        TextBox1.Visible = False
        TextBox_EigenerText.Visible = False
        cmd_EigenerText.Visible = False
        lbl_Druckerauswahl.Visible = False
        JetztDrucken.Visible = False
        Drucken1.Visible = True
        zurück1.Visible = True
        Lbl_EigenerText.Visible = False
        TextBox_alles.Visible = True
        PrintDocument1.PrinterSettings.PrinterName = ComboBox1.Text
        PrintDocument1.PrinterSettings.Copies = 1
        ' Print raises PrintPage, which draws TextBox_alles.Text.
        PrintDocument1.Print()


    End Sub

    Private Sub Drucktext_Load_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
