<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProfileConfig
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.p1clabel = New System.Windows.Forms.Label
        Me.p1plabel = New System.Windows.Forms.Label
        Me.p1xlabel = New System.Windows.Forms.Label
        Me.p1rlabel = New System.Windows.Forms.Label
        Me.buttonCancel = New System.Windows.Forms.Button
        Me.buttonOK = New System.Windows.Forms.Button
        Me.p1c = New System.Windows.Forms.NumericUpDown
        Me.p1p = New System.Windows.Forms.NumericUpDown
        Me.p1x = New System.Windows.Forms.NumericUpDown
        Me.p1r = New System.Windows.Forms.NumericUpDown
        Me.p1label = New System.Windows.Forms.Label
        Me.p2label = New System.Windows.Forms.Label
        Me.p2r = New System.Windows.Forms.NumericUpDown
        Me.p2x = New System.Windows.Forms.NumericUpDown
        Me.p2p = New System.Windows.Forms.NumericUpDown
        Me.p2c = New System.Windows.Forms.NumericUpDown
        Me.buttonDefaults = New System.Windows.Forms.Button
        CType(Me.p1c, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1p, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p1r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2r, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2x, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2p, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.p2c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'p1clabel
        '
        Me.p1clabel.AutoSize = True
        Me.p1clabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p1clabel.Location = New System.Drawing.Point(7, 36)
        Me.p1clabel.Name = "p1clabel"
        Me.p1clabel.Size = New System.Drawing.Size(72, 13)
        Me.p1clabel.TabIndex = 1
        Me.p1clabel.Text = "Constructive:"
        '
        'p1plabel
        '
        Me.p1plabel.AutoSize = True
        Me.p1plabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p1plabel.Location = New System.Drawing.Point(7, 114)
        Me.p1plabel.Name = "p1plabel"
        Me.p1plabel.Size = New System.Drawing.Size(58, 13)
        Me.p1plabel.TabIndex = 4
        Me.p1plabel.Text = "Prep Time:"
        '
        'p1xlabel
        '
        Me.p1xlabel.AutoSize = True
        Me.p1xlabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p1xlabel.Location = New System.Drawing.Point(7, 88)
        Me.p1xlabel.Name = "p1xlabel"
        Me.p1xlabel.Size = New System.Drawing.Size(48, 13)
        Me.p1xlabel.TabIndex = 6
        Me.p1xlabel.Text = "Cross-x:"
        '
        'p1rlabel
        '
        Me.p1rlabel.AutoSize = True
        Me.p1rlabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p1rlabel.Location = New System.Drawing.Point(7, 62)
        Me.p1rlabel.Name = "p1rlabel"
        Me.p1rlabel.Size = New System.Drawing.Size(52, 13)
        Me.p1rlabel.TabIndex = 8
        Me.p1rlabel.Text = "Rebuttal:"
        '
        'buttonCancel
        '
        Me.buttonCancel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.buttonCancel.Location = New System.Drawing.Point(72, 152)
        Me.buttonCancel.Name = "buttonCancel"
        Me.buttonCancel.Size = New System.Drawing.Size(60, 23)
        Me.buttonCancel.TabIndex = 9
        Me.buttonCancel.Text = "Cancel"
        Me.buttonCancel.UseVisualStyleBackColor = True
        '
        'buttonOK
        '
        Me.buttonOK.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.buttonOK.Location = New System.Drawing.Point(138, 152)
        Me.buttonOK.Name = "buttonOK"
        Me.buttonOK.Size = New System.Drawing.Size(60, 23)
        Me.buttonOK.TabIndex = 10
        Me.buttonOK.Text = "Ok"
        Me.buttonOK.UseVisualStyleBackColor = True
        '
        'p1c
        '
        Me.p1c.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p1c.Location = New System.Drawing.Point(81, 32)
        Me.p1c.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.p1c.Name = "p1c"
        Me.p1c.Size = New System.Drawing.Size(40, 21)
        Me.p1c.TabIndex = 11
        Me.p1c.Value = New Decimal(New Integer() {9, 0, 0, 0})
        '
        'p1p
        '
        Me.p1p.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p1p.Location = New System.Drawing.Point(81, 110)
        Me.p1p.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.p1p.Name = "p1p"
        Me.p1p.Size = New System.Drawing.Size(40, 21)
        Me.p1p.TabIndex = 12
        Me.p1p.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'p1x
        '
        Me.p1x.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p1x.Location = New System.Drawing.Point(81, 84)
        Me.p1x.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.p1x.Name = "p1x"
        Me.p1x.Size = New System.Drawing.Size(40, 21)
        Me.p1x.TabIndex = 13
        Me.p1x.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'p1r
        '
        Me.p1r.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p1r.Location = New System.Drawing.Point(81, 58)
        Me.p1r.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.p1r.Name = "p1r"
        Me.p1r.Size = New System.Drawing.Size(40, 21)
        Me.p1r.TabIndex = 14
        Me.p1r.Value = New Decimal(New Integer() {6, 0, 0, 0})
        '
        'p1label
        '
        Me.p1label.AutoSize = True
        Me.p1label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.p1label.Location = New System.Drawing.Point(78, 12)
        Me.p1label.Name = "p1label"
        Me.p1label.Size = New System.Drawing.Size(52, 13)
        Me.p1label.TabIndex = 15
        Me.p1label.Text = "Primary"
        '
        'p2label
        '
        Me.p2label.AutoSize = True
        Me.p2label.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.p2label.Location = New System.Drawing.Point(136, 12)
        Me.p2label.Name = "p2label"
        Me.p2label.Size = New System.Drawing.Size(67, 13)
        Me.p2label.TabIndex = 24
        Me.p2label.Text = "Secondary"
        '
        'p2r
        '
        Me.p2r.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p2r.Location = New System.Drawing.Point(139, 57)
        Me.p2r.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.p2r.Name = "p2r"
        Me.p2r.Size = New System.Drawing.Size(40, 21)
        Me.p2r.TabIndex = 23
        Me.p2r.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'p2x
        '
        Me.p2x.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p2x.Location = New System.Drawing.Point(139, 83)
        Me.p2x.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.p2x.Name = "p2x"
        Me.p2x.Size = New System.Drawing.Size(40, 21)
        Me.p2x.TabIndex = 22
        Me.p2x.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'p2p
        '
        Me.p2p.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p2p.Location = New System.Drawing.Point(139, 109)
        Me.p2p.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.p2p.Name = "p2p"
        Me.p2p.Size = New System.Drawing.Size(40, 21)
        Me.p2p.TabIndex = 21
        Me.p2p.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'p2c
        '
        Me.p2c.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.p2c.Location = New System.Drawing.Point(139, 31)
        Me.p2c.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.p2c.Name = "p2c"
        Me.p2c.Size = New System.Drawing.Size(40, 21)
        Me.p2c.TabIndex = 20
        Me.p2c.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'buttonDefaults
        '
        Me.buttonDefaults.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.buttonDefaults.Location = New System.Drawing.Point(6, 152)
        Me.buttonDefaults.Name = "buttonDefaults"
        Me.buttonDefaults.Size = New System.Drawing.Size(60, 23)
        Me.buttonDefaults.TabIndex = 25
        Me.buttonDefaults.Text = "Defaults"
        Me.buttonDefaults.UseVisualStyleBackColor = True
        '
        'ProfileConfig
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(204, 182)
        Me.Controls.Add(Me.buttonDefaults)
        Me.Controls.Add(Me.p2label)
        Me.Controls.Add(Me.p2r)
        Me.Controls.Add(Me.p2x)
        Me.Controls.Add(Me.p2p)
        Me.Controls.Add(Me.p2c)
        Me.Controls.Add(Me.p1label)
        Me.Controls.Add(Me.p1r)
        Me.Controls.Add(Me.p1x)
        Me.Controls.Add(Me.p1p)
        Me.Controls.Add(Me.p1c)
        Me.Controls.Add(Me.buttonOK)
        Me.Controls.Add(Me.buttonCancel)
        Me.Controls.Add(Me.p1rlabel)
        Me.Controls.Add(Me.p1xlabel)
        Me.Controls.Add(Me.p1plabel)
        Me.Controls.Add(Me.p1clabel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ProfileConfig"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Time Profiles"
        CType(Me.p1c, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1p, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p1r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2r, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2x, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2p, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.p2c, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents p1clabel As System.Windows.Forms.Label
    Friend WithEvents p1plabel As System.Windows.Forms.Label
    Friend WithEvents p1xlabel As System.Windows.Forms.Label
    Friend WithEvents p1rlabel As System.Windows.Forms.Label
    Friend WithEvents buttonCancel As System.Windows.Forms.Button
    Friend WithEvents buttonOK As System.Windows.Forms.Button
    Friend WithEvents p1c As System.Windows.Forms.NumericUpDown
    Friend WithEvents p1p As System.Windows.Forms.NumericUpDown
    Friend WithEvents p1x As System.Windows.Forms.NumericUpDown
    Friend WithEvents p1r As System.Windows.Forms.NumericUpDown
    Friend WithEvents p1label As System.Windows.Forms.Label
    Friend WithEvents p2label As System.Windows.Forms.Label
    Friend WithEvents p2r As System.Windows.Forms.NumericUpDown
    Friend WithEvents p2x As System.Windows.Forms.NumericUpDown
    Friend WithEvents p2p As System.Windows.Forms.NumericUpDown
    Friend WithEvents p2c As System.Windows.Forms.NumericUpDown
    Friend WithEvents buttonDefaults As System.Windows.Forms.Button
End Class
