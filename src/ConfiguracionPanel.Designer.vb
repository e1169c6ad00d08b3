<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ConfiguracionPanel
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.SmsComCmb = New System.Windows.Forms.ComboBox()
        Me.ComBox = New System.Windows.Forms.GroupBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DeviceComCmb = New System.Windows.Forms.ComboBox()
        Me.UDPBox = New System.Windows.Forms.GroupBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.UdpPortTxt = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PlaySoundChk = New System.Windows.Forms.CheckBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.SeleccionarPerfilBtn = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComBox.SuspendLayout()
        Me.UDPBox.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'SmsComCmb
        '
        Me.SmsComCmb.FormattingEnabled = True
        Me.SmsComCmb.Location = New System.Drawing.Point(157, 46)
        Me.SmsComCmb.Name = "SmsComCmb"
        Me.SmsComCmb.Size = New System.Drawing.Size(95, 21)
        Me.SmsComCmb.TabIndex = 0
        '
        'ComBox
        '
        Me.ComBox.Controls.Add(Me.Label2)
        Me.ComBox.Controls.Add(Me.Label1)
        Me.ComBox.Controls.Add(Me.SmsComCmb)
        Me.ComBox.Controls.Add(Me.DeviceComCmb)
        Me.ComBox.Location = New System.Drawing.Point(12, 12)
        Me.ComBox.Name = "ComBox"
        Me.ComBox.Size = New System.Drawing.Size(268, 83)
        Me.ComBox.TabIndex = 1
        Me.ComBox.TabStop = False
        Me.ComBox.Text = "Puertos COM"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(7, 49)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Puerto COM del modem SMS"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(117, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Puerto COM del equipo"
        '
        'DeviceComCmb
        '
        Me.DeviceComCmb.FormattingEnabled = True
        Me.DeviceComCmb.Location = New System.Drawing.Point(157, 19)
        Me.DeviceComCmb.Name = "DeviceComCmb"
        Me.DeviceComCmb.Size = New System.Drawing.Size(95, 21)
        Me.DeviceComCmb.TabIndex = 0
        '
        'UDPBox
        '
        Me.UDPBox.Controls.Add(Me.Label4)
        Me.UDPBox.Controls.Add(Me.UdpPortTxt)
        Me.UDPBox.Location = New System.Drawing.Point(12, 101)
        Me.UDPBox.Name = "UDPBox"
        Me.UDPBox.Size = New System.Drawing.Size(268, 54)
        Me.UDPBox.TabIndex = 2
        Me.UDPBox.TabStop = False
        Me.UDPBox.Text = "Puerto TCP/UDP"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(12, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "Puerto"
        '
        'UdpPortTxt
        '
        Me.UdpPortTxt.Location = New System.Drawing.Point(56, 19)
        Me.UdpPortTxt.MaxLength = 5
        Me.UdpPortTxt.Name = "UdpPortTxt"
        Me.UdpPortTxt.Size = New System.Drawing.Size(39, 20)
        Me.UdpPortTxt.TabIndex = 2
        Me.UdpPortTxt.Text = "65535"
        Me.UdpPortTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.UdpPortTxt.WordWrap = False
        '
        'PlaySoundChk
        '
        Me.PlaySoundChk.AutoSize = True
        Me.PlaySoundChk.Location = New System.Drawing.Point(9, 19)
        Me.PlaySoundChk.Name = "PlaySoundChk"
        Me.PlaySoundChk.Size = New System.Drawing.Size(239, 17)
        Me.PlaySoundChk.TabIndex = 3
        Me.PlaySoundChk.Text = "Reproducir sonido con cada RGP/RPF/QTT"
        Me.PlaySoundChk.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.PlaySoundChk)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 161)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(268, 43)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Sonido"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.SeleccionarPerfilBtn)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 210)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(268, 82)
        Me.GroupBox2.TabIndex = 5
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Perfil por defecto"
        '
        'SeleccionarPerfilBtn
        '
        Me.SeleccionarPerfilBtn.Location = New System.Drawing.Point(185, 53)
        Me.SeleccionarPerfilBtn.Name = "SeleccionarPerfilBtn"
        Me.SeleccionarPerfilBtn.Size = New System.Drawing.Size(75, 23)
        Me.SeleccionarPerfilBtn.TabIndex = 1
        Me.SeleccionarPerfilBtn.Text = "Seleccionar"
        Me.SeleccionarPerfilBtn.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "PerfilUsuario", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TextBox1.Location = New System.Drawing.Point(9, 19)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(253, 20)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.Text = My.MySettings.Default.PerfilUsuario
        '
        'ConfiguracionPanel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 304)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.UDPBox)
        Me.Controls.Add(Me.ComBox)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ConfiguracionPanel"
        Me.Text = "Configuracion"
        Me.TopMost = True
        Me.ComBox.ResumeLayout(False)
        Me.ComBox.PerformLayout()
        Me.UDPBox.ResumeLayout(False)
        Me.UDPBox.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents SmsComCmb As System.Windows.Forms.ComboBox
    Friend WithEvents ComBox As System.Windows.Forms.GroupBox
    Friend WithEvents DeviceComCmb As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents UDPBox As System.Windows.Forms.GroupBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UdpPortTxt As System.Windows.Forms.TextBox
    Friend WithEvents PlaySoundChk As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents SeleccionarPerfilBtn As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
End Class
