<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBetriebsanleitungGas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBetriebsanleitungGas))
        Me.btnGelesen = New System.Windows.Forms.Button()
        Me.txtBetriebsanleitung = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'btnGelesen
        '
        Me.btnGelesen.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnGelesen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnGelesen.Location = New System.Drawing.Point(590, 586)
        Me.btnGelesen.Name = "btnGelesen"
        Me.btnGelesen.Size = New System.Drawing.Size(75, 23)
        Me.btnGelesen.TabIndex = 0
        Me.btnGelesen.Text = "Weiter"
        Me.btnGelesen.UseVisualStyleBackColor = False
        '
        'txtBetriebsanleitung
        '
        Me.txtBetriebsanleitung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBetriebsanleitung.Location = New System.Drawing.Point(83, 65)
        Me.txtBetriebsanleitung.Multiline = True
        Me.txtBetriebsanleitung.Name = "txtBetriebsanleitung"
        Me.txtBetriebsanleitung.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtBetriebsanleitung.Size = New System.Drawing.Size(631, 483)
        Me.txtBetriebsanleitung.TabIndex = 1
        Me.txtBetriebsanleitung.Text = resources.GetString("txtBetriebsanleitung.Text")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Courier New", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(121, 22)
        Me.Label1.MaximumSize = New System.Drawing.Size(600, 40)
        Me.Label1.MinimumSize = New System.Drawing.Size(500, 40)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(500, 40)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Betriebsanleitung Gasleitungen" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'frmBetriebsanleitungGas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(797, 662)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtBetriebsanleitung)
        Me.Controls.Add(Me.btnGelesen)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBetriebsanleitungGas"
        Me.Text = "                                                                                            Gasleitungen 12"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnGelesen As System.Windows.Forms.Button
    Friend WithEvents txtBetriebsanleitung As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
