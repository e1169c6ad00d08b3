Partial Class Panel_Bratenia
    Inherits System.Windows.Forms.Form

    'Windows Form Designer requiere el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.ProgTabPage = New System.Windows.Forms.TabPage()
        Me.ProgTab = New System.Windows.Forms.TabControl()
        Me.IdenTelTab = New System.Windows.Forms.TabPage()
        Me.ApnSim2GpbPrg = New System.Windows.Forms.GroupBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.PasswordSim2Txt = New System.Windows.Forms.TextBox()
        Me.GrabarApnSim2Btn = New System.Windows.Forms.Button()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.UserSim2Txt = New System.Windows.Forms.TextBox()
        Me.ApnSim2Txt = New System.Windows.Forms.TextBox()
        Me.AutoApnGpbPrg = New System.Windows.Forms.GroupBox()
        Me.ApnNumAutoCmb = New System.Windows.Forms.ComboBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CompaniaTelAutoTxt = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PasswordxAutoTxt = New System.Windows.Forms.TextBox()
        Me.GrabarAutoApnBtn = New System.Windows.Forms.Button()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.UserxAutoTxt = New System.Windows.Forms.TextBox()
        Me.ApnxAutoTxt = New System.Windows.Forms.TextBox()
        Me.ApnSim1GpbPrg = New System.Windows.Forms.GroupBox()
        Me.AutoAPNChk = New System.Windows.Forms.CheckBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.PasswordSim1Txt = New System.Windows.Forms.TextBox()
        Me.GrabarApnSim1Btn = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.UserSim1Txt = New System.Windows.Forms.TextBox()
        Me.ApnSim1Txt = New System.Windows.Forms.TextBox()
        Me.GroupBox38 = New System.Windows.Forms.GroupBox()
        Me.BorrarPendientesBtn = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GrabarDefaultBtn = New System.Windows.Forms.Button()
        Me.ResetGeneralBtn = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.GrabarDnsBtn = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DNS2Txt = New System.Windows.Forms.TextBox()
        Me.DNS1Txt = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GrabarId2Btn = New System.Windows.Forms.Button()
        Me.Id2NuevoTxt = New System.Windows.Forms.TextBox()
        Me.Id2NuevoLbl = New System.Windows.Forms.Label()
        Me.GrabarIdBtn = New System.Windows.Forms.Button()
        Me.IdNuevoTxt = New System.Windows.Forms.TextBox()
        Me.IdNuevoLbl = New System.Windows.Forms.Label()
        Me.VectoresGpB = New System.Windows.Forms.GroupBox()
        Me.GrabarVectorBtn = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Vector5RadioBtn = New System.Windows.Forms.RadioButton()
        Me.Vector4RadioBtn = New System.Windows.Forms.RadioButton()
        Me.Vector3RadioBtn = New System.Windows.Forms.RadioButton()
        Me.Vector2RadioBtn = New System.Windows.Forms.RadioButton()
        Me.Vector1RadioBtn = New System.Windows.Forms.RadioButton()
        Me.Vector0RadioBtn = New System.Windows.Forms.RadioButton()
        Me.CregTxt = New System.Windows.Forms.TextBox()
        Me.Ip5AliasTxt = New System.Windows.Forms.TextBox()
        Me.IP5Txt = New System.Windows.Forms.TextBox()
        Me.Ip4AliasTxt = New System.Windows.Forms.TextBox()
        Me.Ip3AliasTxt = New System.Windows.Forms.TextBox()
        Me.Ip2AliasTxt = New System.Windows.Forms.TextBox()
        Me.Ip1AliasTxt = New System.Windows.Forms.TextBox()
        Me.Ip0AliasTxt = New System.Windows.Forms.TextBox()
        Me.IP4Txt = New System.Windows.Forms.TextBox()
        Me.IP3Txt = New System.Windows.Forms.TextBox()
        Me.IP2Txt = New System.Windows.Forms.TextBox()
        Me.IP1Txt = New System.Windows.Forms.TextBox()
        Me.IP0Txt = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GrabarSerieBtn = New System.Windows.Forms.Button()
        Me.LeerSerieBtn = New System.Windows.Forms.Button()
        Me.NumSerieTxt = New System.Windows.Forms.TextBox()
        Me.VelAhorroTab = New System.Windows.Forms.TabPage()
        Me.VelocidadesGPB = New System.Windows.Forms.GroupBox()
        Me.GrabarVelocidadesBtn = New System.Windows.Forms.Button()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.UmbralHdopTxt = New System.Windows.Forms.TextBox()
        Me.Vel0Txt = New System.Windows.Forms.TextBox()
        Me.AhorrosGpb = New System.Windows.Forms.GroupBox()
        Me.AhorroMaxChk = New System.Windows.Forms.CheckBox()
        Me.GrabarAhorrosBtn = New System.Windows.Forms.Button()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.GrabarReAckBtn = New System.Windows.Forms.Button()
        Me.ReAckTxt = New System.Windows.Forms.TextBox()
        Me.TimersTab = New System.Windows.Forms.TabPage()
        Me.GroupBox41 = New System.Windows.Forms.GroupBox()
        Me.SetTimerXBtn = New System.Windows.Forms.Button()
        Me.ChooseTmrCmb = New System.Windows.Forms.ComboBox()
        Me.ReglasPrgTab = New System.Windows.Forms.TabPage()
        Me.PanelModificacionReglas = New System.Windows.Forms.Panel()
        Me.SmsReglasProgTab = New System.Windows.Forms.TabPage()
        Me.PanelSmsReglasProg = New System.Windows.Forms.Panel()
        Me.ConfigThProgTab = New System.Windows.Forms.TabPage()
        Me.PanicModePrgGpb = New System.Windows.Forms.GroupBox()
        Me.PanicoSonPrgRb = New System.Windows.Forms.RadioButton()
        Me.PanicoSilPrgRb = New System.Windows.Forms.RadioButton()
        Me.SendPanicModeBtn = New System.Windows.Forms.Button()
        Me.EvtEntGpbPrg = New System.Windows.Forms.GroupBox()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.PolPosEntXPrgRb = New System.Windows.Forms.RadioButton()
        Me.PolNegEntXPrgRb = New System.Windows.Forms.RadioButton()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Ent1PrgRb = New System.Windows.Forms.RadioButton()
        Me.Ent2PrgRb = New System.Windows.Forms.RadioButton()
        Me.SendEvtEntBtnPrg = New System.Windows.Forms.Button()
        Me.EntXEvtNumTxtPrg = New System.Windows.Forms.TextBox()
        Me.EntXEnableChkPrg = New System.Windows.Forms.CheckBox()
        Me.OpcionesGeneralesPrgGpb = New System.Windows.Forms.GroupBox()
        Me.Enable220VReportPrgChk = New System.Windows.Forms.CheckBox()
        Me.OnlyMasterBypassPrgChk = New System.Windows.Forms.CheckBox()
        Me.EnableBtnAwayPrgChk = New System.Windows.Forms.CheckBox()
        Me.Grabar015Btn = New System.Windows.Forms.Button()
        Me.EnableBtnStayPrgChk = New System.Windows.Forms.CheckBox()
        Me.EnableBtnFirePrgChk = New System.Windows.Forms.CheckBox()
        Me.EnableBtnMedicPrgChk = New System.Windows.Forms.CheckBox()
        Me.EnablePanicAlarmPrgChk = New System.Windows.Forms.CheckBox()
        Me.EnableBtnPanicoPrgChk = New System.Windows.Forms.CheckBox()
        Me.ConfiguracionWifiGpbPrg = New System.Windows.Forms.GroupBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.WiFiPassPrgTxt = New System.Windows.Forms.TextBox()
        Me.WriteApConfigBtn = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.WiFiSsidPrgTxt = New System.Windows.Forms.TextBox()
        Me.RemotoMasterGpbPrg = New System.Windows.Forms.GroupBox()
        Me.GrabarRemotoMasterBtnPrg = New System.Windows.Forms.Button()
        Me.GrabarRemotosGpbPrg = New System.Windows.Forms.GroupBox()
        Me.BorrarRemotosBtnPrg = New System.Windows.Forms.Button()
        Me.GrabarRemotosBtnPrg = New System.Windows.Forms.Button()
        Me.CidBusErrPrgGpb = New System.Windows.Forms.GroupBox()
        Me.GrabarCidBusErrBtn = New System.Windows.Forms.Button()
        Me.CidBusErrPrgTxt = New System.Windows.Forms.TextBox()
        Me.CidTimer1PrgGPB = New System.Windows.Forms.GroupBox()
        Me.GrabarCidTimer1Btn = New System.Windows.Forms.Button()
        Me.CidTimer1PrgTxt = New System.Windows.Forms.TextBox()
        Me.FiltrosSmsPrgGpb = New System.Windows.Forms.GroupBox()
        Me.GrabarFiltSmsBtn = New System.Windows.Forms.Button()
        Me.FiltRestPrgGpb = New System.Windows.Forms.GroupBox()
        Me.Filt6xxRestPrgChk = New System.Windows.Forms.CheckBox()
        Me.Filt5xxRestPrgChk = New System.Windows.Forms.CheckBox()
        Me.Filt4xxRestPrgChk = New System.Windows.Forms.CheckBox()
        Me.Filt3xxRestPrgChk = New System.Windows.Forms.CheckBox()
        Me.Filt2xxRestPrgChk = New System.Windows.Forms.CheckBox()
        Me.Filt1xxRestPrgChk = New System.Windows.Forms.CheckBox()
        Me.FiltEvtPrgGpb = New System.Windows.Forms.GroupBox()
        Me.Filt6xxEvtPrgChk = New System.Windows.Forms.CheckBox()
        Me.Filt5xxEvtPrgChk = New System.Windows.Forms.CheckBox()
        Me.Filt4xxEvtPrgChk = New System.Windows.Forms.CheckBox()
        Me.Filt3xxEvtPrgChk = New System.Windows.Forms.CheckBox()
        Me.Filt2xxEvtPrgChk = New System.Windows.Forms.CheckBox()
        Me.Filt1xxEvtPrgChk = New System.Windows.Forms.CheckBox()
        Me.ModEnvSmsPrgGpb = New System.Windows.Forms.GroupBox()
        Me.ResidencialPrgRb = New System.Windows.Forms.RadioButton()
        Me.RthSiaPrgRb = New System.Windows.Forms.RadioButton()
        Me.GrabarModEnvSmsBtn = New System.Windows.Forms.Button()
        Me.DestinosPrgGpb = New System.Windows.Forms.GroupBox()
        Me.MultiplesPrgRb = New System.Windows.Forms.RadioButton()
        Me.SecuencialPrgRb = New System.Windows.Forms.RadioButton()
        Me.GrabarDestinosBtn = New System.Windows.Forms.Button()
        Me.ProtocolosPrgGpb = New System.Windows.Forms.GroupBox()
        Me.SIA_TCP_PrgRb = New System.Windows.Forms.RadioButton()
        Me.SIA_UDP_PrgRb = New System.Windows.Forms.RadioButton()
        Me.L_TCP_PrgRb = New System.Windows.Forms.RadioButton()
        Me.L_UDP_PrgRb = New System.Windows.Forms.RadioButton()
        Me.GrabarProtocolosBtn = New System.Windows.Forms.Button()
        Me.CodActDesactGpbPrg = New System.Windows.Forms.GroupBox()
        Me.GrabarCodActDesactBtn = New System.Windows.Forms.Button()
        Me.CodActDesactPrgTxt = New System.Windows.Forms.TextBox()
        Me.ZoneTypesTabPrg = New System.Windows.Forms.TabPage()
        Me.SendZoneTypesBtnPrg = New System.Windows.Forms.Button()
        Me.DeselZoneTypeBtnPrg = New System.Windows.Forms.Button()
        Me.VerificacionTabPage = New System.Windows.Forms.TabPage()
        Me.TabControl2 = New System.Windows.Forms.TabControl()
        Me.CpuTab = New System.Windows.Forms.TabPage()
        Me.ReglasTabControl = New System.Windows.Forms.TabControl()
        Me.GeneralesVerTab = New System.Windows.Forms.TabPage()
        Me.GroupBox26 = New System.Windows.Forms.GroupBox()
        Me.VersionFirmwareTxt = New System.Windows.Forms.TextBox()
        Me.LeerVersionBtn = New System.Windows.Forms.Button()
        Me.MccMncGpbVer = New System.Windows.Forms.GroupBox()
        Me.MncMccTxt = New System.Windows.Forms.TextBox()
        Me.ApnUsedTxt = New System.Windows.Forms.TextBox()
        Me.ReadMncMccBtn = New System.Windows.Forms.Button()
        Me.iButtonGpbVer = New System.Windows.Forms.GroupBox()
        Me.iButtonTxtVer = New System.Windows.Forms.TextBox()
        Me.CorteMotorGpb = New System.Windows.Forms.GroupBox()
        Me.EnviarMotorBtn = New System.Windows.Forms.Button()
        Me.MotorOffRadioBtn = New System.Windows.Forms.RadioButton()
        Me.MotorOnRadioBtn = New System.Windows.Forms.RadioButton()
        Me.BuzzerGpb = New System.Windows.Forms.GroupBox()
        Me.EnviarBuzzerBtn = New System.Windows.Forms.Button()
        Me.BuzzerOffRadioBtn = New System.Windows.Forms.RadioButton()
        Me.BuzzerOnRadioBtn = New System.Windows.Forms.RadioButton()
        Me.GroupBox35 = New System.Windows.Forms.GroupBox()
        Me.AckVerTxt = New System.Windows.Forms.TextBox()
        Me.LeerReintentosAckBtn = New System.Windows.Forms.Button()
        Me.AhorroVerGpb = New System.Windows.Forms.GroupBox()
        Me.AhorroMaxVerChkBox = New System.Windows.Forms.CheckBox()
        Me.LeerAhorroBtn = New System.Windows.Forms.Button()
        Me.VelocidadesVerGpb = New System.Windows.Forms.GroupBox()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.UmbralHdopVerTxt = New System.Windows.Forms.TextBox()
        Me.Vel0VerTxt = New System.Windows.Forms.TextBox()
        Me.LeerVelocidadesBtn = New System.Windows.Forms.Button()
        Me.GroupBox32 = New System.Windows.Forms.GroupBox()
        Me.TimerxTxt = New System.Windows.Forms.TextBox()
        Me.LeerTimerxCmb = New System.Windows.Forms.ComboBox()
        Me.TimersListBox = New System.Windows.Forms.ListBox()
        Me.GroupBox31 = New System.Windows.Forms.GroupBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Temp2Txt = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Temp1Txt = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.SeñalGsmTxt = New System.Windows.Forms.TextBox()
        Me.CregActualTxt = New System.Windows.Forms.TextBox()
        Me.VoltBatIntTxt = New System.Windows.Forms.TextBox()
        Me.VoltBatExtTxt = New System.Windows.Forms.TextBox()
        Me.LeerAdcBtn = New System.Windows.Forms.Button()
        Me.GroupBox30 = New System.Windows.Forms.GroupBox()
        Me.Dns1VerTxt = New System.Windows.Forms.TextBox()
        Me.Dns0VerTxt = New System.Windows.Forms.TextBox()
        Me.PedirDnsBtn = New System.Windows.Forms.Button()
        Me.ApnsGpbVer = New System.Windows.Forms.GroupBox()
        Me.ApnSim2VerTxt = New System.Windows.Forms.TextBox()
        Me.LeerApnSim2Btn = New System.Windows.Forms.Button()
        Me.Apn3VerTxt = New System.Windows.Forms.TextBox()
        Me.LeerApn3Btn = New System.Windows.Forms.Button()
        Me.Apn2VerTxt = New System.Windows.Forms.TextBox()
        Me.LeerApn2Btn = New System.Windows.Forms.Button()
        Me.Apn1VerTxt = New System.Windows.Forms.TextBox()
        Me.LeerApn1Btn = New System.Windows.Forms.Button()
        Me.ApnSim1VerTxt = New System.Windows.Forms.TextBox()
        Me.LeerApnSim1Btn = New System.Windows.Forms.Button()
        Me.GroupBox28 = New System.Windows.Forms.GroupBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CregLimitVerTxt = New System.Windows.Forms.TextBox()
        Me.VectorXTxt = New System.Windows.Forms.TextBox()
        Me.LeerVectorxCmb = New System.Windows.Forms.ComboBox()
        Me.VectoresListBox = New System.Windows.Forms.ListBox()
        Me.GroupBox25 = New System.Windows.Forms.GroupBox()
        Me.NumSerieVerTxt = New System.Windows.Forms.TextBox()
        Me.LeerNumSerieBtn = New System.Windows.Forms.Button()
        Me.GroupBox27 = New System.Windows.Forms.GroupBox()
        Me.ID2VerTxt = New System.Windows.Forms.TextBox()
        Me.LeerId2Txt = New System.Windows.Forms.Button()
        Me.IDVerTxt = New System.Windows.Forms.TextBox()
        Me.LeerIdTxt = New System.Windows.Forms.Button()
        Me.ReglasVerTab = New System.Windows.Forms.TabPage()
        Me.PedirReglasBtn = New System.Windows.Forms.Button()
        Me.PanelLeerReglas = New System.Windows.Forms.Panel()
        Me.SmsReglasVerTab = New System.Windows.Forms.TabPage()
        Me.PanelSmsReglasVer = New System.Windows.Forms.Panel()
        Me.ConfigThVerTab = New System.Windows.Forms.TabPage()
        Me.PanicModeVerGpb = New System.Windows.Forms.GroupBox()
        Me.PanicoSonVerRb = New System.Windows.Forms.RadioButton()
        Me.PanicoSilVerRb = New System.Windows.Forms.RadioButton()
        Me.LeerPanicModeBtn = New System.Windows.Forms.Button()
        Me.EvtEntGpbVer = New System.Windows.Forms.GroupBox()
        Me.GroupBox14 = New System.Windows.Forms.GroupBox()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.PolPosEnt1XVerRb = New System.Windows.Forms.RadioButton()
        Me.PolNegEnt1XVerRb = New System.Windows.Forms.RadioButton()
        Me.Ent1XEvtNumTxtVer = New System.Windows.Forms.TextBox()
        Me.Ent1XEnableChkVer = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.PolPosEnt2XVerRb = New System.Windows.Forms.RadioButton()
        Me.PolNegEnt2XVerRb = New System.Windows.Forms.RadioButton()
        Me.Ent2XEvtNumTxtVer = New System.Windows.Forms.TextBox()
        Me.Ent2XEnableChkVer = New System.Windows.Forms.CheckBox()
        Me.SendEvtEntBtnVer = New System.Windows.Forms.Button()
        Me.OpcionesGeneralesVerGpb = New System.Windows.Forms.GroupBox()
        Me.Enable220VReportVerChk = New System.Windows.Forms.CheckBox()
        Me.OnlyMasterBypassVerChk = New System.Windows.Forms.CheckBox()
        Me.EnableBtnAwayVerChk = New System.Windows.Forms.CheckBox()
        Me.Leer015Btn = New System.Windows.Forms.Button()
        Me.EnableBtnStayVerChk = New System.Windows.Forms.CheckBox()
        Me.EnableBtnFireVerChk = New System.Windows.Forms.CheckBox()
        Me.EnableBtnMedicVerChk = New System.Windows.Forms.CheckBox()
        Me.EnablePanicAlarmVerChk = New System.Windows.Forms.CheckBox()
        Me.EnableBtnPanicoVerChk = New System.Windows.Forms.CheckBox()
        Me.ConfiguracionWifiGpbVer = New System.Windows.Forms.GroupBox()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.WiFiPassVerTxt = New System.Windows.Forms.TextBox()
        Me.ReadApConfigBtn = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.WiFiSsidVerTxt = New System.Windows.Forms.TextBox()
        Me.CidBusErrVerGpb = New System.Windows.Forms.GroupBox()
        Me.LeerCidBusErrBtn = New System.Windows.Forms.Button()
        Me.CidBusErrVerTxt = New System.Windows.Forms.TextBox()
        Me.CidTimer1VerGPB = New System.Windows.Forms.GroupBox()
        Me.LeerCidTimer1Btn = New System.Windows.Forms.Button()
        Me.CidTimer1VerTxt = New System.Windows.Forms.TextBox()
        Me.FiltrosSmsVerGpb = New System.Windows.Forms.GroupBox()
        Me.LeerFiltSmsBtn = New System.Windows.Forms.Button()
        Me.FiltRestVerGpb = New System.Windows.Forms.GroupBox()
        Me.Filt6xxRestVerChk = New System.Windows.Forms.CheckBox()
        Me.Filt5xxRestVerChk = New System.Windows.Forms.CheckBox()
        Me.Filt4xxRestVerChk = New System.Windows.Forms.CheckBox()
        Me.Filt3xxRestVerChk = New System.Windows.Forms.CheckBox()
        Me.Filt2xxRestVerChk = New System.Windows.Forms.CheckBox()
        Me.Filt1xxRestVerChk = New System.Windows.Forms.CheckBox()
        Me.FiltEvtVerGpb = New System.Windows.Forms.GroupBox()
        Me.Filt6xxEvtVerChk = New System.Windows.Forms.CheckBox()
        Me.Filt5xxEvtVerChk = New System.Windows.Forms.CheckBox()
        Me.Filt4xxEvtVerChk = New System.Windows.Forms.CheckBox()
        Me.Filt3xxEvtVerChk = New System.Windows.Forms.CheckBox()
        Me.Filt2xxEvtVerChk = New System.Windows.Forms.CheckBox()
        Me.Filt1xxEvtVerChk = New System.Windows.Forms.CheckBox()
        Me.ModEnvSmsVerGpb = New System.Windows.Forms.GroupBox()
        Me.ResidencialVerRb = New System.Windows.Forms.RadioButton()
        Me.RthSiaVerRb = New System.Windows.Forms.RadioButton()
        Me.LeerModEnvSmsBtn = New System.Windows.Forms.Button()
        Me.DestinosVerGpb = New System.Windows.Forms.GroupBox()
        Me.Multiples_VerRb = New System.Windows.Forms.RadioButton()
        Me.Secuencial_VerRb = New System.Windows.Forms.RadioButton()
        Me.LeerDestinosVerBtn = New System.Windows.Forms.Button()
        Me.ProtocolosVerGpb = New System.Windows.Forms.GroupBox()
        Me.SIA_TCP_VerRb = New System.Windows.Forms.RadioButton()
        Me.SIA_UDP_VerRb = New System.Windows.Forms.RadioButton()
        Me.L_TCP_VerRb = New System.Windows.Forms.RadioButton()
        Me.L_UDP_VerRb = New System.Windows.Forms.RadioButton()
        Me.LeerProtocoloBtn = New System.Windows.Forms.Button()
        Me.CodActDesactGpbVer = New System.Windows.Forms.GroupBox()
        Me.LeerCodActDesactBtn = New System.Windows.Forms.Button()
        Me.CodActDesactVerTxt = New System.Windows.Forms.TextBox()
        Me.GpsTab = New System.Windows.Forms.TabPage()
        Me.AutoScrollGpsRtb = New System.Windows.Forms.CheckBox()
        Me.GroupBox43 = New System.Windows.Forms.GroupBox()
        Me.EventosRtb = New System.Windows.Forms.RichTextBox()
        Me.GpsInfoBox = New System.Windows.Forms.GroupBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.VerMapaBtn = New System.Windows.Forms.Button()
        Me.Fix3DLbl = New System.Windows.Forms.Label()
        Me.DatosValidosLbl = New System.Windows.Forms.Label()
        Me.LeerGPSBtn = New System.Windows.Forms.Button()
        Me.SatelitesTxt = New System.Windows.Forms.TextBox()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.RumboTxt = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.VelocidadTxt = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.LongitudTxt = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.LatitudTxt = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.HoraUtcTxt = New System.Windows.Forms.TextBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.HdopTxt = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.FechaUtcTxt = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GprsSmsTab = New System.Windows.Forms.TabPage()
        Me.StartTcpBtn = New System.Windows.Forms.Button()
        Me.LogAutoScrollChk = New System.Windows.Forms.CheckBox()
        Me.LogRTB = New System.Windows.Forms.RichTextBox()
        Me.StartUdpBtn = New System.Windows.Forms.Button()
        Me.SendUdpTcpBtn = New System.Windows.Forms.Button()
        Me.MsgTxt = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LastContactIdGpb = New System.Windows.Forms.GroupBox()
        Me.LastContactIdLbl = New System.Windows.Forms.Label()
        Me.MetricasPanelAlarmaGpb = New System.Windows.Forms.GroupBox()
        Me.BateriaVehiculoVoltLbl = New System.Windows.Forms.Label()
        Me.SeñalGsmLbl = New System.Windows.Forms.Label()
        Me.BateriaInternaVoltLbl = New System.Windows.Forms.Label()
        Me.EstadoPanelAlarmaGpb = New System.Windows.Forms.GroupBox()
        Me.PanelActLbl = New System.Windows.Forms.Label()
        Me.SistemaLbl = New System.Windows.Forms.Label()
        Me.SirenaLbl = New System.Windows.Forms.Label()
        Me.IntrusionLbl = New System.Windows.Forms.Label()
        Me.BatIntLbl = New System.Windows.Forms.Label()
        Me.AlimExtLbl = New System.Windows.Forms.Label()
        Me.BusDatosLbl = New System.Windows.Forms.Label()
        Me.ErrorLogTabPage = New System.Windows.Forms.TabPage()
        Me.ErrorLogRtb = New System.Windows.Forms.RichTextBox()
        Me.SmsLogTab = New System.Windows.Forms.TabPage()
        Me.LogSMS_RTB = New System.Windows.Forms.RichTextBox()
        Me.ApagarEquipoBtn = New System.Windows.Forms.Button()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.OutPortGpb = New System.Windows.Forms.GroupBox()
        Me.TcpRadioBtn = New System.Windows.Forms.RadioButton()
        Me.SmsNumberTxt = New System.Windows.Forms.TextBox()
        Me.SmsRadioBtn = New System.Windows.Forms.RadioButton()
        Me.ComRadioBtn = New System.Windows.Forms.RadioButton()
        Me.UdpRadioBtn = New System.Windows.Forms.RadioButton()
        Me.DeviceSerialPort = New System.IO.Ports.SerialPort(Me.components)
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ProgramaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfiguracionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GuardarProgramacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CargarProgramacionToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SalirToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.IdActualTxt = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.IpRemotaLbl = New System.Windows.Forms.Label()
        Me.PuertoEscuchaLbl = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.UsarSoloEsteIdChk = New System.Windows.Forms.CheckBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TiempoUdpLbl = New System.Windows.Forms.Label()
        Me.PedirReglasBgw = New System.ComponentModel.BackgroundWorker()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.ActualizarProgChk = New System.Windows.Forms.CheckBox()
        Me.SmsSerialPort2 = New System.IO.Ports.SerialPort(Me.components)
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.ModeCmb = New System.Windows.Forms.ComboBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.TimerCOM = New System.Windows.Forms.Timer(Me.components)
        Me.GrabarTodoBtn = New System.Windows.Forms.Button()
        Me.GrabarPerfilBgw = New System.ComponentModel.BackgroundWorker()
        Me.TimerUDP = New System.Windows.Forms.Timer(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.LedComPB = New System.Windows.Forms.PictureBox()
        Me.TabControl1.SuspendLayout()
        Me.ProgTabPage.SuspendLayout()
        Me.ProgTab.SuspendLayout()
        Me.IdenTelTab.SuspendLayout()
        Me.ApnSim2GpbPrg.SuspendLayout()
        Me.AutoApnGpbPrg.SuspendLayout()
        Me.ApnSim1GpbPrg.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.VectoresGpB.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.VelAhorroTab.SuspendLayout()
        Me.VelocidadesGPB.SuspendLayout()
        Me.AhorrosGpb.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TimersTab.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.ReglasPrgTab.SuspendLayout()
        Me.SmsReglasProgTab.SuspendLayout()
        Me.ConfigThProgTab.SuspendLayout()
        Me.PanicModePrgGpb.SuspendLayout()
        Me.EvtEntGpbPrg.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.OpcionesGeneralesPrgGpb.SuspendLayout()
        Me.ConfiguracionWifiGpbPrg.SuspendLayout()
        Me.RemotoMasterGpbPrg.SuspendLayout()
        Me.GrabarRemotosGpbPrg.SuspendLayout()
        Me.CidBusErrPrgGpb.SuspendLayout()
        Me.CidTimer1PrgGPB.SuspendLayout()
        Me.FiltrosSmsPrgGpb.SuspendLayout()
        Me.FiltRestPrgGpb.SuspendLayout()
        Me.FiltEvtPrgGpb.SuspendLayout()
        Me.ModEnvSmsPrgGpb.SuspendLayout()
        Me.DestinosPrgGpb.SuspendLayout()
        Me.ProtocolosPrgGpb.SuspendLayout()
        Me.CodActDesactGpbPrg.SuspendLayout()
        Me.ZoneTypesTabPrg.SuspendLayout()
        Me.VerificacionTabPage.SuspendLayout()
        Me.TabControl2.SuspendLayout()
        Me.CpuTab.SuspendLayout()
        Me.ReglasTabControl.SuspendLayout()
        Me.GeneralesVerTab.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.MccMncGpbVer.SuspendLayout()
        Me.iButtonGpbVer.SuspendLayout()
        Me.CorteMotorGpb.SuspendLayout()
        Me.BuzzerGpb.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.AhorroVerGpb.SuspendLayout()
        Me.VelocidadesVerGpb.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.ApnsGpbVer.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.ReglasVerTab.SuspendLayout()
        Me.SmsReglasVerTab.SuspendLayout()
        Me.ConfigThVerTab.SuspendLayout()
        Me.PanicModeVerGpb.SuspendLayout()
        Me.EvtEntGpbVer.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.OpcionesGeneralesVerGpb.SuspendLayout()
        Me.ConfiguracionWifiGpbVer.SuspendLayout()
        Me.CidBusErrVerGpb.SuspendLayout()
        Me.CidTimer1VerGPB.SuspendLayout()
        Me.FiltrosSmsVerGpb.SuspendLayout()
        Me.FiltRestVerGpb.SuspendLayout()
        Me.FiltEvtVerGpb.SuspendLayout()
        Me.ModEnvSmsVerGpb.SuspendLayout()
        Me.DestinosVerGpb.SuspendLayout()
        Me.ProtocolosVerGpb.SuspendLayout()
        Me.CodActDesactGpbVer.SuspendLayout()
        Me.GpsTab.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GpsInfoBox.SuspendLayout()
        Me.GprsSmsTab.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.LastContactIdGpb.SuspendLayout()
        Me.MetricasPanelAlarmaGpb.SuspendLayout()
        Me.EstadoPanelAlarmaGpb.SuspendLayout()
        Me.ErrorLogTabPage.SuspendLayout()
        Me.SmsLogTab.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.OutPortGpb.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        CType(Me.LedComPB, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.ProgTabPage)
        Me.TabControl1.Controls.Add(Me.VerificacionTabPage)
        Me.TabControl1.Controls.Add(Me.ErrorLogTabPage)
        Me.TabControl1.Controls.Add(Me.SmsLogTab)
        Me.TabControl1.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl1.Location = New System.Drawing.Point(0, 52)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(890, 665)
        Me.TabControl1.TabIndex = 0
        '
        'ProgTabPage
        '
        Me.ProgTabPage.Controls.Add(Me.ProgTab)
        Me.ProgTabPage.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgTabPage.Location = New System.Drawing.Point(4, 25)
        Me.ProgTabPage.Name = "ProgTabPage"
        Me.ProgTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.ProgTabPage.Size = New System.Drawing.Size(882, 636)
        Me.ProgTabPage.TabIndex = 0
        Me.ProgTabPage.Text = "Programación"
        Me.ProgTabPage.UseVisualStyleBackColor = True
        '
        'ProgTab
        '
        Me.ProgTab.Controls.Add(Me.IdenTelTab)
        Me.ProgTab.Controls.Add(Me.VelAhorroTab)
        Me.ProgTab.Controls.Add(Me.TimersTab)
        Me.ProgTab.Controls.Add(Me.ReglasPrgTab)
        Me.ProgTab.Controls.Add(Me.SmsReglasProgTab)
        Me.ProgTab.Controls.Add(Me.ConfigThProgTab)
        Me.ProgTab.Controls.Add(Me.ZoneTypesTabPrg)
        Me.ProgTab.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgTab.Location = New System.Drawing.Point(3, 4)
        Me.ProgTab.Name = "ProgTab"
        Me.ProgTab.SelectedIndex = 0
        Me.ProgTab.Size = New System.Drawing.Size(870, 626)
        Me.ProgTab.TabIndex = 3
        '
        'IdenTelTab
        '
        Me.IdenTelTab.Controls.Add(Me.ApnSim2GpbPrg)
        Me.IdenTelTab.Controls.Add(Me.AutoApnGpbPrg)
        Me.IdenTelTab.Controls.Add(Me.ApnSim1GpbPrg)
        Me.IdenTelTab.Controls.Add(Me.GroupBox38)
        Me.IdenTelTab.Controls.Add(Me.GroupBox4)
        Me.IdenTelTab.Controls.Add(Me.GroupBox3)
        Me.IdenTelTab.Controls.Add(Me.GroupBox1)
        Me.IdenTelTab.Controls.Add(Me.VectoresGpB)
        Me.IdenTelTab.Controls.Add(Me.GroupBox2)
        Me.IdenTelTab.Location = New System.Drawing.Point(4, 22)
        Me.IdenTelTab.Name = "IdenTelTab"
        Me.IdenTelTab.Padding = New System.Windows.Forms.Padding(3)
        Me.IdenTelTab.Size = New System.Drawing.Size(862, 600)
        Me.IdenTelTab.TabIndex = 0
        Me.IdenTelTab.Text = "Ident/Teléfonos"
        Me.IdenTelTab.UseVisualStyleBackColor = True
        '
        'ApnSim2GpbPrg
        '
        Me.ApnSim2GpbPrg.Controls.Add(Me.Label32)
        Me.ApnSim2GpbPrg.Controls.Add(Me.PasswordSim2Txt)
        Me.ApnSim2GpbPrg.Controls.Add(Me.GrabarApnSim2Btn)
        Me.ApnSim2GpbPrg.Controls.Add(Me.Label33)
        Me.ApnSim2GpbPrg.Controls.Add(Me.Label34)
        Me.ApnSim2GpbPrg.Controls.Add(Me.UserSim2Txt)
        Me.ApnSim2GpbPrg.Controls.Add(Me.ApnSim2Txt)
        Me.ApnSim2GpbPrg.ForeColor = System.Drawing.Color.Blue
        Me.ApnSim2GpbPrg.Location = New System.Drawing.Point(546, 6)
        Me.ApnSim2GpbPrg.Name = "ApnSim2GpbPrg"
        Me.ApnSim2GpbPrg.Size = New System.Drawing.Size(310, 105)
        Me.ApnSim2GpbPrg.TabIndex = 8
        Me.ApnSim2GpbPrg.TabStop = False
        Me.ApnSim2GpbPrg.Text = "APN SIM 2"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(7, 79)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(53, 13)
        Me.Label32.TabIndex = 6
        Me.Label32.Text = "Password"
        '
        'PasswordSim2Txt
        '
        Me.PasswordSim2Txt.Location = New System.Drawing.Point(76, 76)
        Me.PasswordSim2Txt.MaxLength = 29
        Me.PasswordSim2Txt.Name = "PasswordSim2Txt"
        Me.PasswordSim2Txt.Size = New System.Drawing.Size(105, 20)
        Me.PasswordSim2Txt.TabIndex = 2
        Me.PasswordSim2Txt.Text = "wap"
        Me.PasswordSim2Txt.WordWrap = False
        '
        'GrabarApnSim2Btn
        '
        Me.GrabarApnSim2Btn.Location = New System.Drawing.Point(187, 50)
        Me.GrabarApnSim2Btn.Name = "GrabarApnSim2Btn"
        Me.GrabarApnSim2Btn.Size = New System.Drawing.Size(113, 44)
        Me.GrabarApnSim2Btn.TabIndex = 4
        Me.GrabarApnSim2Btn.Tag = "Profile"
        Me.GrabarApnSim2Btn.Text = "Grabar"
        Me.GrabarApnSim2Btn.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.ForeColor = System.Drawing.Color.Black
        Me.Label33.Location = New System.Drawing.Point(7, 51)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(43, 13)
        Me.Label33.TabIndex = 3
        Me.Label33.Text = "Usuario"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.ForeColor = System.Drawing.Color.Black
        Me.Label34.Location = New System.Drawing.Point(7, 24)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(29, 13)
        Me.Label34.TabIndex = 2
        Me.Label34.Text = "APN"
        '
        'UserSim2Txt
        '
        Me.UserSim2Txt.Location = New System.Drawing.Point(76, 48)
        Me.UserSim2Txt.MaxLength = 29
        Me.UserSim2Txt.Name = "UserSim2Txt"
        Me.UserSim2Txt.Size = New System.Drawing.Size(105, 20)
        Me.UserSim2Txt.TabIndex = 1
        Me.UserSim2Txt.Text = "wap"
        Me.UserSim2Txt.WordWrap = False
        '
        'ApnSim2Txt
        '
        Me.ApnSim2Txt.Location = New System.Drawing.Point(76, 20)
        Me.ApnSim2Txt.MaxLength = 29
        Me.ApnSim2Txt.Name = "ApnSim2Txt"
        Me.ApnSim2Txt.Size = New System.Drawing.Size(224, 20)
        Me.ApnSim2Txt.TabIndex = 0
        Me.ApnSim2Txt.Text = "internet.ctimovil.com.ar"
        Me.ApnSim2Txt.WordWrap = False
        '
        'AutoApnGpbPrg
        '
        Me.AutoApnGpbPrg.Controls.Add(Me.ApnNumAutoCmb)
        Me.AutoApnGpbPrg.Controls.Add(Me.Label22)
        Me.AutoApnGpbPrg.Controls.Add(Me.Label21)
        Me.AutoApnGpbPrg.Controls.Add(Me.CompaniaTelAutoTxt)
        Me.AutoApnGpbPrg.Controls.Add(Me.Label18)
        Me.AutoApnGpbPrg.Controls.Add(Me.PasswordxAutoTxt)
        Me.AutoApnGpbPrg.Controls.Add(Me.GrabarAutoApnBtn)
        Me.AutoApnGpbPrg.Controls.Add(Me.Label19)
        Me.AutoApnGpbPrg.Controls.Add(Me.Label20)
        Me.AutoApnGpbPrg.Controls.Add(Me.UserxAutoTxt)
        Me.AutoApnGpbPrg.Controls.Add(Me.ApnxAutoTxt)
        Me.AutoApnGpbPrg.ForeColor = System.Drawing.Color.Blue
        Me.AutoApnGpbPrg.Location = New System.Drawing.Point(408, 169)
        Me.AutoApnGpbPrg.Name = "AutoApnGpbPrg"
        Me.AutoApnGpbPrg.Size = New System.Drawing.Size(310, 136)
        Me.AutoApnGpbPrg.TabIndex = 7
        Me.AutoApnGpbPrg.TabStop = False
        Me.AutoApnGpbPrg.Text = "AutoAPN"
        '
        'ApnNumAutoCmb
        '
        Me.ApnNumAutoCmb.FormattingEnabled = True
        Me.ApnNumAutoCmb.Items.AddRange(New Object() {"1", "2", "3"})
        Me.ApnNumAutoCmb.Location = New System.Drawing.Point(245, 21)
        Me.ApnNumAutoCmb.Name = "ApnNumAutoCmb"
        Me.ApnNumAutoCmb.Size = New System.Drawing.Size(55, 21)
        Me.ApnNumAutoCmb.TabIndex = 4
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(184, 24)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(44, 13)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "APN Nº"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(7, 23)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(54, 13)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "Compania"
        '
        'CompaniaTelAutoTxt
        '
        Me.CompaniaTelAutoTxt.Location = New System.Drawing.Point(77, 20)
        Me.CompaniaTelAutoTxt.MaxLength = 29
        Me.CompaniaTelAutoTxt.Name = "CompaniaTelAutoTxt"
        Me.CompaniaTelAutoTxt.Size = New System.Drawing.Size(105, 20)
        Me.CompaniaTelAutoTxt.TabIndex = 0
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(7, 107)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(53, 13)
        Me.Label18.TabIndex = 6
        Me.Label18.Text = "Password"
        '
        'PasswordxAutoTxt
        '
        Me.PasswordxAutoTxt.Location = New System.Drawing.Point(77, 104)
        Me.PasswordxAutoTxt.MaxLength = 29
        Me.PasswordxAutoTxt.Name = "PasswordxAutoTxt"
        Me.PasswordxAutoTxt.Size = New System.Drawing.Size(105, 20)
        Me.PasswordxAutoTxt.TabIndex = 3
        Me.PasswordxAutoTxt.Text = "wap"
        Me.PasswordxAutoTxt.WordWrap = False
        '
        'GrabarAutoApnBtn
        '
        Me.GrabarAutoApnBtn.Enabled = False
        Me.GrabarAutoApnBtn.Location = New System.Drawing.Point(187, 81)
        Me.GrabarAutoApnBtn.Name = "GrabarAutoApnBtn"
        Me.GrabarAutoApnBtn.Size = New System.Drawing.Size(113, 44)
        Me.GrabarAutoApnBtn.TabIndex = 5
        Me.GrabarAutoApnBtn.Text = "Grabar"
        Me.GrabarAutoApnBtn.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(7, 79)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(43, 13)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "Usuario"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(7, 51)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 13)
        Me.Label20.TabIndex = 2
        Me.Label20.Text = "APN"
        '
        'UserxAutoTxt
        '
        Me.UserxAutoTxt.Location = New System.Drawing.Point(77, 76)
        Me.UserxAutoTxt.MaxLength = 29
        Me.UserxAutoTxt.Name = "UserxAutoTxt"
        Me.UserxAutoTxt.Size = New System.Drawing.Size(105, 20)
        Me.UserxAutoTxt.TabIndex = 2
        Me.UserxAutoTxt.Text = "wap"
        Me.UserxAutoTxt.WordWrap = False
        '
        'ApnxAutoTxt
        '
        Me.ApnxAutoTxt.Location = New System.Drawing.Point(77, 48)
        Me.ApnxAutoTxt.MaxLength = 29
        Me.ApnxAutoTxt.Name = "ApnxAutoTxt"
        Me.ApnxAutoTxt.Size = New System.Drawing.Size(224, 20)
        Me.ApnxAutoTxt.TabIndex = 1
        Me.ApnxAutoTxt.Text = "internet.gprs.unifon.com.ar"
        Me.ApnxAutoTxt.WordWrap = False
        '
        'ApnSim1GpbPrg
        '
        Me.ApnSim1GpbPrg.Controls.Add(Me.AutoAPNChk)
        Me.ApnSim1GpbPrg.Controls.Add(Me.Label17)
        Me.ApnSim1GpbPrg.Controls.Add(Me.PasswordSim1Txt)
        Me.ApnSim1GpbPrg.Controls.Add(Me.GrabarApnSim1Btn)
        Me.ApnSim1GpbPrg.Controls.Add(Me.Label15)
        Me.ApnSim1GpbPrg.Controls.Add(Me.Label16)
        Me.ApnSim1GpbPrg.Controls.Add(Me.UserSim1Txt)
        Me.ApnSim1GpbPrg.Controls.Add(Me.ApnSim1Txt)
        Me.ApnSim1GpbPrg.ForeColor = System.Drawing.Color.Blue
        Me.ApnSim1GpbPrg.Location = New System.Drawing.Point(230, 6)
        Me.ApnSim1GpbPrg.Name = "ApnSim1GpbPrg"
        Me.ApnSim1GpbPrg.Size = New System.Drawing.Size(310, 142)
        Me.ApnSim1GpbPrg.TabIndex = 6
        Me.ApnSim1GpbPrg.TabStop = False
        Me.ApnSim1GpbPrg.Text = "APN SIM 1"
        '
        'AutoAPNChk
        '
        Me.AutoAPNChk.AutoSize = True
        Me.AutoAPNChk.Checked = True
        Me.AutoAPNChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoAPNChk.Location = New System.Drawing.Point(7, 21)
        Me.AutoAPNChk.Name = "AutoAPNChk"
        Me.AutoAPNChk.Size = New System.Drawing.Size(70, 17)
        Me.AutoAPNChk.TabIndex = 7
        Me.AutoAPNChk.Text = "AutoAPN"
        Me.AutoAPNChk.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(7, 97)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(53, 13)
        Me.Label17.TabIndex = 6
        Me.Label17.Text = "Password"
        '
        'PasswordSim1Txt
        '
        Me.PasswordSim1Txt.Location = New System.Drawing.Point(76, 98)
        Me.PasswordSim1Txt.MaxLength = 29
        Me.PasswordSim1Txt.Name = "PasswordSim1Txt"
        Me.PasswordSim1Txt.Size = New System.Drawing.Size(105, 20)
        Me.PasswordSim1Txt.TabIndex = 2
        Me.PasswordSim1Txt.WordWrap = False
        '
        'GrabarApnSim1Btn
        '
        Me.GrabarApnSim1Btn.Location = New System.Drawing.Point(187, 72)
        Me.GrabarApnSim1Btn.Name = "GrabarApnSim1Btn"
        Me.GrabarApnSim1Btn.Size = New System.Drawing.Size(113, 44)
        Me.GrabarApnSim1Btn.TabIndex = 4
        Me.GrabarApnSim1Btn.Tag = "Profile"
        Me.GrabarApnSim1Btn.Text = "Grabar"
        Me.GrabarApnSim1Btn.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(7, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(43, 13)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "Usuario"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(7, 45)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 13)
        Me.Label16.TabIndex = 2
        Me.Label16.Text = "APN"
        '
        'UserSim1Txt
        '
        Me.UserSim1Txt.Location = New System.Drawing.Point(76, 70)
        Me.UserSim1Txt.MaxLength = 29
        Me.UserSim1Txt.Name = "UserSim1Txt"
        Me.UserSim1Txt.Size = New System.Drawing.Size(105, 20)
        Me.UserSim1Txt.TabIndex = 1
        Me.UserSim1Txt.Tag = ""
        Me.UserSim1Txt.WordWrap = False
        '
        'ApnSim1Txt
        '
        Me.ApnSim1Txt.Location = New System.Drawing.Point(76, 42)
        Me.ApnSim1Txt.MaxLength = 29
        Me.ApnSim1Txt.Name = "ApnSim1Txt"
        Me.ApnSim1Txt.Size = New System.Drawing.Size(224, 20)
        Me.ApnSim1Txt.TabIndex = 0
        Me.ApnSim1Txt.Text = "AutoAPN"
        Me.ApnSim1Txt.WordWrap = False
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.BorrarPendientesBtn)
        Me.GroupBox38.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox38.Location = New System.Drawing.Point(222, 420)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(180, 66)
        Me.GroupBox38.TabIndex = 5
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "Pendientes"
        '
        'BorrarPendientesBtn
        '
        Me.BorrarPendientesBtn.ForeColor = System.Drawing.Color.Black
        Me.BorrarPendientesBtn.Location = New System.Drawing.Point(24, 17)
        Me.BorrarPendientesBtn.Name = "BorrarPendientesBtn"
        Me.BorrarPendientesBtn.Size = New System.Drawing.Size(139, 39)
        Me.BorrarPendientesBtn.TabIndex = 0
        Me.BorrarPendientesBtn.Text = "Borrar Pendientes"
        Me.BorrarPendientesBtn.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.GrabarDefaultBtn)
        Me.GroupBox4.Controls.Add(Me.ResetGeneralBtn)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox4.Location = New System.Drawing.Point(7, 420)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(210, 66)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Reset General"
        '
        'GrabarDefaultBtn
        '
        Me.GrabarDefaultBtn.ForeColor = System.Drawing.Color.Black
        Me.GrabarDefaultBtn.Location = New System.Drawing.Point(15, 17)
        Me.GrabarDefaultBtn.Name = "GrabarDefaultBtn"
        Me.GrabarDefaultBtn.Size = New System.Drawing.Size(76, 39)
        Me.GrabarDefaultBtn.TabIndex = 1
        Me.GrabarDefaultBtn.Text = "Default"
        Me.GrabarDefaultBtn.UseVisualStyleBackColor = True
        '
        'ResetGeneralBtn
        '
        Me.ResetGeneralBtn.ForeColor = System.Drawing.Color.Black
        Me.ResetGeneralBtn.Location = New System.Drawing.Point(111, 17)
        Me.ResetGeneralBtn.Name = "ResetGeneralBtn"
        Me.ResetGeneralBtn.Size = New System.Drawing.Size(82, 39)
        Me.ResetGeneralBtn.TabIndex = 0
        Me.ResetGeneralBtn.Text = "Reset"
        Me.ResetGeneralBtn.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.GrabarDnsBtn)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label3)
        Me.GroupBox3.Controls.Add(Me.DNS2Txt)
        Me.GroupBox3.Controls.Add(Me.DNS1Txt)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox3.Location = New System.Drawing.Point(408, 311)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(262, 82)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "DNS"
        '
        'GrabarDnsBtn
        '
        Me.GrabarDnsBtn.Location = New System.Drawing.Point(167, 24)
        Me.GrabarDnsBtn.Name = "GrabarDnsBtn"
        Me.GrabarDnsBtn.Size = New System.Drawing.Size(79, 44)
        Me.GrabarDnsBtn.TabIndex = 2
        Me.GrabarDnsBtn.Text = "Grabar"
        Me.GrabarDnsBtn.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(7, 52)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(36, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "DNS2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(7, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "DNS1"
        '
        'DNS2Txt
        '
        Me.DNS2Txt.Location = New System.Drawing.Point(56, 49)
        Me.DNS2Txt.MaxLength = 15
        Me.DNS2Txt.Name = "DNS2Txt"
        Me.DNS2Txt.Size = New System.Drawing.Size(105, 20)
        Me.DNS2Txt.TabIndex = 1
        Me.DNS2Txt.WordWrap = False
        '
        'DNS1Txt
        '
        Me.DNS1Txt.Location = New System.Drawing.Point(56, 21)
        Me.DNS1Txt.MaxLength = 15
        Me.DNS1Txt.Name = "DNS1Txt"
        Me.DNS1Txt.Size = New System.Drawing.Size(105, 20)
        Me.DNS1Txt.TabIndex = 0
        Me.DNS1Txt.WordWrap = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.GrabarId2Btn)
        Me.GroupBox1.Controls.Add(Me.Id2NuevoTxt)
        Me.GroupBox1.Controls.Add(Me.Id2NuevoLbl)
        Me.GroupBox1.Controls.Add(Me.GrabarIdBtn)
        Me.GroupBox1.Controls.Add(Me.IdNuevoTxt)
        Me.GroupBox1.Controls.Add(Me.IdNuevoLbl)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Red
        Me.GroupBox1.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(218, 73)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Identificación/Alias"
        '
        'GrabarId2Btn
        '
        Me.GrabarId2Btn.ForeColor = System.Drawing.Color.Black
        Me.GrabarId2Btn.Location = New System.Drawing.Point(137, 46)
        Me.GrabarId2Btn.Name = "GrabarId2Btn"
        Me.GrabarId2Btn.Size = New System.Drawing.Size(75, 23)
        Me.GrabarId2Btn.TabIndex = 6
        Me.GrabarId2Btn.Text = "Grabar ID2"
        Me.GrabarId2Btn.UseVisualStyleBackColor = True
        '
        'Id2NuevoTxt
        '
        Me.Id2NuevoTxt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Id2NuevoTxt.Location = New System.Drawing.Point(7, 47)
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub

End Class
