Imports System.IO
Imports System.Threading
Imports System.Net.Sockets

Partial Public Class Panel_Bratenia
    Inherits System.Windows.Forms.Form

    Private Sub Panel_Bratenia_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Title As String = ""

        'Registra el manejador de eventos para tomar todas las excepciones.
        AddHandler System.AppDomain.CurrentDomain.FirstChanceException, AddressOf MainExceptionHandler

        'Crear directorios para guardar los archivos de log que genera el programa.
        If Not Directory.Exists(Application.StartupPath & "\Log") Then
            ' These folders must exist before PrintLog and PrintErrorLog are used later in this
            ' method.
            Directory.CreateDirectory(Application.StartupPath & "\Log")
        End If

        If Not Directory.Exists(Application.StartupPath & "\ErrorLog") Then
            Directory.CreateDirectory(Application.StartupPath & "\ErrorLog")
        End If

        If Not Directory.Exists(Application.StartupPath & "\SMS_Log") Then
            Directory.CreateDirectory(Application.StartupPath & "\SMS_Log")
        End If

        'Selecciono la Tab correspondiente a Verificacion
        TabControl1.SelectedTab = VerificacionTabPage

        Dim BtnsX As Integer
        Dim BtnsY As Integer

        'Modificacion posicion de los botones cuando se trabaja en modo Produccion.
        If Environment.CommandLine.Contains("TracerProd") Then
            ' Production mode is a case-sensitive substring match anywhere in the command line,
            ' including the executable path.
            GrabarSerieBtn.Visible = True
            GrabarAutoApnBtn.Enabled = True
            StartTcpBtn.Visible = True
            SendUdpTcpBtn.Location = New Point(217, 9)
            MsgTxt.Location = New Point(323, 9)
            TcpRadioBtn.Visible = True
            ComRadioBtn.Location = New Point(5, 65)
            SmsRadioBtn.Location = New Point(5, 85)
            SmsNumberTxt.Location = New Point(7, 108)
            OutPortGpb.Size = New Size(125, 139)
            Title = "- MODO Producción"
        End If

        Me.Text = "Panel Bratenia - Version " & ProductVersion & Title

        ZoneTypesLoad()

        ' Each panel stacks its controls downward from (4, 0).
        BtnsX = 4
        BtnsY = 0
        ' APNs, Usuarios, Password and Companias are parallel lists. Index i of each belongs to
        ' the same entry, so they must be edited together and kept the same length.
        APNs = New List(Of String)(3)
        APNs.Add("internet.gprs.unifon.com.ar")
        APNs.Add("internet.ctimovil.com.ar")
        APNs.Add("gprs.personal.com")

        Usuarios = New List(Of String)(3)
        Usuarios.Add("wap")
        Usuarios.Add("wap")
        Usuarios.Add("gprs")

        Password = New List(Of String)(3)
        Password.Add("wap")
        Password.Add("wap")
        Password.Add("adgj")

        Companias = New List(Of String)(3)
        Companias.Add("72207")
        Companias.Add("722310")
        Companias.Add("722341")

        LeerTimerxCmb.SelectedIndex = 0
        ApnNumAutoCmb.SelectedIndex = 0

        ArrayNombresReglas = My.Settings.NombreReglas.Split(","c)
        ArrayNumeroReglas = My.Settings.NumeroReglasDefault.Split(","c)

        ' Names and numbers are paired by index. If the counts differ, no rule or SMS controls are
        ' created at all and the settings are written to the error log.
        If ArrayNombresReglas.Length = ArrayNumeroReglas.Length Then

            For A As Integer = 0 To ArrayNombresReglas.Length - 1

                Dim ControlRegla As New ControlRegla
                Dim BtnsUbicacion As New Point
                BtnsUbicacion.X = BtnsX
                BtnsUbicacion.Y = BtnsY

                With ControlRegla
                    .SoloLectura = False
                    ' PadLeft turns "9" into "09" so it matches the two-digit Case labels below.
                    ' Numbers that already have two or more digits are unchanged.
                    .NumeroRegla = ArrayNumeroReglas(A).PadLeft(2, "0"c)
                    .Name = "ModReglaCtrl" & ArrayNumeroReglas(A)
                    .NombreReglaGpb.Text = ArrayNombresReglas(A) & String.Format(" ({0})", ArrayNumeroReglas(A).PadLeft(2, "0"c))
                    .NumeroReglaTxt.Text = ArrayNumeroReglas(A).PadLeft(2, "0"c)
                    ' Tag keeps the index into the rule arrays, not the rule number.
                    .NumeroReglaTxt.Tag = A
                    ' These defaults are repeated in the read-only loop below, so change both
                    ' together.
                    Select Case .NumeroRegla
                        Case "09"
                            .IP0Chk.Checked = False
                            .IP1Chk.Checked = True
                        Case "17"
                            .RuleEnableChk.Checked = False
                        Case "28"
                            .RuleEnableChk.Checked = False
                        Case "38"
                            .RuleEnableChk.Checked = False
                        Case "47"
                            .RuleEnableChk.Checked = False
                        Case "48"
                            .RuleEnableChk.Checked = False
                        Case "49"
                            .RuleEnableChk.Checked = False
                        Case "53"
                            .RuleEnableChk.Checked = False
                        Case "54"
                            .RuleEnableChk.Checked = False
                        Case "55"
                            .RuleEnableChk.Checked = False
                        Case "56"
                            .RuleEnableChk.Checked = False
                        Case "57"
                            .RuleEnableChk.Checked = False

                    End Select
                    .Parent = Me
                    .Location = BtnsUbicacion
                    .Visible = True
                End With
                PanelModificacionReglas.Controls.Add(ControlRegla)
                ' Rule controls are 80 px apart. Each panel has its own coordinates, so the
                ' counters are reset before every loop.
                BtnsY += 80
            Next
            BtnsX = 4
            BtnsY = 0

            For p As Integer = 0 To ArrayNombresReglas.Length - 1

                Dim ControlRegla As New ControlRegla
                Dim BtnsUbicacion As New Point
                BtnsUbicacion.X = BtnsX
                BtnsUbicacion.Y = BtnsY

                With ControlRegla
                    .SoloLectura = True
                    .NumeroRegla = ArrayNumeroReglas(p).PadLeft(2, "0"c)
                    .Name = "LeerReglaCtrl" & ArrayNumeroReglas(p)
                    .NombreReglaGpb.Text = ArrayNombresReglas(p) & String.Format(" ({0})", ArrayNumeroReglas(p).PadLeft(2, "0"c))
                    .NumeroReglaTxt.Text = ArrayNumeroReglas(p).PadLeft(2, "0"c)
                    .NumeroReglaTxt.Tag = p
                    .NumeroReglaTxt.ForeColor = SystemColors.WindowText
                    .NumeroReglaTxt.BackColor = SystemColors.Window
                    .SendBtn.Text = "Leer"
                    .Parent = Me
                    .Location = BtnsUbicacion
                    .Visible = True
                    .NumeroReglaTxt.ReadOnly = True
                    ' With AutoCheck False, user clicks do not toggle these boxes; only code
                    ' changes them in the read-only copy.
                    .IP0Chk.AutoCheck = False
                    .IP1Chk.AutoCheck = False
                    .IP2Chk.AutoCheck = False
                    .IP3Chk.AutoCheck = False
                    .IP4Chk.AutoCheck = False
                    .IP5Chk.AutoCheck = False
                    .RuleEnableChk.AutoCheck = False
                    .RuleEnableChk.Text = "Habilitada"
                    .RttModeChk.AutoCheck = False
                    Select Case .NumeroRegla
                        Case "09"
                            .IP0Chk.Checked = False
                            .IP1Chk.Checked = True
                        Case "17"
                            .RuleEnableChk.Checked = False
                        Case "28"
                            .RuleEnableChk.Checked = False
                        Case "38"
                            .RuleEnableChk.Checked = False
                        Case "47"
                            .RuleEnableChk.Checked = False
                        Case "48"
                            .RuleEnableChk.Checked = False
                        Case "49"
                            .RuleEnableChk.Checked = False
                        Case "53"
                            .RuleEnableChk.Checked = False
                        Case "54"
                            .RuleEnableChk.Checked = False
                        Case "55"
                            .RuleEnableChk.Checked = False
                        Case "56"
                            .RuleEnableChk.Checked = False
                        Case "57"
                            .RuleEnableChk.Checked = False
                    End Select

                End With
                PanelLeerReglas.Controls.Add(ControlRegla)
                BtnsY += 80
            Next
            BtnsX = 4
            BtnsY = 0

            For B As Integer = 0 To ArrayNombresReglas.Length - 1

                Dim ControlSMSs As New ControlSms
                Dim BtnsUbicacion As New Point
                BtnsUbicacion.X = BtnsX
                BtnsUbicacion.Y = BtnsY

                With ControlSMSs
                    .SoloLectura = True
                    .TextoSmsTxt.ReadOnly = True
                    .NumeroRegla = ArrayNumeroReglas(B).PadLeft(2, "0"c)
                    .Name = "ModSmsReglaVer" & ArrayNumeroReglas(B)
                    .GPB1.Text = ArrayNombresReglas(B) & String.Format(" ({0})", ArrayNumeroReglas(B).PadLeft(2, "0"c))
                    .GrabarLeerTextoBtn.Text = "Leer Texto"
                    .Parent = Me
                    .Location = BtnsUbicacion
                    .Visible = True
                End With
                PanelSmsReglasVer.Controls.Add(ControlSMSs)
                ' SMS controls take 85 px each.
                BtnsY += 85
            Next
            BtnsX = 4
            BtnsY = 0

            For C As Integer = 0 To ArrayNombresReglas.Length - 1

                Dim ControlSMSs As New ControlSms
                Dim BtnsUbicacion As New Point
                BtnsUbicacion.X = BtnsX
                BtnsUbicacion.Y = BtnsY

                With ControlSMSs
                    .SoloLectura = False
                    .NumeroRegla = ArrayNumeroReglas(C).PadLeft(2, "0"c)
                    .Name = "ModSmsReglaProg" & ArrayNumeroReglas(C)
                    .GPB1.Text = ArrayNombresReglas(C) & String.Format(" ({0})", ArrayNumeroReglas(C).PadLeft(2, "0"c))
                    .GrabarLeerTextoBtn.Text = "Grabar texto"
                    .Parent = Me
                    .Location = BtnsUbicacion
                    .Visible = True
                End With
                PanelSmsReglasProg.Controls.Add(ControlSMSs)
                BtnsY += 85
            Next

        Else
            MsgBox("La definicion de las reglas en el perfil es incorrecta." & vbCrLf & "Reglas no creadas.", MsgBoxStyle.Exclamation, "Atencion!")
            PrintErrorLog("Error en la definicion de las reglas", True, False)
            PrintErrorLog("Numero de reglas: " & My.Settings.NumeroReglasDefault, True, False)
            PrintErrorLog("Nombre de reglas: " & My.Settings.NombreReglas, True, False)
        End If

        'Agrega los controles con la definicion de los timers.
        BtnsX = 4
        BtnsY = 0
        ' Sixteen timers, 0 to 15. The first column holds timers 0 to 9 and the rest move to X
        ' 344.
        For D As Integer = 0 To 15
            Dim ControlTimer As New TimerPanel
            Dim BtnsUbicacion As New Point
            BtnsUbicacion.X = BtnsX
            BtnsUbicacion.Y = BtnsY
            With ControlTimer
                .Name = "Timer" & D.ToString

                Select Case D
                    Case 0
                        .NombreTimerTxt.Text = "Timer periodico"
                        .Segundos = 0
                    Case 1
                        .NombreTimerTxt.Text = "En contacto"
                        .Segundos = 60
                    Case 2
                        .NombreTimerTxt.Text = "Sin contacto"
                        .Segundos = 900
                    Case 3
                        .NombreTimerTxt.Text = "Temporizacion botones de remotos"
                        .Segundos = 2
                    Case 4
                        .NombreTimerTxt.Text = "--"
                        .Segundos = 0
                    Case 5
                        .NombreTimerTxt.Text = "--"
                        .Segundos = 0
                    Case 6
                        .NombreTimerTxt.Text = "--"
                        .Segundos = 0
                    Case 7
                        .NombreTimerTxt.Text = "Restauracion Corte por puertas delanteras"
                        .Segundos = 3600
                    Case 8
                        .NombreTimerTxt.Text = "Timer 8"
                        .Segundos = 0
                    Case 9
                        .NombreTimerTxt.Text = "Timer 9"
                        .Segundos = 0
                    Case 10
                        .NombreTimerTxt.Text = "Reset de GPS"
                        .Segundos = 300
                    Case 11
                        .NombreTimerTxt.Text = "Reset de Modem"
                        .Segundos = 43200
                    Case 12
                        .NombreTimerTxt.Text = "Timer 12"
                        .Segundos = 0
                    Case 13
                        .NombreTimerTxt.Text = "Timer 13"
                        .Segundos = 30
                    Case 14
                        .NombreTimerTxt.Text = "Restauracion corte de motor post Jamming"
                        .Segundos = 3600
                        .TimerTypeChk.Checked = False
                    Case 15
                        .NombreTimerTxt.Text = "Seguimiento"
                        .Segundos = 0
                    Case Else
                        .Enabled = False
                        .NombreTimerTxt.Text = "--"
                End Select

                .TimerBox.Text = "Timer " & D.ToString
                .Parent = Me
                .Location = BtnsUbicacion
                .Visible = True
            End With
            TimersTab.Controls.Add(ControlTimer)

            BtnsY += 51

            ' Timer 9 sits at Y 459 (9 × 51), and timer 10 starts the second column at (344, 0).
            If D = 9 Then
                BtnsX = 344
                BtnsY = 0
            End If

        Next

        LeerVectorxCmb.SelectedIndex = 0

        ModeCmb.SelectedItem = "TH100"

        ' This is cleared only after every dynamic control exists and the combo boxes have their
        ' first selections.
        CargandoFormulario = False

        AbrirPuertoDispositivo()
        If ComOpen Then
            PrintLog(String.Format("Puerto {0} abierto.", My.Settings.DeviceCOM), True)
        End If

        'Carga de perfil con el modelo correspondiente.
        If File.Exists(My.Settings.PerfilUsuario) Then
            ' LoadingProfile is True only while CargarPerfil runs.
            LoadingProfile = True
            Dim ModeloString As String = CargarPerfil(My.Settings.PerfilUsuario)
            LoadingProfile = False
            If ModeloString.Length > 0 Then Me.Text &= " - " & ModeloString
        Else
            Me.Text &= "- Perfil Default"
        End If

        ChooseTmrCmb.SelectedItem = "1"

    End Sub

    'Inicia o cierra la escucha TCP
    Private Sub StartTcpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartTcpBtn.Click
        ' Tag holds the state, 0 for stopped and 1 for listening. A Tag that is still Nothing
        ' compares equal to 0, so the first click starts the server.
        If StartTcpBtn.Tag = 0 Then
            ' TCP listens on the same UDP_Port setting. Starting it disables the UDP controls so
            ' only one listener runs at a time.
            InitServer(My.Settings.UDP_Port)
            If UdpRadioBtn.Checked Then TcpRadioBtn.Checked = True
            StartUdpBtn.Enabled = False
            UdpRadioBtn.Enabled = False
        Else
            StopServer()
            TCPListening = False
            StartTcpBtn.Tag = 0
            StartTcpBtn.Text = "Start TCP"
            StartUdpBtn.Enabled = True
            UdpRadioBtn.Enabled = True
        End If

        ' The final state follows TCPListening, so a failed InitServer leaves the button at "Start
        ' TCP" with the UDP timer and stopwatch halted and the UDP controls enabled again.
        If TCPListening Then
            StartTcpBtn.Tag = 1
            StartTcpBtn.Text = "Stop TCP"
        Else
            'Salio todo mal
            StartTcpBtn.Tag = 0
            StartTcpBtn.Text = "Start TCP"
            StartUdpBtn.Enabled = True
            UdpRadioBtn.Enabled = True
            TimerUDP.Enabled = False
            TiempoUDP.Stop()
            TiempoUdpLbl.Text = "--:--:--"
        End If
    End Sub

    'Inicia la escucha del puerto UDP y los timers implicados.
    Private Sub StartUdpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles StartUdpBtn.Click
        If StartUdpBtn.Tag = 0 Then
            If TcpRadioBtn.Checked Then UdpRadioBtn.Checked = True
            StartTcpBtn.Enabled = False
            TcpRadioBtn.Enabled = False
            IniciarUDP(My.Settings.UDP_Port)
        Else
            ' CerrarUDP runs only while the receive thread is alive. UdpListening is cleared
            ' either way.
            If ThreadReceive.IsAlive Then CerrarUDP(True)
            UdpListening = False
            StartUdpBtn.Tag = 0
            StartUdpBtn.Text = "Start UDP"
            StartTcpBtn.Enabled = True
            TcpRadioBtn.Enabled = True
        End If

        ' As with TCP, the button state follows UdpListening after the attempt, not the click.
        If UdpListening Then
            StartUdpBtn.Tag = 1
            StartUdpBtn.Text = "Stop UDP"
        Else
            'Salio todo mal
            StartUdpBtn.Tag = 0
            StartUdpBtn.Text = "Start UDP"
            StartTcpBtn.Enabled = True
            TcpRadioBtn.Enabled = True
            TimerUDP.Enabled = False
            TiempoUDP.Stop()
            TiempoUdpLbl.Text = "--:--:--"
        End If
    End Sub

    'Envio de datos via UDP, TCP o puerto serie
    Private Sub SendUdpTcpBtn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SendUdpTcpBtn.Click

        'Si el media contiene el comando ATH o ACK en su parte inicial significa que es
        'una respuesta a la configuracion del servidor.
        Dim Msg As String = MsgTxt.Text

        ' ACK must match exactly, while ATH matches only as a prefix. Both are dropped before the
        ' leading '!' is removed.
        If String.Equals(Msg, "ACK") Or Msg.StartsWith("ATH") Then
            Exit Sub
        End If

        'Si el usuario comienza el comando con la secuencia "!HS" o "!L0" se le suprime el "!" dado que
        'la misma sera agregada por el programa al momento del envio.
        If Msg.StartsWith("!HS") Or Msg.StartsWith("!L0") Then Msg = Msg.Substring(1)

        If Msg.Length > 0 Then

            If UdpRadioBtn.Checked Then

                ' With UDP selected but not listening, the click does nothing.
                If UdpListening Then
                    ' Once a remote IP is known, the raw text goes to SendData as is. The
                    ' character check, '!' handling and framing below apply only while no remote
                    ' has been seen.
                    If Not IpRemotaLbl.Text = "-.-.-.-" Then
                        SendData(Msg, "NONE")

                    Else
                        'Evaluo que el contenido del comando no contenga ningun caracter no permitido.
                        If HaveIlegalChars(Msg, "><;*#!") Then
                            'Si contiene al menos un caracter no permitido no es enviado.
                            Dim StrError As String = "El comando que desea enviar contiene al menos un caracter no permitido" & _
                                                     "(><;*#!)." & vbCrLf & "Revise los datos ingresados." & vbCrLf & "Comando no enviado."
                            PrintErrorLog(StrError, True, False)
                            PrintErrorLog(Msg, True, False)
                            MsgBox(StrError, MsgBoxStyle.Exclamation, "Atención")
                            Exit Sub
                        End If

                        ' The '!' removed above is restored only after the illegal-character
                        ' check. '!' is itself in the forbidden set, so every HS and L0 command
                        ' would otherwise be rejected.
                        If Msg.StartsWith("HS") Or Msg.StartsWith("L0") Then Msg = "!" & Msg

                        'Encapsulo el mensaje enviado por el operador con el protocolo de envio.
                        Msg = AddProtocol(Msg)

                        ' Without a remote IP the framed command is only logged as not sent and
                        ' handed to Mensajeria.
                        PrintLog("Comando no enviado: " & Msg, True)
                        Me.Invoke(New ActualizaDatosUDP(AddressOf Mensajeria))
                    End If
                End If

            Else
                ' Every other output mode goes straight to SendData without the character check.
                SendData(Msg, "NONE")
            End If

        Else
            MsgBox("No ha escrito el comando a enviar en la casilla correspondiente!", MsgBoxStyle.Exclamation, "Atencion!")
            MsgTxt.Focus()
        End If

    End Sub

    'Arma el mensaje a trasmitir, encapsulando el comando con el protocolo designado y 
    'agregandole los CheckSums correspondientes.
    Private Function AddProtocol(ByVal Msg As String) As String

        ' ACK and ATH replies reuse the ID and numeral of the last received message instead of
        ' IdActualTxt and a fresh numeral, so they do not advance Numeral.
        If String.Equals(Msg, "ACK") Or Msg.StartsWith("ATH") Then
            Msg = ">" & Msg & ";ID=" & UltimoIDRecibido & ";#" & NumeralRecibidoStr & ";*"
            Msg &= CalculateChk(Msg) & "<" & vbCrLf
        ElseIf Msg.Length > 1 Then
            Msg = ">" & Msg & ";ID=" & IdActualTxt.Text & ";#" & GetNewNumeral() & ";*"
            Msg &= CalculateChk(Msg) & "<" & vbCrLf
        End If
        Return Msg

    End Function

    Private Function AddComProtocol(ByVal Msg As String) As String
        ' Serial framing has no '>', ID or numeral. The '*' is appended first because CalculateChk
        ' only sums up to a '*' and returns its input unchanged without one. Messages of 0 or 1
        ' characters are returned as they are.
        If Msg.Length > 1 Then
            Msg &= "*"
            Msg &= CalculateChk(Msg) & vbCrLf
        End If
        Return Msg
    End Function

    ''' <summary>
    ''' Numeral starts at 0, so the first frame carries "0001". Past 65535 it wraps to 32768, not 0,
    ''' so after the first wrap values stay between 8000 and FFFF. Example: after "FFFF" the next
    ''' call returns "8000".
    ''' </summary>
    Private Function GetNewNumeral() As String
        Numeral += 1
        If Numeral > 65535 Then
            Numeral = 32768
        End If

        Return String.Format("{0:X4}", Numeral)

    End Function

    'Metodo que calcula el checksum de los datos a transmitir o recibir.
    Private Function CalculateChk(ByVal CmdOrAnswer As String) As String
        ' XOR of the character codes from index 0 up to, not including, the first '*', so the
        ' leading '>' is part of the sum. Example: ">AB*" gives 3E xor 41 xor 42 = 3D, returned as
        ' "3D". Unlike CheckChecksum, any '*' ends the range. A string with no '*' is returned
        ' unchanged instead of a checksum.
        Dim Chk As Integer = 0
        Dim AsciiChk As Integer
        'Calculo exclusivo or a lo largo de todo el mensaje.
        If InStr(CmdOrAnswer, "*") > 0 Then
            For n As UInt16 = 0 To CmdOrAnswer.Length - 1
                AsciiChk = Asc(CmdOrAnswer.Substring(n, 1))
                If AsciiChk = Asc("*") Then Exit For
                Chk = Chk Xor AsciiChk
            Next
            Return String.Format("{0:X2}", Chk)
        Else
            Return CmdOrAnswer
        End If

    End Function
    'Recibe un string con el formato de ID=21:#:3B49:*:49: y devuelve True o False.
    Private Function CheckChecksum(ByVal CmdOrAnswer As String) As Boolean

        ' A frame must start with '>'. Input with no '*' at all skips the If block and returns
        ' False, the default of a Boolean function.
        If Not CmdOrAnswer.StartsWith(">") Then Return False

        'Calculo exclusivo or a lo largo de todo el mensaje.
        If InStr(CmdOrAnswer, "*") > 0 Then
            'Me paro en el comienzo del * para hacer el calculo del Check
            Dim Chk As Integer = 0
            Dim AsciiChk As Integer
            Dim PosicionAsterisco As UInt16
            ' PosicionAsterisco is declared outside the loop so it keeps the '*' index after Exit
            ' For. If no qualifying '*' is found it ends equal to Length, which the length check
            ' below rejects.
            For PosicionAsterisco = 0 To CmdOrAnswer.Length - 1
                AsciiChk = Asc(CmdOrAnswer.Substring(PosicionAsterisco, 1))
                ' The '*' that ends the checksum range must sit past index 18. A '*' at index 18
                ' or earlier is XORed in like any other character, so a frame whose terminating
                ' '*' falls that early never validates.
                If AsciiChk = Asc("*") And PosicionAsterisco > 18 Then
                    'Hasta aqui llega el calculo
                    Exit For
                Else
                    Chk = Chk Xor AsciiChk
                End If
            Next

            'Recupero el checksum que viene en el mensaje para compararlo con el calculado localmente.
            'Hay 2 bytes Ascii en el checksum, me paro en posicion asterisco +1
            'Controlo que queden al menos 2 caracteres por leer.
            If PosicionAsterisco > (CmdOrAnswer.Length - 3) Then
                Return False
            End If

            ' The "&H" prefix makes IsNumeric and CInt read the pair as hex, so "3D" becomes 61. A
            ' pair that is not hex fails IsNumeric and returns False.
            Dim Checkeo As String = "&H" & CmdOrAnswer.Substring(PosicionAsterisco + 1, 2)

            If IsNumeric(Checkeo) Then
                If CInt(Checkeo) = Chk Then Return True
                Return False
            Else
                Return False
            End If

        End If

    End Function

#Region "Comunicacion"

    'Abre la escucha UDP en el puerto indicado. TiempoUDP existe aunque falle, porque
    'StartUdpBtn_Click lo detiene en ese caso.
    Private Sub IniciarUDP(ByVal Puerto As Integer)
        TiempoUDP = New System.Diagnostics.Stopwatch
        Try
            receivingUdpClient = New UdpClient(Puerto)
        Catch ex As SocketException
            PrintErrorLog(String.Format("No se pudo abrir el puerto UDP {0}: {1}", Puerto, ex.Message), True, False)
            Exit Sub
        End Try
        RemoteIpEndPoint = New Net.IPEndPoint(Net.IPAddress.Any, 0)
        ThreadReceive = IniciarEscucha(AddressOf RecibirUDP, Puerto)
        UdpListening = True
    End Sub

    'Cerrar el cliente hace que el Receive bloqueado termine con una excepcion y el hilo salga.
    Private Sub CerrarUDP(ByVal EsperarHilo As Boolean)
        StopListen = True
        receivingUdpClient.Close()
        If EsperarHilo Then ThreadReceive.Join(1000)
    End Sub

    'Inicia el servidor TCP (modo produccion) en el puerto indicado.
    Private Sub InitServer(ByVal Puerto As Integer)
        TiempoUDP = New System.Diagnostics.Stopwatch
        Try
            Server = New TcpListener(Net.IPAddress.Any, Puerto)
            Server.Start()
        Catch ex As SocketException
            PrintErrorLog(String.Format("No se pudo abrir el puerto TCP {0}: {1}", Puerto, ex.Message), True, False)
            Exit Sub
        End Try
        ServerThread = IniciarEscucha(AddressOf EscucharTCP, Puerto)
        TCPListening = True
    End Sub

    Private Sub StopServer()
        StopListen = True
        Server.Stop()
        If TcpCliente IsNot Nothing Then TcpCliente.Close()
        ServerThread.Join(1000)
    End Sub

    'Arranca el hilo de escucha y el tiempo de conexion que muestra TimerUDP.
    Private Function IniciarEscucha(ByVal Escucha As ThreadStart, ByVal Puerto As Integer) As Thread
        StopListen = False
        Dim Hilo As New Thread(Escucha)
        Hilo.IsBackground = True
        Hilo.Start()
        PuertoEscuchaLbl.Text = Puerto.ToString
        TiempoUDP.Start()
        TimerUDP.Enabled = True
        Return Hilo
    End Function

    Private Sub RecibirUDP()
        Do Until StopListen
            Try
                Dim Datos() As Byte = receivingUdpClient.Receive(RemoteIpEndPoint)
                iudp = New infoudp With {.Datos = System.Text.Encoding.ASCII.GetString(Datos), .Remoto = RemoteIpEndPoint}
                Me.Invoke(New ActualizaDatosUDP(AddressOf Mensajeria))
            Catch ex As Exception
                If Not StopListen Then PrintErrorLog("Error en la recepcion UDP: " & ex.Message, True, False)
            End Try
        Loop
    End Sub

    'Acepta la conexion del equipo y pasa a Mensajeria cada trama que llega, una por linea.
    Private Sub EscucharTCP()
        Do Until StopListen
            Try
                TcpCliente = Server.AcceptTcpClient()
                Dim Remoto As Net.IPEndPoint = CType(TcpCliente.Client.RemoteEndPoint, Net.IPEndPoint)
                Dim Lector As New StreamReader(TcpCliente.GetStream, System.Text.Encoding.ASCII)
                Dim Linea As String = Lector.ReadLine()
                Do Until Linea Is Nothing
                    iudp = New infoudp With {.Datos = Linea, .Remoto = Remoto, .PorTcp = True}
                    Me.Invoke(New ActualizaDatosUDP(AddressOf Mensajeria))
                    Linea = Lector.ReadLine()
                Loop
                TcpCliente.Close()
            Catch ex As Exception
                If Not StopListen Then PrintErrorLog("Error en la conexion TCP: " & ex.Message, True, False)
            End Try
        Loop
    End Sub

    Private Sub TimerUDP_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerUDP.Tick
        TiempoUdpLbl.Text = TiempoUDP.Elapsed.ToString("hh\:mm\:ss")
    End Sub

    'Procesa en el hilo del formulario la trama que dejo iudp: la muestra, la registra y, si el
    'checksum es correcto, contesta ACK con su ID y numeral. Sin trama nueva no hace nada.
    Private Sub Mensajeria()
        Dim Info As infoudp = iudp
        iudp = Nothing
        If Info Is Nothing Then Exit Sub
        Dim Trama As String = Info.Datos.Trim
        IpRemotaLbl.Text = Info.Remoto.Address.ToString
        PrintLog(String.Format("RX {0}: {1}", IpRemotaLbl.Text, Trama), True)
        If Not CheckChecksum(Trama) Then
            PrintLog("Checksum incorrecto, trama sin ACK: " & Trama, True)
            Exit Sub
        End If
        UltimoIDRecibido = CampoTrama(Trama, ";ID=")
        NumeralRecibidoStr = CampoTrama(Trama, ";#")
        Dim Ack As String = AddProtocol("ACK")
        EnviarTrama(Ack, Info.PorTcp, Info.Remoto)
        PrintLog("TX " & Ack, True)
        If My.Settings.PlaySound AndAlso (Trama.Contains("RGP") Or Trama.Contains("RPF") Or Trama.Contains("QTT")) Then
            My.Computer.Audio.Play(My.Resources.Ding_07, AudioPlayMode.Background)
        End If
    End Sub

    'Devuelve el campo de la trama que sigue a Clave, hasta el siguiente ";".
    Private Function CampoTrama(ByVal Trama As String, ByVal Clave As String) As String
        Dim Inicio As Integer = Trama.IndexOf(Clave)
        If Inicio < 0 Then Return ""
        Inicio += Clave.Length
        Dim Fin As Integer = Trama.IndexOf(";"c, Inicio)
        If Fin < 0 Then Fin = Trama.Length
        Return Trama.Substring(Inicio, Fin - Inicio)
    End Function

    'Envia una trama ya armada al equipo conectado por TCP, o por UDP a Destino.
    Private Sub EnviarTrama(ByVal Trama As String, ByVal PorTcp As Boolean, ByVal Destino As Net.IPEndPoint)
        Dim Bytes() As Byte = System.Text.Encoding.ASCII.GetBytes(Trama)
        If PorTcp Then
            TcpCliente.GetStream.Write(Bytes, 0, Bytes.Length)
        Else
            receivingUdpClient.Send(Bytes, Bytes.Length, Destino)
        End If
    End Sub

    ''' <summary>
    ''' Envia un comando al equipo por el medio elegido en "Enviar comandos por". Ack es la
    ''' respuesta esperada ("NONE" para ninguna). Mientras se arma la lista de comandos
    ''' (GrabandoPerfil) el comando solo se agrega a ListaComandos.
    ''' </summary>
    Friend Sub SendData(ByVal Msg As String, ByVal Ack As String)
        If GrabandoPerfil Then
            ListaComandos.Add(Msg)
            Exit Sub
        End If
        AckString = Ack
        'El "!" de los comandos HS y L0 lo agrega el programa al enviarlos.
        If Msg.StartsWith("HS") Or Msg.StartsWith("L0") Then Msg = "!" & Msg

        If ComRadioBtn.Checked Then
            Msg = AddComProtocol(Msg)
            If DeviceSerialPort.IsOpen Then
                DeviceSerialPort.Write(Msg)
                PrintLog("TX COM: " & Msg, True)
            Else
                PrintLog("Puerto COM cerrado. Comando no enviado: " & Msg, True)
            End If
        ElseIf SmsRadioBtn.Checked Then
            EnviarSms(AddProtocol(Msg))
        Else
            Msg = AddProtocol(Msg)
            If TcpRadioBtn.Checked AndAlso TCPListening AndAlso TcpCliente IsNot Nothing AndAlso TcpCliente.Connected Then
                EnviarTrama(Msg, True, Nothing)
            ElseIf UdpRadioBtn.Checked AndAlso UdpListening AndAlso IpRemotaLbl.Text <> "-.-.-.-" Then
                EnviarTrama(Msg, False, RemoteIpEndPoint)
            Else
                PrintLog("Comando no enviado: " & Msg, True)
                Exit Sub
            End If
            PrintLog("TX: " & Msg, True)
        End If
    End Sub

    'True cuando Texto contiene alguno de los caracteres de Caracteres.
    Private Function HaveIlegalChars(ByVal Texto As String, ByVal Caracteres As String) As Boolean
        Return Texto.IndexOfAny(Caracteres.ToCharArray) >= 0
    End Function

    'Abre el puerto serie del equipo elegido en Configuracion y muestra su estado en LedComPB.
    Private Sub AbrirPuertoDispositivo()
        Try
            DeviceSerialPort.PortName = My.Settings.DeviceCOM
            DeviceSerialPort.Open()
            ComOpen = True
            CurrentCOM = My.Settings.DeviceCOM
            LedComPB.Image = My.Resources.Led_Verde_10x10
            TimerCOM.Enabled = True
        Catch ex As Exception
            LedComPB.Image = My.Resources.Led_Rojo_10x10
            PrintErrorLog(String.Format("No se pudo abrir el puerto {0}: {1}", My.Settings.DeviceCOM, ex.Message), True, False)
        End Try
    End Sub

    'Mono no levanta DataReceived, asi que los puertos serie se leen aqui cada segundo; su
    'ReadExisting espera datos si no hay ninguno, de ahi BytesToRead.
    Private Sub TimerCOM_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles TimerCOM.Tick
        If DeviceSerialPort.IsOpen AndAlso DeviceSerialPort.BytesToRead > 0 Then RecibirCOM(DeviceSerialPort.ReadExisting)
        If SmsSerialPort2.IsOpen AndAlso SmsSerialPort2.BytesToRead > 0 Then RecibirModem(SmsSerialPort2.ReadExisting)
    End Sub

    Private Sub RecibirCOM(ByVal Datos As String)
        For Each Linea As String In LineasCompletas(DeviceBuffer, Datos)
            PrintLog("RX COM: " & Linea, True)
        Next
    End Sub

    Private Sub RecibirModem(ByVal Datos As String)
        For Each Linea As String In LineasCompletas(RxBuffer, Datos)
            PrintSmsLog(Linea)
        Next
    End Sub

    'Agrega Datos a Buffer y devuelve sus lineas completas; lo que aun no tiene fin de linea
    'queda en Buffer.
    Private Function LineasCompletas(ByRef Buffer As String, ByVal Datos As String) As String()
        Buffer &= Datos
        Dim Fin As Integer = Buffer.LastIndexOf(vbLf)
        If Fin < 0 Then Return New String() {}
        Dim Lineas() As String = Buffer.Substring(0, Fin).Split(ControlChars.Lf)
        Buffer = Buffer.Substring(Fin + 1)
        Return Lineas.Select(Function(Linea) Linea.Trim).Where(Function(Linea) Linea.Length > 0).ToArray
    End Function

    'Envia Texto por SMS al numero de SmsNumberTxt con el modem GSM de My.Settings.SMSCOM, en
    'modo texto. Las respuestas que siguen (+CMGS, OK, ERROR) las lee TimerCOM.
    Private Sub EnviarSms(ByVal Texto As String)
        Dim Numero As String = SmsNumberTxt.Text.Trim
        If Numero.Length = 0 Then
            MsgBox("No ha escrito el numero al que enviar el SMS!", MsgBoxStyle.Exclamation, "Atencion!")
            SmsNumberTxt.Focus()
            Exit Sub
        End If
        Try
            If Not SmsSerialPort2.IsOpen Then
                SmsSerialPort2.PortName = My.Settings.SMSCOM
                SmsSerialPort2.ReadTimeout = 5000
                SmsSerialPort2.Open()
                TimerCOM.Enabled = True
            End If
            ComandoSmsActual = "AT+CMGF=1"
            SmsSerialPort2.Write(ComandoSmsActual & vbCr)
            SmsSerialPort2.ReadTo("OK")
            PrintSmsLog(ComandoSmsActual & ": OK")
            ComandoSmsActual = "AT+CMGS=""" & Numero & """"
            SmsSerialPort2.Write(ComandoSmsActual & vbCr)
            SmsSerialPort2.ReadTo(">")
            Texto = Texto.TrimEnd(ControlChars.Cr, ControlChars.Lf)
            SmsSerialPort2.Write(Texto & ChrW(26))
            PrintSmsLog(String.Format("SMS a {0}: {1}", Numero, Texto))
        Catch ex As Exception
            PrintErrorLog(String.Format("No se pudo enviar el SMS por {0}: {1}", My.Settings.SMSCOM, ex.Message), True, False)
        End Try
    End Sub

#End Region

#Region "Logs"

    'Agrega una linea con fecha y hora a LogRTB y, con GuardarEnArchivo, al archivo del dia en Log\.
    Friend Sub PrintLog(ByVal Texto As String, ByVal GuardarEnArchivo As Boolean)
        LogPath = Application.StartupPath & "\Log\" & Format(Now, "yyyy-MM-dd") & ".txt"
        EscribirLog(LogRTB, LogPath, Texto, GuardarEnArchivo)
    End Sub

    'Como PrintLog, en ErrorLogRtb y ErrorLog\; con MostrarMensaje tambien lo muestra en un mensaje.
    Friend Sub PrintErrorLog(ByVal Texto As String, ByVal GuardarEnArchivo As Boolean, ByVal MostrarMensaje As Boolean)
        ErrorLogPath = Application.StartupPath & "\ErrorLog\" & Format(Now, "yyyy-MM-dd") & ".txt"
        EscribirLog(ErrorLogRtb, ErrorLogPath, Texto, GuardarEnArchivo)
        If MostrarMensaje Then MsgBox(Texto, MsgBoxStyle.Exclamation, "Atencion!")
    End Sub

    'Respuestas del modem y SMS enviados: LogSMS_RTB y el archivo del dia en SMS_Log\.
    Private Sub PrintSmsLog(ByVal Texto As String)
        LogSmsPath = Application.StartupPath & "\SMS_Log\" & Format(Now, "yyyy-MM-dd") & ".txt"
        EscribirLog(LogSMS_RTB, LogSmsPath, Texto, True)
    End Sub

    'Escribe la linea en el archivo y en Caja; desde otro hilo la pasa al hilo del formulario.
    Private Sub EscribirLog(ByVal Caja As RichTextBox, ByVal Archivo As String, ByVal Texto As String, ByVal GuardarEnArchivo As Boolean)
        Dim Linea As String = Format(Now, "yyyy-MM-dd HH:mm:ss") & " " & Texto.TrimEnd(ControlChars.Cr, ControlChars.Lf) & vbCrLf
        If GuardarEnArchivo Then
            SyncLock Caja
                File.AppendAllText(Archivo, Linea)
            End SyncLock
        End If
        If Caja.InvokeRequired Then
            Caja.BeginInvoke(New MethodInvoker(Sub() MostrarLinea(Caja, Linea)))
        Else
            MostrarLinea(Caja, Linea)
        End If
    End Sub

    Private Sub MostrarLinea(ByVal Caja As RichTextBox, ByVal Linea As String)
        Caja.AppendText(Linea)
        If Caja Is LogRTB AndAlso LogAutoScrollChk.Checked Then
            Caja.SelectionStart = Caja.TextLength
            Caja.ScrollToCaret()
        End If
    End Sub

    <ThreadStatic()> Private Shared EnMainExceptionHandler As Boolean

    'Cada excepcion de primera oportunidad, de cualquier hilo, va al log de errores. Las que
    'ocurran mientras se escribe no vuelven a entrar.
    Private Sub MainExceptionHandler(ByVal sender As Object, ByVal e As System.Runtime.ExceptionServices.FirstChanceExceptionEventArgs)
        If EnMainExceptionHandler Then Exit Sub
        EnMainExceptionHandler = True
        Try
            PrintErrorLog(e.Exception.GetType.Name & ": " & e.Exception.Message, True, False)
        Catch
        Finally
            EnMainExceptionHandler = False
        End Try
    End Sub

#End Region

End Class
