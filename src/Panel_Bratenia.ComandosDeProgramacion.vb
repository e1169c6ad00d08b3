' Builds and sends the panel's programming commands from the controls on its programming tabs:
' zone types, the event entry, panic mode and profile rules. Each send handler assembles an "HS"
' command text from the selected controls and passes it to SendData. GenerarComandosAGrabar sets
' GrabandoPerfil only while it makes each enabled ControlRegla run its send handler, and that code
' collects into ListaComandos. The two entry radio buttons share one text box, and the LastEntAPrg
' and LastEntBPrg fields hold the value of the entry not being shown.
Partial Public Class Panel_Bratenia
    Inherits System.Windows.Forms.Form

    Private Sub DeselZoneTypeBtnPrg_Click(sender As Object, e As EventArgs) Handles DeselZoneTypeBtnPrg.Click
        For Each ctl As TiposDeZonas In ZoneTypesTabPrg.Controls.OfType(Of TiposDeZonas)()
            ctl.ComboBox1.SelectedIndex = -1
            ctl.ComboBox1.Text = "Seleccionar"
        Next
    End Sub

    Private Sub SendZoneTypesBtnPrg_Click(sender As Object, e As EventArgs) Handles SendZoneTypesBtnPrg.Click
        Dim sb As New System.Text.StringBuilder
        Dim ZN As UInteger
        Dim TipoZona As String
        sb.Append("HS0101")
        For Each ctl As TiposDeZonas In ZoneTypesTabPrg.Controls.OfType(Of TiposDeZonas)()
            ' Index 0 and no selection (-1) are both skipped. The zone number is whatever follows
            ' the 14-character prefix, so "ModZoneTypePrg12" gives zone 12.
            If ctl.Name.StartsWith("ModZoneTypePrg") AndAlso ctl.ComboBox1.SelectedIndex > 0 Then
                ZN = CInt(ctl.Name.Substring(14))
                TipoZona = ctl.ComboBox1.SelectedItem.ToString.Substring(0, 2)
                ' TipoZona is already two characters and D2 pads only ZN, so zone 5 with item
                ' "03..." appends "0503".
                sb.Append(String.Format("{0:D2}{1:D2}", ZN, TipoZona))
            End If
        Next
        ' The header "HS0101" is 6 characters and each zone adds 4, so the command is sent only
        ' when at least one zone was added.
        If sb.Length > 7 Then
            SendData(sb.ToString, "NONE")
        End If
    End Sub

    Private Sub ProgTab_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ProgTab.SelectedIndexChanged
        If ProgTab.SelectedTab Is ZoneTypesTabPrg Then
            For Each ctl As TiposDeZonas In ZoneTypesTabPrg.Controls.OfType(Of TiposDeZonas)()
                ctl.ComboBox1.Focus()
            Next
            ' Focus passes through every combo box and ends on the deselect button.
            DeselZoneTypeBtnPrg.Focus()
        End If
    End Sub

    Private Sub Ent1PrgRb_CheckedChanged(sender As Object, e As EventArgs) Handles Ent1PrgRb.CheckedChanged
        If Ent1PrgRb.Checked Then
            ' The box still shows the entry that was selected before, so its text is saved as the
            ' other entry's value before this entry's value or its default is loaded.
            LastEntBPrg = EntXEvtNumTxtPrg.Text
            If String.IsNullOrEmpty(LastEntAPrg) Then
                EntXEvtNumTxtPrg.Text = "13A"
            Else
                EntXEvtNumTxtPrg.Text = LastEntAPrg
            End If
        End If
    End Sub
    Private Sub Ent2PrgRb_CheckedChanged(sender As Object, e As EventArgs) Handles Ent2PrgRb.CheckedChanged
        If Ent2PrgRb.Checked Then
            ' Same swap as entry 1, in the other direction, with "131" as the default.
            LastEntAPrg = EntXEvtNumTxtPrg.Text
            If String.IsNullOrEmpty(LastEntBPrg) Then
                EntXEvtNumTxtPrg.Text = "131"
            Else
                EntXEvtNumTxtPrg.Text = LastEntBPrg
            End If
        End If
    End Sub

    Private Sub SendEvtEntBtnVer_Click(sender As Object, e As EventArgs) Handles SendEvtEntBtnVer.Click
        SendData("HS0030", "NONE")
    End Sub

    Private Sub SendEvtEntBtnPrg_Click(sender As Object, e As EventArgs) Handles SendEvtEntBtnPrg.Click
        Dim NA, NP As String
        If EntXEnableChkPrg.Checked Then
            If Ent1PrgRb.Checked Then NA = "A" Else NA = "B"
            If PolNegEntXPrgRb.Checked Then NP = "N" Else NP = "P"
            ' Only the length is checked. With negative polarity, entry A and "13A", the command
            ' is "HS0029NA13A".
            If EntXEvtNumTxtPrg.Text.Length = 3 Then
                SendData(String.Format("HS0029{0}{1}{2}", NP, NA, EntXEvtNumTxtPrg.Text), "NONE")
            Else
                MsgBox("El evento debe tener tres digitos numericos.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Atencion!")
            End If
        Else
            ' When the entry is disabled, only "U" is sent, with no polarity, entry or event.
            SendData("HS0029U", "NONE")
        End If
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        GenerarComandosAGrabar()
    End Sub

    'Llena ListaComandos con los comandos de las reglas habilitadas, sin enviarlos, y los lista en
    'el log. Cada ControlRegla arma su comando y SendData lo agrega a la lista.
    Private Sub GenerarComandosAGrabar()
        ' A new list each time, so commands from an earlier run are not kept.
        ListaComandos = New List(Of String)
        GrabandoPerfil = True
        For Each ctrlFrameP As ControlRegla In PanelModificacionReglas.Controls.OfType(Of ControlRegla)()
            ' The handler is called directly with its own button as sender. Disabled rules produce
            ' no command.
            If ctrlFrameP.Enabled Then ctrlFrameP.SendBtn_Click(ctrlFrameP.SendBtn, EventArgs.Empty)
        Next
        ' The flag is cleared before logging, so later sends go out again.
        GrabandoPerfil = False
        For Each Comando As String In ListaComandos
            PrintLog("Comando generado: " & Comando, True)
        Next
    End Sub

    Private Sub SendPanicModeBtn_Click(sender As Object, e As EventArgs) Handles SendPanicModeBtn.Click
        If PanicoSilPrgRb.Checked Then
            ' The silent option sends "N" and the other option sends "S".
            SendData("HS0035N", "NONE")
        Else
            SendData("HS0035S", "NONE")
        End If
    End Sub
    Private Sub LeerPanicModeBtn_Click(sender As Object, e As EventArgs) Handles LeerPanicModeBtn.Click
        SendData("HS0036", "NONE")
    End Sub

    'Form reemplaza a Dispose para limpiar la lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' The components container is released only on an explicit dispose, and only when it
            ' exists.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
