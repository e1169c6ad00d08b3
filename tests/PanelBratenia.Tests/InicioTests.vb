'Arranque, modelo, configuracion y perfil.
Public Class InicioTests
    Inherits PruebaDeFormulario

    ''' <summary>
    ''' The base constructor clears PerfilUsuario, so the title ends in the default profile, and
    ''' Abrir has already shown the form, so Panel_Bratenia_Load has run before any of these checks.
    ''' </summary>
    <Fact>
    Sub ArrancaConTituloCarpetasYPaneles()
        Assert.StartsWith("Panel Bratenia - Version " & Form.ProductVersion, Form.Text)
        Assert.EndsWith("- Perfil Default", Form.Text)
        For Each Carpeta As String In {"Log", "ErrorLog", "SMS_Log"}
            Assert.True(Directory.Exists(Path.Combine(Application.StartupPath, Carpeta)), Carpeta)
        Next
        ' The two rule panels and the two SMS panels each hold 31 controls, while timers and zone
        ' types hold 16 each; TH100 is the model selected when no profile is given.
        Assert.Equal(31, Form.PanelModificacionReglas.Controls.OfType(Of ControlRegla).Count)
        Assert.Equal(31, Form.PanelLeerReglas.Controls.OfType(Of ControlRegla).Count)
        Assert.Equal(31, Form.PanelSmsReglasProg.Controls.OfType(Of ControlSms).Count)
        Assert.Equal(31, Form.PanelSmsReglasVer.Controls.OfType(Of ControlSms).Count)
        Assert.Equal(16, Form.TimersTab.Controls.OfType(Of TimerPanel).Count)
        Assert.Equal(16, Form.ZoneTypesTabPrg.Controls.OfType(Of TiposDeZonas).Count)
        Assert.Equal("TH100", Form.ModeCmb.SelectedItem)
    End Sub

    'Mono no levanta FirstChanceException (mono/mono#21111): se le pasa al manejador lo que le
    'pasaria el runtime, desde el hilo del formulario y desde otro.
    <Fact>
    Sub LasExcepcionesDeCualquierHiloVanAlLogDeErrores()
        ' MainExceptionHandler is private, so it is called through Privado with Nothing as sender
        ' and the same event arguments the runtime would build.
        Dim Avisar = Sub(Texto As String) Privado(Form, "MainExceptionHandler", Nothing,
            New Runtime.ExceptionServices.FirstChanceExceptionEventArgs(New InvalidOperationException(Texto)))
        Avisar("falla del hilo del formulario")
        ' This call comes from a thread other than the form's, and its text may reach ErrorLogRtb
        ' later, so the check below polls with Esperar for up to 5 seconds.
        Dim Hilo As New Threading.Thread(Sub() Avisar("falla de otro hilo"))
        Hilo.Start()
        Hilo.Join()
        Assert.True(Esperar(Function() Form.ErrorLogRtb.Text.Contains("falla de otro hilo")))
        Assert.Contains("InvalidOperationException: falla del hilo del formulario", Form.ErrorLogRtb.Text)
        ' The error file is named after today's date in yyyy-MM-dd form under ErrorLog, and the
        ' name is worked out when the assert runs.
        Dim Archivo As String = Path.Combine(Application.StartupPath, "ErrorLog", Format(Now, "yyyy-MM-dd") & ".txt")
        Assert.Contains("falla de otro hilo", File.ReadAllText(Archivo))
    End Sub

    <Fact>
    Sub CadaModeloCorreSuLoader()
        ' The asserts follow the assignment directly, so changing SelectedItem must run the
        ' model's loader before it returns.
        Form.ModeCmb.SelectedItem = "T1700LP"
        Assert.True(Form.PanelModificacionReglas.Controls("ModReglaCtrl10").Enabled)
        Assert.False(Form.PanelModificacionReglas.Controls("ModReglaCtrl03").Enabled)
        Assert.Contains(Form.TimersListBox.Items.Cast(Of String), Function(t) t.Contains("Tiempo Encendido") AndAlso t.Contains("150"))

        ' This model disables rule control 10 and Vector5 and leaves exactly one timer, the
        ' 900-second periodic one.
        Form.ModeCmb.SelectedItem = "TH100W/TH200W"
        Assert.False(Form.PanelModificacionReglas.Controls("ModReglaCtrl10").Enabled)
        Assert.False(Form.Vector5RadioBtn.Enabled)
        Assert.Equal({"Timer 1: Timer periodico (900 seg.)"}, Form.TimersListBox.Items.Cast(Of String))

        Form.ModeCmb.SelectedItem = "TH400"
        Assert.False(Form.Vector5RadioBtn.Enabled)

        ' Going back to TH100 brings Vector5 back and gives exactly two timers, so a loader must
        ' replace the list from the previous model rather than add to it.
        Form.ModeCmb.SelectedItem = "TH100"
        Assert.True(Form.Vector5RadioBtn.Enabled)
        Assert.Equal(2, Form.TimersListBox.Items.Count)
    End Sub

    <Fact>
    Sub ConfiguracionRevisaYGuardaElPuertoUdp()
        ' ConfiguracionPanel writes the port to the settings, so the old value is kept here and
        ' put back in Finally.
        Dim Anterior As UInteger = Ajustes.UDP_Port
        Dim Colores As New List(Of Drawing.Color)
        ' The dialog opens modally from the menu click, so Modales' timer reaches it inside that
        ' click, runs the handler and closes it; Single then requires that exactly one modal
        ' window opened, titled Configuracion.
        Dim Textos = Modales(Sub() Form.ConfiguracionToolStripMenuItem.PerformClick(),
                            Sub(Ventana)
                                Dim Config As ConfiguracionPanel = CType(Ventana, ConfiguracionPanel)
                                ' 70000 is above 65535, the largest UDP port, and must turn the
                                ' box Salmon; 8095 is valid, must clear that color and is the
                                ' value that ends up saved.
                                Config.UdpPortTxt.Text = "70000"
                                Colores.Add(Config.UdpPortTxt.BackColor)
                                Config.UdpPortTxt.Text = "8095"
                                Colores.Add(Config.UdpPortTxt.BackColor)
                            End Sub)
        Try
            Assert.Equal("Configuracion", Textos.Single)
            Assert.Equal(Drawing.Color.Salmon, Colores(0))
            Assert.NotEqual(Drawing.Color.Salmon, Colores(1))
            Assert.Equal(8095UI, Ajustes.UDP_Port)
        Finally
            Ajustes.UDP_Port = Anterior
        End Try
    End Sub

    'ConfiguracionPanel guarda y recarga en cada eleccion de puerto: los demas ajustes siguen.
    <Fact>
    Sub GuardarYRecargarConservaLosDemasAjustes()
        Dim Reglas As String = Ajustes.NombreReglas
        Ajustes.Save()
        Ajustes.Reload()
        ' A changed SMSCOM must survive a Save and Reload, and NombreReglas must come back
        ' unchanged; SMSCOM is then set back to COM13, the value the base constructor sets.
        Ajustes.SMSCOM = "COM14"
        Ajustes.Save()
        Ajustes.Reload()
        Assert.Equal("COM14", Ajustes.SMSCOM)
        Assert.Equal(Reglas, Ajustes.NombreReglas)
        Ajustes.SMSCOM = "COM13"
        Ajustes.Save()
    End Sub

    <Fact>
    Sub ElPerfilEligeElModeloYCargaLosControles()
        Dim Perfil As String = Path.GetTempFileName()
        ' The profile is written as plain Key=Value lines naming the model and two control values.
        File.WriteAllLines(Perfil, {"Modelo=T1700LP", "IdActualTxt=4321", "UsarSoloEsteIdChk=True"})
        ' Closing the form the base constructor opened disposes the My.Forms default instance, so
        ' Abrir gets a fresh one whose Load reads the new profile.
        Dispose()
        Ajustes.PerfilUsuario = Perfil
        Try
            Dim Cargado = Abrir()
            Assert.EndsWith(" - T1700LP", Cargado.Text)
            Assert.Equal("4321", Cargado.IdActualTxt.Text)
            Assert.True(Cargado.UsarSoloEsteIdChk.Checked)
            Assert.True(Cargado.PanelModificacionReglas.Controls("ModReglaCtrl10").Enabled)
        Finally
            ' Closing the new default instance here means the base Dispose finds its own form
            ' already disposed and skips it.
            Panel_Bratenia.My.MyProject.Forms.Panel_Bratenia.Close()
            Ajustes.PerfilUsuario = ""
            File.Delete(Perfil)
        End Try
    End Sub

End Class
