<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Drucktext
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Drucktext))
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.TextBox_alles = New System.Windows.Forms.TextBox()
        Me.TextBox_EigenerText = New System.Windows.Forms.TextBox()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.lbl_Druckerauswahl = New System.Windows.Forms.Label()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.cmd_EigenerText = New System.Windows.Forms.Button()
        Me.JetztDrucken = New System.Windows.Forms.Button()
        Me.Drucken1 = New System.Windows.Forms.Button()
        Me.zurück1 = New System.Windows.Forms.Button()
        Me.Lbl_EigenerText = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(33, 12)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(600, 559)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = "Text_Vorgabe"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(30, 113)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(427, 21)
        Me.ComboBox1.TabIndex = 3
        Me.ComboBox1.Text = "Drucker"
        Me.ComboBox1.Visible = False
        '
        'TextBox_alles
        '
        Me.TextBox_alles.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox_alles.Location = New System.Drawing.Point(30, 12)
        Me.TextBox_alles.Multiline = True
        Me.TextBox_alles.Name = "TextBox_alles"
        Me.TextBox_alles.ReadOnly = True
        Me.TextBox_alles.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox_alles.Size = New System.Drawing.Size(602, 574)
        Me.TextBox_alles.TabIndex = 0
        Me.TextBox_alles.Visible = False
        '
        'TextBox_EigenerText
        '
        Me.TextBox_EigenerText.Location = New System.Drawing.Point(30, 36)
        Me.TextBox_EigenerText.Multiline = True
        Me.TextBox_EigenerText.Name = "TextBox_EigenerText"
        Me.TextBox_EigenerText.Size = New System.Drawing.Size(542, 48)
        Me.TextBox_EigenerText.TabIndex = 5
        Me.TextBox_EigenerText.Visible = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'lbl_Druckerauswahl
        '
        Me.lbl_Druckerauswahl.AutoSize = True
        Me.lbl_Druckerauswahl.Location = New System.Drawing.Point(27, 87)
        Me.lbl_Druckerauswahl.Name = "lbl_Druckerauswahl"
        Me.lbl_Druckerauswahl.Size = New System.Drawing.Size(99, 13)
        Me.lbl_Druckerauswahl.TabIndex = 9
        Me.lbl_Druckerauswahl.Text = "Drucker auswählen"
        Me.lbl_Druckerauswahl.Visible = False
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(400, 300)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'cmd_EigenerText
        '
        Me.cmd_EigenerText.Image = My.Resources.Resources.weiter
        Me.cmd_EigenerText.Location = New System.Drawing.Point(591, 47)
        Me.cmd_EigenerText.Name = "cmd_EigenerText"
        Me.cmd_EigenerText.Size = New System.Drawing.Size(39, 37)
        Me.cmd_EigenerText.TabIndex = 10
        Me.cmd_EigenerText.UseVisualStyleBackColor = True
        Me.cmd_EigenerText.Visible = False
        '
        'JetztDrucken
        '
        Me.JetztDrucken.Image = My.Resources.Resources.jetzt
        Me.JetztDrucken.Location = New System.Drawing.Point(591, 101)
        Me.JetztDrucken.Name = "JetztDrucken"
        Me.JetztDrucken.Size = New System.Drawing.Size(41, 43)
        Me.JetztDrucken.TabIndex = 6
        Me.JetztDrucken.UseVisualStyleBackColor = True
        Me.JetztDrucken.Visible = False
        '
        'Drucken1
        '
        Me.Drucken1.Image = My.Resources.Resources.Drucker
        Me.Drucken1.Location = New System.Drawing.Point(539, 593)
        Me.Drucken1.Name = "Drucken1"
        Me.Drucken1.Size = New System.Drawing.Size(46, 40)
        Me.Drucken1.TabIndex = 2
        Me.Drucken1.UseVisualStyleBackColor = True
        '
        'zurück1
        '
        Me.zurück1.BackColor = System.Drawing.Color.White
        Me.zurück1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zurück1.Image = My.Resources.Resources.zurück
        Me.zurück1.Location = New System.Drawing.Point(591, 592)
        Me.zurück1.Name = "zurück1"
        Me.zurück1.Size = New System.Drawing.Size(42, 41)
        Me.zurück1.TabIndex = 1
        Me.zurück1.UseVisualStyleBackColor = False
        '
        'Lbl_EigenerText
        '
        Me.Lbl_EigenerText.AutoSize = True
        Me.Lbl_EigenerText.Location = New System.Drawing.Point(27, 20)
        Me.Lbl_EigenerText.Name = "Lbl_EigenerText"
        Me.Lbl_EigenerText.Size = New System.Drawing.Size(188, 13)
        Me.Lbl_EigenerText.TabIndex = 11
        Me.Lbl_EigenerText.Text = "Eigenen Text für das Projekt eingeben"
        Me.Lbl_EigenerText.Visible = False
        '
        'Drucktext
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(691, 645)
        Me.Controls.Add(Me.Lbl_EigenerText)
        Me.Controls.Add(Me.cmd_EigenerText)
        Me.Controls.Add(Me.lbl_Druckerauswahl)
        Me.Controls.Add(Me.JetztDrucken)
        Me.Controls.Add(Me.TextBox_EigenerText)
        Me.Controls.Add(Me.TextBox_alles)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Drucken1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.zurück1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Drucktext"
        Me.Text = "Drucktext"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents zurück1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Drucken1 As System.Windows.Forms.Button
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox_alles As System.Windows.Forms.TextBox
    Friend WithEvents TextBox_EigenerText As System.Windows.Forms.TextBox
    Friend WithEvents JetztDrucken As System.Windows.Forms.Button
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents lbl_Druckerauswahl As System.Windows.Forms.Label
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Protected WithEvents cmd_EigenerText As System.Windows.Forms.Button
    Friend WithEvents Lbl_EigenerText As System.Windows.Forms.Label
End Class
