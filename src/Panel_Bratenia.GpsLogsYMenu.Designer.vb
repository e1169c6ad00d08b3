Partial Public Class Panel_Bratenia
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'SIA_UDP_VerRb
        '
        Me.SIA_UDP_VerRb.Size = New System.Drawing.Size(91, 17)
        Me.SIA_UDP_VerRb.TabIndex = 2
        Me.SIA_UDP_VerRb.Text = "SIA-IP UDP"
        Me.SIA_UDP_VerRb.UseVisualStyleBackColor = True
        '
        'L_TCP_VerRb
        '
        Me.L_TCP_VerRb.AutoCheck = False
        Me.L_TCP_VerRb.AutoSize = True
        Me.L_TCP_VerRb.ForeColor = System.Drawing.Color.Black
        Me.L_TCP_VerRb.Location = New System.Drawing.Point(10, 40)
        Me.L_TCP_VerRb.Name = "L_TCP_VerRb"
        Me.L_TCP_VerRb.Size = New System.Drawing.Size(91, 17)
        Me.L_TCP_VerRb.TabIndex = 1
        Me.L_TCP_VerRb.Text = "Bratenia TCP"
        Me.L_TCP_VerRb.UseVisualStyleBackColor = True
        '
        'L_UDP_VerRb
        '
        Me.L_UDP_VerRb.AutoCheck = False
        Me.L_UDP_VerRb.AutoSize = True
        Me.L_UDP_VerRb.Checked = True
        Me.L_UDP_VerRb.ForeColor = System.Drawing.Color.Black
        Me.L_UDP_VerRb.Location = New System.Drawing.Point(10, 20)
        Me.L_UDP_VerRb.Name = "L_UDP_VerRb"
        Me.L_UDP_VerRb.Size = New System.Drawing.Size(93, 17)
        Me.L_UDP_VerRb.TabIndex = 0
        Me.L_UDP_VerRb.TabStop = True
        Me.L_UDP_VerRb.Text = "Bratenia UDP"
        Me.L_UDP_VerRb.UseVisualStyleBackColor = True
        '
        'LeerProtocoloBtn
        '
        Me.LeerProtocoloBtn.ForeColor = System.Drawing.Color.Black
        Me.LeerProtocoloBtn.Location = New System.Drawing.Point(10, 103)
        Me.LeerProtocoloBtn.Name = "LeerProtocoloBtn"
        Me.LeerProtocoloBtn.Size = New System.Drawing.Size(79, 27)
        Me.LeerProtocoloBtn.TabIndex = 4
        Me.LeerProtocoloBtn.Text = "Leer"
        Me.LeerProtocoloBtn.UseVisualStyleBackColor = True
        '
        'CodActDesactGpbVer
        '
        Me.CodActDesactGpbVer.Controls.Add(Me.LeerCodActDesactBtn)
        Me.CodActDesactGpbVer.Controls.Add(Me.CodActDesactVerTxt)
        Me.CodActDesactGpbVer.ForeColor = System.Drawing.Color.Black
        Me.CodActDesactGpbVer.Location = New System.Drawing.Point(115, 106)
        Me.CodActDesactGpbVer.Name = "CodActDesactGpbVer"
        Me.CodActDesactGpbVer.Size = New System.Drawing.Size(243, 58)
        Me.CodActDesactGpbVer.TabIndex = 3
        Me.CodActDesactGpbVer.TabStop = False
        Me.CodActDesactGpbVer.Text = "Codigo de activacion/desactivacion"
        '
        'LeerCodActDesactBtn
        '
        Me.LeerCodActDesactBtn.ForeColor = System.Drawing.Color.Black
        Me.LeerCodActDesactBtn.Location = New System.Drawing.Point(158, 18)
        Me.LeerCodActDesactBtn.Name = "LeerCodActDesactBtn"
        Me.LeerCodActDesactBtn.Size = New System.Drawing.Size(79, 27)
        Me.LeerCodActDesactBtn.TabIndex = 1
        Me.LeerCodActDesactBtn.Text = "Leer"
        Me.LeerCodActDesactBtn.UseVisualStyleBackColor = True
        '
        'CodActDesactVerTxt
        '
        Me.CodActDesactVerTxt.Location = New System.Drawing.Point(9, 23)
        Me.CodActDesactVerTxt.MaxLength = 4
        Me.CodActDesactVerTxt.Name = "CodActDesactVerTxt"
        Me.CodActDesactVerTxt.ReadOnly = True
        Me.CodActDesactVerTxt.Size = New System.Drawing.Size(138, 20)
        Me.CodActDesactVerTxt.TabIndex = 0
        Me.CodActDesactVerTxt.WordWrap = False
        '
        'GpsTab
        '
        Me.GpsTab.Controls.Add(Me.AutoScrollGpsRtb)
        Me.GpsTab.Controls.Add(Me.GroupBox43)
        Me.GpsTab.Controls.Add(Me.GpsInfoBox)
        Me.GpsTab.Location = New System.Drawing.Point(4, 22)
        Me.GpsTab.Name = "GpsTab"
        Me.GpsTab.Size = New System.Drawing.Size(862, 598)
        Me.GpsTab.TabIndex = 2
        Me.GpsTab.Text = "GPS"
        Me.GpsTab.UseVisualStyleBackColor = True
        '
        'AutoScrollGpsRtb
        '
        Me.AutoScrollGpsRtb.AutoSize = True
        Me.AutoScrollGpsRtb.Location = New System.Drawing.Point(184, 466)
        Me.AutoScrollGpsRtb.Name = "AutoScrollGpsRtb"
        Me.AutoScrollGpsRtb.Size = New System.Drawing.Size(82, 17)
        Me.AutoScrollGpsRtb.TabIndex = 2
        Me.AutoScrollGpsRtb.Text = "Autoscroll"
        Me.AutoScrollGpsRtb.UseVisualStyleBackColor = True
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.EventosRtb)
        Me.GroupBox43.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox43.Location = New System.Drawing.Point(184, 3)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(664, 457)
        Me.GroupBox43.TabIndex = 1
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "Reportes recibidos"
        '
        'EventosRtb
        '
        Me.EventosRtb.Location = New System.Drawing.Point(7, 19)
        Me.EventosRtb.Name = "EventosRtb"
        Me.EventosRtb.Size = New System.Drawing.Size(648, 432)
        Me.EventosRtb.TabIndex = 0
        Me.EventosRtb.Text = ""
        '
        'GpsInfoBox
        '
        Me.GpsInfoBox.Controls.Add(Me.Label37)
        Me.GpsInfoBox.Controls.Add(Me.VerMapaBtn)
        Me.GpsInfoBox.Controls.Add(Me.Fix3DLbl)
        Me.GpsInfoBox.Controls.Add(Me.DatosValidosLbl)
        Me.GpsInfoBox.Controls.Add(Me.LeerGPSBtn)
        Me.GpsInfoBox.Controls.Add(Me.SatelitesTxt)
        Me.GpsInfoBox.Controls.Add(Me.Label30)
        Me.GpsInfoBox.Controls.Add(Me.RumboTxt)
        Me.GpsInfoBox.Controls.Add(Me.Label29)
        Me.GpsInfoBox.Controls.Add(Me.VelocidadTxt)
        Me.GpsInfoBox.Controls.Add(Me.Label28)
        Me.GpsInfoBox.Controls.Add(Me.LongitudTxt)
        Me.GpsInfoBox.Controls.Add(Me.Label27)
        Me.GpsInfoBox.Controls.Add(Me.LatitudTxt)
        Me.GpsInfoBox.Controls.Add(Me.Label26)
        Me.GpsInfoBox.Controls.Add(Me.HoraUtcTxt)
        Me.GpsInfoBox.Controls.Add(Me.Label25)
        Me.GpsInfoBox.Controls.Add(Me.HdopTxt)
        Me.GpsInfoBox.Controls.Add(Me.Label24)
        Me.GpsInfoBox.Controls.Add(Me.FechaUtcTxt)
        Me.GpsInfoBox.Controls.Add(Me.Label23)
        Me.GpsInfoBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GpsInfoBox.Location = New System.Drawing.Point(7, 3)
        Me.GpsInfoBox.Name = "GpsInfoBox"
        Me.GpsInfoBox.Size = New System.Drawing.Size(171, 457)
        Me.GpsInfoBox.TabIndex = 0
        Me.GpsInfoBox.TabStop = False
        Me.GpsInfoBox.Text = "GPS Info"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(5, 375)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(40, 13)
        Me.Label37.TabIndex = 19
        Me.Label37.Text = "iButton"
        '
        'VerMapaBtn
        '
        Me.VerMapaBtn.Location = New System.Drawing.Point(9, 339)
        Me.VerMapaBtn.Name = "VerMapaBtn"
        Me.VerMapaBtn.Size = New System.Drawing.Size(121, 27)
        Me.VerMapaBtn.TabIndex = 1
        Me.VerMapaBtn.Text = "Ver en mapa"
        Me.VerMapaBtn.UseVisualStyleBackColor = True
        '
        'Fix3DLbl
        '
        Me.Fix3DLbl.AutoSize = True
        Me.Fix3DLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Fix3DLbl.Location = New System.Drawing.Point(10, 277)
        Me.Fix3DLbl.Name = "Fix3DLbl"
        Me.Fix3DLbl.Size = New System.Drawing.Size(58, 17)
        Me.Fix3DLbl.TabIndex = 18
        Me.Fix3DLbl.Text = "Not Fix"
        '
        'DatosValidosLbl
        '
        Me.DatosValidosLbl.AutoSize = True
        Me.DatosValidosLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DatosValidosLbl.Location = New System.Drawing.Point(10, 252)
        Me.DatosValidosLbl.Name = "DatosValidosLbl"
        Me.DatosValidosLbl.Size = New System.Drawing.Size(133, 17)
        Me.DatosValidosLbl.TabIndex = 17
        Me.DatosValidosLbl.Text = "Datos No Validos"
        '
        'LeerGPSBtn
        '
        Me.LeerGPSBtn.Location = New System.Drawing.Point(9, 306)
        Me.LeerGPSBtn.Name = "LeerGPSBtn"
        Me.LeerGPSBtn.Size = New System.Drawing.Size(121, 27)
        Me.LeerGPSBtn.TabIndex = 16
        Me.LeerGPSBtn.Text = "Leer GPS"
        Me.LeerGPSBtn.UseVisualStyleBackColor = True
        '
        'SatelitesTxt
        '
        Me.SatelitesTxt.Location = New System.Drawing.Point(99, 193)
        Me.SatelitesTxt.Name = "SatelitesTxt"
        Me.SatelitesTxt.ReadOnly = True
        Me.SatelitesTxt.Size = New System.Drawing.Size(64, 20)
        Me.SatelitesTxt.TabIndex = 15
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(7, 196)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(82, 13)
        Me.Label30.TabIndex = 14
        Me.Label30.Text = "Satelites en uso"
        '
        'RumboTxt
        '
        Me.RumboTxt.Location = New System.Drawing.Point(99, 164)
        Me.RumboTxt.Name = "RumboTxt"
        Me.RumboTxt.ReadOnly = True
        Me.RumboTxt.Size = New System.Drawing.Size(64, 20)
        Me.RumboTxt.TabIndex = 13
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(7, 167)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(41, 13)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Rumbo"
        '
        'VelocidadTxt
        '
        Me.VelocidadTxt.Location = New System.Drawing.Point(99, 135)
        Me.VelocidadTxt.Name = "VelocidadTxt"
        Me.VelocidadTxt.ReadOnly = True
        Me.VelocidadTxt.Size = New System.Drawing.Size(64, 20)
        Me.VelocidadTxt.TabIndex = 11
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(7, 138)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(83, 13)
        Me.Label28.TabIndex = 10
        Me.Label28.Text = "Velocidad Km/h"
        '
        'LongitudTxt
        '
        Me.LongitudTxt.Location = New System.Drawing.Point(72, 106)
        Me.LongitudTxt.Name = "LongitudTxt"
        Me.LongitudTxt.ReadOnly = True
        Me.LongitudTxt.Size = New System.Drawing.Size(92, 20)
        Me.LongitudTxt.TabIndex = 9
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(7, 109)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(48, 13)
        Me.Label27.TabIndex = 8
        Me.Label27.Text = "Longitud"
        '
        'LatitudTxt
        '
        Me.LatitudTxt.Location = New System.Drawing.Point(72, 77)
        Me.LatitudTxt.Name = "LatitudTxt"
        Me.LatitudTxt.ReadOnly = True
        Me.LatitudTxt.Size = New System.Drawing.Size(92, 20)
        Me.LatitudTxt.TabIndex = 7
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(7, 80)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 13)
        Me.Label26.TabIndex = 6
        Me.Label26.Text = "Latitud"
        '
        'HoraUtcTxt
        '
        Me.HoraUtcTxt.Location = New System.Drawing.Point(72, 48)
        Me.HoraUtcTxt.Name = "HoraUtcTxt"
        Me.HoraUtcTxt.ReadOnly = True
        Me.HoraUtcTxt.Size = New System.Drawing.Size(92, 20)
        Me.HoraUtcTxt.TabIndex = 5
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(7, 51)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(55, 13)
        Me.Label25.TabIndex = 4
        Me.Label25.Text = "Hora UTC"
        '
        'HdopTxt
        '
        Me.HdopTxt.Location = New System.Drawing.Point(99, 222)
        Me.HdopTxt.Name = "HdopTxt"
        Me.HdopTxt.ReadOnly = True
        Me.HdopTxt.Size = New System.Drawing.Size(64, 20)
        Me.HdopTxt.TabIndex = 3
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(7, 225)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(87, 13)
        Me.Label24.TabIndex = 2
        Me.Label24.Text = "HDOP(max 25.5)"
        '
        'FechaUtcTxt
        '
        Me.FechaUtcTxt.Location = New System.Drawing.Point(72, 19)
        Me.FechaUtcTxt.Name = "FechaUtcTxt"
        Me.FechaUtcTxt.ReadOnly = True
        Me.FechaUtcTxt.Size = New System.Drawing.Size(92, 20)
        Me.FechaUtcTxt.TabIndex = 1
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(7, 22)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(62, 13)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "Fecha UTC"
        '
        'GprsSmsTab
        '
        Me.GprsSmsTab.Controls.Add(Me.StartTcpBtn)
        Me.GprsSmsTab.Controls.Add(Me.LogAutoScrollChk)
        Me.GprsSmsTab.Controls.Add(Me.LogRTB)
        Me.GprsSmsTab.Controls.Add(Me.StartUdpBtn)
        Me.GprsSmsTab.Controls.Add(Me.SendUdpTcpBtn)
        Me.GprsSmsTab.Controls.Add(Me.MsgTxt)
        Me.GprsSmsTab.Location = New System.Drawing.Point(4, 22)
        Me.GprsSmsTab.Name = "GprsSmsTab"
        Me.GprsSmsTab.Padding = New System.Windows.Forms.Padding(3)
        Me.GprsSmsTab.Size = New System.Drawing.Size(862, 598)
        Me.GprsSmsTab.TabIndex = 0
        Me.GprsSmsTab.Text = "GPRS/SMS"
        Me.GprsSmsTab.UseVisualStyleBackColor = True
        '
        'StartTcpBtn
        '
        Me.StartTcpBtn.Location = New System.Drawing.Point(112, 9)
        Me.StartTcpBtn.Name = "StartTcpBtn"
        Me.StartTcpBtn.Size = New System.Drawing.Size(100, 25)
        Me.StartTcpBtn.TabIndex = 5
        Me.StartTcpBtn.Tag = "0"
        Me.StartTcpBtn.Text = "Abrir TCP"
        Me.StartTcpBtn.UseVisualStyleBackColor = True
        Me.StartTcpBtn.Visible = False
        '
        'LogAutoScrollChk
        '
        Me.LogAutoScrollChk.AutoSize = True
        Me.LogAutoScrollChk.Checked = True
        Me.LogAutoScrollChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.LogAutoScrollChk.Location = New System.Drawing.Point(752, 379)
        Me.LogAutoScrollChk.Name = "LogAutoScrollChk"
        Me.LogAutoScrollChk.Size = New System.Drawing.Size(103, 17)
        Me.LogAutoScrollChk.TabIndex = 4
        Me.LogAutoScrollChk.Text = "Autoscroll log"
        Me.LogAutoScrollChk.UseVisualStyleBackColor = True
        '
        'LogRTB
        '
        Me.LogRTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogRTB.Location = New System.Drawing.Point(7, 42)
        Me.LogRTB.Name = "LogRTB"
        Me.LogRTB.Size = New System.Drawing.Size(849, 331)
        Me.LogRTB.TabIndex = 2
        Me.LogRTB.Text = ""
        '
        'StartUdpBtn
        '
        Me.StartUdpBtn.Location = New System.Drawing.Point(7, 9)
        Me.StartUdpBtn.Name = "StartUdpBtn"
        Me.StartUdpBtn.Size = New System.Drawing.Size(100, 25)
        Me.StartUdpBtn.TabIndex = 0
        Me.StartUdpBtn.Tag = "0"
        Me.StartUdpBtn.Text = "Abrir UDP"
        Me.StartUdpBtn.UseVisualStyleBackColor = True
        '
        'SendUdpTcpBtn
        '
        Me.SendUdpTcpBtn.Location = New System.Drawing.Point(112, 9)
        Me.SendUdpTcpBtn.Name = "SendUdpTcpBtn"
        Me.SendUdpTcpBtn.Size = New System.Drawing.Size(100, 25)
        Me.SendUdpTcpBtn.TabIndex = 1
        Me.SendUdpTcpBtn.Text = "Enviar"
        Me.SendUdpTcpBtn.UseVisualStyleBackColor = True
        '
        'MsgTxt
        '
        Me.MsgTxt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.MsgTxt.Location = New System.Drawing.Point(218, 9)
        Me.MsgTxt.Name = "MsgTxt"
        Me.MsgTxt.Size = New System.Drawing.Size(516, 20)
        Me.MsgTxt.TabIndex = 3
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LastContactIdGpb)
        Me.TabPage2.Controls.Add(Me.MetricasPanelAlarmaGpb)
        Me.TabPage2.Controls.Add(Me.EstadoPanelAlarmaGpb)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(862, 598)
        Me.TabPage2.TabIndex = 3
        Me.TabPage2.Text = "Panel de Alarma"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LastContactIdGpb
        '
        Me.LastContactIdGpb.Controls.Add(Me.LastContactIdLbl)
        Me.LastContactIdGpb.Location = New System.Drawing.Point(7, 147)
        Me.LastContactIdGpb.Name = "LastContactIdGpb"
        Me.LastContactIdGpb.Size = New System.Drawing.Size(206, 62)
        Me.LastContactIdGpb.TabIndex = 30
        Me.LastContactIdGpb.TabStop = False
        Me.LastContactIdGpb.Text = "Ultimo ContactID"
        '
        'LastContactIdLbl
        '
        Me.LastContactIdLbl.AutoSize = True
        Me.LastContactIdLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LastContactIdLbl.Location = New System.Drawing.Point(7, 26)
        Me.LastContactIdLbl.Name = "LastContactIdLbl"
        Me.LastContactIdLbl.Size = New System.Drawing.Size(17, 17)
        Me.LastContactIdLbl.TabIndex = 25
        Me.LastContactIdLbl.Text = "?"
        '
        'MetricasPanelAlarmaGpb
        '
        Me.MetricasPanelAlarmaGpb.Controls.Add(Me.BateriaVehiculoVoltLbl)
        Me.MetricasPanelAlarmaGpb.Controls.Add(Me.SeñalGsmLbl)
        Me.MetricasPanelAlarmaGpb.Controls.Add(Me.BateriaInternaVoltLbl)
        Me.MetricasPanelAlarmaGpb.Location = New System.Drawing.Point(219, 0)
        Me.MetricasPanelAlarmaGpb.Name = "MetricasPanelAlarmaGpb"
        Me.MetricasPanelAlarmaGpb.Size = New System.Drawing.Size(207, 139)
        Me.MetricasPanelAlarmaGpb.TabIndex = 28
        Me.MetricasPanelAlarmaGpb.TabStop = False
        Me.MetricasPanelAlarmaGpb.Text = "Metricas"
        '
        'BateriaVehiculoVoltLbl
        '
        Me.BateriaVehiculoVoltLbl.AutoSize = True
        Me.BateriaVehiculoVoltLbl.Location = New System.Drawing.Point(7, 41)
        Me.BateriaVehiculoVoltLbl.Name = "BateriaVehiculoVoltLbl"
        Me.BateriaVehiculoVoltLbl.Size = New System.Drawing.Size(145, 13)
        Me.BateriaVehiculoVoltLbl.TabIndex = 5
        Me.BateriaVehiculoVoltLbl.Text = "Tension de alimentacion"
        '
        'SeñalGsmLbl
        '
        Me.SeñalGsmLbl.AutoSize = True
        Me.SeñalGsmLbl.Location = New System.Drawing.Point(7, 16)
        Me.SeñalGsmLbl.Name = "SeñalGsmLbl"
        Me.SeñalGsmLbl.Size = New System.Drawing.Size(70, 13)
        Me.SeñalGsmLbl.TabIndex = 2
        Me.SeñalGsmLbl.Text = "Señal GSM"
        '
        'BateriaInternaVoltLbl
        '
        Me.BateriaInternaVoltLbl.AutoSize = True
        Me.BateriaInternaVoltLbl.Location = New System.Drawing.Point(7, 28)
        Me.BateriaInternaVoltLbl.Name = "BateriaInternaVoltLbl"
        Me.BateriaInternaVoltLbl.Size = New System.Drawing.Size(90, 13)
        Me.BateriaInternaVoltLbl.TabIndex = 4
        Me.BateriaInternaVoltLbl.Text = "Bateria interna"
        '
        'EstadoPanelAlarmaGpb
        '
        Me.EstadoPanelAlarmaGpb.Controls.Add(Me.PanelActLbl)
        Me.EstadoPanelAlarmaGpb.Controls.Add(Me.SistemaLbl)
        Me.EstadoPanelAlarmaGpb.Controls.Add(Me.SirenaLbl)
        Me.EstadoPanelAlarmaGpb.Controls.Add(Me.IntrusionLbl)
        Me.EstadoPanelAlarmaGpb.Controls.Add(Me.BatIntLbl)
        Me.EstadoPanelAlarmaGpb.Controls.Add(Me.AlimExtLbl)
        Me.EstadoPanelAlarmaGpb.Controls.Add(Me.BusDatosLbl)
        Me.EstadoPanelAlarmaGpb.Location = New System.Drawing.Point(7, 0)
        Me.EstadoPanelAlarmaGpb.Name = "EstadoPanelAlarmaGpb"
        Me.EstadoPanelAlarmaGpb.Size = New System.Drawing.Size(206, 139)
        Me.EstadoPanelAlarmaGpb.TabIndex = 27
        Me.EstadoPanelAlarmaGpb.TabStop = False
        Me.EstadoPanelAlarmaGpb.Text = "Estado"
        '
        'PanelActLbl
        '
        Me.PanelActLbl.AutoSize = True
        Me.PanelActLbl.Location = New System.Drawing.Point(7, 54)
        Me.PanelActLbl.Name = "PanelActLbl"
        Me.PanelActLbl.Size = New System.Drawing.Size(78, 13)
        Me.PanelActLbl.TabIndex = 24
        Me.PanelActLbl.Text = "Panel activo"
        '
        'SistemaLbl
        '
        Me.SistemaLbl.AutoSize = True
        Me.SistemaLbl.Location = New System.Drawing.Point(7, 67)
        Me.SistemaLbl.Name = "SistemaLbl"
        Me.SistemaLbl.Size = New System.Drawing.Size(129, 13)
        Me.SistemaLbl.TabIndex = 23
        Me.SistemaLbl.Text = "Problemas de sistema"
        '
        'SirenaLbl
        '
        Me.SirenaLbl.AutoSize = True
        Me.SirenaLbl.Location = New System.Drawing.Point(7, 80)
        Me.SirenaLbl.Name = "SirenaLbl"
        Me.SirenaLbl.Size = New System.Drawing.Size(43, 13)
        Me.SirenaLbl.TabIndex = 22
        Me.SirenaLbl.Text = "Sirena"
        '
        'IntrusionLbl
        '
        Me.IntrusionLbl.AutoSize = True
        Me.IntrusionLbl.Location = New System.Drawing.Point(7, 93)
        Me.IntrusionLbl.Name = "IntrusionLbl"
        Me.IntrusionLbl.Size = New System.Drawing.Size(56, 13)
        Me.IntrusionLbl.TabIndex = 21
        Me.IntrusionLbl.Text = "Intrusion"
        '
        'BatIntLbl
        '
        Me.BatIntLbl.AutoSize = True
        Me.BatIntLbl.Location = New System.Drawing.Point(7, 41)
        Me.BatIntLbl.Name = "BatIntLbl"
        Me.BatIntLbl.Size = New System.Drawing.Size(90, 13)
        Me.BatIntLbl.TabIndex = 20
        Me.BatIntLbl.Text = "Bateria interna"
        '
        'AlimExtLbl
        '
        Me.AlimExtLbl.AutoSize = True
        Me.AlimExtLbl.Location = New System.Drawing.Point(7, 28)
        Me.AlimExtLbl.Name = "AlimExtLbl"
        Me.AlimExtLbl.Size = New System.Drawing.Size(125, 13)
        Me.AlimExtLbl.TabIndex = 19
        Me.AlimExtLbl.Text = "Alimentacion externa"
        '
        'BusDatosLbl
        '
        Me.BusDatosLbl.AutoSize = True
        Me.BusDatosLbl.Location = New System.Drawing.Point(7, 16)
        Me.BusDatosLbl.Name = "BusDatosLbl"
        Me.BusDatosLbl.Size = New System.Drawing.Size(81, 13)
        Me.BusDatosLbl.TabIndex = 18
        Me.BusDatosLbl.Text = "Bus de datos"
        '
        'ErrorLogTabPage
        '
        Me.ErrorLogTabPage.Controls.Add(Me.ErrorLogRtb)
        Me.ErrorLogTabPage.Location = New System.Drawing.Point(4, 25)
        Me.ErrorLogTabPage.Name = "ErrorLogTabPage"
        Me.ErrorLogTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ErrorLogTabPage.Size = New System.Drawing.Size(882, 636)
        Me.ErrorLogTabPage.TabIndex = 2
        Me.ErrorLogTabPage.Text = "Error Log"
        Me.ErrorLogTabPage.UseVisualStyleBackColor = True
        '
        'ErrorLogRtb
        '
        Me.ErrorLogRtb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorLogRtb.Location = New System.Drawing.Point(7, 7)
        Me.ErrorLogRtb.Name = "ErrorLogRtb"
        Me.ErrorLogRtb.Size = New System.Drawing.Size(870, 500)
        Me.ErrorLogRtb.TabIndex = 0
        Me.ErrorLogRtb.Text = ""
        '
        'SmsLogTab
        '
        Me.SmsLogTab.Controls.Add(Me.LogSMS_RTB)
        Me.SmsLogTab.Location = New System.Drawing.Point(4, 25)
        Me.SmsLogTab.Name = "SmsLogTab"
        Me.SmsLogTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SmsLogTab.Size = New System.Drawing.Size(882, 636)
        Me.SmsLogTab.TabIndex = 3
        Me.SmsLogTab.Text = "SMS Log"
        Me.SmsLogTab.UseVisualStyleBackColor = True
        '
        'LogSMS_RTB
        '
        Me.LogSMS_RTB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LogSMS_RTB.Location = New System.Drawing.Point(7, 7)
        Me.LogSMS_RTB.Name = "LogSMS_RTB"
        Me.LogSMS_RTB.Size = New System.Drawing.Size(870, 500)
        Me.LogSMS_RTB.TabIndex = 0
        Me.LogSMS_RTB.Text = ""
        '
        'ApagarEquipoBtn
        '
        Me.ApagarEquipoBtn.Location = New System.Drawing.Point(893, 285)
        Me.ApagarEquipoBtn.Name = "ApagarEquipoBtn"
        Me.ApagarEquipoBtn.Size = New System.Drawing.Size(128, 28)
        Me.ApagarEquipoBtn.TabIndex = 21
        Me.ApagarEquipoBtn.Text = "Apagar Equipo"
        Me.ApagarEquipoBtn.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.LogoBratenia
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(893, 607)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(122, 65)
        Me.PictureBox1.TabIndex = 7
        Me.PictureBox1.TabStop = False
        '
        'OutPortGpb
        '
        Me.OutPortGpb.BackColor = System.Drawing.SystemColors.Control
        Me.OutPortGpb.Controls.Add(Me.TcpRadioBtn)
        Me.OutPortGpb.Controls.Add(Me.SmsNumberTxt)
        Me.OutPortGpb.Controls.Add(Me.SmsRadioBtn)
        Me.OutPortGpb.Controls.Add(Me.ComRadioBtn)
        Me.OutPortGpb.Controls.Add(Me.UdpRadioBtn)
        Me.OutPortGpb.Location = New System.Drawing.Point(890, 140)
        Me.OutPortGpb.Name = "OutPortGpb"
        Me.OutPortGpb.Size = New System.Drawing.Size(125, 119)
        Me.OutPortGpb.TabIndex = 6
        Me.OutPortGpb.TabStop = False
        Me.OutPortGpb.Text = "Enviar comandos por:"
        '
        'TcpRadioBtn
        '
        Me.TcpRadioBtn.AutoSize = True
        Me.TcpRadioBtn.Location = New System.Drawing.Point(5, 45)
        Me.TcpRadioBtn.Name = "TcpRadioBtn"
        Me.TcpRadioBtn.Size = New System.Drawing.Size(46, 17)
        Me.TcpRadioBtn.TabIndex = 4
        Me.TcpRadioBtn.Text = "TCP"
        Me.TcpRadioBtn.UseVisualStyleBackColor = True
        Me.TcpRadioBtn.Visible = False
        '
        'SmsNumberTxt
        '
        Me.SmsNumberTxt.Location = New System.Drawing.Point(7, 88)
        Me.SmsNumberTxt.Name = "SmsNumberTxt"
        Me.SmsNumberTxt.Size = New System.Drawing.Size(110, 20)
        Me.SmsNumberTxt.TabIndex = 3
        '
        'SmsRadioBtn
        '
        Me.SmsRadioBtn.AutoSize = True
        Me.SmsRadioBtn.Location = New System.Drawing.Point(5, 65)
        Me.SmsRadioBtn.Name = "SmsRadioBtn"
        Me.SmsRadioBtn.Size = New System.Drawing.Size(48, 17)
        Me.SmsRadioBtn.TabIndex = 2
        Me.SmsRadioBtn.Text = "SMS"
        Me.SmsRadioBtn.UseVisualStyleBackColor = True
        '
        'ComRadioBtn
        '
        Me.ComRadioBtn.AutoSize = True
        Me.ComRadioBtn.Checked = True
        Me.ComRadioBtn.Location = New System.Drawing.Point(5, 45)
        Me.ComRadioBtn.Name = "ComRadioBtn"
        Me.ComRadioBtn.Size = New System.Drawing.Size(49, 17)
        Me.ComRadioBtn.TabIndex = 1
        Me.ComRadioBtn.TabStop = True
        Me.ComRadioBtn.Text = "COM"
        Me.ComRadioBtn.UseVisualStyleBackColor = True
        '
        'UdpRadioBtn
        '
        Me.UdpRadioBtn.AutoSize = True
        Me.UdpRadioBtn.Location = New System.Drawing.Point(5, 25)
        Me.UdpRadioBtn.Name = "UdpRadioBtn"
        Me.UdpRadioBtn.Size = New System.Drawing.Size(48, 17)
        Me.UdpRadioBtn.TabIndex = 0
        Me.UdpRadioBtn.Text = "UDP"
        Me.UdpRadioBtn.UseVisualStyleBackColor = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgramaToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ProgramaToolStripMenuItem
        '
        Me.ProgramaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ConfiguracionToolStripMenuItem, Me.GuardarProgramacionToolStripMenuItem, Me.CargarProgramacionToolStripMenuItem, Me.SalirToolStripMenuItem})
        Me.ProgramaToolStripMenuItem.Name = "ProgramaToolStripMenuItem"
        Me.ProgramaToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.ProgramaToolStripMenuItem.Text = "Programa"
        '
        'ConfiguracionToolStripMenuItem
        '
        Me.ConfiguracionToolStripMenuItem.Name = "ConfiguracionToolStripMenuItem"
        Me.ConfiguracionToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ConfiguracionToolStripMenuItem.Text = "Configuracion"
        '
        'GuardarProgramacionToolStripMenuItem
        '
        Me.GuardarProgramacionToolStripMenuItem.Name = "GuardarProgramacionToolStripMenuItem"
        Me.GuardarProgramacionToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.GuardarProgramacionToolStripMenuItem.Text = "Guardar programacion"
        '
        'CargarProgramacionToolStripMenuItem
        '
        Me.CargarProgramacionToolStripMenuItem.Name = "CargarProgramacionToolStripMenuItem"
        Me.CargarProgramacionToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.CargarProgramacionToolStripMenuItem.Text = "Cargar programacion"
        '
        'SalirToolStripMenuItem
        '
        Me.SalirToolStripMenuItem.Name = "SalirToolStripMenuItem"
        Me.SalirToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.SalirToolStripMenuItem.Text = "&Salir"
        '
        'IdActualTxt
        '
        Me.IdActualTxt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IdActualTxt.Location = New System.Drawing.Point(82, 31)
        Me.IdActualTxt.MaxLength = 4
        Me.IdActualTxt.Name = "IdActualTxt"
        Me.IdActualTxt.Size = New System.Drawing.Size(40, 20)
        Me.IdActualTxt.TabIndex = 1
        Me.IdActualTxt.Text = "0000"
        Me.IdActualTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label2.Location = New System.Drawing.Point(12, 31)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(64, 15)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "ID Actual"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label6.Location = New System.Drawing.Point(340, 33)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(109, 13)
        Me.Label6.TabIndex = 5
        Me.Label6.Text = "Ultima IP Remota:"
        '
        'IpRemotaLbl
        '
        Me.IpRemotaLbl.AutoSize = True
        Me.IpRemotaLbl.Location = New System.Drawing.Point(445, 33)
        Me.IpRemotaLbl.Name = "IpRemotaLbl"
        Me.IpRemotaLbl.Size = New System.Drawing.Size(28, 13)
        Me.IpRemotaLbl.TabIndex = 4
        Me.IpRemotaLbl.Text = "-.-.-.-"
        '
        'PuertoEscuchaLbl
        '
        Me.PuertoEscuchaLbl.AutoSize = True
        Me.PuertoEscuchaLbl.Location = New System.Drawing.Point(755, 33)
        Me.PuertoEscuchaLbl.Name = "PuertoEscuchaLbl"
        Me.PuertoEscuchaLbl.Size = New System.Drawing.Size(13, 13)
        Me.PuertoEscuchaLbl.TabIndex = 6
        Me.PuertoEscuchaLbl.Text = "?"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label7.Location = New System.Drawing.Point(534, 33)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(118, 13)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Puerto de escucha:"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel2})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 720)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(1024, 22)
        Me.StatusStrip1.TabIndex = 8
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(12, 17)
        Me.ToolStripStatusLabel1.Text = "?"
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(0, 17)
        '
        'UsarSoloEsteIdChk
        '
        Me.UsarSoloEsteIdChk.AutoSize = True
        Me.UsarSoloEsteIdChk.Location = New System.Drawing.Point(128, 33)
        Me.UsarSoloEsteIdChk.Name = "UsarSoloEsteIdChk"
        Me.UsarSoloEsteIdChk.Size = New System.Drawing.Size(188, 17)
        Me.UsarSoloEsteIdChk.TabIndex = 9
        Me.UsarSoloEsteIdChk.Text = "Enviar comandos solo con este ID"
        Me.UsarSoloEsteIdChk.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ActiveCaption
        Me.Label14.Location = New System.Drawing.Point(715, 33)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(82, 13)
        Me.Label14.TabIndex = 11
        Me.Label14.Text = "Tiempo UDP:"
        '
        'TiempoUdpLbl
        '
        Me.TiempoUdpLbl.AutoSize = True
    End Sub

End Class
