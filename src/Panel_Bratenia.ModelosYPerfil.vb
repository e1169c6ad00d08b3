' Adapts the form to the device model chosen in ModeCmb. Each loader shows, hides, enables or
' retitles the same group boxes, resets the TimerPanel controls to model-specific names and second
' counts, and enables or disables the rule, SMS-rule and zone-type controls. TimerListLoader
' rebuilds the verification list from whichever timers are left enabled, so every loader calls it
' after its timer loop. CargarPerfil reads a Nombre=Valor text file; its Modelo line selects a
' combo item, which raises SelectedIndexChanged and runs the matching loader in the middle of the
' load. ZoneTypesLoad creates the TiposDeZonas controls that the loaders later disable, so only
' zones already added when a loader runs are affected by it.
Partial Public Class Panel_Bratenia
    Inherits Form

#Region "Loaders"

    ''' <summary>
    ''' Sets the form up for T1700LP: vector 5 stays usable, and the second-ID controls, event
    ''' inputs, activation codes, protocols, SMS sending, panic mode, Wi-Fi and general options are
    ''' hidden. The savings, speed and APN groups are shown. Unlike the other two loaders, its timer
    ''' and rule loops have no fallback branch, so any TimerPanel or ControlRegla whose name is not
    ''' listed keeps the state left by a previous loader or by the designer.
    ''' </summary>
    Private Sub T1700LP_Loader()


        Vector5RadioBtn.Enabled = True
        Ip5AliasTxt.Enabled = True
        IP5Txt.Enabled = True

        LeerVectorxCmb.Items.Clear()
        LeerVectorxCmb.Items.AddRange("Todos,Vector 0,Vector 1,Vector 2,Vector 3,Vector 4,Vector 5".Split(","c))
        Id2NuevoTxt.Visible = False
        Id2NuevoLbl.Visible = False
        GrabarId2Btn.Visible = False
        ID2VerTxt.Visible = False
        LeerId2Txt.Visible = False

        '-----------Corte de motor / Buzzer--------------
        CorteMotorGpb.Text = "Corte motor"
        ' For this model the group keeps its motor-cut title but is disabled, while the buzzer
        ' group is enabled. The radio texts are still set here because TH100 and TH100W overwrite
        ' them with Activar and Desactivar.
        CorteMotorGpb.Enabled = False
        MotorOffRadioBtn.Text = "Prender"
        MotorOnRadioBtn.Text = "Apagar"
        ' BuzzerGpb.Text is set only in this loader. The other loaders just disable the group, so
        ' its title stays as it was last set.
        BuzzerGpb.Text = "Buzzer"
        BuzzerGpb.Enabled = True


        '-----Eventos de entrada-------
        EvtEntGpbVer.Visible = False
        EvtEntGpbPrg.Visible = False
        RemotoMasterGpbPrg.Visible = False
        GrabarRemotosGpbPrg.Visible = False
        iButtonGpbVer.Visible = False

        '-----Estado Panel y alarma-----
        EstadoPanelAlarmaGpb.Enabled = False
        MetricasPanelAlarmaGpb.Enabled = False
        LastContactIdGpb.Enabled = False

        '-----Codigos de Activacion/Desactivacion-----
        CodActDesactGpbVer.Visible = False
        CodActDesactGpbPrg.Visible = False

        '-----Protocolos------------
        ProtocolosPrgGpb.Visible = False
        ProtocolosVerGpb.Visible = False

        '-----Envio de SMS-------
        ModEnvSmsPrgGpb.Visible = False
        ModEnvSmsVerGpb.Visible = False
        DestinosPrgGpb.Visible = False
        FiltrosSmsPrgGpb.Visible = False
        CidTimer1PrgGPB.Visible = False
        CidBusErrPrgGpb.Visible = False
        FiltrosSmsVerGpb.Visible = False
        CidTimer1VerGPB.Visible = False
        CidBusErrVerGpb.Visible = False
        DestinosVerGpb.Visible = False

        '----Panic Mode----
        PanicModePrgGpb.Visible = False
        PanicModeVerGpb.Visible = False

        '----Ahorros y velocidades------
        AhorrosGpb.Visible = True
        AhorroVerGpb.Visible = True
        VelocidadesGPB.Visible = True
        VelocidadesVerGpb.Visible = True


        '-----------------------------Timers------------------------------
        For Each ctrltimer As TimerPanel In TimersTab.Controls.OfType(Of TimerPanel)()
            ' Timers are matched by exact name, Timer0 to Timer15. Seven end up enabled: Timer0 at
            ' 0 s, Timer1 at 60 s, Timer8 at 150 s, Timer9 at 21600 s (6 h), Timer11 at 43200 s
            ' (12 h), Timer12 at 300 s (5 min) and Timer15 at 0 s. The rest are disabled with 0 s
            ' and an empty name, and a panel with any other name is left untouched.
            If ctrltimer.Name = "Timer0" Then
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = "Reporte Periodico"
                ctrltimer.Enabled = True
            ElseIf ctrltimer.Name = "Timer1" Then
                ctrltimer.Segundos = 60
                ctrltimer.Enabled = True
                ctrltimer.NombreTimerTxt.Text = "En contacto EV20"
            ElseIf ctrltimer.Name = "Timer2" Then
                ctrltimer.Segundos = 0
                ctrltimer.Enabled = False
                ctrltimer.NombreTimerTxt.Text = ""
            ElseIf ctrltimer.Name = "Timer3" Then
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            ElseIf ctrltimer.Name = "Timer4" Then
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            ElseIf ctrltimer.Name = "Timer5" Then
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            ElseIf ctrltimer.Name = "Timer6" Then
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            ElseIf ctrltimer.Name = "Timer7" Then
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            ElseIf ctrltimer.Name = "Timer8" Then
                ctrltimer.Enabled = True
                ctrltimer.Segundos = 150
                ctrltimer.NombreTimerTxt.Text = "Tiempo Encendido"

            ElseIf ctrltimer.Name = "Timer9" Then
                ctrltimer.Enabled = True
                ctrltimer.Segundos = 21600
                ctrltimer.NombreTimerTxt.Text = "Tiempo Apagado"


            ElseIf ctrltimer.Name = "Timer10" Then
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False

            ElseIf ctrltimer.Name = "Timer11" Then
                ctrltimer.Segundos = 43200
                ctrltimer.NombreTimerTxt.Text = "Reset de Modem"
                ctrltimer.Enabled = True

            ElseIf ctrltimer.Name = "Timer12" Then
                ctrltimer.Segundos = 300
                ctrltimer.NombreTimerTxt.Text = "Restauracion de Corte de Motor"
                ctrltimer.Enabled = True

            ElseIf ctrltimer.Name = "Timer13" Then
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            ElseIf ctrltimer.Name = "Timer14" Then
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            ElseIf ctrltimer.Name = "Timer15" Then
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = "Seguimiento"
                ctrltimer.Enabled = True

            End If
        Next
        ' Must run after the loop, because it lists only the panels whose Enabled is now True. For
        ' example, Timer1 shows as its TimerBox text followed by ": En contacto EV20 (60 seg.)".
        TimerListLoader()

        '------Buscar Reglas------
        PedirReglasBtn.Enabled = True

        ' Rules are matched on the end of the name, so any name ending in a listed suffix takes
        ' that branch. Suffixes 10, 20, 21, 37, 38 and 45 are enabled and the other listed
        ' suffixes are disabled. Suffixes not in the list, such as 01 or 08, keep their previous
        ' state, which after TH100 or TH100W is disabled.
        For Each ctrlFrameL As ControlRegla In PanelLeerReglas.Controls.OfType(Of ControlRegla)()

            If ctrlFrameL.Name.EndsWith("03") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("04") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("05") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("06") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("07") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("09") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("10") Then
                ctrlFrameL.Enabled = True
            ElseIf ctrlFrameL.Name.EndsWith("13") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("14") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("15") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("17") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("20") Then
                ctrlFrameL.Enabled = True
            ElseIf ctrlFrameL.Name.EndsWith("21") Then
                ctrlFrameL.Enabled = True
            ElseIf ctrlFrameL.Name.EndsWith("24") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("25") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("28") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("36") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("37") Then
                ctrlFrameL.Enabled = True
            ElseIf ctrlFrameL.Name.EndsWith("38") Then
                ctrlFrameL.Enabled = True
            ElseIf ctrlFrameL.Name.EndsWith("40") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("41") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("45") Then
                ctrlFrameL.Enabled = True
            ElseIf ctrlFrameL.Name.EndsWith("47") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("48") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("49") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("50") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("53") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("54") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("55") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("56") Then
                ctrlFrameL.Enabled = False
            ElseIf ctrlFrameL.Name.EndsWith("57") Then
                ctrlFrameL.Enabled = False

            End If

        Next


        '------Modificar Reglas------
        For Each ctrlFrameP As ControlRegla In PanelModificacionReglas.Controls.OfType(Of ControlRegla)()

            ' Uses the same suffix table as the read panel, so both panels agree for every listed
            ' rule. A change to one table needs the same change to the other.
            If ctrlFrameP.Name.EndsWith("03") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("04") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("05") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("06") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("07") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("09") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("10") Then
                ctrlFrameP.Enabled = True
            ElseIf ctrlFrameP.Name.EndsWith("13") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("14") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("15") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("17") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("20") Then
                ctrlFrameP.Enabled = True
            ElseIf ctrlFrameP.Name.EndsWith("21") Then
                ctrlFrameP.Enabled = True
            ElseIf ctrlFrameP.Name.EndsWith("24") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("25") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("28") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("36") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("37") Then
                ctrlFrameP.Enabled = True
            ElseIf ctrlFrameP.Name.EndsWith("38") Then
                ctrlFrameP.Enabled = True
            ElseIf ctrlFrameP.Name.EndsWith("40") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("41") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("45") Then
                ctrlFrameP.Enabled = True
            ElseIf ctrlFrameP.Name.EndsWith("47") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("48") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("49") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("50") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("53") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("54") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("55") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("56") Then
                ctrlFrameP.Enabled = False
            ElseIf ctrlFrameP.Name.EndsWith("57") Then
                ctrlFrameP.Enabled = False

            End If

        Next

        '-----Reglas Mensajes SMS-----
        For Each ctrlSmsPrg As ControlSms In PanelSmsReglasProg.Controls.OfType(Of ControlSms)()
            ' All three loaders disable both SMS rule panels, so these controls are never enabled
            ' by model selection.
            ctrlSmsPrg.Enabled = False
        Next
        For Each ctrlSmsVer As ControlSms In PanelSmsReglasVer.Controls.OfType(Of ControlSms)()
            ctrlSmsVer.Enabled = False
        Next

        '-----GPS-----
        GpsInfoBox.Enabled = True

        '-----Configuraciones Wifi-----
        ConfiguracionWifiGpbPrg.Visible = False
        ConfiguracionWifiGpbVer.Visible = False

        '-----APN's------
        ApnSim1GpbPrg.Visible = True
        ApnSim2GpbPrg.Visible = True
        AutoApnGpbPrg.Visible = True
        ApnsGpbVer.Visible = True
        MccMncGpbVer.Visible = True

        ' Every loader ends by selecting vector 0 and then sets the SMS view group and SMS radio.
        ' T1700LP and TH100 enable these, and TH100W disables them.
        Vector0RadioBtn.Select()
        ModEnvSmsVerGpb.Enabled = True
        SmsRadioBtn.Enabled = True

        OpcionesGeneralesVerGpb.Visible = False
        OpcionesGeneralesPrgGpb.Visible = False

        ' The zone-type buttons and every TiposDeZonas are disabled by all three loaders. OfType
        ' walks the current Controls collection, so only zones ZoneTypesLoad has already added are
        ' reached.
        SendZoneTypesBtnPrg.Enabled = False
        DeselZoneTypeBtnPrg.Enabled = False
        For Each ctrlZoneType As TiposDeZonas In ZoneTypesTabPrg.Controls.OfType(Of TiposDeZonas)()

            ctrlZoneType.Enabled = False

        Next

    End Sub

    ''' <summary>
    ''' Sets the form up for TH100: vector 5 stays usable, and the second-ID controls, event inputs,
    ''' activation codes, protocols, SMS sending and panic mode are shown. The motor-cut group is
    ''' reused as an enabled Alarma group with the buzzer disabled, and savings and speeds are
    ''' hidden. Every timer and every rule gets a state here, so the result does not depend on which
    ''' model was loaded before.
    ''' </summary>
    Private Sub TH100_Loader()

        Vector5RadioBtn.Enabled = True
        Ip5AliasTxt.Enabled = True
        IP5Txt.Enabled = True

        LeerVectorxCmb.Items.Clear()
        LeerVectorxCmb.Items.AddRange("Todos,Vector 0,Vector 1,Vector 2,Vector 3,Vector 4,Vector 5".Split(","c))
        Id2NuevoTxt.Visible = True
        Id2NuevoLbl.Visible = True
        GrabarId2Btn.Visible = True
        ID2VerTxt.Visible = True
        LeerId2Txt.Visible = True

        '-----------Corte de motor / Alarma--------------
        CorteMotorGpb.Text = "Alarma"
        ' The Text changes turn the motor-cut controls into alarm controls, with MotorOnRadioBtn
        ' reading Activar and MotorOffRadioBtn reading Desactivar.
        CorteMotorGpb.Enabled = True
        MotorOnRadioBtn.Text = "Activar"
        MotorOffRadioBtn.Text = "Desactivar"
        BuzzerGpb.Enabled = False


        '-----Eventos de entrada-------
        EvtEntGpbVer.Visible = True
        EvtEntGpbPrg.Visible = True
        RemotoMasterGpbPrg.Visible = False
        GrabarRemotosGpbPrg.Visible = False
        iButtonGpbVer.Visible = False

        '-----Estado Panel y alarma-----
        EstadoPanelAlarmaGpb.Enabled = True
        MetricasPanelAlarmaGpb.Enabled = True
        LastContactIdGpb.Enabled = True

        '-----Codigos de Activacion/Desactivacion-----
        CodActDesactGpbVer.Visible = True
        CodActDesactGpbPrg.Visible = True

        '-----Protocolos------------
        ProtocolosPrgGpb.Visible = True
        ProtocolosVerGpb.Visible = True

        '-----Envio de SMS-------
        ModEnvSmsPrgGpb.Visible = True
        ModEnvSmsVerGpb.Visible = True
        DestinosPrgGpb.Visible = True
        FiltrosSmsPrgGpb.Visible = True
        CidTimer1PrgGPB.Visible = True
        CidBusErrPrgGpb.Visible = True
        FiltrosSmsVerGpb.Visible = True
        CidTimer1VerGPB.Visible = True
        CidBusErrVerGpb.Visible = True
        DestinosVerGpb.Visible = True

        '----Panic Mode----
        PanicModePrgGpb.Visible = True
        PanicModeVerGpb.Visible = True

        '----Ahorros y velocidades------
        AhorrosGpb.Visible = False
        AhorroVerGpb.Visible = False
        VelocidadesGPB.Visible = False
        VelocidadesVerGpb.Visible = False


        '-----------------------------Timers------------------------------
        For Each ctrltimer As TimerPanel In TimersTab.Controls.OfType(Of TimerPanel)()
            ' Only Timer1 (900 s, 15 min) and Timer2 (0 s) are enabled, named as the two partition
            ' periodic timers. The branch for an empty name sets 43200 s but leaves the panel
            ' disabled, so it stays out of the list. Every other panel falls to the Else and is
            ' reset to 0 s, no name, disabled.
            If ctrltimer.Name = "Timer0" Then
                ctrltimer.Segundos = 0
                ctrltimer.Enabled = False
                ctrltimer.NombreTimerTxt.Text = ""
            ElseIf ctrltimer.Name = "Timer1" Then
                ctrltimer.Segundos = 900
                ctrltimer.Enabled = True
                ctrltimer.NombreTimerTxt.Text = "Timer periodico Part. 1"
            ElseIf ctrltimer.Name = "Timer2" Then
                ctrltimer.Segundos = 0
                ctrltimer.Enabled = True
                ctrltimer.NombreTimerTxt.Text = "Timer periodico Part. 2"
            ElseIf ctrltimer.Name = "" Then
                ctrltimer.Segundos = 43200
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            Else
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            End If
        Next
        ' After this loader the verification list holds entries only for Timer1 and Timer2.
        TimerListLoader()

        '------Buscar Reglas------
        PedirReglasBtn.Enabled = False

        '------Modificar Reglas------
        For Each ctrlFrameP As ControlRegla In PanelModificacionReglas.Controls.OfType(Of ControlRegla)()
            ' Rule reading and editing are both switched off for this model, along with the
            ' request button above.
            ctrlFrameP.Enabled = False
        Next

        For Each ctrlFrameL As ControlRegla In PanelLeerReglas.Controls.OfType(Of ControlRegla)()
            ctrlFrameL.Enabled = False
        Next

        '-----Reglas Mensajes SMS-----
        For Each ctrlSmsPrg As ControlSms In PanelSmsReglasProg.Controls.OfType(Of ControlSms)()
            ctrlSmsPrg.Enabled = False
        Next
        For Each ctrlSmsVer As ControlSms In PanelSmsReglasVer.Controls.OfType(Of ControlSms)()
            ctrlSmsVer.Enabled = False
        Next

        '-----GPS-----
        GpsInfoBox.Enabled = False

        '-----Configuraciones Wifi-----
        ConfiguracionWifiGpbPrg.Visible = False
        ConfiguracionWifiGpbVer.Visible = False

        '-----APN's------
        ApnSim1GpbPrg.Visible = True
        ApnSim2GpbPrg.Visible = True
        AutoApnGpbPrg.Visible = True
        ApnsGpbVer.Visible = True
        MccMncGpbVer.Visible = True

        Vector0RadioBtn.Select()
        ModEnvSmsVerGpb.Enabled = True
        SmsRadioBtn.Enabled = True

        OpcionesGeneralesVerGpb.Visible = False
        OpcionesGeneralesPrgGpb.Visible = False

        SendZoneTypesBtnPrg.Enabled = False
        DeselZoneTypeBtnPrg.Enabled = False
        For Each ctrlZoneType As TiposDeZonas In ZoneTypesTabPrg.Controls.OfType(Of TiposDeZonas)()

            ctrlZoneType.Enabled = False

        Next
    End Sub

    ''' <summary>
    ''' Sets the form up for TH100W/TH200W. Like TH100, it shows the second-ID, activation-code,
    ''' protocol and SMS groups and uses the Alarma group. Unlike TH100, it disables vector 5, hides
    ''' event inputs and panic mode, shows the Wi-Fi groups instead of the APN groups, and disables
    ''' the SMS view group and SMS radio. Its timer Else branch resets every unlisted panel.
    ''' </summary>
    Private Sub TH100W_Loader()

        Vector5RadioBtn.Enabled = False
        Ip5AliasTxt.Enabled = False
        IP5Txt.Enabled = False

        LeerVectorxCmb.Items.Clear()
        LeerVectorxCmb.Items.AddRange("Todos,Vector 0,Vector 1,Vector 2,Vector 3,Vector 4".Split(","c))
        Id2NuevoTxt.Visible = True
        Id2NuevoLbl.Visible = True
        GrabarId2Btn.Visible = True
        ID2VerTxt.Visible = True
        LeerId2Txt.Visible = True

        '-----------Corte de motor / Alarma--------------
        CorteMotorGpb.Text = "Alarma"
        CorteMotorGpb.Enabled = True
        MotorOnRadioBtn.Text = "Activar"
        MotorOffRadioBtn.Text = "Desactivar"
        BuzzerGpb.Enabled = False


        '-----Eventos de entrada-------
        EvtEntGpbVer.Visible = False
        EvtEntGpbPrg.Visible = False
        RemotoMasterGpbPrg.Visible = False
        GrabarRemotosGpbPrg.Visible = False
        iButtonGpbVer.Visible = False

        '-----Estado Panel y alarma-----
        EstadoPanelAlarmaGpb.Enabled = True
        MetricasPanelAlarmaGpb.Enabled = True
        LastContactIdGpb.Enabled = True

        '-----Codigos de Activacion/Desactivacion-----
        CodActDesactGpbVer.Visible = True
        CodActDesactGpbPrg.Visible = True

        '-----Protocolos------------
        ProtocolosPrgGpb.Visible = True
        ProtocolosVerGpb.Visible = True

        '-----Envio de SMS-------
        ModEnvSmsPrgGpb.Visible = True
        ModEnvSmsVerGpb.Visible = True
        DestinosPrgGpb.Visible = True
        FiltrosSmsPrgGpb.Visible = True
        CidTimer1PrgGPB.Visible = True
        CidBusErrPrgGpb.Visible = True
        FiltrosSmsVerGpb.Visible = True
        CidTimer1VerGPB.Visible = True
        CidBusErrVerGpb.Visible = True
        DestinosVerGpb.Visible = True

        '----Panic Mode----
        PanicModePrgGpb.Visible = False
        PanicModeVerGpb.Visible = False

        '----Ahorros y velocidades------
        AhorrosGpb.Visible = False
        AhorroVerGpb.Visible = False
        VelocidadesGPB.Visible = False
        VelocidadesVerGpb.Visible = False

        '-----------------------------Timers------------------------------
        For Each ctrltimer As TimerPanel In TimersTab.Controls.OfType(Of TimerPanel)()
            ' Timer1 is the only enabled timer (900 s). Timer11 gets 43200 s but stays disabled
            ' and unnamed, so it is left out of the verification list. Every other panel is reset
            ' to 0 s, no name, disabled.
            If ctrltimer.Name = "Timer1" Then
                ctrltimer.Segundos = 900
                ctrltimer.Enabled = True
                ctrltimer.NombreTimerTxt.Text = "Timer periodico"
            ElseIf ctrltimer.Name = "Timer11" Then
                ctrltimer.Segundos = 43200
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            Else
                ctrltimer.Segundos = 0
                ctrltimer.NombreTimerTxt.Text = ""
                ctrltimer.Enabled = False
            End If
        Next
        TimerListLoader()

        '------Buscar Reglas------
        PedirReglasBtn.Enabled = False

        '------Modificar Reglas------
        For Each ctrlFrameP As ControlRegla In PanelModificacionReglas.Controls.OfType(Of ControlRegla)()
            ctrlFrameP.Enabled = False
        Next

        For Each ctrlFrameL As ControlRegla In PanelLeerReglas.Controls.OfType(Of ControlRegla)()
            ctrlFrameL.Enabled = False
        Next

        '-----Reglas Mensajes SMS-----
        For Each ctrlSmsPrg As ControlSms In PanelSmsReglasProg.Controls.OfType(Of ControlSms)()
            ctrlSmsPrg.Enabled = False
        Next
        For Each ctrlSmsVer As ControlSms In PanelSmsReglasVer.Controls.OfType(Of ControlSms)()
            ctrlSmsVer.Enabled = False
        Next

        '-----GPS-----
        GpsInfoBox.Enabled = False

        '-----Configuraciones Wifi-----
        ConfiguracionWifiGpbPrg.Visible = True
        ConfiguracionWifiGpbVer.Visible = True

        '-----APN's------
        ApnSim1GpbPrg.Visible = False
        ApnSim2GpbPrg.Visible = False
        AutoApnGpbPrg.Visible = False
        ApnsGpbVer.Visible = False
        MccMncGpbVer.Visible = False

        Vector0RadioBtn.Select()
        ' This loader also turns off the SMS view group and SMS radio that the other two loaders
        ' enable.
        ModEnvSmsVerGpb.Enabled = False
        SmsRadioBtn.Enabled = False

        OpcionesGeneralesVerGpb.Visible = False
        OpcionesGeneralesPrgGpb.Visible = False

        SendZoneTypesBtnPrg.Enabled = False
        DeselZoneTypeBtnPrg.Enabled = False
        For Each ctrlZoneType As TiposDeZonas In ZoneTypesTabPrg.Controls.OfType(Of TiposDeZonas)()

            ctrlZoneType.Enabled = False

        Next
    End Sub

