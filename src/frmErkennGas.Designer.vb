<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmErkennGas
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmErkennGas))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtTextBox1 = New System.Windows.Forms.TextBox()
        Me.btnZustimmung = New System.Windows.Forms.Button()
        Me.btnAblehnen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(289, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(285, 31)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Überlassungsvertrag"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 21.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Red
        Me.Label2.Location = New System.Drawing.Point(354, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(136, 33)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "zenmerix-p"
        '
        'txtTextBox1
        '
        Me.txtTextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTextBox1.Location = New System.Drawing.Point(161, 101)
        Me.txtTextBox1.Multiline = True
        Me.txtTextBox1.Name = "txtTextBox1"
        Me.txtTextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtTextBox1.Size = New System.Drawing.Size(630, 450)
        Me.txtTextBox1.TabIndex = 12
        Me.txtTextBox1.Text = resources.GetString("txtTextBox1.Text")
        '
        'btnZustimmung
        '
        Me.btnZustimmung.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnZustimmung.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnZustimmung.Location = New System.Drawing.Point(124, 568)
        Me.btnZustimmung.Name = "btnZustimmung"
        Me.btnZustimmung.Size = New System.Drawing.Size(319, 40)
        Me.btnZustimmung.TabIndex = 13
        Me.btnZustimmung.Text = "Stimme den Vertragsbedingungen zu"
        Me.btnZustimmung.UseVisualStyleBackColor = False
        '
        'btnAblehnen
        '
        Me.btnAblehnen.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnAblehnen.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAblehnen.Location = New System.Drawing.Point(532, 568)
        Me.btnAblehnen.Name = "btnAblehnen"
        Me.btnAblehnen.Size = New System.Drawing.Size(292, 40)
        Me.btnAblehnen.TabIndex = 14
        Me.btnAblehnen.Text = "Stimme den Vertragsbedingungen nicht zu"
        Me.btnAblehnen.UseVisualStyleBackColor = False
        '
        'frmErkennGas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(942, 693)
        Me.Controls.Add(Me.btnAblehnen)
        Me.Controls.Add(Me.btnZustimmung)
        Me.Controls.Add(Me.txtTextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmErkennGas"
        Me.Text = "                                                                                                                      Gasleitungen 12"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtTextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents btnZustimmung As System.Windows.Forms.Button
    Friend WithEvents btnAblehnen As System.Windows.Forms.Button
End Class
