''' <summary>
''' Sends rule commands through Panel_Bratenia.SendData, built from NumeroRegla, the number typed in
''' NumeroReglaTxt and six IP checkboxes. NumeroReglaTxt accepts only digits, and on losing focus it
''' is refilled from a settings default or zero-padded. The send button's caption chooses between
''' the full L0130 command and the short L0131 command.
''' </summary>
Public Class ControlRegla
    Public Property NumeroRegla As String
    Friend SoloLectura As Boolean

    Friend Sub SendBtn_Click(sender As System.Object, e As System.EventArgs) Handles SendBtn.Click
        ' Both numbers must be numeric; otherwise nothing is sent and focus returns to the
        ' textbox.
        If IsNumeric(NumeroRegla) And IsNumeric(NumeroReglaTxt.Text) Then
            Dim RegNro As Integer = CInt(NumeroRegla)
            Dim ParNro As Integer = CInt(NumeroReglaTxt.Text)
            If SendBtn.Text = "Enviar" Then
                Dim TipoReg As String, vector As UInteger
                ' Each checked IP box adds its own bit, so IP0 and IP2 give 1 + 4 = 5, which is
                ' sent in hex as 05.
                If IP0Chk.Checked = True Then vector = vector + 1
                If IP1Chk.Checked = True Then vector = vector + 2
                If IP2Chk.Checked = True Then vector = vector + 4
                If IP3Chk.Checked = True Then vector = vector + 8
                If IP4Chk.Checked = True Then vector = vector + 16
                If IP5Chk.Checked = True Then vector = vector + 32
                If RuleEnableChk.Checked Then
                    If RttModeChk.Checked Then
                        TipoReg = "Q"
                    Else
                        TipoReg = "H"
                    End If
                Else
                    TipoReg = "B"
                End If
                ' For rule 3, parameter 12, vector 5, enabled without RTT mode, this sends
                ' L0130031205H.
                Panel_Bratenia.SendData(String.Format("L0130{0:D2}{1:D2}{2:X2}{3}", RegNro, ParNro, vector, TipoReg), "NONE")
            Else
                Panel_Bratenia.SendData(String.Format("L0131{0:D2}", RegNro), "NONE")
            End If
        Else
            MsgBox("El valor ingresado no es numero.(00-99)", MsgBoxStyle.Exclamation, "Atencion!")
            NumeroReglaTxt.Focus()
        End If
    End Sub

    Private Sub NumeroReglaTxt_DoubleClick(sender As Object, e As System.EventArgs) Handles NumeroReglaTxt.DoubleClick
        NumeroReglaTxt.Text = ""
    End Sub

    Private Sub NumeroReglaTxt_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles NumeroReglaTxt.KeyPress
        Dim InVal As Integer = InStr("0123456789" & vbBack, e.KeyChar, CompareMethod.Text)
        ' InStr returns 0 for any key other than a digit or backspace, and replacing that key with
        ' a null char discards the keystroke.
        If InVal = 0 Then e.KeyChar = vbNullChar
    End Sub

    Private Sub NumeroReglaTxt_LostFocus(sender As Object, e As System.EventArgs) Handles NumeroReglaTxt.LostFocus
        If Not IsNumeric(NumeroReglaTxt.Text) Then
            If NumeroReglaTxt.TextLength = 0 Then
                Dim ListaNumeros() As String = My.Settings.NumeroReglasDefault.Split(",")
                ' An empty box is refilled from the comma-separated default list, indexed by the
                ' textbox Tag.
                NumeroReglaTxt.Text = ListaNumeros(CInt(NumeroReglaTxt.Tag))
            Else
                MsgBox("El valor ingresado no es un numero", MsgBoxStyle.Exclamation, "Atencion!")
                NumeroReglaTxt.Focus()
            End If
        End If
        ' Single digits are padded, so 7 becomes 07.
        If NumeroReglaTxt.TextLength = 1 Then NumeroReglaTxt.Text = "0" & NumeroReglaTxt.Text
    End Sub
End Class
