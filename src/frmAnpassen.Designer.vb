Partial Class frmAnpassen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtBetriebsHeizwert As System.Windows.Forms.TextBox
    Friend WithEvents txtSpezGewichtGas As System.Windows.Forms.TextBox
    Friend WithEvents btnFertig As System.Windows.Forms.Button
    Friend WithEvents txtRegLuftdruck As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtSpezGewichtGas2 As System.Windows.Forms.TextBox
    Friend WithEvents txtBetriebsHeizwert2 As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAnpassen))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtBetriebsHeizwert = New System.Windows.Forms.TextBox
        Me.txtSpezGewichtGas = New System.Windows.Forms.TextBox
        Me.btnFertig = New System.Windows.Forms.Button
        Me.txtRegLuftdruck = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtSpezGewichtGas2 = New System.Windows.Forms.TextBox
        Me.txtBetriebsHeizwert2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(56, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(248, 32)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Anpassen der regionalen Werte"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(16, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(192, 16)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Erdgas L  Unterer Betriebsheizwert"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(48, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Spez. Gewicht des Gases"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtBetriebsHeizwert
        '
        Me.txtBetriebsHeizwert.Location = New System.Drawing.Point(216, 56)
        Me.txtBetriebsHeizwert.MaxLength = 6
        Me.txtBetriebsHeizwert.Name = "txtBetriebsHeizwert"
        Me.txtBetriebsHeizwert.Size = New System.Drawing.Size(48, 20)
        Me.txtBetriebsHeizwert.TabIndex = 2
        '
        'txtSpezGewichtGas
        '
        Me.txtSpezGewichtGas.Location = New System.Drawing.Point(216, 80)
        Me.txtSpezGewichtGas.MaxLength = 6
        Me.txtSpezGewichtGas.Name = "txtSpezGewichtGas"
        Me.txtSpezGewichtGas.Size = New System.Drawing.Size(48, 20)
        Me.txtSpezGewichtGas.TabIndex = 4
        '
        'btnFertig
        '
        Me.btnFertig.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnFertig.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnFertig.Location = New System.Drawing.Point(168, 272)
        Me.btnFertig.Name = "btnFertig"
        Me.btnFertig.Size = New System.Drawing.Size(75, 23)
        Me.btnFertig.TabIndex = 12
        Me.btnFertig.Text = "Fertig"
        Me.btnFertig.UseVisualStyleBackColor = False
        '
        'txtRegLuftdruck
        '
        Me.txtRegLuftdruck.Location = New System.Drawing.Point(216, 184)
        Me.txtRegLuftdruck.MaxLength = 6
        Me.txtRegLuftdruck.Name = "txtRegLuftdruck"
        Me.txtRegLuftdruck.Size = New System.Drawing.Size(48, 20)
        Me.txtRegLuftdruck.TabIndex = 10
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(24, 184)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(184, 16)
        Me.Label4.TabIndex = 9
        Me.Label4.Text = "Regionaler mittlerer Luftdruck in mb"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtSpezGewichtGas2
        '
        Me.txtSpezGewichtGas2.Location = New System.Drawing.Point(216, 128)
        Me.txtSpezGewichtGas2.MaxLength = 6
        Me.txtSpezGewichtGas2.Name = "txtSpezGewichtGas2"
        Me.txtSpezGewichtGas2.Size = New System.Drawing.Size(48, 20)
        Me.txtSpezGewichtGas2.TabIndex = 8
        '
        'txtBetriebsHeizwert2
        '
        Me.txtBetriebsHeizwert2.Location = New System.Drawing.Point(216, 104)
        Me.txtBetriebsHeizwert2.MaxLength = 6
        Me.txtBetriebsHeizwert2.Name = "txtBetriebsHeizwert2"
        Me.txtBetriebsHeizwert2.Size = New System.Drawing.Size(48, 20)
        Me.txtBetriebsHeizwert2.TabIndex = 6
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(48, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(160, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Spez. Gewicht des Gases"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(16, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(192, 16)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Erdgas H Unterer Betriebsheizwert"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(40, 224)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(280, 23)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Überschreiben Sie die zu änderde Werte"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmAnpassen
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(376, 333)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.txtSpezGewichtGas2)
        Me.Controls.Add(Me.txtBetriebsHeizwert2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtRegLuftdruck)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.btnFertig)
        Me.Controls.Add(Me.txtSpezGewichtGas)
        Me.Controls.Add(Me.txtBetriebsHeizwert)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmAnpassen"
        Me.Text = "zenmerix-p                  Gas - Werte"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
