<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Hilfe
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
        Me.Hilfefenster = New System.Windows.Forms.TextBox()
        Me.Button_ok = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Hilfefenster
        '
        Me.Hilfefenster.BackColor = System.Drawing.SystemColors.Control
        Me.Hilfefenster.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfefenster.Location = New System.Drawing.Point(15, 25)
        Me.Hilfefenster.Multiline = True
        Me.Hilfefenster.Name = "Hilfefenster"
        Me.Hilfefenster.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.Hilfefenster.Size = New System.Drawing.Size(396, 416)
        Me.Hilfefenster.TabIndex = 0
        Me.Hilfefenster.Text = "Hilfetext"
        '
        'Button_ok
        '
        Me.Button_ok.BackColor = System.Drawing.Color.Lime
        Me.Button_ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_ok.Location = New System.Drawing.Point(327, 447)
        Me.Button_ok.Name = "Button_ok"
        Me.Button_ok.Size = New System.Drawing.Size(65, 26)
        Me.Button_ok.TabIndex = 1
        Me.Button_ok.Text = "ok"
        Me.Button_ok.UseVisualStyleBackColor = False
        '
        'Hilfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(436, 509)
        Me.Controls.Add(Me.Button_ok)
        Me.Controls.Add(Me.Hilfefenster)
        Me.Name = "Hilfe"
        Me.Text = "Hilfe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Hilfefenster As System.Windows.Forms.TextBox
    Friend WithEvents Button_ok As System.Windows.Forms.Button
End Class
