<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGasHaupt08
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGasHaupt08))
        Me.cbLtgArt = New System.Windows.Forms.ComboBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.btnWobbez = New System.Windows.Forms.Button
        Me.txtWobbezahl = New System.Windows.Forms.TextBox
        Me.txtHub = New System.Windows.Forms.TextBox
        Me.txtHeizwert = New System.Windows.Forms.TextBox
        Me.txtBrennwert = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.optKStVerbundrohr = New System.Windows.Forms.RadioButton
        Me.optVPErohr = New System.Windows.Forms.RadioButton
        Me.optEdelstahlrohr = New System.Windows.Forms.RadioButton
        Me.optCuRohr = New System.Windows.Forms.RadioButton
        Me.optStahlrohr = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optErdgasL = New System.Windows.Forms.RadioButton
        Me.optErdgasH = New System.Windows.Forms.RadioButton
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.rbtnGaszähler = New System.Windows.Forms.RadioButton
        Me.txtVerbraucher = New System.Windows.Forms.TextBox
        Me.btnNächsterStrang = New System.Windows.Forms.Button
        Me.btnWeiter = New System.Windows.Forms.Button
        Me.btnNächteTeilstrk = New System.Windows.Forms.Button
        Me.txtTeilstreckeLänge = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtHöhe = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.txtSumTeilstr = New System.Windows.Forms.TextBox
        Me.btnAdd2 = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtTeilstreckeNr = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.txtSumBelast = New System.Windows.Forms.TextBox
        Me.btnAdd1 = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.txtBelastungkW = New System.Windows.Forms.TextBox
        Me.txtRedu = New System.Windows.Forms.TextBox
        Me.txtWinkel = New System.Windows.Forms.TextBox
        Me.txtTStck = New System.Windows.Forms.TextBox
        Me.txtBog = New System.Windows.Forms.TextBox
        Me.txtEckv = New System.Windows.Forms.TextBox
        Me.txtAbsperrh = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtStrangNr = New System.Windows.Forms.TextBox
        Me.txtSehen = New System.Windows.Forms.TextBox
        Me.mnuHaupt = New System.Windows.Forms.MenuStrip
        Me.DateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SpeichernUnterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator
        Me.SeiteEinrichten = New System.Windows.Forms.ToolStripMenuItem
        Me.SeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.mnuDrucken = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.BearbeitenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AnpassenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.Druckdokument = New System.Drawing.Printing.PrintDocument
        Me.Seiteeinrichtung = New System.Windows.Forms.PageSetupDialog
        Me.Seitenansicht = New System.Windows.Forms.PrintPreviewDialog
        Me.cbVerbraucher = New System.Windows.Forms.ComboBox
        Me.txtLtgArt = New System.Windows.Forms.TextBox
        Me.rbnStrömungswächter = New System.Windows.Forms.RadioButton
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument
        Me.dlgDateiSpeichern = New System.Windows.Forms.SaveFileDialog
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label22 = New System.Windows.Forms.Label
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.mnuHaupt.SuspendLayout()
        Me.SuspendLayout()
        '
        'cbLtgArt
        '
        Me.cbLtgArt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLtgArt.Location = New System.Drawing.Point(42, 414)
        Me.cbLtgArt.Name = "cbLtgArt"
        Me.cbLtgArt.Size = New System.Drawing.Size(131, 21)
        Me.cbLtgArt.TabIndex = 42
        Me.cbLtgArt.Text = "              Leitungsart"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(130, 201)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(798, 30)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "__________________________________________________________________________________________________________"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'btnWobbez
        '
        Me.btnWobbez.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnWobbez.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWobbez.Location = New System.Drawing.Point(832, 148)
        Me.btnWobbez.Name = "btnWobbez"
        Me.btnWobbez.Size = New System.Drawing.Size(32, 35)
        Me.btnWobbez.TabIndex = 15
        Me.btnWobbez.Text = ">"
        Me.ToolTip1.SetToolTip(Me.btnWobbez, "Schaltet die Gaseigenschaften und Rohrmaterial ein")
        Me.btnWobbez.UseVisualStyleBackColor = False
        '
        'txtWobbezahl
        '
        Me.txtWobbezahl.Location = New System.Drawing.Point(816, 122)
        Me.txtWobbezahl.Name = "txtWobbezahl"
        Me.txtWobbezahl.Size = New System.Drawing.Size(48, 20)
        Me.txtWobbezahl.TabIndex = 14
        Me.txtWobbezahl.TabStop = False
        Me.txtWobbezahl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHub
        '
        Me.txtHub.Location = New System.Drawing.Point(760, 122)
        Me.txtHub.Name = "txtHub"
        Me.txtHub.Size = New System.Drawing.Size(48, 20)
        Me.txtHub.TabIndex = 13
        Me.txtHub.TabStop = False
        Me.txtHub.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHeizwert
        '
        Me.txtHeizwert.Location = New System.Drawing.Point(704, 122)
        Me.txtHeizwert.Name = "txtHeizwert"
        Me.txtHeizwert.Size = New System.Drawing.Size(48, 20)
        Me.txtHeizwert.TabIndex = 12
        Me.txtHeizwert.TabStop = False
        Me.txtHeizwert.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBrennwert
        '
        Me.txtBrennwert.Location = New System.Drawing.Point(648, 122)
        Me.txtBrennwert.Name = "txtBrennwert"
        Me.txtBrennwert.Size = New System.Drawing.Size(48, 20)
        Me.txtBrennwert.TabIndex = 11
        Me.txtBrennwert.TabStop = False
        Me.txtBrennwert.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(816, 90)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(58, 32)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Wobbe-zahl"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(750, 90)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 32)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Betriebsheizwert"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(704, 90)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 32)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Heiz wert"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(648, 90)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 32)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Brennwert"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.optKStVerbundrohr)
        Me.GroupBox2.Controls.Add(Me.optVPErohr)
        Me.GroupBox2.Controls.Add(Me.optEdelstahlrohr)
        Me.GroupBox2.Controls.Add(Me.optCuRohr)
        Me.GroupBox2.Controls.Add(Me.optStahlrohr)
        Me.GroupBox2.Enabled = False
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(289, 90)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(286, 108)
        Me.GroupBox2.TabIndex = 6
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Rohrmaterial"
        '
        'optKStVerbundrohr
        '
        Me.optKStVerbundrohr.AutoSize = True
        Me.optKStVerbundrohr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optKStVerbundrohr.Location = New System.Drawing.Point(142, 51)
        Me.optKStVerbundrohr.Name = "optKStVerbundrohr"
        Me.optKStVerbundrohr.Size = New System.Drawing.Size(135, 19)
        Me.optKStVerbundrohr.TabIndex = 4
        Me.optKStVerbundrohr.Text = "KST-Verbundrohr"
        Me.optKStVerbundrohr.UseVisualStyleBackColor = True
        '
        'optVPErohr
        '
        Me.optVPErohr.AutoSize = True
        Me.optVPErohr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optVPErohr.Location = New System.Drawing.Point(142, 19)
        Me.optVPErohr.Name = "optVPErohr"
        Me.optVPErohr.Size = New System.Drawing.Size(87, 19)
        Me.optVPErohr.TabIndex = 3
        Me.optVPErohr.Text = "VPE-Rohr"
        Me.optVPErohr.UseVisualStyleBackColor = True
        '
        'optEdelstahlrohr
        '
        Me.optEdelstahlrohr.AutoSize = True
        Me.optEdelstahlrohr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optEdelstahlrohr.Location = New System.Drawing.Point(7, 84)
        Me.optEdelstahlrohr.Name = "optEdelstahlrohr"
        Me.optEdelstahlrohr.Size = New System.Drawing.Size(111, 19)
        Me.optEdelstahlrohr.TabIndex = 2
        Me.optEdelstahlrohr.Text = "Edelstahlrohr"
        Me.optEdelstahlrohr.UseVisualStyleBackColor = True
        '
        'optCuRohr
        '
        Me.optCuRohr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optCuRohr.Location = New System.Drawing.Point(6, 48)
        Me.optCuRohr.Name = "optCuRohr"
        Me.optCuRohr.Size = New System.Drawing.Size(105, 24)
        Me.optCuRohr.TabIndex = 0
        Me.optCuRohr.Text = "Kupferrohr"
        '
        'optStahlrohr
        '
        Me.optStahlrohr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optStahlrohr.Location = New System.Drawing.Point(3, 16)
        Me.optStahlrohr.Name = "optStahlrohr"
        Me.optStahlrohr.Size = New System.Drawing.Size(95, 24)
        Me.optStahlrohr.TabIndex = 0
        Me.optStahlrohr.Text = "Stahlrohr"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optErdgasL)
        Me.GroupBox1.Controls.Add(Me.optErdgasH)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(161, 90)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(111, 81)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Gasfamilien"
        '
        'optErdgasL
        '
        Me.optErdgasL.Checked = True
        Me.optErdgasL.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optErdgasL.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optErdgasL.Location = New System.Drawing.Point(4, 48)
        Me.optErdgasL.Name = "optErdgasL"
        Me.optErdgasL.Size = New System.Drawing.Size(95, 24)
        Me.optErdgasL.TabIndex = 1
        Me.optErdgasL.TabStop = True
        Me.optErdgasL.Text = "Erdgas L"
        Me.optErdgasL.TextAlign = System.Drawing.ContentAlignment.TopLeft
        '
        'optErdgasH
        '
        Me.optErdgasH.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.optErdgasH.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.optErdgasH.Location = New System.Drawing.Point(6, 16)
        Me.optErdgasH.Name = "optErdgasH"
        Me.optErdgasH.Size = New System.Drawing.Size(93, 24)
        Me.optErdgasH.TabIndex = 0
        Me.optErdgasH.Text = "Erdgas H"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(161, 58)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(703, 29)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "_________________________________________________________________________________________________________"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(235, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(608, 34)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Rohrnennweitenberechnung von Gasleitungen"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'rbtnGaszähler
        '
        Me.rbtnGaszähler.AutoSize = True
        Me.rbtnGaszähler.BackColor = System.Drawing.Color.Silver
        Me.rbtnGaszähler.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbtnGaszähler.ForeColor = System.Drawing.Color.Black
        Me.rbtnGaszähler.Location = New System.Drawing.Point(144, 674)
        Me.rbtnGaszähler.Name = "rbtnGaszähler"
        Me.rbtnGaszähler.Size = New System.Drawing.Size(90, 19)
        Me.rbtnGaszähler.TabIndex = 55
        Me.rbtnGaszähler.TabStop = True
        Me.rbtnGaszähler.Text = "Gaszähler"
        Me.ToolTip1.SetToolTip(Me.rbtnGaszähler, "Markiert den Gaszähler und berechnet den Widerstand in Pa ")
        Me.rbtnGaszähler.UseVisualStyleBackColor = False
        '
        'txtVerbraucher
        '
        Me.txtVerbraucher.Location = New System.Drawing.Point(173, 305)
        Me.txtVerbraucher.MaxLength = 5
        Me.txtVerbraucher.Name = "txtVerbraucher"
        Me.txtVerbraucher.Size = New System.Drawing.Size(48, 20)
        Me.txtVerbraucher.TabIndex = 23
        Me.txtVerbraucher.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnNächsterStrang
        '
        Me.btnNächsterStrang.BackColor = System.Drawing.SystemColors.Control
        Me.btnNächsterStrang.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNächsterStrang.Location = New System.Drawing.Point(240, 744)
        Me.btnNächsterStrang.Name = "btnNächsterStrang"
        Me.btnNächsterStrang.Size = New System.Drawing.Size(90, 38)
        Me.btnNächsterStrang.TabIndex = 56
        Me.btnNächsterStrang.Text = "Nächster Strang"
        Me.btnNächsterStrang.UseVisualStyleBackColor = False
        Me.btnNächsterStrang.Visible = False
        '
        'btnWeiter
        '
        Me.btnWeiter.BackColor = System.Drawing.SystemColors.Control
        Me.btnWeiter.Font = New System.Drawing.Font("Microsoft Sans Serif", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnWeiter.Location = New System.Drawing.Point(366, 317)
        Me.btnWeiter.Name = "btnWeiter"
        Me.btnWeiter.Size = New System.Drawing.Size(45, 39)
        Me.btnWeiter.TabIndex = 29
        Me.btnWeiter.Text = ">"
        Me.ToolTip1.SetToolTip(Me.btnWeiter, "Gibt die Summe der Belastungswerte zur Teilstreckenberechnung weiter")
        Me.btnWeiter.UseVisualStyleBackColor = False
        '
        'btnNächteTeilstrk
        '
        Me.btnNächteTeilstrk.BackColor = System.Drawing.SystemColors.Control
        Me.btnNächteTeilstrk.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnNächteTeilstrk.Location = New System.Drawing.Point(140, 628)
        Me.btnNächteTeilstrk.Name = "btnNächteTeilstrk"
        Me.btnNächteTeilstrk.Size = New System.Drawing.Size(94, 40)
        Me.btnNächteTeilstrk.TabIndex = 54
        Me.btnNächteTeilstrk.Text = "Nächste Teilstrecke"
        Me.ToolTip1.SetToolTip(Me.btnNächteTeilstrk, "Fordert zur Eingabe der nächsten Teilstrecke auf")
        Me.btnNächteTeilstrk.UseVisualStyleBackColor = False
        '
        'txtTeilstreckeLänge
        '
        Me.txtTeilstreckeLänge.Location = New System.Drawing.Point(171, 442)
        Me.txtTeilstreckeLänge.MaxLength = 5
        Me.txtTeilstreckeLänge.Name = "txtTeilstreckeLänge"
        Me.txtTeilstreckeLänge.Size = New System.Drawing.Size(50, 20)
        Me.txtTeilstreckeLänge.TabIndex = 44
        Me.txtTeilstreckeLänge.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(168, 231)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 15)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Verbraucher"
        '
        'txtHöhe
        '
        Me.txtHöhe.Location = New System.Drawing.Point(173, 279)
        Me.txtHöhe.MaxLength = 4
        Me.txtHöhe.Name = "txtHöhe"
        Me.txtHöhe.Size = New System.Drawing.Size(45, 20)
        Me.txtHöhe.TabIndex = 21
        Me.txtHöhe.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(39, 275)
        Me.Label21.MaximumSize = New System.Drawing.Size(150, 30)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(135, 26)
        Me.Label21.TabIndex = 19
        Me.Label21.Text = "Höhe des Geräte--       anschlusses in  m"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(284, 550)
        Me.Label20.MaximumSize = New System.Drawing.Size(80, 26)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(76, 26)
        Me.Label20.TabIndex = 52
        Me.Label20.Text = "Summe Teil- strecken m"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(280, 298)
        Me.Label19.MaximumSize = New System.Drawing.Size(80, 50)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(80, 30)
        Me.Label19.TabIndex = 27
        Me.Label19.Text = "Summe                 Belastung  kW   "
        Me.Label19.UseCompatibleTextRendering = True
        '
        'txtSumTeilstr
        '
        Me.txtSumTeilstr.Location = New System.Drawing.Point(287, 577)
        Me.txtSumTeilstr.Name = "txtSumTeilstr"
        Me.txtSumTeilstr.Size = New System.Drawing.Size(61, 20)
        Me.txtSumTeilstr.TabIndex = 53
        Me.txtSumTeilstr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAdd2
        '
        Me.btnAdd2.BackColor = System.Drawing.SystemColors.Control
        Me.btnAdd2.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd2.Location = New System.Drawing.Point(238, 570)
        Me.btnAdd2.Name = "btnAdd2"
        Me.btnAdd2.Size = New System.Drawing.Size(34, 28)
        Me.btnAdd2.TabIndex = 51
        Me.btnAdd2.Text = "+"
        Me.ToolTip1.SetToolTip(Me.btnAdd2, "addiert die Längen der Teilstrecken auf")
        Me.btnAdd2.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(149, 365)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(85, 15)
        Me.Label10.TabIndex = 30
        Me.Label10.Text = "Teilstrecken"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(31, 445)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(136, 13)
        Me.Label9.TabIndex = 33
        Me.Label9.Text = "Teilstrecke Länge in m"
        '
        'txtTeilstreckeNr
        '
        Me.txtTeilstreckeNr.Location = New System.Drawing.Point(173, 388)
        Me.txtTeilstreckeNr.MaxLength = 2
        Me.txtTeilstreckeNr.Name = "txtTeilstreckeNr"
        Me.txtTeilstreckeNr.Size = New System.Drawing.Size(45, 20)
        Me.txtTeilstreckeNr.TabIndex = 41
        Me.txtTeilstreckeNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(80, 391)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(87, 13)
        Me.Label11.TabIndex = 31
        Me.Label11.Text = "Teilstrecke Nr"
        '
        'txtSumBelast
        '
        Me.txtSumBelast.Location = New System.Drawing.Point(287, 327)
        Me.txtSumBelast.Name = "txtSumBelast"
        Me.txtSumBelast.Size = New System.Drawing.Size(52, 20)
        Me.txtSumBelast.TabIndex = 28
        Me.txtSumBelast.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnAdd1
        '
        Me.btnAdd1.BackColor = System.Drawing.SystemColors.Control
        Me.btnAdd1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAdd1.Location = New System.Drawing.Point(238, 323)
        Me.btnAdd1.Name = "btnAdd1"
        Me.btnAdd1.Size = New System.Drawing.Size(34, 28)
        Me.btnAdd1.TabIndex = 26
        Me.btnAdd1.Text = "+"
        Me.ToolTip1.SetToolTip(Me.btnAdd1, "addiert Belastungswerte auf")
        Me.btnAdd1.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(81, 334)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(86, 13)
        Me.Label12.TabIndex = 24
        Me.Label12.Text = "Belastung kW"
        '
        'txtBelastungkW
        '
        Me.txtBelastungkW.Location = New System.Drawing.Point(173, 330)
        Me.txtBelastungkW.MaxLength = 5
        Me.txtBelastungkW.Name = "txtBelastungkW"
        Me.txtBelastungkW.Size = New System.Drawing.Size(48, 20)
        Me.txtBelastungkW.TabIndex = 25
        Me.txtBelastungkW.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRedu
        '
        Me.txtRedu.Location = New System.Drawing.Point(173, 578)
        Me.txtRedu.MaxLength = 2
        Me.txtRedu.Name = "txtRedu"
        Me.txtRedu.Size = New System.Drawing.Size(48, 20)
        Me.txtRedu.TabIndex = 50
        Me.txtRedu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWinkel
        '
        Me.txtWinkel.Location = New System.Drawing.Point(173, 556)
        Me.txtWinkel.MaxLength = 2
        Me.txtWinkel.Name = "txtWinkel"
        Me.txtWinkel.Size = New System.Drawing.Size(48, 20)
        Me.txtWinkel.TabIndex = 49
        Me.txtWinkel.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTStck
        '
        Me.txtTStck.Location = New System.Drawing.Point(173, 538)
        Me.txtTStck.MaxLength = 2
        Me.txtTStck.Name = "txtTStck"
        Me.txtTStck.Size = New System.Drawing.Size(48, 20)
        Me.txtTStck.TabIndex = 48
        Me.txtTStck.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBog
        '
        Me.txtBog.Location = New System.Drawing.Point(173, 522)
        Me.txtBog.MaxLength = 3
        Me.txtBog.Name = "txtBog"
        Me.txtBog.Size = New System.Drawing.Size(48, 20)
        Me.txtBog.TabIndex = 47
        Me.txtBog.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtEckv
        '
        Me.txtEckv.Location = New System.Drawing.Point(173, 506)
        Me.txtEckv.MaxLength = 1
        Me.txtEckv.Name = "txtEckv"
        Me.txtEckv.Size = New System.Drawing.Size(48, 20)
        Me.txtEckv.TabIndex = 46
        Me.txtEckv.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAbsperrh
        '
        Me.txtAbsperrh.Location = New System.Drawing.Point(173, 490)
        Me.txtAbsperrh.MaxLength = 2
        Me.txtAbsperrh.Name = "txtAbsperrh"
        Me.txtAbsperrh.Size = New System.Drawing.Size(48, 20)
        Me.txtAbsperrh.TabIndex = 45
        Me.txtAbsperrh.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(67, 578)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(100, 16)
        Me.Label18.TabIndex = 40
        Me.Label18.Text = "Reduzierung"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(61, 557)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(100, 16)
        Me.Label17.TabIndex = 39
        Me.Label17.Text = "Winkel"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(61, 538)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(100, 16)
        Me.Label15.TabIndex = 38
        Me.Label15.Text = "T-Stück"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(61, 522)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 16)
        Me.Label14.TabIndex = 37
        Me.Label14.Text = "Bogen"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(61, 506)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(100, 16)
        Me.Label16.TabIndex = 36
        Me.Label16.Text = "Eckhahn"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label23
        '
        Me.Label23.Location = New System.Drawing.Point(74, 490)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(100, 16)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "Absperrhahn"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label24
        '
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(53, 467)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(200, 23)
        Me.Label24.TabIndex = 34
        Me.Label24.Text = "Einzelwiderstände      Anzahl"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(103, 253)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(64, 15)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "StrangNr"
        '
        'txtStrangNr
        '
        Me.txtStrangNr.Location = New System.Drawing.Point(173, 253)
        Me.txtStrangNr.MaxLength = 4
        Me.txtStrangNr.Name = "txtStrangNr"
        Me.txtStrangNr.Size = New System.Drawing.Size(45, 20)
        Me.txtStrangNr.TabIndex = 20
        Me.txtStrangNr.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSehen
        '
        Me.txtSehen.AcceptsTab = True
        Me.txtSehen.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSehen.Location = New System.Drawing.Point(455, 387)
        Me.txtSehen.Multiline = True
        Me.txtSehen.Name = "txtSehen"
        Me.txtSehen.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtSehen.Size = New System.Drawing.Size(667, 415)
        Me.txtSehen.TabIndex = 57
        Me.txtSehen.WordWrap = False
        '
        'mnuHaupt
        '
        Me.mnuHaupt.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiToolStripMenuItem, Me.BearbeitenToolStripMenuItem})
        Me.mnuHaupt.Location = New System.Drawing.Point(0, 0)
        Me.mnuHaupt.Name = "mnuHaupt"
        Me.mnuHaupt.Size = New System.Drawing.Size(1192, 24)
        Me.mnuHaupt.TabIndex = 144
        Me.mnuHaupt.Text = "MenuStrip1"
        '
        'DateiToolStripMenuItem
        '
        Me.DateiToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SpeichernUnterToolStripMenuItem, Me.ToolStripMenuItem2, Me.SeiteEinrichten, Me.SeitenToolStripMenuItem, Me.mnuDrucken, Me.ToolStripMenuItem1, Me.ExitToolStripMenuItem})
        Me.DateiToolStripMenuItem.Name = "DateiToolStripMenuItem"
        Me.DateiToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.DateiToolStripMenuItem.Text = "&Datei"
        '
        'SpeichernUnterToolStripMenuItem
        '
        Me.SpeichernUnterToolStripMenuItem.Name = "SpeichernUnterToolStripMenuItem"
        Me.SpeichernUnterToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SpeichernUnterToolStripMenuItem.Text = "S&peichern unter..."
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(159, 6)
        '
        'SeiteEinrichten
        '
        Me.SeiteEinrichten.Name = "SeiteEinrichten"
        Me.SeiteEinrichten.Size = New System.Drawing.Size(162, 22)
        Me.SeiteEinrichten.Text = "&Seite einrichten..."
        '
        'SeitenToolStripMenuItem
        '
        Me.SeitenToolStripMenuItem.Name = "SeitenToolStripMenuItem"
        Me.SeitenToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.SeitenToolStripMenuItem.Text = "Seitenansicht ... "
        '
        'mnuDrucken
        '
        Me.mnuDrucken.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mnuDrucken.Name = "mnuDrucken"
        Me.mnuDrucken.Size = New System.Drawing.Size(162, 22)
        Me.mnuDrucken.Text = "&Drucken ..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(159, 6)
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(162, 22)
        Me.ExitToolStripMenuItem.Text = "Beenden"
        '
        'BearbeitenToolStripMenuItem
        '
        Me.BearbeitenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AnpassenToolStripMenuItem})
        Me.BearbeitenToolStripMenuItem.Name = "BearbeitenToolStripMenuItem"
        Me.BearbeitenToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.BearbeitenToolStripMenuItem.Text = "&Bearbeiten"
        '
        'AnpassenToolStripMenuItem
        '
        Me.AnpassenToolStripMenuItem.Name = "AnpassenToolStripMenuItem"
        Me.AnpassenToolStripMenuItem.Size = New System.Drawing.Size(121, 22)
        Me.AnpassenToolStripMenuItem.Text = "&Anpassen"
        '
        'Druckdokument
        '
        '
        'Seiteeinrichtung
        '
        '
        'Seitenansicht
        '
        Me.Seitenansicht.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.Seitenansicht.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.Seitenansicht.ClientSize = New System.Drawing.Size(400, 300)
        Me.Seitenansicht.Enabled = True
        Me.Seitenansicht.Icon = CType(resources.GetObject("Seitenansicht.Icon"), System.Drawing.Icon)
        Me.Seitenansicht.Name = "Seitenansicht"
        Me.Seitenansicht.Visible = False
        '
        'cbVerbraucher
        '
        Me.cbVerbraucher.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbVerbraucher.FormattingEnabled = True
        Me.cbVerbraucher.Location = New System.Drawing.Point(42, 305)
        Me.cbVerbraucher.MaxLength = 30
        Me.cbVerbraucher.Name = "cbVerbraucher"
        Me.cbVerbraucher.Size = New System.Drawing.Size(132, 23)
        Me.cbVerbraucher.TabIndex = 22
        Me.cbVerbraucher.Text = "            Verbraucher"
        '
        'txtLtgArt
        '
        Me.txtLtgArt.Location = New System.Drawing.Point(171, 414)
        Me.txtLtgArt.Name = "txtLtgArt"
        Me.txtLtgArt.Size = New System.Drawing.Size(50, 20)
        Me.txtLtgArt.TabIndex = 43
        Me.txtLtgArt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbnStrömungswächter
        '
        Me.rbnStrömungswächter.AutoSize = True
        Me.rbnStrömungswächter.BackColor = System.Drawing.Color.Silver
        Me.rbnStrömungswächter.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.rbnStrömungswächter.Location = New System.Drawing.Point(144, 699)
        Me.rbnStrömungswächter.MaximumSize = New System.Drawing.Size(120, 15)
        Me.rbnStrömungswächter.MinimumSize = New System.Drawing.Size(167, 20)
        Me.rbnStrömungswächter.Name = "rbnStrömungswächter"
        Me.rbnStrömungswächter.Size = New System.Drawing.Size(167, 20)
        Me.rbnStrömungswächter.TabIndex = 55
        Me.rbnStrömungswächter.TabStop = True
        Me.rbnStrömungswächter.Text = "Gasströmungswächter"
        Me.ToolTip1.SetToolTip(Me.rbnStrömungswächter, "markiert den Gasströmungswächter und berechnet den Widerstand in Pa")
        Me.rbnStrömungswächter.UseVisualStyleBackColor = False
        '
        'PrintDialog1
        '
        Me.PrintDialog1.Document = Me.Druckdokument
        Me.PrintDialog1.UseEXDialog = True
        '
        'PrintDocument1
        '
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(480, 334)
        Me.Label22.MaximumSize = New System.Drawing.Size(580, 39)
        Me.Label22.MinimumSize = New System.Drawing.Size(550, 50)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(578, 50)
        Me.Label22.TabIndex = 145
        Me.Label22.Text = resources.GetString("Label22.Text")
        '
        'frmGasHaupt08
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(1192, 871)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.rbnStrömungswächter)
        Me.Controls.Add(Me.txtLtgArt)
        Me.Controls.Add(Me.cbVerbraucher)
        Me.Controls.Add(Me.txtSehen)
        Me.Controls.Add(Me.rbtnGaszähler)
        Me.Controls.Add(Me.txtVerbraucher)
        Me.Controls.Add(Me.btnNächsterStrang)
        Me.Controls.Add(Me.btnWeiter)
        Me.Controls.Add(Me.btnNächteTeilstrk)
        Me.Controls.Add(Me.txtTeilstreckeLänge)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.txtHöhe)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.txtSumTeilstr)
        Me.Controls.Add(Me.btnAdd2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtTeilstreckeNr)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtSumBelast)
        Me.Controls.Add(Me.btnAdd1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.txtBelastungkW)
        Me.Controls.Add(Me.txtRedu)
        Me.Controls.Add(Me.txtWinkel)
        Me.Controls.Add(Me.txtTStck)
        Me.Controls.Add(Me.txtBog)
        Me.Controls.Add(Me.txtEckv)
        Me.Controls.Add(Me.txtAbsperrh)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.txtStrangNr)
        Me.Controls.Add(Me.cbLtgArt)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.btnWobbez)
        Me.Controls.Add(Me.txtWobbezahl)
        Me.Controls.Add(Me.txtHub)
        Me.Controls.Add(Me.txtHeizwert)
        Me.Controls.Add(Me.txtBrennwert)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.mnuHaupt)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.mnuHaupt
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmGasHaupt08"
        Me.Text = "5"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.mnuHaupt.ResumeLayout(False)
        Me.mnuHaupt.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbLtgArt As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents btnWobbez As System.Windows.Forms.Button
    Friend WithEvents txtWobbezahl As System.Windows.Forms.TextBox
    Friend WithEvents txtHub As System.Windows.Forms.TextBox
    Friend WithEvents txtHeizwert As System.Windows.Forms.TextBox
    Friend WithEvents txtBrennwert As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents optCuRohr As System.Windows.Forms.RadioButton
    Friend WithEvents optStahlrohr As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optErdgasL As System.Windows.Forms.RadioButton
    Friend WithEvents optErdgasH As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents optKStVerbundrohr As System.Windows.Forms.RadioButton
    Friend WithEvents optVPErohr As System.Windows.Forms.RadioButton
    Friend WithEvents optEdelstahlrohr As System.Windows.Forms.RadioButton
    Friend WithEvents rbtnGaszähler As System.Windows.Forms.RadioButton
    Friend WithEvents txtVerbraucher As System.Windows.Forms.TextBox
    Friend WithEvents btnNächsterStrang As System.Windows.Forms.Button
    Friend WithEvents btnWeiter As System.Windows.Forms.Button
    Friend WithEvents btnNächteTeilstrk As System.Windows.Forms.Button
    Friend WithEvents txtTeilstreckeLänge As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtHöhe As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents txtSumTeilstr As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd2 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtTeilstreckeNr As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtSumBelast As System.Windows.Forms.TextBox
    Friend WithEvents btnAdd1 As System.Windows.Forms.Button
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtBelastungkW As System.Windows.Forms.TextBox
    Friend WithEvents txtRedu As System.Windows.Forms.TextBox
    Friend WithEvents txtWinkel As System.Windows.Forms.TextBox
    Friend WithEvents txtTStck As System.Windows.Forms.TextBox
    Friend WithEvents txtBog As System.Windows.Forms.TextBox
    Friend WithEvents txtEckv As System.Windows.Forms.TextBox
    Friend WithEvents txtAbsperrh As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents txtStrangNr As System.Windows.Forms.TextBox
    Friend WithEvents txtSehen As System.Windows.Forms.TextBox
    Friend WithEvents mnuHaupt As System.Windows.Forms.MenuStrip
    Friend WithEvents DateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents SpeichernUnterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Druckdokument As System.Drawing.Printing.PrintDocument
    Friend WithEvents Seiteeinrichtung As System.Windows.Forms.PageSetupDialog
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SeiteEinrichten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuDrucken As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BearbeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AnpassenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Seitenansicht As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents SeitenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents cbVerbraucher As System.Windows.Forms.ComboBox
    Friend WithEvents txtLtgArt As System.Windows.Forms.TextBox
    Private WithEvents rbnStrömungswächter As System.Windows.Forms.RadioButton
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents dlgDateiSpeichern As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label22 As System.Windows.Forms.Label

End Class
