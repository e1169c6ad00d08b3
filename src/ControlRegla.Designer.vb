<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlRegla
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Me.RuleEnableChk = New System.Windows.Forms.CheckBox()
        Me.NumeroReglaTxt = New System.Windows.Forms.TextBox()
        Me.IP0Chk = New System.Windows.Forms.CheckBox()
        Me.IP1Chk = New System.Windows.Forms.CheckBox()
        Me.IP2Chk = New System.Windows.Forms.CheckBox()
        Me.IP3Chk = New System.Windows.Forms.CheckBox()
        Me.IP4Chk = New System.Windows.Forms.CheckBox()
        Me.IP5Chk = New System.Windows.Forms.CheckBox()
        Me.SendBtn = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.NombreReglaGpb = New System.Windows.Forms.GroupBox()
        Me.RttModeChk = New System.Windows.Forms.CheckBox()
        Me.GroupBox1.SuspendLayout()
        Me.NombreReglaGpb.SuspendLayout()
        Me.SuspendLayout()
        '
        'RuleEnableChk
        '
        Me.RuleEnableChk.AutoSize = True
        Me.RuleEnableChk.Checked = True
        Me.RuleEnableChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RuleEnableChk.Location = New System.Drawing.Point(5, 15)
        Me.RuleEnableChk.Name = "RuleEnableChk"
        Me.RuleEnableChk.Size = New System.Drawing.Size(95, 17)
        Me.RuleEnableChk.TabIndex = 0
        Me.RuleEnableChk.Text = "Habilitar Regla"
        Me.RuleEnableChk.UseVisualStyleBackColor = True
        '
        'NumeroReglaTxt
        '
        Me.NumeroReglaTxt.Location = New System.Drawing.Point(79, 32)
        Me.NumeroReglaTxt.MaxLength = 2
        Me.NumeroReglaTxt.Name = "NumeroReglaTxt"
        Me.NumeroReglaTxt.ShortcutsEnabled = False
        Me.NumeroReglaTxt.Size = New System.Drawing.Size(27, 20)
        Me.NumeroReglaTxt.TabIndex = 1
        Me.NumeroReglaTxt.Text = "20"
        Me.NumeroReglaTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IP0Chk
        '
        Me.IP0Chk.AutoSize = True
        Me.IP0Chk.Checked = True
        Me.IP0Chk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.IP0Chk.Location = New System.Drawing.Point(10, 19)
        Me.IP0Chk.Name = "IP0Chk"
        Me.IP0Chk.Size = New System.Drawing.Size(39, 17)
        Me.IP0Chk.TabIndex = 2
        Me.IP0Chk.Text = "V0"
        Me.IP0Chk.UseVisualStyleBackColor = True
        '
        'IP1Chk
        '
        Me.IP1Chk.AutoSize = True
        Me.IP1Chk.Location = New System.Drawing.Point(52, 19)
        Me.IP1Chk.Name = "IP1Chk"
        Me.IP1Chk.Size = New System.Drawing.Size(39, 17)
        Me.IP1Chk.TabIndex = 3
        Me.IP1Chk.Text = "V1"
        Me.IP1Chk.UseVisualStyleBackColor = True
        '
        'IP2Chk
        '
        Me.IP2Chk.AutoSize = True
        Me.IP2Chk.Location = New System.Drawing.Point(94, 19)
        Me.IP2Chk.Name = "IP2Chk"
        Me.IP2Chk.Size = New System.Drawing.Size(39, 17)
        Me.IP2Chk.TabIndex = 4
        Me.IP2Chk.Text = "V2"
        Me.IP2Chk.UseVisualStyleBackColor = True
        '
        'IP3Chk
        '
        Me.IP3Chk.AutoSize = True
        Me.IP3Chk.Location = New System.Drawing.Point(136, 19)
        Me.IP3Chk.Name = "IP3Chk"
        Me.IP3Chk.Size = New System.Drawing.Size(39, 17)
        Me.IP3Chk.TabIndex = 5
        Me.IP3Chk.Text = "V3"
        Me.IP3Chk.UseVisualStyleBackColor = True
        '
        'IP4Chk
        '
        Me.IP4Chk.AutoSize = True
        Me.IP4Chk.Location = New System.Drawing.Point(178, 19)
        Me.IP4Chk.Name = "IP4Chk"
        Me.IP4Chk.Size = New System.Drawing.Size(39, 17)
        Me.IP4Chk.TabIndex = 6
        Me.IP4Chk.Text = "V4"
        Me.IP4Chk.UseVisualStyleBackColor = True
        '
        'IP5Chk
        '
        Me.IP5Chk.AutoSize = True
        Me.IP5Chk.Location = New System.Drawing.Point(220, 19)
        Me.IP5Chk.Name = "IP5Chk"
        Me.IP5Chk.Size = New System.Drawing.Size(39, 17)
        Me.IP5Chk.TabIndex = 7
        Me.IP5Chk.Text = "V5"
        Me.IP5Chk.UseVisualStyleBackColor = True
        '
        'SendBtn
        '
        Me.SendBtn.Location = New System.Drawing.Point(378, 41)
        Me.SendBtn.Name = "SendBtn"
        Me.SendBtn.Size = New System.Drawing.Size(75, 23)
        Me.SendBtn.TabIndex = 8
        Me.SendBtn.Tag = ""
        Me.SendBtn.Text = "Enviar"
        Me.SendBtn.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.IP5Chk)
        Me.GroupBox1.Controls.Add(Me.IP0Chk)
        Me.GroupBox1.Controls.Add(Me.IP4Chk)
        Me.GroupBox1.Controls.Add(Me.IP1Chk)
        Me.GroupBox1.Controls.Add(Me.IP3Chk)
        Me.GroupBox1.Controls.Add(Me.IP2Chk)
        Me.GroupBox1.Location = New System.Drawing.Point(110, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(265, 48)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Vectores de salida"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 35)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(57, 13)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "Asignar Nº"
        '
        'NombreReglaGpb
        '
        Me.NombreReglaGpb.Controls.Add(Me.RttModeChk)
        Me.NombreReglaGpb.Controls.Add(Me.RuleEnableChk)
        Me.NombreReglaGpb.Controls.Add(Me.GroupBox1)
        Me.NombreReglaGpb.Controls.Add(Me.Label1)
        Me.NombreReglaGpb.Controls.Add(Me.SendBtn)
        Me.NombreReglaGpb.Controls.Add(Me.NumeroReglaTxt)
        Me.NombreReglaGpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NombreReglaGpb.Location = New System.Drawing.Point(3, 3)
        Me.NombreReglaGpb.Name = "NombreReglaGpb"
        Me.NombreReglaGpb.Size = New System.Drawing.Size(468, 70)
        Me.NombreReglaGpb.TabIndex = 11
        Me.NombreReglaGpb.TabStop = False
        Me.NombreReglaGpb.Text = "Desenganche en memoria"
        '
        'RttModeChk
        '
        Me.RttModeChk.AutoSize = True
        Me.RttModeChk.Checked = True
        Me.RttModeChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.RttModeChk.Location = New System.Drawing.Point(384, 16)
        Me.RttModeChk.Name = "RttModeChk"
        Me.RttModeChk.Size = New System.Drawing.Size(81, 17)
        Me.RttModeChk.TabIndex = 11
        Me.RttModeChk.Text = "Enviar RTT"
        Me.RttModeChk.UseVisualStyleBackColor = True
        '
        'ControlRegla
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.NombreReglaGpb)
        Me.Name = "ControlRegla"
        Me.Size = New System.Drawing.Size(475, 75)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.NombreReglaGpb.ResumeLayout(False)
        Me.NombreReglaGpb.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RuleEnableChk As System.Windows.Forms.CheckBox
    Friend WithEvents NumeroReglaTxt As System.Windows.Forms.TextBox
    Friend WithEvents IP0Chk As System.Windows.Forms.CheckBox
    Friend WithEvents IP1Chk As System.Windows.Forms.CheckBox
    Friend WithEvents IP2Chk As System.Windows.Forms.CheckBox
    Friend WithEvents IP3Chk As System.Windows.Forms.CheckBox
    Friend WithEvents IP4Chk As System.Windows.Forms.CheckBox
    Friend WithEvents IP5Chk As System.Windows.Forms.CheckBox
    Friend WithEvents SendBtn As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NombreReglaGpb As System.Windows.Forms.GroupBox
    Friend WithEvents RttModeChk As System.Windows.Forms.CheckBox

End Class
