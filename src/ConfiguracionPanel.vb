''' <summary>
''' Lets the user choose serial ports for the device and SMS links, a UDP listening port, a sound
''' toggle and a profile file, all kept in My.Settings. Load fills the controls from the stored
''' settings, and the port combo boxes and sound check box save their setting as soon as they
''' change. The UDP port is checked on every edit into PortOk, and FormClosing reads that flag to
''' store the port, restore the old one, or keep the form open.
''' </summary>
Public Class ConfiguracionPanel

    Dim IpOk As Boolean = True
    Dim IpChanged As Boolean = False
    Dim PortOk As Boolean = True
    

    ''' <summary>
    ''' An invalid port blocks closing unless the user agrees to revert; a valid port is copied into
    ''' UDP_Port only here, not on each keystroke.
    ''' </summary>
    Private Sub ConfiguracionPanel_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If Not PortOk Then
            Dim q As MsgBoxResult = MsgBox("Hay errores en los valores introducidos para la conexion UDP." & vbCrLf & "¿Desea usar los valores anteriores?", MsgBoxStyle.Critical + MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Atencion!")
            If q = MsgBoxResult.Yes Then
                ' Setting the text runs the TextChanged validation again.
                UdpPortTxt.Text = My.Settings.UDP_Port.ToString
            Else
                e.Cancel = True
            End If
        Else
            My.Settings.UDP_Port = UdpPortTxt.Text
        End If

    End Sub

    Private Sub ConfiguracionPanel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTip1.SetToolTip(Me.ComBox, "Configuracion de puertos serie locales.")
        ToolTip1.SetToolTip(Me.UDPBox, "Configuracion de puerto UDP por el cual se recibiran datos de un equipo que reporta via GPRS.")
        UdpPortTxt.Text = My.Settings.UDP_Port.ToString
        DeviceComCmb.Items.Clear()
        SmsComCmb.Items.Clear()
        ' The lists hold only ports present at load, so a saved name that is absent leaves nothing
        ' selected below.
        DeviceComCmb.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames)
        SmsComCmb.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames)
        DeviceComCmb.SelectedItem = My.Settings.DeviceCOM
        SmsComCmb.SelectedItem = My.Settings.SMSCOM
        PlaySoundChk.Checked = My.Settings.PlaySound
    End Sub

    Private Sub UdpPortTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UdpPortTxt.TextChanged
        If IsNumeric(UdpPortTxt.Text) = True Then
            ' Parsing as Double lets out-of-range values be compared: "70000" exceeds MaxPort
            ' 65535 and "-1" is below MinPort 0, so both turn the box salmon and clear PortOk.
            Dim Puerto As Double = CDbl(UdpPortTxt.Text)
            If Puerto > Net.IPEndPoint.MaxPort Or Puerto < Net.IPEndPoint.MinPort Then
                UdpPortTxt.BackColor = Color.Salmon
                UdpPortTxt.Focus()
                PortOk = False
            Else
                UdpPortTxt.BackColor = Color.FromName("Window")
                PortOk = True
            End If
        Else
            UdpPortTxt.BackColor = Color.Salmon
            PortOk = False
        End If
    End Sub


    Private Sub IpTxt_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        IpChanged = True
    End Sub

    Private Sub DeviceComCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeviceComCmb.SelectedIndexChanged
        ' Saving at once keeps this choice even if closing later fails on the UDP port.
        My.Settings.DeviceCOM = DeviceComCmb.SelectedItem.ToString
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub PlaySoundChk_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PlaySoundChk.CheckedChanged
        My.Settings.PlaySound = PlaySoundChk.Checked
        My.Settings.Save()
        My.Settings.Reload()
    End Sub

    Private Sub SmsComCmb_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SmsComCmb.SelectedIndexChanged
        My.Settings.SMSCOM = SmsComCmb.SelectedItem.ToString
        My.Settings.Save()
        My.Settings.Reload()
    End Sub


    Private Sub SeleccionarPerfilBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeleccionarPerfilBtn.Click
        Dim OFD As New OpenFileDialog
        With OFD
            .AddExtension = True
            .DefaultExt = "lprf"
            .Filter = "Bratenia Profile (*.lprf)|*.lprf|All Files (*.*)|*.*"
            .Multiselect = False
            .Title = "Abrir archivo de perfil Bratenia"
            .ShowDialog()
            ' Only a name longer than three characters replaces PerfilUsuario.
            If .FileName.Length > 3 Then My.Settings.PerfilUsuario = .FileName
        End With
    End Sub
End Class
