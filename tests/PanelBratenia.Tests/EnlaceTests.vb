'Enlace con el equipo por UDP y TCP: escucha, recepcion con ACK y envio de comandos.
Public Class EnlaceTests
    Inherits PruebaDeFormulario

    ''' <summary>
    ''' The form listens on this port for both links; the TCP tests connect to the same number.
    ''' </summary>
    Private ReadOnly Puerto As Integer = PuertoLibre()
    ''' <summary>
    ''' The test's own device socket: bound to loopback port 0 so the system picks a free port, it
    ''' sends reports to the form and reads back ACKs and commands.
    ''' </summary>
    Private ReadOnly Equipo As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))

    Public Sub New()
        ' Set before any Start button is pressed, so each test's form opens Puerto.
        Ajustes.UDP_Port = CUInt(Puerto)
        ' A Receive that gets nothing throws after 3000 ms instead of blocking the test forever.
        Equipo.Client.ReceiveTimeout = 3000
    End Sub

    'Trama del equipo con su checksum, calculado por el programa.
    Private Function Trama(Contenido As String) As String
        ' The checksum comes from the form's own CalculateChk over everything up to ";*", so a
        ' frame built here passes the form's check; for example, "RGP…;ID=1234;#00AB" becomes
        ' ">RGP…;ID=1234;#00AB;*" plus the checksum plus "<".
        Contenido = ">" & Contenido & ";*"
        Return Contenido & Privado(Form, "CalculateChk", Contenido) & "<"
    End Function

    Private Sub Reportar(Texto As String)
        Dim Bytes() As Byte = Text.Encoding.ASCII.GetBytes(Texto)
        Equipo.Send(Bytes, Bytes.Length, New IPEndPoint(IPAddress.Loopback, Puerto))
    End Sub

    Private Function Recibido() As String
        Dim Origen As New IPEndPoint(IPAddress.Any, 0)
        ' Receive blocks, so it runs on a task and Esperar bounds the wait; a receive timeout
        ' surfaces from Tarea.Result.
        Dim Tarea = Threading.Tasks.Task.Run(Function() Equipo.Receive(Origen))
        Assert.True(Esperar(Function() Tarea.IsCompleted), "el equipo no recibio nada")
        Return Text.Encoding.ASCII.GetString(Tarea.Result)
    End Function

    <Fact>
    Sub StartUdpEscuchaYStopLaCierra()
        Pulsar(Form.StartUdpBtn)
        Assert.Equal("Stop UDP", Form.StartUdpBtn.Text)
        Assert.Equal(Puerto.ToString, Form.PuertoEscuchaLbl.Text)
        ' The elapsed-time label advances while listening; reaching one second shows the link is
        ' running.
        Assert.True(Esperar(Function() Form.TiempoUdpLbl.Text = "00:00:01"))
        Pulsar(Form.StartUdpBtn)
        Assert.Equal("Start UDP", Form.StartUdpBtn.Text)
        Assert.Equal("--:--:--", Form.TiempoUdpLbl.Text)
    End Sub

    'Si el puerto no se abre, el boton vuelve a Start y el otro enlace queda disponible.
    <Fact>
    Sub UnPuertoOcupadoDejaElBotonEnStartYElOtroEnlaceDisponible()
        'Mono abre los sockets con SO_REUSEADDR: el que ocupa el puerto no lo comparte.
        Using Ocupante As New Socket(AddressFamily.InterNetwork, SocketType.Dgram, ProtocolType.Udp)
            Ocupante.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, False)
            Ocupante.Bind(New IPEndPoint(IPAddress.Any, Puerto))
            ' The Using block keeps the port occupied during the press and frees it right after.
            Pulsar(Form.StartUdpBtn)
        End Using
        Assert.Equal("Start UDP", Form.StartUdpBtn.Text)
        Assert.Contains("No se pudo abrir el puerto UDP " & Puerto, Form.ErrorLogRtb.Text)
        ' A failed start re-enables the other link's button and radio button.
        Assert.True(Form.StartTcpBtn.Enabled And Form.TcpRadioBtn.Enabled)

        Form.StartTcpBtn.Visible = True
        ' A TCP listener on the same port makes the TCP start fail the same way; it is stopped
        ' only after the press.
        Dim OcupanteTcp As New TcpListener(IPAddress.Any, Puerto)
        OcupanteTcp.Start()
        Pulsar(Form.StartTcpBtn)
        OcupanteTcp.Stop()
        Assert.Equal("Start TCP", Form.StartTcpBtn.Text)
        Assert.Contains("No se pudo abrir el puerto TCP " & Puerto, Form.ErrorLogRtb.Text)
        Assert.True(Form.StartUdpBtn.Enabled And Form.UdpRadioBtn.Enabled)
    End Sub

    <Fact>
    Sub ElReporteSeRegistraYRecibeAckConSuIdYNumeral()
        Pulsar(Form.StartUdpBtn)
        Dim Reporte As String = Trama("RGP151226120000-3460000-05840000;ID=1234;#00AB")
        Reportar(Reporte)
        ' Only the prefix is compared, because the trailing checksum changes with the content; the
        ' ACK must echo ID 1234 and numeral 00AB.
        Assert.StartsWith(">ACK;ID=1234;#00AB;*", Recibido())
        Assert.Equal("127.0.0.1", Form.IpRemotaLbl.Text)
        Assert.Contains("RX 127.0.0.1: " & Reporte, Form.LogRTB.Text)
        Pulsar(Form.StartUdpBtn)
    End Sub

    <Fact>
    Sub UnaTramaConChecksumErroneoNoRecibeAck()
        Pulsar(Form.StartUdpBtn)
        Reportar(">RGP151226120000-3460000-05840000;ID=1234;#00AB;*00<")
        Assert.True(Esperar(Function() Form.LogRTB.Text.Contains("Checksum incorrecto")))
        ' 300 ms gives the form time to send an ACK if it were going to; zero bytes available
        ' shows it sent none.
        Threading.Thread.Sleep(300)
        Assert.Equal(0, Equipo.Available)
        Pulsar(Form.StartUdpBtn)
    End Sub

    <Fact>
    Sub EnviarMandaElComandoConSignoIdYNumeral()
        Form.UdpRadioBtn.Checked = True
        Form.IdActualTxt.Text = "0042"
        Pulsar(Form.StartUdpBtn)
        ' The report comes first so the form learns the device's address, and Recibido drains its
        ' ACK before the command is read.
        Reportar(Trama("RGP151226120000;ID=0042;#0001"))
        Recibido()
        Form.MsgTxt.Text = "HS0036"
        Pulsar(Form.SendUdpTcpBtn)
        ' The command gets a "!" prefix, the ID typed in IdActualTxt, and a fresh numeral.
        Assert.StartsWith(">!HS0036;ID=0042;#0001;*", Recibido())
        Form.MsgTxt.Text = ""
        Assert.Equal({"No ha escrito el comando a enviar en la casilla correspondiente!"}, Modales(Sub() Pulsar(Form.SendUdpTcpBtn)))
        Pulsar(Form.StartUdpBtn)
    End Sub

    <Fact>
    Sub SinEquipoConocidoElComandoNoSeEnvia()
        Form.UdpRadioBtn.Checked = True
        Pulsar(Form.StartUdpBtn)
        Form.MsgTxt.Text = "HS0036"
        Pulsar(Form.SendUdpTcpBtn)
        ' With no report received, the command is only logged, with ID 0000.
        Assert.Contains("Comando no enviado: >!HS0036;ID=0000;#0001;*", Form.LogRTB.Text)
        ' A ">" inside the command produces one message about a disallowed character.
        Form.MsgTxt.Text = "HS00>36"
        Assert.Single(Modales(Sub() Pulsar(Form.SendUdpTcpBtn)), Function(m) m.Contains("caracter no permitido"))
        Pulsar(Form.StartUdpBtn)
    End Sub

    'Modo produccion: el boton Start TCP se muestra, como con el argumento TracerProd.
    <Fact>
    Sub PorTcpRecibeContestaYEnvia()
        Form.StartTcpBtn.Visible = True
        Form.TcpRadioBtn.Checked = True
        Pulsar(Form.StartTcpBtn)
        Assert.Equal("Stop TCP", Form.StartTcpBtn.Text)
        Using Cliente As New TcpClient("127.0.0.1", Puerto)
            Dim Flujo As New StreamReader(Cliente.GetStream)
            Dim Escritor As New StreamWriter(Cliente.GetStream) With {.AutoFlush = True}
            Escritor.WriteLine(Trama("RGP151226120000;ID=0007;#0010"))
            ' ReadLine blocks like Receive, so it runs on a task and Esperar bounds the wait.
            Dim Linea = Threading.Tasks.Task.Run(Function() Flujo.ReadLine())
            Assert.True(Esperar(Function() Linea.IsCompleted))
            Assert.StartsWith(">ACK;ID=0007;#0010;*", Linea.Result)
            Form.MsgTxt.Text = "L013110"
            Pulsar(Form.SendUdpTcpBtn)
            Linea = Threading.Tasks.Task.Run(Function() Flujo.ReadLine())
            Assert.True(Esperar(Function() Linea.IsCompleted))
            Assert.StartsWith(">!L013110;ID=0000;#0001;*", Linea.Result)
        End Using
        Pulsar(Form.StartTcpBtn)
        Assert.Equal("Start TCP", Form.StartTcpBtn.Text)
    End Sub

    <Fact>
    Sub CheckChecksumRechazaTramasErroneasOCortas()
        Dim Buena As String = Trama("RGP151226120000;ID=1234;#00AB")
        Assert.True(Privado(Form, "CheckChecksum", Buena))
        Assert.False(Privado(Form, "CheckChecksum", Buena.Replace("RGP1", "RGP2")))
        Assert.False(Privado(Form, "CheckChecksum", ">RGP;ID=1;#1;*3D<"))
        ' Dropping the leading ">" must also fail the check.
        Assert.False(Privado(Form, "CheckChecksum", Buena.Substring(1)))
    End Sub

    <Fact>
    Sub ElNumeralVuelveA8000DespuesDeFFFF()
        ' Starting from 65534, the next numeral is 65535 ("FFFF"), and the one after wraps to 8000
        ' instead of 0000.
        PonerCampo(Form, "Numeral", 65534UI)
        Assert.Equal("FFFF", Privado(Form, "GetNewNumeral"))
        Assert.Equal("8000", Privado(Form, "GetNewNumeral"))
    End Sub

    Public Overrides Sub Dispose()
        ' Closes the device socket before the base class disposes the form.
        Equipo.Close()
        MyBase.Dispose()
    End Sub

End Class
