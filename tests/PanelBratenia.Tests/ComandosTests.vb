'Comandos de programacion: cada boton deja su comando donde lo pone SendData (el log, con el
'puerto COM cerrado) y las negativas muestran su mensaje.
Public Class ComandosTests
    Inherits PruebaDeFormulario

    Private Function Enviado(Comando As String) As Boolean
        Return Form.LogRTB.Text.Contains("Comando no enviado: " & Comando & "*")
    End Function

    <Fact>
    Sub LasReglasEnvianYLeen()
        Form.ModeCmb.SelectedItem = "T1700LP"
        Dim Regla As ControlRegla = Form.PanelModificacionReglas.Controls("ModReglaCtrl10")
        Pulsar(Regla.SendBtn)
        Assert.True(Enviado("!L0130101001Q"))
        Pulsar(CType(Form.PanelLeerReglas.Controls("LeerReglaCtrl10"), ControlRegla).SendBtn)
        Assert.True(Enviado("!L013110"))
    End Sub

    <Fact>
    Sub ElNumeroDeReglaSeRellenaYSeControla()
        Form.ModeCmb.SelectedItem = "T1700LP"
        Dim Regla As ControlRegla = Form.PanelModificacionReglas.Controls("ModReglaCtrl20")
        Regla.NumeroReglaTxt.Text = ""
        Privado(Regla, "NumeroReglaTxt_LostFocus", Regla, EventArgs.Empty)
        Assert.Equal("20", Regla.NumeroReglaTxt.Text)
        Regla.NumeroReglaTxt.Text = "7"
        Privado(Regla, "NumeroReglaTxt_LostFocus", Regla, EventArgs.Empty)
        Assert.Equal("07", Regla.NumeroReglaTxt.Text)
        Dim Tecla As New KeyPressEventArgs("a"c)
        Privado(Regla, "NumeroReglaTxt_KeyPress", Regla, Tecla)
        Assert.Equal(vbNullChar, Tecla.KeyChar)
        Regla.NumeroReglaTxt.Text = "x"
        Assert.Equal({"El valor ingresado no es numero.(00-99)"}, Modales(Sub() Pulsar(Regla.SendBtn)))
        'El cuadro queda con el foco: al cerrar el formulario perderia el foco con un valor no numerico.
        Regla.NumeroReglaTxt.Text = "20"
    End Sub

    'Los loaders de los tres modelos deshabilitan los textos SMS: se habilitan como lo haria el modelo
    'que los use.
    <Fact>
    Sub LosTextosSmsSeGrabanYLeen()
        Dim Grabar As ControlSms = Form.PanelSmsReglasProg.Controls("ModSmsReglaProg03")
        Dim Leer As ControlSms = Form.PanelSmsReglasVer.Controls("ModSmsReglaVer03")
        Grabar.Enabled = True
        Leer.Enabled = True
        Pulsar(Grabar.GrabarLeerTextoBtn)
        Assert.True(Enviado("!L013203(EV03)"))
        Pulsar(Leer.GrabarLeerTextoBtn)
        Assert.True(Enviado("!L013303"))
        Grabar.TextoSmsTxt.Text = "Puerta (1)"
        Assert.Equal({"No estan permitidos los parentesis en el cuerpo del mensaje."}, Modales(Sub() Pulsar(Grabar.GrabarLeerTextoBtn)))
        Grabar.TextoSmsTxt.Text = ""
        Dim Antes As String = Form.LogRTB.Text
        Pulsar(Grabar.GrabarLeerTextoBtn)
        Assert.Equal(Antes, Form.LogRTB.Text)
    End Sub

    'Los loaders de los tres modelos deshabilitan los tipos de zona: se habilitan como lo haria el
    'modelo que los use.
    <Fact>
    Sub LosTiposDeZonaSeEnvianYSeDeseleccionan()
        Form.SendZoneTypesBtnPrg.Enabled = True
        Form.DeselZoneTypeBtnPrg.Enabled = True
        Dim Zona5 As TiposDeZonas = Form.ZoneTypesTabPrg.Controls("ModZoneTypePrg5")
        Dim Zona12 As TiposDeZonas = Form.ZoneTypesTabPrg.Controls("ModZoneTypePrg12")
        Zona5.ComboBox1.SelectedIndex = 3
        Zona12.ComboBox1.SelectedIndex = 0
        Pulsar(Form.SendZoneTypesBtnPrg)
        Assert.True(Enviado("!HS01010503"))
        Pulsar(Form.DeselZoneTypeBtnPrg)
        Assert.Equal(-1, Zona5.ComboBox1.SelectedIndex)
        Assert.Equal("Seleccionar", Zona5.ComboBox1.Text)
    End Sub

    <Fact>
    Sub LosEventosDeEntradaCambianDeEntradaYSeEnvian()
        Form.Ent2PrgRb.Checked = True
        Assert.Equal("131", Form.EntXEvtNumTxtPrg.Text)
        Form.PolNegEntXPrgRb.Checked = True
        Pulsar(Form.SendEvtEntBtnPrg)
        Assert.True(Enviado("!HS0029NB131"))
        Form.Ent1PrgRb.Checked = True
        Assert.Equal("13A", Form.EntXEvtNumTxtPrg.Text)
        Pulsar(Form.SendEvtEntBtnVer)
        Assert.True(Enviado("!HS0030"))
        Form.EntXEvtNumTxtPrg.Text = "13"
        Assert.Equal({"El evento debe tener tres digitos numericos."}, Modales(Sub() Pulsar(Form.SendEvtEntBtnPrg)))
    End Sub

    <Fact>
    Sub ElModoPanicoSeEnviaYSeLee()
        Pulsar(Form.SendPanicModeBtn)
        Assert.True(Enviado("!HS0035N"))
        Pulsar(Form.LeerPanicModeBtn)
        Assert.True(Enviado("!HS0036"))
    End Sub

    'Button2 esta oculto en el diseñador; se muestra solo para pulsarlo.
    <Fact>
    Sub LaListaDeComandosSeGeneraSinEnviar()
        Form.ModeCmb.SelectedItem = "T1700LP"
        Form.Button2.Visible = True
        Pulsar(Form.Button2)
        Assert.Equal(6, Form.LogRTB.Lines.Count(Function(l) l.Contains("Comando generado: L0130")))
        Assert.Contains("Comando generado: L0130101001Q", Form.LogRTB.Text)
        Assert.DoesNotContain("no enviado", Form.LogRTB.Text)
    End Sub

End Class
