'Puerto serie del equipo (COM) y SMS por el modem GSM, sin hardware serie.
Public Class SerieSmsTests
    Inherits PruebaDeFormulario

    ''' <summary>
    ''' The base constructor sets DeviceCOM to COM15, which this test expects not to open; the
    ''' failure must be logged and the form must stay visible with a LED image set.
    ''' </summary>
    <Fact>
    Sub UnPuertoQueNoAbreVaAlLogDeErroresYElProgramaSigue()
        Assert.Contains("No se pudo abrir el puerto COM15", Form.ErrorLogRtb.Text)
        Assert.NotNull(Form.LedComPB.Image)
        Assert.True(Form.Visible)
    End Sub

    <Fact>
    Sub ConElPuertoCerradoElComandoNoSeEnvia()
        Form.MsgTxt.Text = "HS0036"
        Pulsar(Form.SendUdpTcpBtn)
        ' AddComProtocol frames "!HS0036" for COM; TrimEnd leaves out trailing whitespace of the
        ' framed text from the comparison.
        Dim Enmarcado As String = Privado(Form, "AddComProtocol", "!HS0036")
        Assert.Contains("Puerto COM cerrado. Comando no enviado: " & Enmarcado.TrimEnd(), Form.LogRTB.Text)
    End Sub

    <Fact>
    Sub LoQueLlegaPorComSeRegistraPorLineasCompletas()
        ' The chunk has one complete line and the fragment "RHS00"; only the complete line is
        ' logged, and the fragment is kept until the next chunk completes it as RHS0035*1B.
        Privado(Form, "RecibirCOM", "RHS0036*1A" & vbCrLf & "RHS00")
        Assert.Contains("RX COM: RHS0036*1A", Form.LogRTB.Text)
        Assert.DoesNotContain("RX COM: RHS00" & vbCrLf, Form.LogRTB.Text)
        Privado(Form, "RecibirCOM", "35*1B" & vbCrLf)
        Assert.Contains("RX COM: RHS0035*1B", Form.LogRTB.Text)
    End Sub

    'Sin numero: el mensaje y nada enviado; con numero pero sin modem: el log de errores.
    <Fact>
    Sub ElSmsSinNumeroOSinModemNoSeEnvia()
        Form.SmsRadioBtn.Checked = True
        Form.MsgTxt.Text = "HS0036"
        Form.SmsNumberTxt.Text = ""
        ' With no number, the message box is the only effect, and no COM13 error shows that no
        ' send was attempted.
        Assert.Equal({"No ha escrito el numero al que enviar el SMS!"}, Modales(Sub() Pulsar(Form.SendUdpTcpBtn)))
        Assert.DoesNotContain("COM13", Form.ErrorLogRtb.Text)
        Form.SmsNumberTxt.Text = "1155550000"
        Pulsar(Form.SendUdpTcpBtn)
        Assert.Contains("No se pudo enviar el SMS por COM13", Form.ErrorLogRtb.Text)
    End Sub

    <Fact>
    Sub LasRespuestasDelModemVanAlLogDeSms()
        'Lo que sigue al "> " que el modem da a AT+CMGS.
        Privado(Form, "RecibirModem", " " & vbCrLf & "+CMGS: 7" & vbCrLf & vbCrLf & "OK" & vbCrLf)
        ' Blank lines in the reply are dropped, so two lines remain, each ending in a space and
        ' the modem's text; the reply also goes to the dated SMS_Log file.
        Assert.Equal(2, Form.LogSMS_RTB.Lines.Count(Function(l) l.Length > 0))
        Assert.EndsWith(" +CMGS: 7", Form.LogSMS_RTB.Lines(0))
        Assert.EndsWith(" OK", Form.LogSMS_RTB.Lines(1))
        Dim Archivo As String = Path.Combine(Application.StartupPath, "SMS_Log", Format(Now, "yyyy-MM-dd") & ".txt")
        Assert.Contains("+CMGS: 7", File.ReadAllText(Archivo))
    End Sub

End Class
