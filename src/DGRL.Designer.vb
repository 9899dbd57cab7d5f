<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DGRL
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DGRL))
        Me.Besonderheit = New System.Windows.Forms.TextBox()
        Me.Kategorie = New System.Windows.Forms.TextBox()
        Me.Druckinhaltsprodukt = New System.Windows.Forms.TextBox()
        Me.Fenster_PrüfInbetr = New System.Windows.Forms.TextBox()
        Me.Fenster_wiedPrüf = New System.Windows.Forms.TextBox()
        Me.Fenster_Fristen = New System.Windows.Forms.TextBox()
        Me.Hinweis2 = New System.Windows.Forms.TextBox()
        Me.Hinweis = New System.Windows.Forms.TextBox()
        Me.Konformitätsbewertungsverfahren = New System.Windows.Forms.TextBox()
        Me.gas = New System.Windows.Forms.RadioButton()
        Me.flüssig = New System.Windows.Forms.RadioButton()
        Me.Frame_Fluidgruppe_DGRL = New System.Windows.Forms.GroupBox()
        Me.Gruppe2 = New System.Windows.Forms.RadioButton()
        Me.Gruppe1 = New System.Windows.Forms.RadioButton()
        Me.Hilfe_FluidgruppeDGRL = New System.Windows.Forms.Button()
        Me.Frame_Aggregatzustand = New System.Windows.Forms.GroupBox()
        Me.Hilfe_Aggregatzustand = New System.Windows.Forms.Button()
        Me.Frame_Druckgeräteart = New System.Windows.Forms.GroupBox()
        Me.Rohrleitung = New System.Windows.Forms.RadioButton()
        Me.überhitzungsgefährdet = New System.Windows.Forms.RadioButton()
        Me.Druckbehälter = New System.Windows.Forms.RadioButton()
        Me.EinDruck = New System.Windows.Forms.TextBox()
        Me.Label_PS = New System.Windows.Forms.Label()
        Me.Label_bar = New System.Windows.Forms.Label()
        Me.Labellmm = New System.Windows.Forms.Label()
        Me.Label_V_DN = New System.Windows.Forms.Label()
        Me.EinVDN = New System.Windows.Forms.TextBox()
        Me.Frame_Betriebsdaten = New System.Windows.Forms.GroupBox()
        Me.Frame_Rohrleitung = New System.Windows.Forms.GroupBox()
        Me.Hilfe_Fluid_Rohrleitung2 = New System.Windows.Forms.Button()
        Me.Hilfe_Fluid_Rohrleitung3 = New System.Windows.Forms.Button()
        Me.Label_Rohrfluid2 = New System.Windows.Forms.TextBox()
        Me.Rohrfluid4 = New System.Windows.Forms.RadioButton()
        Me.Hilfe_Fluid_Rohrleitung1 = New System.Windows.Forms.Button()
        Me.Label_Rohrfluid4 = New System.Windows.Forms.TextBox()
        Me.RohrFluid2 = New System.Windows.Forms.RadioButton()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label_Rohrfluid3 = New System.Windows.Forms.TextBox()
        Me.Label_Rohrfluid1 = New System.Windows.Forms.TextBox()
        Me.Rohrfluid3 = New System.Windows.Forms.RadioButton()
        Me.Rohrfluid1 = New System.Windows.Forms.RadioButton()
        Me.frame_Zusatz = New System.Windows.Forms.GroupBox()
        Me.Zusatz = New System.Windows.Forms.TextBox()
        Me.Zusatz_nein = New System.Windows.Forms.RadioButton()
        Me.Zusatz_ja = New System.Windows.Forms.RadioButton()
        Me.Label_Kategorie = New System.Windows.Forms.Label()
        Me.Label_angwendbareModule = New System.Windows.Forms.Label()
        Me.Label_PSV = New System.Windows.Forms.Label()
        Me.Frame_DGRL = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Diagramm = New System.Windows.Forms.TextBox()
        Me.Label_Besonderheit = New System.Windows.Forms.Label()
        Me.cmd_Drucken = New System.Windows.Forms.Button()
        Me.Hilfe_FluidgruppeBetrSichV = New System.Windows.Forms.Button()
        Me.Frame_Fluidgruppe_BetrSichV = New System.Windows.Forms.GroupBox()
        Me.Gruppe2_BetrSichV = New System.Windows.Forms.RadioButton()
        Me.Gruppe1_BetrSichV = New System.Windows.Forms.RadioButton()
        Me.Frame_BetrSichV = New System.Windows.Forms.GroupBox()
        Me.Hilfe_besondereres_Druckgerät = New System.Windows.Forms.Button()
        Me.Lbl_Fristenbezeichnung = New System.Windows.Forms.Label()
        Me.Hinweis3 = New System.Windows.Forms.TextBox()
        Me.Tabelle_Betriebssicherheitsverordnung = New System.Windows.Forms.TextBox()
        Me.Label_Tabelle_BetrSichV = New System.Windows.Forms.Label()
        Me.Version = New System.Windows.Forms.Label()
        Me.Label_wp = New System.Windows.Forms.Label()
        Me.Label_Frist = New System.Windows.Forms.Label()
        Me.Label_pvi = New System.Windows.Forms.Label()
        Me.Hilfe_Fl_Rohrleitung1 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Beschreibung = New System.Windows.Forms.TextBox()
        Me.Los = New System.Windows.Forms.Button()
        Me.DiagrammZeigen = New System.Windows.Forms.Button()
        Me.Frame_Fluidgruppe_DGRL.SuspendLayout()
        Me.Frame_Aggregatzustand.SuspendLayout()
        Me.Frame_Druckgeräteart.SuspendLayout()
        Me.Frame_Betriebsdaten.SuspendLayout()
        Me.Frame_Rohrleitung.SuspendLayout()
        Me.frame_Zusatz.SuspendLayout()
        Me.Frame_DGRL.SuspendLayout()
        Me.Frame_Fluidgruppe_BetrSichV.SuspendLayout()
        Me.Frame_BetrSichV.SuspendLayout()
        Me.SuspendLayout()
        '
        'Besonderheit
        '
        Me.Besonderheit.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Besonderheit.Location = New System.Drawing.Point(9, 87)
        Me.Besonderheit.Multiline = True
        Me.Besonderheit.Name = "Besonderheit"
        Me.Besonderheit.ReadOnly = True
        Me.Besonderheit.Size = New System.Drawing.Size(179, 33)
        Me.Besonderheit.TabIndex = 0
        Me.Besonderheit.Text = "Besonderheit"
        '
        'Kategorie
        '
        Me.Kategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Kategorie.Location = New System.Drawing.Point(8, 41)
        Me.Kategorie.Name = "Kategorie"
        Me.Kategorie.ReadOnly = True
        Me.Kategorie.Size = New System.Drawing.Size(48, 22)
        Me.Kategorie.TabIndex = 0
        Me.Kategorie.Text = "Kategorie"
        Me.Kategorie.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Druckinhaltsprodukt
        '
        Me.Druckinhaltsprodukt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Druckinhaltsprodukt.Location = New System.Drawing.Point(62, 41)
        Me.Druckinhaltsprodukt.Name = "Druckinhaltsprodukt"
        Me.Druckinhaltsprodukt.ReadOnly = True
        Me.Druckinhaltsprodukt.Size = New System.Drawing.Size(79, 22)
        Me.Druckinhaltsprodukt.TabIndex = 0
        Me.Druckinhaltsprodukt.Text = "PSV"
        Me.Druckinhaltsprodukt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Fenster_PrüfInbetr
        '
        Me.Fenster_PrüfInbetr.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fenster_PrüfInbetr.Location = New System.Drawing.Point(8, 33)
        Me.Fenster_PrüfInbetr.Name = "Fenster_PrüfInbetr"
        Me.Fenster_PrüfInbetr.ReadOnly = True
        Me.Fenster_PrüfInbetr.Size = New System.Drawing.Size(232, 20)
        Me.Fenster_PrüfInbetr.TabIndex = 0
        Me.Fenster_PrüfInbetr.Text = "Fenster_Prüf"
        '
        'Fenster_wiedPrüf
        '
        Me.Fenster_wiedPrüf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fenster_wiedPrüf.Location = New System.Drawing.Point(8, 72)
        Me.Fenster_wiedPrüf.Name = "Fenster_wiedPrüf"
        Me.Fenster_wiedPrüf.ReadOnly = True
        Me.Fenster_wiedPrüf.Size = New System.Drawing.Size(232, 20)
        Me.Fenster_wiedPrüf.TabIndex = 0
        Me.Fenster_wiedPrüf.Text = "Fenster_wiedPrüf"
        '
        'Fenster_Fristen
        '
        Me.Fenster_Fristen.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fenster_Fristen.Location = New System.Drawing.Point(8, 110)
        Me.Fenster_Fristen.Name = "Fenster_Fristen"
        Me.Fenster_Fristen.ReadOnly = True
        Me.Fenster_Fristen.Size = New System.Drawing.Size(232, 20)
        Me.Fenster_Fristen.TabIndex = 0
        Me.Fenster_Fristen.Text = "Fenster_Fristen"
        '
        'Hinweis2
        '
        Me.Hinweis2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweis2.Location = New System.Drawing.Point(247, 72)
        Me.Hinweis2.Name = "Hinweis2"
        Me.Hinweis2.ReadOnly = True
        Me.Hinweis2.Size = New System.Drawing.Size(384, 20)
        Me.Hinweis2.TabIndex = 0
        Me.Hinweis2.Text = "Hinweis2"
        '
        'Hinweis
        '
        Me.Hinweis.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweis.Location = New System.Drawing.Point(247, 33)
        Me.Hinweis.Name = "Hinweis"
        Me.Hinweis.ReadOnly = True
        Me.Hinweis.Size = New System.Drawing.Size(383, 20)
        Me.Hinweis.TabIndex = 0
        Me.Hinweis.Text = "Hinweis"
        '
        'Konformitätsbewertungsverfahren
        '
        Me.Konformitätsbewertungsverfahren.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Konformitätsbewertungsverfahren.Location = New System.Drawing.Point(203, 40)
        Me.Konformitätsbewertungsverfahren.Multiline = True
        Me.Konformitätsbewertungsverfahren.Name = "Konformitätsbewertungsverfahren"
        Me.Konformitätsbewertungsverfahren.ReadOnly = True
        Me.Konformitätsbewertungsverfahren.Size = New System.Drawing.Size(431, 80)
        Me.Konformitätsbewertungsverfahren.TabIndex = 0
        Me.Konformitätsbewertungsverfahren.Text = "Module"
        '
        'gas
        '
        Me.gas.AutoSize = True
        Me.gas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.gas.Location = New System.Drawing.Point(6, 24)
        Me.gas.Name = "gas"
        Me.gas.Size = New System.Drawing.Size(291, 17)
        Me.gas.TabIndex = 0
        Me.gas.TabStop = True
        Me.gas.Text = "Gas oder überhitzte Flüssigkeit (PD > 0,5 bar bei TSmax)"
        Me.gas.UseVisualStyleBackColor = True
        '
        'flüssig
        '
        Me.flüssig.AutoSize = True
        Me.flüssig.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.flüssig.Location = New System.Drawing.Point(6, 47)
        Me.flüssig.Name = "flüssig"
        Me.flüssig.Size = New System.Drawing.Size(54, 17)
        Me.flüssig.TabIndex = 0
        Me.flüssig.TabStop = True
        Me.flüssig.Text = "flüssig"
        Me.flüssig.UseVisualStyleBackColor = True
        '
        'Frame_Fluidgruppe_DGRL
        '
        Me.Frame_Fluidgruppe_DGRL.Controls.Add(Me.Gruppe2)
        Me.Frame_Fluidgruppe_DGRL.Controls.Add(Me.Gruppe1)
        Me.Frame_Fluidgruppe_DGRL.Controls.Add(Me.Hilfe_FluidgruppeDGRL)
        Me.Frame_Fluidgruppe_DGRL.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_Fluidgruppe_DGRL.Location = New System.Drawing.Point(28, 206)
        Me.Frame_Fluidgruppe_DGRL.Name = "Frame_Fluidgruppe_DGRL"
        Me.Frame_Fluidgruppe_DGRL.Size = New System.Drawing.Size(310, 66)
        Me.Frame_Fluidgruppe_DGRL.TabIndex = 0
        Me.Frame_Fluidgruppe_DGRL.TabStop = False
        Me.Frame_Fluidgruppe_DGRL.Text = "Fludigruppe nach Art. 4 DGRL"
        Me.Frame_Fluidgruppe_DGRL.Visible = False
        '
        'Gruppe2
        '
        Me.Gruppe2.AutoSize = True
        Me.Gruppe2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe2.Location = New System.Drawing.Point(6, 40)
        Me.Gruppe2.Name = "Gruppe2"
        Me.Gruppe2.Size = New System.Drawing.Size(91, 17)
        Me.Gruppe2.TabIndex = 0
        Me.Gruppe2.TabStop = True
        Me.Gruppe2.Text = "2 (""Sonstige"")"
        Me.Gruppe2.UseVisualStyleBackColor = True
        '
        'Gruppe1
        '
        Me.Gruppe1.AutoSize = True
        Me.Gruppe1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe1.Location = New System.Drawing.Point(6, 17)
        Me.Gruppe1.Name = "Gruppe1"
        Me.Gruppe1.Size = New System.Drawing.Size(96, 17)
        Me.Gruppe1.TabIndex = 0
        Me.Gruppe1.TabStop = True
        Me.Gruppe1.Text = "1 (""gefährlich"")"
        Me.Gruppe1.UseVisualStyleBackColor = True
        '
        'Hilfe_FluidgruppeDGRL
        '
        Me.Hilfe_FluidgruppeDGRL.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Hilfe_FluidgruppeDGRL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfe_FluidgruppeDGRL.Location = New System.Drawing.Point(162, 0)
        Me.Hilfe_FluidgruppeDGRL.Name = "Hilfe_FluidgruppeDGRL"
        Me.Hilfe_FluidgruppeDGRL.Size = New System.Drawing.Size(24, 24)
        Me.Hilfe_FluidgruppeDGRL.TabIndex = 0
        Me.Hilfe_FluidgruppeDGRL.Text = "?"
        Me.Hilfe_FluidgruppeDGRL.UseVisualStyleBackColor = False
        Me.Hilfe_FluidgruppeDGRL.Visible = False
        '
        'Frame_Aggregatzustand
        '
        Me.Frame_Aggregatzustand.Controls.Add(Me.gas)
        Me.Frame_Aggregatzustand.Controls.Add(Me.flüssig)
        Me.Frame_Aggregatzustand.Controls.Add(Me.Hilfe_Aggregatzustand)
        Me.Frame_Aggregatzustand.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_Aggregatzustand.Location = New System.Drawing.Point(28, 136)
        Me.Frame_Aggregatzustand.Name = "Frame_Aggregatzustand"
        Me.Frame_Aggregatzustand.Size = New System.Drawing.Size(310, 64)
        Me.Frame_Aggregatzustand.TabIndex = 1
        Me.Frame_Aggregatzustand.TabStop = False
        Me.Frame_Aggregatzustand.Text = "Aggregatzustand"
        Me.Frame_Aggregatzustand.Visible = False
        '
        'Hilfe_Aggregatzustand
        '
        Me.Hilfe_Aggregatzustand.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Hilfe_Aggregatzustand.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfe_Aggregatzustand.Location = New System.Drawing.Point(162, 0)
        Me.Hilfe_Aggregatzustand.Name = "Hilfe_Aggregatzustand"
        Me.Hilfe_Aggregatzustand.Size = New System.Drawing.Size(24, 24)
        Me.Hilfe_Aggregatzustand.TabIndex = 0
        Me.Hilfe_Aggregatzustand.Text = "?"
        Me.Hilfe_Aggregatzustand.UseVisualStyleBackColor = False
        Me.Hilfe_Aggregatzustand.Visible = False
        '
        'Frame_Druckgeräteart
        '
        Me.Frame_Druckgeräteart.Controls.Add(Me.Rohrleitung)
        Me.Frame_Druckgeräteart.Controls.Add(Me.überhitzungsgefährdet)
        Me.Frame_Druckgeräteart.Controls.Add(Me.Druckbehälter)
        Me.Frame_Druckgeräteart.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_Druckgeräteart.Location = New System.Drawing.Point(28, 39)
        Me.Frame_Druckgeräteart.Name = "Frame_Druckgeräteart"
        Me.Frame_Druckgeräteart.Size = New System.Drawing.Size(310, 91)
        Me.Frame_Druckgeräteart.TabIndex = 0
        Me.Frame_Druckgeräteart.TabStop = False
        Me.Frame_Druckgeräteart.Text = "Druckgeräteart"
        '
        'Rohrleitung
        '
        Me.Rohrleitung.AutoSize = True
        Me.Rohrleitung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rohrleitung.Location = New System.Drawing.Point(6, 63)
        Me.Rohrleitung.Name = "Rohrleitung"
        Me.Rohrleitung.Size = New System.Drawing.Size(79, 17)
        Me.Rohrleitung.TabIndex = 3
        Me.Rohrleitung.TabStop = True
        Me.Rohrleitung.Text = "Rohrleitung"
        Me.Rohrleitung.UseVisualStyleBackColor = True
        '
        'überhitzungsgefährdet
        '
        Me.überhitzungsgefährdet.AutoSize = True
        Me.überhitzungsgefährdet.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.überhitzungsgefährdet.Location = New System.Drawing.Point(6, 40)
        Me.überhitzungsgefährdet.Name = "überhitzungsgefährdet"
        Me.überhitzungsgefährdet.Size = New System.Drawing.Size(197, 17)
        Me.überhitzungsgefährdet.TabIndex = 0
        Me.überhitzungsgefährdet.TabStop = True
        Me.überhitzungsgefährdet.Text = "überhitzungsgefährdetes Druckgerät"
        Me.überhitzungsgefährdet.UseVisualStyleBackColor = True
        '
        'Druckbehälter
        '
        Me.Druckbehälter.AutoSize = True
        Me.Druckbehälter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Druckbehälter.Location = New System.Drawing.Point(6, 17)
        Me.Druckbehälter.Name = "Druckbehälter"
        Me.Druckbehälter.Size = New System.Drawing.Size(92, 17)
        Me.Druckbehälter.TabIndex = 0
        Me.Druckbehälter.TabStop = True
        Me.Druckbehälter.Text = "Druckbehälter"
        Me.Druckbehälter.UseVisualStyleBackColor = True
        '
        'EinDruck
        '
        Me.EinDruck.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EinDruck.Location = New System.Drawing.Point(117, 20)
        Me.EinDruck.Name = "EinDruck"
        Me.EinDruck.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EinDruck.Size = New System.Drawing.Size(57, 20)
        Me.EinDruck.TabIndex = 0
        Me.EinDruck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_PS
        '
        Me.Label_PS.AutoSize = True
        Me.Label_PS.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PS.Location = New System.Drawing.Point(9, 23)
        Me.Label_PS.Name = "Label_PS"
        Me.Label_PS.Size = New System.Drawing.Size(102, 13)
        Me.Label_PS.TabIndex = 0
        Me.Label_PS.Text = "zulässiger Druck PS"
        '
        'Label_bar
        '
        Me.Label_bar.AutoSize = True
        Me.Label_bar.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_bar.Location = New System.Drawing.Point(184, 23)
        Me.Label_bar.Name = "Label_bar"
        Me.Label_bar.Size = New System.Drawing.Size(22, 13)
        Me.Label_bar.TabIndex = 0
        Me.Label_bar.Text = "bar"
        '
        'Labellmm
        '
        Me.Labellmm.AutoSize = True
        Me.Labellmm.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Labellmm.Location = New System.Drawing.Point(184, 48)
        Me.Labellmm.Name = "Labellmm"
        Me.Labellmm.Size = New System.Drawing.Size(45, 13)
        Me.Labellmm.TabIndex = 0
        Me.Labellmm.Text = "ltr. / mm"
        '
        'Label_V_DN
        '
        Me.Label_V_DN.AutoSize = True
        Me.Label_V_DN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_V_DN.Location = New System.Drawing.Point(9, 49)
        Me.Label_V_DN.Name = "Label_V_DN"
        Me.Label_V_DN.Size = New System.Drawing.Size(75, 13)
        Me.Label_V_DN.TabIndex = 0
        Me.Label_V_DN.Text = "Volumen / DN"
        '
        'EinVDN
        '
        Me.EinVDN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EinVDN.Location = New System.Drawing.Point(117, 45)
        Me.EinVDN.Name = "EinVDN"
        Me.EinVDN.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.EinVDN.Size = New System.Drawing.Size(57, 20)
        Me.EinVDN.TabIndex = 0
        Me.EinVDN.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Frame_Betriebsdaten
        '
        Me.Frame_Betriebsdaten.Controls.Add(Me.EinVDN)
        Me.Frame_Betriebsdaten.Controls.Add(Me.Labellmm)
        Me.Frame_Betriebsdaten.Controls.Add(Me.EinDruck)
        Me.Frame_Betriebsdaten.Controls.Add(Me.Label_V_DN)
        Me.Frame_Betriebsdaten.Controls.Add(Me.Label_PS)
        Me.Frame_Betriebsdaten.Controls.Add(Me.Label_bar)
        Me.Frame_Betriebsdaten.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold)
        Me.Frame_Betriebsdaten.Location = New System.Drawing.Point(24, 278)
        Me.Frame_Betriebsdaten.Name = "Frame_Betriebsdaten"
        Me.Frame_Betriebsdaten.Size = New System.Drawing.Size(233, 80)
        Me.Frame_Betriebsdaten.TabIndex = 0
        Me.Frame_Betriebsdaten.TabStop = False
        Me.Frame_Betriebsdaten.Text = "Betriebsdaten"
        Me.Frame_Betriebsdaten.Visible = False
        '
        'Frame_Rohrleitung
        '
        Me.Frame_Rohrleitung.Controls.Add(Me.Hilfe_Fluid_Rohrleitung2)
        Me.Frame_Rohrleitung.Controls.Add(Me.Hilfe_Fluid_Rohrleitung3)
        Me.Frame_Rohrleitung.Controls.Add(Me.Label_Rohrfluid2)
        Me.Frame_Rohrleitung.Controls.Add(Me.Rohrfluid4)
        Me.Frame_Rohrleitung.Controls.Add(Me.Hilfe_Fluid_Rohrleitung1)
        Me.Frame_Rohrleitung.Controls.Add(Me.Label_Rohrfluid4)
        Me.Frame_Rohrleitung.Controls.Add(Me.RohrFluid2)
        Me.Frame_Rohrleitung.Controls.Add(Me.TextBox2)
        Me.Frame_Rohrleitung.Controls.Add(Me.Label_Rohrfluid3)
        Me.Frame_Rohrleitung.Controls.Add(Me.Label_Rohrfluid1)
        Me.Frame_Rohrleitung.Controls.Add(Me.Rohrfluid3)
        Me.Frame_Rohrleitung.Controls.Add(Me.Rohrfluid1)
        Me.Frame_Rohrleitung.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_Rohrleitung.Location = New System.Drawing.Point(345, 41)
        Me.Frame_Rohrleitung.Name = "Frame_Rohrleitung"
        Me.Frame_Rohrleitung.Size = New System.Drawing.Size(334, 189)
        Me.Frame_Rohrleitung.TabIndex = 1
        Me.Frame_Rohrleitung.TabStop = False
        Me.Frame_Rohrleitung.Text = "Besondere Gefährlichkeitsmerkmale für Fluide aus  Anhang 2, Anlage 4  Tabelle  8 " & _
            "bis 11 BetrSichV, Eigenschaften nach EG-Verordnung 1272/2008"
        Me.Frame_Rohrleitung.Visible = False
        '
        'Hilfe_Fluid_Rohrleitung2
        '
        Me.Hilfe_Fluid_Rohrleitung2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Hilfe_Fluid_Rohrleitung2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfe_Fluid_Rohrleitung2.Location = New System.Drawing.Point(304, 108)
        Me.Hilfe_Fluid_Rohrleitung2.Name = "Hilfe_Fluid_Rohrleitung2"
        Me.Hilfe_Fluid_Rohrleitung2.Size = New System.Drawing.Size(24, 24)
        Me.Hilfe_Fluid_Rohrleitung2.TabIndex = 0
        Me.Hilfe_Fluid_Rohrleitung2.Text = "?"
        Me.Hilfe_Fluid_Rohrleitung2.UseVisualStyleBackColor = False
        '
        'Hilfe_Fluid_Rohrleitung3
        '
        Me.Hilfe_Fluid_Rohrleitung3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Hilfe_Fluid_Rohrleitung3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfe_Fluid_Rohrleitung3.Location = New System.Drawing.Point(304, 143)
        Me.Hilfe_Fluid_Rohrleitung3.Name = "Hilfe_Fluid_Rohrleitung3"
        Me.Hilfe_Fluid_Rohrleitung3.Size = New System.Drawing.Size(24, 24)
        Me.Hilfe_Fluid_Rohrleitung3.TabIndex = 0
        Me.Hilfe_Fluid_Rohrleitung3.Text = "?"
        Me.Hilfe_Fluid_Rohrleitung3.UseVisualStyleBackColor = False
        '
        'Label_Rohrfluid2
        '
        Me.Label_Rohrfluid2.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Rohrfluid2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label_Rohrfluid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Rohrfluid2.Location = New System.Drawing.Point(28, 115)
        Me.Label_Rohrfluid2.Multiline = True
        Me.Label_Rohrfluid2.Name = "Label_Rohrfluid2"
        Me.Label_Rohrfluid2.ReadOnly = True
        Me.Label_Rohrfluid2.Size = New System.Drawing.Size(238, 29)
        Me.Label_Rohrfluid2.TabIndex = 0
        Me.Label_Rohrfluid2.Text = "Fluid2"
        '
        'Rohrfluid4
        '
        Me.Rohrfluid4.AutoSize = True
        Me.Rohrfluid4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rohrfluid4.Location = New System.Drawing.Point(8, 169)
        Me.Rohrfluid4.Name = "Rohrfluid4"
        Me.Rohrfluid4.Size = New System.Drawing.Size(14, 13)
        Me.Rohrfluid4.TabIndex = 0
        Me.Rohrfluid4.TabStop = True
        Me.Rohrfluid4.UseVisualStyleBackColor = True
        '
        'Hilfe_Fluid_Rohrleitung1
        '
        Me.Hilfe_Fluid_Rohrleitung1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Hilfe_Fluid_Rohrleitung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfe_Fluid_Rohrleitung1.Location = New System.Drawing.Point(305, 42)
        Me.Hilfe_Fluid_Rohrleitung1.Name = "Hilfe_Fluid_Rohrleitung1"
        Me.Hilfe_Fluid_Rohrleitung1.Size = New System.Drawing.Size(24, 24)
        Me.Hilfe_Fluid_Rohrleitung1.TabIndex = 0
        Me.Hilfe_Fluid_Rohrleitung1.Text = "?"
        Me.Hilfe_Fluid_Rohrleitung1.UseVisualStyleBackColor = False
        '
        'Label_Rohrfluid4
        '
        Me.Label_Rohrfluid4.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Rohrfluid4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label_Rohrfluid4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Rohrfluid4.Location = New System.Drawing.Point(28, 170)
        Me.Label_Rohrfluid4.Multiline = True
        Me.Label_Rohrfluid4.Name = "Label_Rohrfluid4"
        Me.Label_Rohrfluid4.ReadOnly = True
        Me.Label_Rohrfluid4.Size = New System.Drawing.Size(238, 13)
        Me.Label_Rohrfluid4.TabIndex = 0
        Me.Label_Rohrfluid4.Text = "Fluid4"
        '
        'RohrFluid2
        '
        Me.RohrFluid2.AutoSize = True
        Me.RohrFluid2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RohrFluid2.Location = New System.Drawing.Point(8, 114)
        Me.RohrFluid2.Name = "RohrFluid2"
        Me.RohrFluid2.Size = New System.Drawing.Size(14, 13)
        Me.RohrFluid2.TabIndex = 0
        Me.RohrFluid2.TabStop = True
        Me.RohrFluid2.UseVisualStyleBackColor = True
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Control
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(30, 103)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(227, 24)
        Me.TextBox2.TabIndex = 3
        '
        'Label_Rohrfluid3
        '
        Me.Label_Rohrfluid3.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Rohrfluid3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label_Rohrfluid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Rohrfluid3.Location = New System.Drawing.Point(28, 150)
        Me.Label_Rohrfluid3.Multiline = True
        Me.Label_Rohrfluid3.Name = "Label_Rohrfluid3"
        Me.Label_Rohrfluid3.ReadOnly = True
        Me.Label_Rohrfluid3.Size = New System.Drawing.Size(238, 10)
        Me.Label_Rohrfluid3.TabIndex = 0
        Me.Label_Rohrfluid3.Text = "Fluid3"
        '
        'Label_Rohrfluid1
        '
        Me.Label_Rohrfluid1.BackColor = System.Drawing.SystemColors.Control
        Me.Label_Rohrfluid1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.Label_Rohrfluid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Rohrfluid1.Location = New System.Drawing.Point(28, 40)
        Me.Label_Rohrfluid1.Multiline = True
        Me.Label_Rohrfluid1.Name = "Label_Rohrfluid1"
        Me.Label_Rohrfluid1.ReadOnly = True
        Me.Label_Rohrfluid1.Size = New System.Drawing.Size(240, 69)
        Me.Label_Rohrfluid1.TabIndex = 0
        Me.Label_Rohrfluid1.Text = "Fluid1"
        '
        'Rohrfluid3
        '
        Me.Rohrfluid3.AutoSize = True
        Me.Rohrfluid3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rohrfluid3.Location = New System.Drawing.Point(8, 150)
        Me.Rohrfluid3.Name = "Rohrfluid3"
        Me.Rohrfluid3.Size = New System.Drawing.Size(14, 13)
        Me.Rohrfluid3.TabIndex = 0
        Me.Rohrfluid3.TabStop = True
        Me.Rohrfluid3.UseVisualStyleBackColor = True
        '
        'Rohrfluid1
        '
        Me.Rohrfluid1.AutoSize = True
        Me.Rohrfluid1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rohrfluid1.Location = New System.Drawing.Point(8, 42)
        Me.Rohrfluid1.Name = "Rohrfluid1"
        Me.Rohrfluid1.Size = New System.Drawing.Size(14, 13)
        Me.Rohrfluid1.TabIndex = 0
        Me.Rohrfluid1.TabStop = True
        Me.Rohrfluid1.UseVisualStyleBackColor = True
        '
        'frame_Zusatz
        '
        Me.frame_Zusatz.Controls.Add(Me.Zusatz)
        Me.frame_Zusatz.Controls.Add(Me.Zusatz_nein)
        Me.frame_Zusatz.Controls.Add(Me.Zusatz_ja)
        Me.frame_Zusatz.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.frame_Zusatz.Location = New System.Drawing.Point(348, 306)
        Me.frame_Zusatz.Name = "frame_Zusatz"
        Me.frame_Zusatz.Size = New System.Drawing.Size(331, 63)
        Me.frame_Zusatz.TabIndex = 0
        Me.frame_Zusatz.TabStop = False
        Me.frame_Zusatz.Text = "Zusatzinformation für Einstufung nach der DGRL"
        Me.frame_Zusatz.Visible = False
        '
        'Zusatz
        '
        Me.Zusatz.Location = New System.Drawing.Point(12, 19)
        Me.Zusatz.Multiline = True
        Me.Zusatz.Name = "Zusatz"
        Me.Zusatz.ReadOnly = True
        Me.Zusatz.Size = New System.Drawing.Size(262, 33)
        Me.Zusatz.TabIndex = 0
        '
        'Zusatz_nein
        '
        Me.Zusatz_nein.AutoSize = True
        Me.Zusatz_nein.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zusatz_nein.Location = New System.Drawing.Point(280, 35)
        Me.Zusatz_nein.Name = "Zusatz_nein"
        Me.Zusatz_nein.Size = New System.Drawing.Size(45, 17)
        Me.Zusatz_nein.TabIndex = 0
        Me.Zusatz_nein.TabStop = True
        Me.Zusatz_nein.Text = "nein"
        Me.Zusatz_nein.UseVisualStyleBackColor = True
        '
        'Zusatz_ja
        '
        Me.Zusatz_ja.AutoSize = True
        Me.Zusatz_ja.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Zusatz_ja.Location = New System.Drawing.Point(280, 16)
        Me.Zusatz_ja.Name = "Zusatz_ja"
        Me.Zusatz_ja.Size = New System.Drawing.Size(33, 17)
        Me.Zusatz_ja.TabIndex = 0
        Me.Zusatz_ja.TabStop = True
        Me.Zusatz_ja.Text = "ja"
        Me.Zusatz_ja.UseVisualStyleBackColor = True
        '
        'Label_Kategorie
        '
        Me.Label_Kategorie.AutoSize = True
        Me.Label_Kategorie.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Kategorie.Location = New System.Drawing.Point(6, 26)
        Me.Label_Kategorie.Name = "Label_Kategorie"
        Me.Label_Kategorie.Size = New System.Drawing.Size(53, 12)
        Me.Label_Kategorie.TabIndex = 0
        Me.Label_Kategorie.Text = "Kategorie"
        '
        'Label_angwendbareModule
        '
        Me.Label_angwendbareModule.AutoSize = True
        Me.Label_angwendbareModule.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_angwendbareModule.Location = New System.Drawing.Point(201, 25)
        Me.Label_angwendbareModule.Name = "Label_angwendbareModule"
        Me.Label_angwendbareModule.Size = New System.Drawing.Size(403, 12)
        Me.Label_angwendbareModule.TabIndex = 0
        Me.Label_angwendbareModule.Text = "mögliche Konformitätsbewertungsverfahren und Module nach Anhang III DGRL"
        '
        'Label_PSV
        '
        Me.Label_PSV.AutoSize = True
        Me.Label_PSV.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_PSV.Location = New System.Drawing.Point(86, 26)
        Me.Label_PSV.Name = "Label_PSV"
        Me.Label_PSV.Size = New System.Drawing.Size(38, 12)
        Me.Label_PSV.TabIndex = 0
        Me.Label_PSV.Text = "PS * V"
        '
        'Frame_DGRL
        '
        Me.Frame_DGRL.Controls.Add(Me.Label1)
        Me.Frame_DGRL.Controls.Add(Me.Diagramm)
        Me.Frame_DGRL.Controls.Add(Me.Label_Besonderheit)
        Me.Frame_DGRL.Controls.Add(Me.Label_PSV)
        Me.Frame_DGRL.Controls.Add(Me.Kategorie)
        Me.Frame_DGRL.Controls.Add(Me.Druckinhaltsprodukt)
        Me.Frame_DGRL.Controls.Add(Me.Label_angwendbareModule)
        Me.Frame_DGRL.Controls.Add(Me.Konformitätsbewertungsverfahren)
        Me.Frame_DGRL.Controls.Add(Me.Label_Kategorie)
        Me.Frame_DGRL.Controls.Add(Me.Besonderheit)
        Me.Frame_DGRL.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_DGRL.Location = New System.Drawing.Point(25, 375)
        Me.Frame_DGRL.Name = "Frame_DGRL"
        Me.Frame_DGRL.Size = New System.Drawing.Size(654, 129)
        Me.Frame_DGRL.TabIndex = 6
        Me.Frame_DGRL.TabStop = False
        Me.Frame_DGRL.Text = "Ergebnisse auf Grundlage der DGRL 2014/68/EU"
        Me.Frame_DGRL.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(144, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(59, 12)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "Diagramm "
        '
        'Diagramm
        '
        Me.Diagramm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Diagramm.Location = New System.Drawing.Point(147, 41)
        Me.Diagramm.Name = "Diagramm"
        Me.Diagramm.ReadOnly = True
        Me.Diagramm.Size = New System.Drawing.Size(44, 22)
        Me.Diagramm.TabIndex = 0
        Me.Diagramm.Text = "Diagramm"
        Me.Diagramm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_Besonderheit
        '
        Me.Label_Besonderheit.AutoSize = True
        Me.Label_Besonderheit.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Besonderheit.Location = New System.Drawing.Point(7, 72)
        Me.Label_Besonderheit.Name = "Label_Besonderheit"
        Me.Label_Besonderheit.Size = New System.Drawing.Size(138, 12)
        Me.Label_Besonderheit.TabIndex = 0
        Me.Label_Besonderheit.Text = "Besondere Randbedingung"
        '
        'cmd_Drucken
        '
        Me.cmd_Drucken.Image = CType(resources.GetObject("cmd_Drucken.Image"), System.Drawing.Image)
        Me.cmd_Drucken.Location = New System.Drawing.Point(307, 279)
        Me.cmd_Drucken.Name = "cmd_Drucken"
        Me.cmd_Drucken.Size = New System.Drawing.Size(41, 43)
        Me.cmd_Drucken.TabIndex = 0
        Me.cmd_Drucken.Visible = False
        '
        'Hilfe_FluidgruppeBetrSichV
        '
        Me.Hilfe_FluidgruppeBetrSichV.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Hilfe_FluidgruppeBetrSichV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfe_FluidgruppeBetrSichV.Location = New System.Drawing.Point(220, 0)
        Me.Hilfe_FluidgruppeBetrSichV.Name = "Hilfe_FluidgruppeBetrSichV"
        Me.Hilfe_FluidgruppeBetrSichV.Size = New System.Drawing.Size(24, 24)
        Me.Hilfe_FluidgruppeBetrSichV.TabIndex = 0
        Me.Hilfe_FluidgruppeBetrSichV.Text = "?"
        Me.Hilfe_FluidgruppeBetrSichV.UseVisualStyleBackColor = False
        '
        'Frame_Fluidgruppe_BetrSichV
        '
        Me.Frame_Fluidgruppe_BetrSichV.Controls.Add(Me.Gruppe2_BetrSichV)
        Me.Frame_Fluidgruppe_BetrSichV.Controls.Add(Me.Hilfe_FluidgruppeBetrSichV)
        Me.Frame_Fluidgruppe_BetrSichV.Controls.Add(Me.Gruppe1_BetrSichV)
        Me.Frame_Fluidgruppe_BetrSichV.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_Fluidgruppe_BetrSichV.Location = New System.Drawing.Point(348, 236)
        Me.Frame_Fluidgruppe_BetrSichV.Name = "Frame_Fluidgruppe_BetrSichV"
        Me.Frame_Fluidgruppe_BetrSichV.Size = New System.Drawing.Size(331, 64)
        Me.Frame_Fluidgruppe_BetrSichV.TabIndex = 8
        Me.Frame_Fluidgruppe_BetrSichV.TabStop = False
        Me.Frame_Fluidgruppe_BetrSichV.Text = "Fludigruppe nach Anh. 2 Anl.4 BetrSichV"
        Me.Frame_Fluidgruppe_BetrSichV.Visible = False
        '
        'Gruppe2_BetrSichV
        '
        Me.Gruppe2_BetrSichV.AutoSize = True
        Me.Gruppe2_BetrSichV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe2_BetrSichV.Location = New System.Drawing.Point(6, 40)
        Me.Gruppe2_BetrSichV.Name = "Gruppe2_BetrSichV"
        Me.Gruppe2_BetrSichV.Size = New System.Drawing.Size(91, 17)
        Me.Gruppe2_BetrSichV.TabIndex = 0
        Me.Gruppe2_BetrSichV.TabStop = True
        Me.Gruppe2_BetrSichV.Text = "2 (""Sonstige"")"
        Me.Gruppe2_BetrSichV.UseVisualStyleBackColor = True
        '
        'Gruppe1_BetrSichV
        '
        Me.Gruppe1_BetrSichV.AutoSize = True
        Me.Gruppe1_BetrSichV.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gruppe1_BetrSichV.Location = New System.Drawing.Point(6, 17)
        Me.Gruppe1_BetrSichV.Name = "Gruppe1_BetrSichV"
        Me.Gruppe1_BetrSichV.Size = New System.Drawing.Size(96, 17)
        Me.Gruppe1_BetrSichV.TabIndex = 0
        Me.Gruppe1_BetrSichV.TabStop = True
        Me.Gruppe1_BetrSichV.Text = "1 (""gefährlich"")"
        Me.Gruppe1_BetrSichV.UseVisualStyleBackColor = True
        '
        'Frame_BetrSichV
        '
        Me.Frame_BetrSichV.Controls.Add(Me.Hilfe_besondereres_Druckgerät)
        Me.Frame_BetrSichV.Controls.Add(Me.Lbl_Fristenbezeichnung)
        Me.Frame_BetrSichV.Controls.Add(Me.Hinweis3)
        Me.Frame_BetrSichV.Controls.Add(Me.Tabelle_Betriebssicherheitsverordnung)
        Me.Frame_BetrSichV.Controls.Add(Me.Label_Tabelle_BetrSichV)
        Me.Frame_BetrSichV.Controls.Add(Me.Version)
        Me.Frame_BetrSichV.Controls.Add(Me.Label_wp)
        Me.Frame_BetrSichV.Controls.Add(Me.Label_Frist)
        Me.Frame_BetrSichV.Controls.Add(Me.Label_pvi)
        Me.Frame_BetrSichV.Controls.Add(Me.Fenster_PrüfInbetr)
        Me.Frame_BetrSichV.Controls.Add(Me.Fenster_wiedPrüf)
        Me.Frame_BetrSichV.Controls.Add(Me.Fenster_Fristen)
        Me.Frame_BetrSichV.Controls.Add(Me.Hinweis)
        Me.Frame_BetrSichV.Controls.Add(Me.Hinweis2)
        Me.Frame_BetrSichV.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Frame_BetrSichV.Location = New System.Drawing.Point(28, 510)
        Me.Frame_BetrSichV.Name = "Frame_BetrSichV"
        Me.Frame_BetrSichV.Size = New System.Drawing.Size(651, 160)
        Me.Frame_BetrSichV.TabIndex = 9
        Me.Frame_BetrSichV.TabStop = False
        Me.Frame_BetrSichV.Text = "Ergebnisse auf Grundlage der Bertriebssicherheitsverordnung"
        Me.Frame_BetrSichV.Visible = False
        '
        'Hilfe_besondereres_Druckgerät
        '
        Me.Hilfe_besondereres_Druckgerät.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Hilfe_besondereres_Druckgerät.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfe_besondereres_Druckgerät.Location = New System.Drawing.Point(606, 132)
        Me.Hilfe_besondereres_Druckgerät.Name = "Hilfe_besondereres_Druckgerät"
        Me.Hilfe_besondereres_Druckgerät.Size = New System.Drawing.Size(24, 24)
        Me.Hilfe_besondereres_Druckgerät.TabIndex = 14
        Me.Hilfe_besondereres_Druckgerät.Text = "?"
        Me.Hilfe_besondereres_Druckgerät.UseVisualStyleBackColor = False
        '
        'Lbl_Fristenbezeichnung
        '
        Me.Lbl_Fristenbezeichnung.AutoSize = True
        Me.Lbl_Fristenbezeichnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbl_Fristenbezeichnung.Location = New System.Drawing.Point(257, 113)
        Me.Lbl_Fristenbezeichnung.Name = "Lbl_Fristenbezeichnung"
        Me.Lbl_Fristenbezeichnung.Size = New System.Drawing.Size(174, 13)
        Me.Lbl_Fristenbezeichnung.TabIndex = 6
        Me.Lbl_Fristenbezeichnung.Text = "äußere / innere /Festigkeitsprüfung"
        '
        'Hinweis3
        '
        Me.Hinweis3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hinweis3.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Hinweis3.Location = New System.Drawing.Point(7, 136)
        Me.Hinweis3.Name = "Hinweis3"
        Me.Hinweis3.ReadOnly = True
        Me.Hinweis3.Size = New System.Drawing.Size(596, 20)
        Me.Hinweis3.TabIndex = 13
        '
        'Tabelle_Betriebssicherheitsverordnung
        '
        Me.Tabelle_Betriebssicherheitsverordnung.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tabelle_Betriebssicherheitsverordnung.Location = New System.Drawing.Point(585, 0)
        Me.Tabelle_Betriebssicherheitsverordnung.Name = "Tabelle_Betriebssicherheitsverordnung"
        Me.Tabelle_Betriebssicherheitsverordnung.ReadOnly = True
        Me.Tabelle_Betriebssicherheitsverordnung.Size = New System.Drawing.Size(48, 20)
        Me.Tabelle_Betriebssicherheitsverordnung.TabIndex = 0
        Me.Tabelle_Betriebssicherheitsverordnung.Text = "TextBox3"
        '
        'Label_Tabelle_BetrSichV
        '
        Me.Label_Tabelle_BetrSichV.AutoSize = True
        Me.Label_Tabelle_BetrSichV.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Tabelle_BetrSichV.Location = New System.Drawing.Point(444, 4)
        Me.Label_Tabelle_BetrSichV.Name = "Label_Tabelle_BetrSichV"
        Me.Label_Tabelle_BetrSichV.Size = New System.Drawing.Size(131, 12)
        Me.Label_Tabelle_BetrSichV.TabIndex = 5
        Me.Label_Tabelle_BetrSichV.Text = "Tabelle aus Anl. 2 Anh. 4"
        '
        'Version
        '
        Me.Version.AutoSize = True
        Me.Version.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Version.Location = New System.Drawing.Point(447, 113)
        Me.Version.Name = "Version"
        Me.Version.Size = New System.Drawing.Size(196, 12)
        Me.Version.TabIndex = 0
        Me.Version.Text = "Welvetro Miravel, Version 2.2.07 vom 22.07.2020"
        '
        'Label_wp
        '
        Me.Label_wp.AutoSize = True
        Me.Label_wp.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_wp.Location = New System.Drawing.Point(6, 57)
        Me.Label_wp.Name = "Label_wp"
        Me.Label_wp.Size = New System.Drawing.Size(182, 12)
        Me.Label_wp.TabIndex = 4
        Me.Label_wp.Text = "wiederkehrende Prüfung § 16 durch"
        '
        'Label_Frist
        '
        Me.Label_Frist.AutoSize = True
        Me.Label_Frist.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Frist.Location = New System.Drawing.Point(4, 95)
        Me.Label_Frist.Name = "Label_Frist"
        Me.Label_Frist.Size = New System.Drawing.Size(160, 12)
        Me.Label_Frist.TabIndex = 2
        Me.Label_Frist.Text = "Maximale Prüffristen in Jahren"
        '
        'Label_pvi
        '
        Me.Label_pvi.AutoSize = True
        Me.Label_pvi.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_pvi.Location = New System.Drawing.Point(6, 18)
        Me.Label_pvi.Name = "Label_pvi"
        Me.Label_pvi.Size = New System.Drawing.Size(200, 12)
        Me.Label_pvi.TabIndex = 0
        Me.Label_pvi.Text = "Prüfung vor Inbetriebnahme § 15 durch"
        '
        'Hilfe_Fl_Rohrleitung1
        '
        Me.Hilfe_Fl_Rohrleitung1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Hilfe_Fl_Rohrleitung1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hilfe_Fl_Rohrleitung1.Location = New System.Drawing.Point(280, 42)
        Me.Hilfe_Fl_Rohrleitung1.Name = "Hilfe_Fl_Rohrleitung1"
        Me.Hilfe_Fl_Rohrleitung1.Size = New System.Drawing.Size(24, 24)
        Me.Hilfe_Fl_Rohrleitung1.TabIndex = 0
        Me.Hilfe_Fl_Rohrleitung1.Text = "?"
        Me.Hilfe_Fl_Rohrleitung1.UseVisualStyleBackColor = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.MenuBar
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(28, 11)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(646, 22)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.Text = "Ermittlung der Kategorien von Druckgeräten und Prüfungen nach der Betriebssicherh" & _
            "eitsverordnung"
        '
        'Beschreibung
        '
        Me.Beschreibung.BackColor = System.Drawing.SystemColors.Menu
        Me.Beschreibung.Location = New System.Drawing.Point(30, 136)
        Me.Beschreibung.Multiline = True
        Me.Beschreibung.Name = "Beschreibung"
        Me.Beschreibung.ReadOnly = True
        Me.Beschreibung.Size = New System.Drawing.Size(644, 320)
        Me.Beschreibung.TabIndex = 0
        Me.Beschreibung.Tag = ""
        Me.Beschreibung.Text = "Beschreibung"
        Me.Beschreibung.Visible = False
        '
        'Los
        '
        Me.Los.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Los.Font = New System.Drawing.Font("Microsoft Sans Serif", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Los.Image = CType(resources.GetObject("Los.Image"), System.Drawing.Image)
        Me.Los.Location = New System.Drawing.Point(263, 278)
        Me.Los.Name = "Los"
        Me.Los.Size = New System.Drawing.Size(42, 43)
        Me.Los.TabIndex = 0
        Me.Los.UseVisualStyleBackColor = False
        Me.Los.Visible = False
        '
        'DiagrammZeigen
        '
        Me.DiagrammZeigen.Image = My.Resources.Resources.Diagramme
        Me.DiagrammZeigen.Location = New System.Drawing.Point(263, 325)
        Me.DiagrammZeigen.Name = "DiagrammZeigen"
        Me.DiagrammZeigen.Size = New System.Drawing.Size(41, 43)
        Me.DiagrammZeigen.TabIndex = 0
        Me.DiagrammZeigen.UseVisualStyleBackColor = True
        Me.DiagrammZeigen.Visible = False
        '
        'DGRL
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(695, 680)
        Me.Controls.Add(Me.DiagrammZeigen)
        Me.Controls.Add(Me.cmd_Drucken)
        Me.Controls.Add(Me.Beschreibung)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Frame_BetrSichV)
        Me.Controls.Add(Me.Frame_Fluidgruppe_BetrSichV)
        Me.Controls.Add(Me.Frame_DGRL)
        Me.Controls.Add(Me.Los)
        Me.Controls.Add(Me.frame_Zusatz)
        Me.Controls.Add(Me.Frame_Rohrleitung)
        Me.Controls.Add(Me.Frame_Betriebsdaten)
        Me.Controls.Add(Me.Frame_Druckgeräteart)
        Me.Controls.Add(Me.Frame_Aggregatzustand)
        Me.Controls.Add(Me.Frame_Fluidgruppe_DGRL)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "DGRL"
        Me.Text = "Ermittlung der Kategorien von Druckgeräten und Prüfung nach der Betriebssi" & _
            "cherheitsverordnung"
        Me.Frame_Fluidgruppe_DGRL.ResumeLayout(False)
        Me.Frame_Fluidgruppe_DGRL.PerformLayout()
        Me.Frame_Aggregatzustand.ResumeLayout(False)
        Me.Frame_Aggregatzustand.PerformLayout()
        Me.Frame_Druckgeräteart.ResumeLayout(False)
        Me.Frame_Druckgeräteart.PerformLayout()
        Me.Frame_Betriebsdaten.ResumeLayout(False)
        Me.Frame_Betriebsdaten.PerformLayout()
        Me.Frame_Rohrleitung.ResumeLayout(False)
        Me.Frame_Rohrleitung.PerformLayout()
        Me.frame_Zusatz.ResumeLayout(False)
        Me.frame_Zusatz.PerformLayout()
        Me.Frame_DGRL.ResumeLayout(False)
        Me.Frame_DGRL.PerformLayout()
        Me.Frame_Fluidgruppe_BetrSichV.ResumeLayout(False)
        Me.Frame_Fluidgruppe_BetrSichV.PerformLayout()
        Me.Frame_BetrSichV.ResumeLayout(False)
        Me.Frame_BetrSichV.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Besonderheit As System.Windows.Forms.TextBox
    Friend WithEvents Kategorie As System.Windows.Forms.TextBox
    Friend WithEvents Druckinhaltsprodukt As System.Windows.Forms.TextBox
    Friend WithEvents Fenster_PrüfInbetr As System.Windows.Forms.TextBox
    Friend WithEvents Fenster_wiedPrüf As System.Windows.Forms.TextBox
    Friend WithEvents Fenster_Fristen As System.Windows.Forms.TextBox
    Friend WithEvents Hinweis2 As System.Windows.Forms.TextBox
    Friend WithEvents Hinweis As System.Windows.Forms.TextBox
    Friend WithEvents Konformitätsbewertungsverfahren As System.Windows.Forms.TextBox
    Friend WithEvents gas As System.Windows.Forms.RadioButton
    Friend WithEvents flüssig As System.Windows.Forms.RadioButton
    Friend WithEvents Frame_Fluidgruppe_DGRL As System.Windows.Forms.GroupBox
    Friend WithEvents Frame_Aggregatzustand As System.Windows.Forms.GroupBox
    Friend WithEvents Gruppe1 As System.Windows.Forms.RadioButton
    Friend WithEvents Gruppe2 As System.Windows.Forms.RadioButton
    Friend WithEvents Frame_Druckgeräteart As System.Windows.Forms.GroupBox
    Friend WithEvents Druckbehälter As System.Windows.Forms.RadioButton
    Friend WithEvents Rohrleitung As System.Windows.Forms.RadioButton
    Friend WithEvents überhitzungsgefährdet As System.Windows.Forms.RadioButton
    Friend WithEvents EinDruck As System.Windows.Forms.TextBox
    Friend WithEvents Label_PS As System.Windows.Forms.Label
    Friend WithEvents Label_bar As System.Windows.Forms.Label
    Friend WithEvents Labellmm As System.Windows.Forms.Label
    Friend WithEvents Label_V_DN As System.Windows.Forms.Label
    Friend WithEvents EinVDN As System.Windows.Forms.TextBox
    Friend WithEvents Frame_Betriebsdaten As System.Windows.Forms.GroupBox
    Friend WithEvents Hilfe_FluidgruppeDGRL As System.Windows.Forms.Button
    Friend WithEvents Hilfe_Aggregatzustand As System.Windows.Forms.Button
    Friend WithEvents Frame_Rohrleitung As System.Windows.Forms.GroupBox
    Friend WithEvents Rohrfluid1 As System.Windows.Forms.RadioButton
    Friend WithEvents frame_Zusatz As System.Windows.Forms.GroupBox
    Friend WithEvents Zusatz As System.Windows.Forms.TextBox
    Friend WithEvents Zusatz_nein As System.Windows.Forms.RadioButton
    Friend WithEvents Zusatz_ja As System.Windows.Forms.RadioButton
    Friend WithEvents Los As System.Windows.Forms.Button
    Friend WithEvents Label_Kategorie As System.Windows.Forms.Label
    Friend WithEvents Label_angwendbareModule As System.Windows.Forms.Label
    Friend WithEvents Label_PSV As System.Windows.Forms.Label
    Friend WithEvents Frame_DGRL As System.Windows.Forms.GroupBox
    Friend WithEvents Label_Besonderheit As System.Windows.Forms.Label
    Friend WithEvents Hilfe_FluidgruppeBetrSichV As System.Windows.Forms.Button
    Friend WithEvents Frame_Fluidgruppe_BetrSichV As System.Windows.Forms.GroupBox
    Friend WithEvents Gruppe2_BetrSichV As System.Windows.Forms.RadioButton
    Friend WithEvents Gruppe1_BetrSichV As System.Windows.Forms.RadioButton
    Friend WithEvents Frame_BetrSichV As System.Windows.Forms.GroupBox
    Friend WithEvents Label_wp As System.Windows.Forms.Label
    Friend WithEvents Label_Frist As System.Windows.Forms.Label
    Friend WithEvents Label_pvi As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Diagramm As System.Windows.Forms.TextBox
    Friend WithEvents Version As System.Windows.Forms.Label
    Friend WithEvents Label_Rohrfluid4 As System.Windows.Forms.TextBox
    Friend WithEvents RohrFluid2 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Rohrfluid3 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Rohrfluid1 As System.Windows.Forms.TextBox
    Friend WithEvents Label_Rohrfluid2 As System.Windows.Forms.TextBox
    Friend WithEvents Rohrfluid4 As System.Windows.Forms.RadioButton
    Friend WithEvents Hilfe_Fluid_Rohrleitung3 As System.Windows.Forms.Button
    Friend WithEvents Hilfe_Fluid_Rohrleitung1 As System.Windows.Forms.Button
    Friend WithEvents Hilfe_Fl_Rohrleitung1 As System.Windows.Forms.Button
    Friend WithEvents Hilfe_Fluid_Rohrleitung2 As System.Windows.Forms.Button
    Friend WithEvents Tabelle_Betriebssicherheitsverordnung As System.Windows.Forms.TextBox
    Friend WithEvents Label_Tabelle_BetrSichV As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Rohrfluid3 As System.Windows.Forms.RadioButton
    Private WithEvents Beschreibung As System.Windows.Forms.TextBox
    Friend WithEvents cmd_Drucken As System.Windows.Forms.Button
    Friend WithEvents Lbl_Fristenbezeichnung As System.Windows.Forms.Label
    Friend WithEvents DiagrammZeigen As System.Windows.Forms.Button
    Friend WithEvents Hinweis3 As System.Windows.Forms.TextBox
    Friend WithEvents Hilfe_besondereres_Druckgerät As System.Windows.Forms.Button
End Class