#End Region

#Region "Modelo, perfil y configuracion"

    'Cada modelo de ModeCmb que tiene loader lo corre; los demas dejan la pantalla como esta.
    Private Sub ModeCmb_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles ModeCmb.SelectedIndexChanged
        ' SelectedItem is an Object compared with string literals, so the match is on the item
        ' text exactly as stored in the combo, including the slash in TH100W/TH200W. This handler
        ' also runs when CargarPerfil sets SelectedItem, but not when the item already selected is
        ' set again.
        Select Case ModeCmb.SelectedItem
            Case "T1700LP"
                T1700LP_Loader()
            Case "TH100"
                TH100_Loader()
            Case "TH100W/TH200W"
                TH100W_Loader()
        End Select
    End Sub

    'Lista en Verificacion los timers habilitados del modelo: numero, nombre y segundos.
    Private Sub TimerListLoader()
        ' The list is rebuilt from scratch on each call, so repeated calls do not duplicate
        ' entries. Entries follow the order of TimersTab.Controls, not the timer number.
        TimersListBox.Items.Clear()
        For Each ctrltimer As TimerPanel In TimersTab.Controls.OfType(Of TimerPanel)()
            ' In Windows Forms, Enabled also reads False when a parent container is disabled, so
            ' the list depends on TimersTab being enabled as well as on the loaders.
            If ctrltimer.Enabled Then
                TimersListBox.Items.Add(String.Format("{0}: {1} ({2} seg.)", ctrltimer.TimerBox.Text, ctrltimer.NombreTimerTxt.Text, ctrltimer.Segundos))
            End If
        Next
    End Sub

    'Agrega los tipos de zona ModZoneTypePrg1 a ModZoneTypePrg16, en dos columnas sobre los botones.
    Private Sub ZoneTypesLoad()
        ' The column is (Zona-1)\8 and the row is (Zona-1) Mod 8, spaced 189 px across and 45 px
        ' down. Zona 1 sits at (7, 7), Zona 8 at (7, 322), Zona 9 at (196, 7) and Zona 16 at (196,
        ' 322).
        For Zona As Integer = 1 To 16
            Dim ZoneType As New TiposDeZonas
            ' Each call adds 16 new controls. Calling it again adds a second set with the same
            ' names, and Controls.Find in CargarPerfil would then return both sets.
            ZoneType.Name = "ModZoneTypePrg" & Zona
            ZoneType.Label1.Text = "Zona " & Zona
            ZoneType.Location = New Point(7 + ((Zona - 1) \ 8) * 189, 7 + ((Zona - 1) Mod 8) * 45)
            ZoneTypesTabPrg.Controls.Add(ZoneType)
        Next
    End Sub

    ''' <summary>
    ''' Carga un perfil: un archivo de texto con lineas Nombre=Valor. Modelo=[item de ModeCmb] elige
    ''' el modelo y es lo que devuelve; cualquier otra linea pone el valor en el control de ese
    ''' nombre (Checked en casillas y botones de opcion, Text en los demas).
    ''' </summary>
    Private Function CargarPerfil(ByVal Archivo As String) As String
        ' Stays empty when the file has no Modelo line, and holds the last one when there are
        ' several.
        Dim Modelo As String = ""
        ' ReadAllLines reads the whole file first, so a missing or unreadable file throws here
        ' before anything is applied.
        For Each Linea As String In System.IO.File.ReadAllLines(Archivo)
            Dim Igual As Integer = Linea.IndexOf("="c)
            ' Igual is -1 for a line with no '=' and 0 for a line starting with '=', so both are
            ' skipped. For "Modelo=TH100", Igual is 6, Nombre becomes "Modelo" and Valor becomes
            ' "TH100".
            If Igual < 1 Then Continue For
            Dim Nombre As String = Linea.Substring(0, Igual).Trim
            ' Only the name is trimmed. The value keeps any spaces, which then reach the control
            ' text or the model compared against the ModeCmb items.
            Dim Valor As String = Linea.Substring(Igual + 1)
            If Nombre = "Modelo" Then
                Modelo = Valor
                ' Setting SelectedItem raises SelectedIndexChanged when the selection changes,
                ' which runs that model's loader immediately. Values set by lines before the
                ' Modelo line can therefore be overwritten by the loader, while lines after it win
                ' over the loader's defaults.
                ModeCmb.SelectedItem = Valor
            Else
                ' Find with True searches all nested containers and returns every control with
                ' that name, so a name repeated inside several user controls sets all of them. A
                ' name that matches nothing makes the line do nothing.
                For Each Ctl As Control In Me.Controls.Find(Nombre, True)
                    If TypeOf Ctl Is CheckBox Then
                        ' CBool converts strings such as True or False. A value it cannot convert
                        ' throws, which ends the load with the earlier lines already applied.
                        CType(Ctl, CheckBox).Checked = CBool(Valor)
                    ElseIf TypeOf Ctl Is RadioButton Then
                        CType(Ctl, RadioButton).Checked = CBool(Valor)
                    Else
                        ' Any other control type, combo boxes and group boxes included, gets the
                        ' raw value as its Text.
                        Ctl.Text = Valor
                    End If
                Next
            End If
        Next
        ' The caller gets the raw Modelo value, even when it matched no combo item.
        Return Modelo
    End Function

    Private Sub ConfiguracionToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ConfiguracionToolStripMenuItem.Click
        ' Opens the configuration dialog modally with this form as owner. Using disposes it once
        ' ShowDialog returns, and the dialog result is not read.
        Using Configuracion As New ConfiguracionPanel
            Configuracion.ShowDialog(Me)
        End Using
    End Sub

#End Region

End Class
