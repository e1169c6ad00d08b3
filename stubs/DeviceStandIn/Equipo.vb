' STAND-IN, not the real device: a plain stand-in for the tracker/alarm device that these machines
' lack, for trying Panel Bratenia by hand. Over UDP or TCP it sends one report frame to the program
' on 127.0.0.1; over every link it prints what it receives and answers each command (not an ACK)
' with a frame made from that command, with the command's ID and numeral and a valid checksum.
'   dotnet run --project stubs/DeviceStandIn -- udp PORT | tcp PORT | serial PATH | modem PATH
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Module Equipo

    Function Main(Args() As String) As Integer
        If Args.Length = 2 Then
            Select Case Args(0)
                Case "udp"
                    Udp(CInt(Args(1)))
                    Return 0
                Case "tcp"
                    Tcp(CInt(Args(1)))
                    Return 0
                Case "serial"
                    Serie(Args(1))
                    Return 0
                Case "modem"
                    Modem.Atender(Args(1))
                    Return 0
            End Select
        End If
        Console.Error.WriteLine("uso: DeviceStandIn udp PUERTO | tcp PUERTO | serial RUTA | modem RUTA")
        Return 2
    End Function

    'XOR de los codigos de los caracteres hasta el primer "*", en dos digitos hexadecimales.
    Function Checksum(Texto As String) As String
        Dim Chk As Integer = 0
        For Each Caracter As Char In Texto
            If Caracter = "*"c Then Exit For
            Chk = Chk Xor AscW(Caracter)
        Next
        Return Chk.ToString("X2")
    End Function

    'Trama del equipo: ">CONTENIDO;ID=nnnn;#nnnn;*CS<".
    Function Trama(Contenido As String, Id As String, Numeral As String) As String
        Dim Texto As String = ">" & Contenido & ";ID=" & Id & ";#" & Numeral & ";*"
        Return Texto & Checksum(Texto) & "<"
    End Function

    Function Reporte() As String
        Return Trama("RGP" & Date.Now.ToString("ddMMyyHHmmss") & "-3460000-05840000", "0001", "0001")
    End Function

    'Respuesta a ">!HS0036;ID=0042;#0001;*CS<": ">RHS0036;ID=0042;#0001;*CS<". Nada para un ACK.
    Function Respuesta(Recibido As String) As String
        Dim Partes() As String = Recibido.Trim.TrimStart(">"c).Split(";"c)
        If Partes.Length < 3 OrElse Partes(0) = "ACK" Then Return Nothing
        Return Trama("R" & Partes(0).TrimStart("!"c), Partes(1).Replace("ID=", ""), Partes(2).TrimStart("#"c))
    End Function

    Sub Udp(Puerto As Integer)
        Dim Programa As New IPEndPoint(IPAddress.Loopback, Puerto)
        Using Cliente As New UdpClient(New IPEndPoint(IPAddress.Loopback, 0))
            Dim Enviar = Sub(Texto As String)
                             Dim Bytes() As Byte = Encoding.ASCII.GetBytes(Texto)
                             Cliente.Send(Bytes, Bytes.Length, Programa)
                             Console.WriteLine("-> " & Texto)
                         End Sub
            Enviar(Reporte())
            Do
                Dim Origen As New IPEndPoint(IPAddress.Any, 0)
                Dim Recibido As String = Encoding.ASCII.GetString(Cliente.Receive(Origen))
                Console.WriteLine("<- " & Recibido.Trim)
                Dim Contestacion As String = Respuesta(Recibido)
                If Contestacion IsNot Nothing Then Enviar(Contestacion)
            Loop
        End Using
    End Sub

    Sub Tcp(Puerto As Integer)
        Using Cliente As New TcpClient("127.0.0.1", Puerto)
            Dim Lector As New StreamReader(Cliente.GetStream, Encoding.ASCII)
            Dim Escritor As New StreamWriter(Cliente.GetStream, Encoding.ASCII) With {.AutoFlush = True, .NewLine = vbCrLf}
            Dim Enviar = Sub(Texto As String)
                             Escritor.WriteLine(Texto)
                             Console.WriteLine("-> " & Texto)
                         End Sub
            Enviar(Reporte())
            Dim Recibido As String = Lector.ReadLine()
            Do Until Recibido Is Nothing
                Console.WriteLine("<- " & Recibido)
                Dim Contestacion As String = Respuesta(Recibido)
                If Contestacion IsNot Nothing Then Enviar(Contestacion)
                Recibido = Lector.ReadLine()
            Loop
        End Using
    End Sub

    'Puerto serie como archivo: comandos "!HS0036*CS" por linea, respuestas "RHS0036*CS".
    Sub Serie(Ruta As String)
        Using Puerto As New FileStream(Ruta, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim Lector As New StreamReader(Puerto, Encoding.ASCII)
            Dim Recibido As String = Lector.ReadLine()
            Do Until Recibido Is Nothing
                If Recibido.Length > 0 Then
                    Console.WriteLine("<- " & Recibido)
                    Dim Contestacion As String = "R" & Recibido.Split("*"c)(0).TrimStart("!"c) & "*"
                    Contestacion &= Checksum(Contestacion)
                    Dim Bytes() As Byte = Encoding.ASCII.GetBytes(Contestacion & vbCrLf)
                    Puerto.Write(Bytes, 0, Bytes.Length)
                    Puerto.Flush()
                    Console.WriteLine("-> " & Contestacion)
                End If
                Recibido = Lector.ReadLine()
            Loop
        End Using
    End Sub

End Module
