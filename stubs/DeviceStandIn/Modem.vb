' STAND-IN, not a real GSM modem: answers the AT commands that Panel Bratenia sends for an SMS over
' PATH, read and written as a plain file stream. OK to AT and AT+CMGF=1, the "> " prompt to
' AT+CMGS="number", then +CMGS: <running count> and OK after the text and Ctrl-Z; it prints the
' number and the text. Any other command gets ERROR.
Imports System.IO
Imports System.Text

Module Modem

    Sub Atender(Ruta As String)
        Using Puerto As New FileStream(Ruta, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
            Dim Escribir = Sub(Texto As String)
                               Dim Bytes() As Byte = Encoding.ASCII.GetBytes(Texto)
                               Puerto.Write(Bytes, 0, Bytes.Length)
                               Puerto.Flush()
                           End Sub
            Dim Enviados As Integer = 0
            Dim Numero As String = Nothing
            Dim Linea As New StringBuilder
            Dim Leido As Integer = Puerto.ReadByte()
            Do Until Leido < 0
                Dim Caracter As Char = ChrW(Leido)
                If Numero IsNot Nothing Then
                    'Texto del SMS, hasta Ctrl-Z.
                    If Caracter = ChrW(26) Then
                        Enviados += 1
                        Console.WriteLine("SMS a {0}: {1}", Numero, Linea)
                        Escribir(vbCrLf & "+CMGS: " & Enviados & vbCrLf & vbCrLf & "OK" & vbCrLf)
                        Numero = Nothing
                        Linea.Clear()
                    Else
                        Linea.Append(Caracter)
                    End If
                ElseIf Caracter = vbCr OrElse Caracter = vbLf Then
                    Dim Comando As String = Linea.ToString.Trim
                    Linea.Clear()
                    If Comando.Length > 0 Then
                        Console.WriteLine("<- " & Comando)
                        If Comando.StartsWith("AT+CMGS=") Then
                            Numero = Comando.Substring(8).Trim(""""c)
                            Escribir(vbCrLf & "> ")
                        ElseIf Comando = "AT" OrElse Comando = "AT+CMGF=1" Then
                            Escribir(vbCrLf & "OK" & vbCrLf)
                        Else
                            Escribir(vbCrLf & "ERROR" & vbCrLf)
                        End If
                    End If
                Else
                    Linea.Append(Caracter)
                End If
                Leido = Puerto.ReadByte()
            Loop
        End Using
    End Sub

End Module
