''' <summary>
''' Edits the SMS text tied to a rule and sends it through Panel_Bratenia.SendData. In read-only
''' mode the button sends an L0133 request for the rule; otherwise it sends the text inside
''' parentheses with L0132. When editable, the text starts as EV plus the rule number on load.
''' </summary>
Public Class ControlSms
    Private m_NumeroRegla As String
    Friend SoloLectura As Boolean
    Public Property NumeroRegla() As String
        Get
            Return m_NumeroRegla
        End Get
        Set(ByVal value As String)
            m_NumeroRegla = value
        End Set
    End Property

    Private Sub TextoSmsTxt_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TextoSmsTxt.KeyPress
        Dim InVal As Integer
        ' Typing any of these characters is swallowed by nulling the key.
        InVal = InStr("><;*,![]()_", e.KeyChar, CompareMethod.Text)
        If InVal <> 0 Then
            e.KeyChar = vbNullChar
        End If
    End Sub

    Private Sub TextoSmsTxt_TextChanged(sender As Object, e As System.EventArgs) Handles TextoSmsTxt.TextChanged
        ' Remaining count is MaxLength minus current length, e.g. 160 - 40 = 120.
        CantCaracteresLbl.Text = String.Format("Caracteres disponibles: {0}", TextoSmsTxt.MaxLength - TextoSmsTxt.TextLength)
        If TextoSmsTxt.Text = "EV" Then TextoSmsTxt.BackColor = Color.Red
    End Sub

    Private Sub GrabarLeerTextoBtn_Click(sender As System.Object, e As System.EventArgs) Handles GrabarLeerTextoBtn.Click
        ' CInt throws if NumeroRegla is not numeric.
        Dim Regnro As Integer = CInt(NumeroRegla)
        If SoloLectura Then
            Panel_Bratenia.SendData(String.Format("L0133{0:D2}", Regnro), "NONE")
        Else
            ' Empty text sends nothing.
            If TextoSmsTxt.TextLength >= 1 Then
                ' Text that was not typed, such as pasted text, skips the KeyPress filter, so
                ' parentheses are checked again here because the body is sent framed by them.
                If TextoSmsTxt.Text.Contains("(") Or TextoSmsTxt.Text.Contains(")") Then
                    MsgBox("No estan permitidos los parentesis en el cuerpo del mensaje.", MsgBoxStyle.Information, "Atencion!")
                Else
                    Panel_Bratenia.SendData(String.Format("L0132{0:D2}({1})", Regnro, TextoSmsTxt.Text), "NONE")
                End If
            End If
        End If
    End Sub

    Private Sub ControlSms_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If Not SoloLectura Then
            TextoSmsTxt.Text = "EV" & m_NumeroRegla
        End If
    End Sub
End Class
