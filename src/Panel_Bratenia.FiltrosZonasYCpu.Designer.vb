Partial Public Class Panel_Bratenia
    Inherits System.Windows.Forms.Form

    'NOTA: el siguiente procedimiento es requerido por el Diseñador de Windows Forms
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        '
        'GrabarFiltSmsBtn
        '
        Me.GrabarFiltSmsBtn.Size = New System.Drawing.Size(80, 27)
        Me.GrabarFiltSmsBtn.TabIndex = 2
        Me.GrabarFiltSmsBtn.Text = "Grabar"
        Me.GrabarFiltSmsBtn.UseVisualStyleBackColor = True
        '
        'FiltRestPrgGpb
        '
        Me.FiltRestPrgGpb.Controls.Add(Me.Filt6xxRestPrgChk)
        Me.FiltRestPrgGpb.Controls.Add(Me.Filt5xxRestPrgChk)
        Me.FiltRestPrgGpb.Controls.Add(Me.Filt4xxRestPrgChk)
        Me.FiltRestPrgGpb.Controls.Add(Me.Filt3xxRestPrgChk)
        Me.FiltRestPrgGpb.Controls.Add(Me.Filt2xxRestPrgChk)
        Me.FiltRestPrgGpb.Controls.Add(Me.Filt1xxRestPrgChk)
        Me.FiltRestPrgGpb.Location = New System.Drawing.Point(98, 19)
        Me.FiltRestPrgGpb.Name = "FiltRestPrgGpb"
        Me.FiltRestPrgGpb.Size = New System.Drawing.Size(85, 117)
        Me.FiltRestPrgGpb.TabIndex = 1
        Me.FiltRestPrgGpb.TabStop = False
        Me.FiltRestPrgGpb.Text = "Restituciones"
        '
        'Filt6xxRestPrgChk
        '
        Me.Filt6xxRestPrgChk.AutoSize = True
        Me.Filt6xxRestPrgChk.Checked = True
        Me.Filt6xxRestPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt6xxRestPrgChk.Location = New System.Drawing.Point(7, 95)
        Me.Filt6xxRestPrgChk.Name = "Filt6xxRestPrgChk"
        Me.Filt6xxRestPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt6xxRestPrgChk.TabIndex = 5
        Me.Filt6xxRestPrgChk.Text = "6xx"
        Me.Filt6xxRestPrgChk.UseVisualStyleBackColor = True
        '
        'Filt5xxRestPrgChk
        '
        Me.Filt5xxRestPrgChk.AutoSize = True
        Me.Filt5xxRestPrgChk.Checked = True
        Me.Filt5xxRestPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt5xxRestPrgChk.Location = New System.Drawing.Point(7, 80)
        Me.Filt5xxRestPrgChk.Name = "Filt5xxRestPrgChk"
        Me.Filt5xxRestPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt5xxRestPrgChk.TabIndex = 4
        Me.Filt5xxRestPrgChk.Text = "5xx"
        Me.Filt5xxRestPrgChk.UseVisualStyleBackColor = True
        '
        'Filt4xxRestPrgChk
        '
        Me.Filt4xxRestPrgChk.AutoSize = True
        Me.Filt4xxRestPrgChk.Checked = True
        Me.Filt4xxRestPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt4xxRestPrgChk.Location = New System.Drawing.Point(7, 65)
        Me.Filt4xxRestPrgChk.Name = "Filt4xxRestPrgChk"
        Me.Filt4xxRestPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt4xxRestPrgChk.TabIndex = 3
        Me.Filt4xxRestPrgChk.Text = "4xx"
        Me.Filt4xxRestPrgChk.UseVisualStyleBackColor = True
        '
        'Filt3xxRestPrgChk
        '
        Me.Filt3xxRestPrgChk.AutoSize = True
        Me.Filt3xxRestPrgChk.Checked = True
        Me.Filt3xxRestPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt3xxRestPrgChk.Location = New System.Drawing.Point(7, 50)
        Me.Filt3xxRestPrgChk.Name = "Filt3xxRestPrgChk"
        Me.Filt3xxRestPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt3xxRestPrgChk.TabIndex = 2
        Me.Filt3xxRestPrgChk.Text = "3xx"
        Me.Filt3xxRestPrgChk.UseVisualStyleBackColor = True
        '
        'Filt2xxRestPrgChk
        '
        Me.Filt2xxRestPrgChk.AutoSize = True
        Me.Filt2xxRestPrgChk.Checked = True
        Me.Filt2xxRestPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt2xxRestPrgChk.Location = New System.Drawing.Point(7, 35)
        Me.Filt2xxRestPrgChk.Name = "Filt2xxRestPrgChk"
        Me.Filt2xxRestPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt2xxRestPrgChk.TabIndex = 1
        Me.Filt2xxRestPrgChk.Text = "2xx"
        Me.Filt2xxRestPrgChk.UseVisualStyleBackColor = True
        '
        'Filt1xxRestPrgChk
        '
        Me.Filt1xxRestPrgChk.AutoSize = True
        Me.Filt1xxRestPrgChk.Checked = True
        Me.Filt1xxRestPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt1xxRestPrgChk.Location = New System.Drawing.Point(7, 20)
        Me.Filt1xxRestPrgChk.Name = "Filt1xxRestPrgChk"
        Me.Filt1xxRestPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt1xxRestPrgChk.TabIndex = 0
        Me.Filt1xxRestPrgChk.Text = "1xx"
        Me.Filt1xxRestPrgChk.UseVisualStyleBackColor = True
        '
        'FiltEvtPrgGpb
        '
        Me.FiltEvtPrgGpb.Controls.Add(Me.Filt6xxEvtPrgChk)
        Me.FiltEvtPrgGpb.Controls.Add(Me.Filt5xxEvtPrgChk)
        Me.FiltEvtPrgGpb.Controls.Add(Me.Filt4xxEvtPrgChk)
        Me.FiltEvtPrgGpb.Controls.Add(Me.Filt3xxEvtPrgChk)
        Me.FiltEvtPrgGpb.Controls.Add(Me.Filt2xxEvtPrgChk)
        Me.FiltEvtPrgGpb.Controls.Add(Me.Filt1xxEvtPrgChk)
        Me.FiltEvtPrgGpb.Location = New System.Drawing.Point(7, 19)
        Me.FiltEvtPrgGpb.Name = "FiltEvtPrgGpb"
        Me.FiltEvtPrgGpb.Size = New System.Drawing.Size(85, 117)
        Me.FiltEvtPrgGpb.TabIndex = 0
        Me.FiltEvtPrgGpb.TabStop = False
        Me.FiltEvtPrgGpb.Text = "Eventos"
        '
        'Filt6xxEvtPrgChk
        '
        Me.Filt6xxEvtPrgChk.AutoSize = True
        Me.Filt6xxEvtPrgChk.Checked = True
        Me.Filt6xxEvtPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt6xxEvtPrgChk.Location = New System.Drawing.Point(7, 95)
        Me.Filt6xxEvtPrgChk.Name = "Filt6xxEvtPrgChk"
        Me.Filt6xxEvtPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt6xxEvtPrgChk.TabIndex = 5
        Me.Filt6xxEvtPrgChk.Text = "6xx"
        Me.Filt6xxEvtPrgChk.UseVisualStyleBackColor = True
        '
        'Filt5xxEvtPrgChk
        '
        Me.Filt5xxEvtPrgChk.AutoSize = True
        Me.Filt5xxEvtPrgChk.Checked = True
        Me.Filt5xxEvtPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt5xxEvtPrgChk.Location = New System.Drawing.Point(7, 80)
        Me.Filt5xxEvtPrgChk.Name = "Filt5xxEvtPrgChk"
        Me.Filt5xxEvtPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt5xxEvtPrgChk.TabIndex = 4
        Me.Filt5xxEvtPrgChk.Text = "5xx"
        Me.Filt5xxEvtPrgChk.UseVisualStyleBackColor = True
        '
        'Filt4xxEvtPrgChk
        '
        Me.Filt4xxEvtPrgChk.AutoSize = True
        Me.Filt4xxEvtPrgChk.Checked = True
        Me.Filt4xxEvtPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt4xxEvtPrgChk.Location = New System.Drawing.Point(7, 65)
        Me.Filt4xxEvtPrgChk.Name = "Filt4xxEvtPrgChk"
        Me.Filt4xxEvtPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt4xxEvtPrgChk.TabIndex = 3
        Me.Filt4xxEvtPrgChk.Text = "4xx"
        Me.Filt4xxEvtPrgChk.UseVisualStyleBackColor = True
        '
        'Filt3xxEvtPrgChk
        '
        Me.Filt3xxEvtPrgChk.AutoSize = True
        Me.Filt3xxEvtPrgChk.Checked = True
        Me.Filt3xxEvtPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt3xxEvtPrgChk.Location = New System.Drawing.Point(7, 50)
        Me.Filt3xxEvtPrgChk.Name = "Filt3xxEvtPrgChk"
        Me.Filt3xxEvtPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt3xxEvtPrgChk.TabIndex = 2
        Me.Filt3xxEvtPrgChk.Text = "3xx"
        Me.Filt3xxEvtPrgChk.UseVisualStyleBackColor = True
        '
        'Filt2xxEvtPrgChk
        '
        Me.Filt2xxEvtPrgChk.AutoSize = True
        Me.Filt2xxEvtPrgChk.Checked = True
        Me.Filt2xxEvtPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt2xxEvtPrgChk.Location = New System.Drawing.Point(7, 35)
        Me.Filt2xxEvtPrgChk.Name = "Filt2xxEvtPrgChk"
        Me.Filt2xxEvtPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt2xxEvtPrgChk.TabIndex = 1
        Me.Filt2xxEvtPrgChk.Text = "2xx"
        Me.Filt2xxEvtPrgChk.UseVisualStyleBackColor = True
        '
        'Filt1xxEvtPrgChk
        '
        Me.Filt1xxEvtPrgChk.AutoSize = True
        Me.Filt1xxEvtPrgChk.Checked = True
        Me.Filt1xxEvtPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt1xxEvtPrgChk.Location = New System.Drawing.Point(7, 20)
        Me.Filt1xxEvtPrgChk.Name = "Filt1xxEvtPrgChk"
        Me.Filt1xxEvtPrgChk.Size = New System.Drawing.Size(42, 17)
        Me.Filt1xxEvtPrgChk.TabIndex = 0
        Me.Filt1xxEvtPrgChk.Text = "1xx"
        Me.Filt1xxEvtPrgChk.UseVisualStyleBackColor = True
        '
        'ModEnvSmsPrgGpb
        '
        Me.ModEnvSmsPrgGpb.Controls.Add(Me.ResidencialPrgRb)
        Me.ModEnvSmsPrgGpb.Controls.Add(Me.RthSiaPrgRb)
        Me.ModEnvSmsPrgGpb.Controls.Add(Me.GrabarModEnvSmsBtn)
        Me.ModEnvSmsPrgGpb.ForeColor = System.Drawing.Color.Blue
        Me.ModEnvSmsPrgGpb.Location = New System.Drawing.Point(217, 2)
        Me.ModEnvSmsPrgGpb.Name = "ModEnvSmsPrgGpb"
        Me.ModEnvSmsPrgGpb.Size = New System.Drawing.Size(123, 97)
        Me.ModEnvSmsPrgGpb.TabIndex = 2
        Me.ModEnvSmsPrgGpb.TabStop = False
        Me.ModEnvSmsPrgGpb.Text = "Modo de Envio SMS"
        '
        'ResidencialPrgRb
        '
        Me.ResidencialPrgRb.AutoSize = True
        Me.ResidencialPrgRb.ForeColor = System.Drawing.Color.Black
        Me.ResidencialPrgRb.Location = New System.Drawing.Point(10, 40)
        Me.ResidencialPrgRb.Name = "ResidencialPrgRb"
        Me.ResidencialPrgRb.Size = New System.Drawing.Size(80, 17)
        Me.ResidencialPrgRb.TabIndex = 1
        Me.ResidencialPrgRb.Text = "Residencial"
        Me.ResidencialPrgRb.UseVisualStyleBackColor = True
        '
        'RthSiaPrgRb
        '
        Me.RthSiaPrgRb.AutoSize = True
        Me.RthSiaPrgRb.Checked = True
        Me.RthSiaPrgRb.ForeColor = System.Drawing.Color.Black
        Me.RthSiaPrgRb.Location = New System.Drawing.Point(10, 20)
        Me.RthSiaPrgRb.Name = "RthSiaPrgRb"
        Me.RthSiaPrgRb.Size = New System.Drawing.Size(83, 17)
        Me.RthSiaPrgRb.TabIndex = 0
        Me.RthSiaPrgRb.TabStop = True
        Me.RthSiaPrgRb.Text = "RTH/SIA-IP"
        Me.RthSiaPrgRb.UseVisualStyleBackColor = True
        '
        'GrabarModEnvSmsBtn
        '
        Me.GrabarModEnvSmsBtn.Location = New System.Drawing.Point(10, 63)
        Me.GrabarModEnvSmsBtn.Name = "GrabarModEnvSmsBtn"
        Me.GrabarModEnvSmsBtn.Size = New System.Drawing.Size(79, 27)
        Me.GrabarModEnvSmsBtn.TabIndex = 2
        Me.GrabarModEnvSmsBtn.Text = "Grabar"
        Me.GrabarModEnvSmsBtn.UseVisualStyleBackColor = True
        '
        'DestinosPrgGpb
        '
        Me.DestinosPrgGpb.Controls.Add(Me.MultiplesPrgRb)
        Me.DestinosPrgGpb.Controls.Add(Me.SecuencialPrgRb)
        Me.DestinosPrgGpb.Controls.Add(Me.GrabarDestinosBtn)
        Me.DestinosPrgGpb.ForeColor = System.Drawing.Color.Blue
        Me.DestinosPrgGpb.Location = New System.Drawing.Point(111, 2)
        Me.DestinosPrgGpb.Name = "DestinosPrgGpb"
        Me.DestinosPrgGpb.Size = New System.Drawing.Size(100, 97)
        Me.DestinosPrgGpb.TabIndex = 1
        Me.DestinosPrgGpb.TabStop = False
        Me.DestinosPrgGpb.Text = "Destinos"
        '
        'MultiplesPrgRb
        '
        Me.MultiplesPrgRb.AutoSize = True
        Me.MultiplesPrgRb.ForeColor = System.Drawing.Color.Black
        Me.MultiplesPrgRb.Location = New System.Drawing.Point(10, 40)
        Me.MultiplesPrgRb.Name = "MultiplesPrgRb"
        Me.MultiplesPrgRb.Size = New System.Drawing.Size(63, 17)
        Me.MultiplesPrgRb.TabIndex = 1
        Me.MultiplesPrgRb.Text = "Paralelo"
        Me.MultiplesPrgRb.UseVisualStyleBackColor = True
        '
        'SecuencialPrgRb
        '
        Me.SecuencialPrgRb.AutoSize = True
        Me.SecuencialPrgRb.Checked = True
        Me.SecuencialPrgRb.ForeColor = System.Drawing.Color.Black
        Me.SecuencialPrgRb.Location = New System.Drawing.Point(10, 20)
        Me.SecuencialPrgRb.Name = "SecuencialPrgRb"
        Me.SecuencialPrgRb.Size = New System.Drawing.Size(78, 17)
        Me.SecuencialPrgRb.TabIndex = 0
        Me.SecuencialPrgRb.TabStop = True
        Me.SecuencialPrgRb.Text = "Secuencial"
        Me.SecuencialPrgRb.UseVisualStyleBackColor = True
        '
        'GrabarDestinosBtn
        '
        Me.GrabarDestinosBtn.Location = New System.Drawing.Point(10, 63)
        Me.GrabarDestinosBtn.Name = "GrabarDestinosBtn"
        Me.GrabarDestinosBtn.Size = New System.Drawing.Size(79, 27)
        Me.GrabarDestinosBtn.TabIndex = 2
        Me.GrabarDestinosBtn.Text = "Grabar"
        Me.GrabarDestinosBtn.UseVisualStyleBackColor = True
        '
        'ProtocolosPrgGpb
        '
        Me.ProtocolosPrgGpb.Controls.Add(Me.SIA_TCP_PrgRb)
        Me.ProtocolosPrgGpb.Controls.Add(Me.SIA_UDP_PrgRb)
        Me.ProtocolosPrgGpb.Controls.Add(Me.L_TCP_PrgRb)
        Me.ProtocolosPrgGpb.Controls.Add(Me.L_UDP_PrgRb)
        Me.ProtocolosPrgGpb.Controls.Add(Me.GrabarProtocolosBtn)
        Me.ProtocolosPrgGpb.ForeColor = System.Drawing.Color.Blue
        Me.ProtocolosPrgGpb.Location = New System.Drawing.Point(7, 3)
        Me.ProtocolosPrgGpb.Name = "ProtocolosPrgGpb"
        Me.ProtocolosPrgGpb.Size = New System.Drawing.Size(98, 146)
        Me.ProtocolosPrgGpb.TabIndex = 0
        Me.ProtocolosPrgGpb.TabStop = False
        Me.ProtocolosPrgGpb.Text = "Protocolos"
        '
        'SIA_TCP_PrgRb
        '
        Me.SIA_TCP_PrgRb.AutoSize = True
        Me.SIA_TCP_PrgRb.ForeColor = System.Drawing.Color.Black
        Me.SIA_TCP_PrgRb.Location = New System.Drawing.Point(10, 80)
        Me.SIA_TCP_PrgRb.Name = "SIA_TCP_PrgRb"
        Me.SIA_TCP_PrgRb.Size = New System.Drawing.Size(79, 17)
        Me.SIA_TCP_PrgRb.TabIndex = 3
        Me.SIA_TCP_PrgRb.Text = "SIA-IP TCP"
        Me.SIA_TCP_PrgRb.UseVisualStyleBackColor = True
        '
        'SIA_UDP_PrgRb
        '
        Me.SIA_UDP_PrgRb.AutoSize = True
        Me.SIA_UDP_PrgRb.ForeColor = System.Drawing.Color.Black
        Me.SIA_UDP_PrgRb.Location = New System.Drawing.Point(10, 60)
        Me.SIA_UDP_PrgRb.Name = "SIA_UDP_PrgRb"
        Me.SIA_UDP_PrgRb.Size = New System.Drawing.Size(81, 17)
        Me.SIA_UDP_PrgRb.TabIndex = 2
        Me.SIA_UDP_PrgRb.Text = "SIA-IP UDP"
        Me.SIA_UDP_PrgRb.UseVisualStyleBackColor = True
        '
        'L_TCP_PrgRb
        '
        Me.L_TCP_PrgRb.AutoSize = True
        Me.L_TCP_PrgRb.ForeColor = System.Drawing.Color.Black
        Me.L_TCP_PrgRb.Location = New System.Drawing.Point(10, 40)
        Me.L_TCP_PrgRb.Name = "L_TCP_PrgRb"
        Me.L_TCP_PrgRb.Size = New System.Drawing.Size(80, 17)
        Me.L_TCP_PrgRb.TabIndex = 1
        Me.L_TCP_PrgRb.Text = "Bratenia TCP"
        Me.L_TCP_PrgRb.UseVisualStyleBackColor = True
        '
        'L_UDP_PrgRb
        '
        Me.L_UDP_PrgRb.AutoSize = True
        Me.L_UDP_PrgRb.Checked = True
        Me.L_UDP_PrgRb.ForeColor = System.Drawing.Color.Black
        Me.L_UDP_PrgRb.Location = New System.Drawing.Point(10, 20)
        Me.L_UDP_PrgRb.Name = "L_UDP_PrgRb"
        Me.L_UDP_PrgRb.Size = New System.Drawing.Size(82, 17)
        Me.L_UDP_PrgRb.TabIndex = 0
        Me.L_UDP_PrgRb.TabStop = True
        Me.L_UDP_PrgRb.Text = "Bratenia UDP"
        Me.L_UDP_PrgRb.UseVisualStyleBackColor = True
        '
        'GrabarProtocolosBtn
        '
        Me.GrabarProtocolosBtn.Location = New System.Drawing.Point(10, 103)
        Me.GrabarProtocolosBtn.Name = "GrabarProtocolosBtn"
        Me.GrabarProtocolosBtn.Size = New System.Drawing.Size(79, 27)
        Me.GrabarProtocolosBtn.TabIndex = 4
        Me.GrabarProtocolosBtn.Text = "Grabar"
        Me.GrabarProtocolosBtn.UseVisualStyleBackColor = True
        '
        'CodActDesactGpbPrg
        '
        Me.CodActDesactGpbPrg.Controls.Add(Me.GrabarCodActDesactBtn)
        Me.CodActDesactGpbPrg.Controls.Add(Me.CodActDesactPrgTxt)
        Me.CodActDesactGpbPrg.ForeColor = System.Drawing.Color.Blue
        Me.CodActDesactGpbPrg.Location = New System.Drawing.Point(111, 105)
        Me.CodActDesactGpbPrg.Name = "CodActDesactGpbPrg"
        Me.CodActDesactGpbPrg.Size = New System.Drawing.Size(229, 58)
        Me.CodActDesactGpbPrg.TabIndex = 14
        Me.CodActDesactGpbPrg.TabStop = False
        Me.CodActDesactGpbPrg.Text = "Codigo de activacion/desactivacion"
        '
        'GrabarCodActDesactBtn
        '
        Me.GrabarCodActDesactBtn.Location = New System.Drawing.Point(144, 21)
        Me.GrabarCodActDesactBtn.Name = "GrabarCodActDesactBtn"
        Me.GrabarCodActDesactBtn.Size = New System.Drawing.Size(79, 27)
        Me.GrabarCodActDesactBtn.TabIndex = 4
        Me.GrabarCodActDesactBtn.Text = "Grabar"
        Me.GrabarCodActDesactBtn.UseVisualStyleBackColor = True
        '
        'CodActDesactPrgTxt
        '
        Me.CodActDesactPrgTxt.Location = New System.Drawing.Point(9, 23)
        Me.CodActDesactPrgTxt.MaxLength = 4
        Me.CodActDesactPrgTxt.Name = "CodActDesactPrgTxt"
        Me.CodActDesactPrgTxt.Size = New System.Drawing.Size(129, 20)
        Me.CodActDesactPrgTxt.TabIndex = 0
        Me.CodActDesactPrgTxt.Text = "1236"
        Me.CodActDesactPrgTxt.WordWrap = False
        '
        'ZoneTypesTabPrg
        '
        Me.ZoneTypesTabPrg.Controls.Add(Me.SendZoneTypesBtnPrg)
        Me.ZoneTypesTabPrg.Controls.Add(Me.DeselZoneTypeBtnPrg)
        Me.ZoneTypesTabPrg.Location = New System.Drawing.Point(4, 22)
        Me.ZoneTypesTabPrg.Name = "ZoneTypesTabPrg"
        Me.ZoneTypesTabPrg.Padding = New System.Windows.Forms.Padding(3)
        Me.ZoneTypesTabPrg.Size = New System.Drawing.Size(862, 600)
        Me.ZoneTypesTabPrg.TabIndex = 6
        Me.ZoneTypesTabPrg.Text = "Tipos de Zonas"
        Me.ZoneTypesTabPrg.UseVisualStyleBackColor = True
        '
        'SendZoneTypesBtnPrg
        '
        Me.SendZoneTypesBtnPrg.Location = New System.Drawing.Point(196, 380)
        Me.SendZoneTypesBtnPrg.Name = "SendZoneTypesBtnPrg"
        Me.SendZoneTypesBtnPrg.Size = New System.Drawing.Size(165, 30)
        Me.SendZoneTypesBtnPrg.TabIndex = 1
        Me.SendZoneTypesBtnPrg.Text = "Enviar"
        Me.SendZoneTypesBtnPrg.UseVisualStyleBackColor = True
        '
        'DeselZoneTypeBtnPrg
        '
        Me.DeselZoneTypeBtnPrg.Location = New System.Drawing.Point(7, 380)
        Me.DeselZoneTypeBtnPrg.Name = "DeselZoneTypeBtnPrg"
        Me.DeselZoneTypeBtnPrg.Size = New System.Drawing.Size(165, 30)
        Me.DeselZoneTypeBtnPrg.TabIndex = 0
        Me.DeselZoneTypeBtnPrg.Text = "Deseleccionar Todo"
        Me.DeselZoneTypeBtnPrg.UseVisualStyleBackColor = True
        '
        'VerificacionTabPage
        '
        Me.VerificacionTabPage.Controls.Add(Me.TabControl2)
        Me.VerificacionTabPage.Location = New System.Drawing.Point(4, 25)
        Me.VerificacionTabPage.Name = "VerificacionTabPage"
        Me.VerificacionTabPage.Padding = New System.Windows.Forms.Padding(3)
        Me.VerificacionTabPage.Size = New System.Drawing.Size(882, 636)
        Me.VerificacionTabPage.TabIndex = 1
        Me.VerificacionTabPage.Text = "Verificación"
        Me.VerificacionTabPage.UseVisualStyleBackColor = True
        '
        'TabControl2
        '
        Me.TabControl2.Controls.Add(Me.CpuTab)
        Me.TabControl2.Controls.Add(Me.GpsTab)
        Me.TabControl2.Controls.Add(Me.GprsSmsTab)
        Me.TabControl2.Controls.Add(Me.TabPage2)
        Me.TabControl2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl2.Location = New System.Drawing.Point(7, 6)
        Me.TabControl2.Name = "TabControl2"
        Me.TabControl2.SelectedIndex = 0
        Me.TabControl2.Size = New System.Drawing.Size(870, 624)
        Me.TabControl2.TabIndex = 6
        '
        'CpuTab
        '
        Me.CpuTab.Controls.Add(Me.ReglasTabControl)
        Me.CpuTab.Location = New System.Drawing.Point(4, 22)
        Me.CpuTab.Name = "CpuTab"
        Me.CpuTab.Padding = New System.Windows.Forms.Padding(3)
        Me.CpuTab.Size = New System.Drawing.Size(862, 598)
        Me.CpuTab.TabIndex = 1
        Me.CpuTab.Text = "CPU"
        Me.CpuTab.UseVisualStyleBackColor = True
        '
        'ReglasTabControl
        '
        Me.ReglasTabControl.Controls.Add(Me.GeneralesVerTab)
        Me.ReglasTabControl.Controls.Add(Me.ReglasVerTab)
        Me.ReglasTabControl.Controls.Add(Me.SmsReglasVerTab)
        Me.ReglasTabControl.Controls.Add(Me.ConfigThVerTab)
        Me.ReglasTabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReglasTabControl.Location = New System.Drawing.Point(7, 3)
        Me.ReglasTabControl.Name = "ReglasTabControl"
        Me.ReglasTabControl.SelectedIndex = 0
        Me.ReglasTabControl.Size = New System.Drawing.Size(850, 589)
        Me.ReglasTabControl.TabIndex = 3
        '
        'GeneralesVerTab
        '
        Me.GeneralesVerTab.Controls.Add(Me.GroupBox26)
        Me.GeneralesVerTab.Controls.Add(Me.MccMncGpbVer)
        Me.GeneralesVerTab.Controls.Add(Me.iButtonGpbVer)
        Me.GeneralesVerTab.Controls.Add(Me.CorteMotorGpb)
        Me.GeneralesVerTab.Controls.Add(Me.BuzzerGpb)
        Me.GeneralesVerTab.Controls.Add(Me.GroupBox35)
        Me.GeneralesVerTab.Controls.Add(Me.AhorroVerGpb)
        Me.GeneralesVerTab.Controls.Add(Me.VelocidadesVerGpb)
        Me.GeneralesVerTab.Controls.Add(Me.GroupBox32)
        Me.GeneralesVerTab.Controls.Add(Me.GroupBox31)
        Me.GeneralesVerTab.Controls.Add(Me.GroupBox30)
        Me.GeneralesVerTab.Controls.Add(Me.ApnsGpbVer)
        Me.GeneralesVerTab.Controls.Add(Me.GroupBox28)
        Me.GeneralesVerTab.Controls.Add(Me.GroupBox25)
        Me.GeneralesVerTab.Controls.Add(Me.GroupBox27)
        Me.GeneralesVerTab.Location = New System.Drawing.Point(4, 22)
        Me.GeneralesVerTab.Name = "GeneralesVerTab"
        Me.GeneralesVerTab.Padding = New System.Windows.Forms.Padding(3)
        Me.GeneralesVerTab.Size = New System.Drawing.Size(842, 563)
        Me.GeneralesVerTab.TabIndex = 1
        Me.GeneralesVerTab.Text = "Generales"
        Me.GeneralesVerTab.UseVisualStyleBackColor = True
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.VersionFirmwareTxt)
        Me.GroupBox26.Controls.Add(Me.LeerVersionBtn)
        Me.GroupBox26.Location = New System.Drawing.Point(7, 70)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(238, 87)
        Me.GroupBox26.TabIndex = 9
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "Version de Firmware"
        '
        'VersionFirmwareTxt
        '
        Me.VersionFirmwareTxt.Location = New System.Drawing.Point(7, 25)
        Me.VersionFirmwareTxt.Name = "VersionFirmwareTxt"
        Me.VersionFirmwareTxt.ReadOnly = True
        Me.VersionFirmwareTxt.Size = New System.Drawing.Size(226, 20)
        Me.VersionFirmwareTxt.TabIndex = 1
        '
        'LeerVersionBtn
        '
        Me.LeerVersionBtn.Location = New System.Drawing.Point(157, 55)
        Me.LeerVersionBtn.Name = "LeerVersionBtn"
        Me.LeerVersionBtn.Size = New System.Drawing.Size(75, 26)
        Me.LeerVersionBtn.TabIndex = 1
        Me.LeerVersionBtn.Text = "Leer"
        Me.LeerVersionBtn.UseVisualStyleBackColor = True
        '
        'MccMncGpbVer
        '
        Me.MccMncGpbVer.Controls.Add(Me.MncMccTxt)
        Me.MccMncGpbVer.Controls.Add(Me.ApnUsedTxt)
        Me.MccMncGpbVer.Controls.Add(Me.ReadMncMccBtn)
        Me.MccMncGpbVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MccMncGpbVer.Location = New System.Drawing.Point(598, 349)
        Me.MccMncGpbVer.Name = "MccMncGpbVer"
        Me.MccMncGpbVer.Size = New System.Drawing.Size(157, 134)
        Me.MccMncGpbVer.TabIndex = 24
        Me.MccMncGpbVer.TabStop = False
        Me.MccMncGpbVer.Text = "MCC-MNC"
        '
        'MncMccTxt
        '
        Me.MncMccTxt.Location = New System.Drawing.Point(7, 57)
        Me.MncMccTxt.Name = "MncMccTxt"
        Me.MncMccTxt.ReadOnly = True
        Me.MncMccTxt.Size = New System.Drawing.Size(145, 20)
        Me.MncMccTxt.TabIndex = 8
        '
        'ApnUsedTxt
        '
        Me.ApnUsedTxt.Location = New System.Drawing.Point(7, 25)
        Me.ApnUsedTxt.Name = "ApnUsedTxt"
        Me.ApnUsedTxt.ReadOnly = True
        Me.ApnUsedTxt.Size = New System.Drawing.Size(145, 20)
        Me.ApnUsedTxt.TabIndex = 6
        '
        'ReadMncMccBtn
        '
        Me.ReadMncMccBtn.Location = New System.Drawing.Point(76, 86)
        Me.ReadMncMccBtn.Name = "ReadMncMccBtn"
        Me.ReadMncMccBtn.Size = New System.Drawing.Size(75, 28)
        Me.ReadMncMccBtn.TabIndex = 5
        Me.ReadMncMccBtn.Text = "Leer"
        Me.ReadMncMccBtn.UseVisualStyleBackColor = True
        '
        'iButtonGpbVer
        '
        Me.iButtonGpbVer.Controls.Add(Me.iButtonTxtVer)
        Me.iButtonGpbVer.Location = New System.Drawing.Point(435, 115)
        Me.iButtonGpbVer.Name = "iButtonGpbVer"
        Me.iButtonGpbVer.Size = New System.Drawing.Size(157, 50)
        Me.iButtonGpbVer.TabIndex = 23
        Me.iButtonGpbVer.TabStop = False
        Me.iButtonGpbVer.Text = "iButton"
        '
        'iButtonTxtVer
        '
        Me.iButtonTxtVer.ForeColor = System.Drawing.Color.Firebrick
        Me.iButtonTxtVer.Location = New System.Drawing.Point(7, 19)
        Me.iButtonTxtVer.Name = "iButtonTxtVer"
        Me.iButtonTxtVer.ReadOnly = True
        Me.iButtonTxtVer.Size = New System.Drawing.Size(144, 20)
        Me.iButtonTxtVer.TabIndex = 21
        '
        'CorteMotorGpb
        '
        Me.CorteMotorGpb.Controls.Add(Me.EnviarMotorBtn)
        Me.CorteMotorGpb.Controls.Add(Me.MotorOffRadioBtn)
        Me.CorteMotorGpb.Controls.Add(Me.MotorOnRadioBtn)
        Me.CorteMotorGpb.Location = New System.Drawing.Point(734, 6)
        Me.CorteMotorGpb.Name = "CorteMotorGpb"
        Me.CorteMotorGpb.Size = New System.Drawing.Size(102, 100)
        Me.CorteMotorGpb.TabIndex = 20
        Me.CorteMotorGpb.TabStop = False
        Me.CorteMotorGpb.Text = "Salida 0"
        '
        'EnviarMotorBtn
        '
        Me.EnviarMotorBtn.Location = New System.Drawing.Point(5, 66)
        Me.EnviarMotorBtn.Name = "EnviarMotorBtn"
        Me.EnviarMotorBtn.Size = New System.Drawing.Size(75, 28)
        Me.EnviarMotorBtn.TabIndex = 7
        Me.EnviarMotorBtn.Text = "Enviar"
        Me.EnviarMotorBtn.UseVisualStyleBackColor = True
        '
        'MotorOffRadioBtn
        '
        Me.MotorOffRadioBtn.AutoSize = True
        Me.MotorOffRadioBtn.Location = New System.Drawing.Point(5, 39)
        Me.MotorOffRadioBtn.Name = "MotorOffRadioBtn"
        Me.MotorOffRadioBtn.Size = New System.Drawing.Size(65, 17)
        Me.MotorOffRadioBtn.TabIndex = 1
        Me.MotorOffRadioBtn.Text = "Apagar"
        Me.MotorOffRadioBtn.UseVisualStyleBackColor = True
        '
        'MotorOnRadioBtn
        '
        Me.MotorOnRadioBtn.AutoSize = True
        Me.MotorOnRadioBtn.Checked = True
        Me.MotorOnRadioBtn.Location = New System.Drawing.Point(5, 18)
        Me.MotorOnRadioBtn.Name = "MotorOnRadioBtn"
        Me.MotorOnRadioBtn.Size = New System.Drawing.Size(69, 17)
        Me.MotorOnRadioBtn.TabIndex = 0
        Me.MotorOnRadioBtn.TabStop = True
        Me.MotorOnRadioBtn.Text = "Prender"
        Me.MotorOnRadioBtn.UseVisualStyleBackColor = True
        '
        'BuzzerGpb
        '
        Me.BuzzerGpb.Controls.Add(Me.EnviarBuzzerBtn)
        Me.BuzzerGpb.Controls.Add(Me.BuzzerOffRadioBtn)
        Me.BuzzerGpb.Controls.Add(Me.BuzzerOnRadioBtn)
        Me.BuzzerGpb.Location = New System.Drawing.Point(734, 109)
        Me.BuzzerGpb.Name = "BuzzerGpb"
        Me.BuzzerGpb.Size = New System.Drawing.Size(102, 100)
        Me.BuzzerGpb.TabIndex = 19
        Me.BuzzerGpb.TabStop = False
        Me.BuzzerGpb.Text = "Salida 1"
        '
        'EnviarBuzzerBtn
        '
        Me.EnviarBuzzerBtn.Location = New System.Drawing.Point(5, 66)
        Me.EnviarBuzzerBtn.Name = "EnviarBuzzerBtn"
        Me.EnviarBuzzerBtn.Size = New System.Drawing.Size(75, 28)
        Me.EnviarBuzzerBtn.TabIndex = 7
        Me.EnviarBuzzerBtn.Text = "Enviar"
        Me.EnviarBuzzerBtn.UseVisualStyleBackColor = True
        '
        'BuzzerOffRadioBtn
        '
        Me.BuzzerOffRadioBtn.AutoSize = True
        Me.BuzzerOffRadioBtn.Location = New System.Drawing.Point(5, 39)
        Me.BuzzerOffRadioBtn.Name = "BuzzerOffRadioBtn"
        Me.BuzzerOffRadioBtn.Size = New System.Drawing.Size(65, 17)
        Me.BuzzerOffRadioBtn.TabIndex = 1
        Me.BuzzerOffRadioBtn.Text = "Apagar"
        Me.BuzzerOffRadioBtn.UseVisualStyleBackColor = True
        '
        'BuzzerOnRadioBtn
        '
        Me.BuzzerOnRadioBtn.AutoSize = True
        Me.BuzzerOnRadioBtn.Checked = True
        Me.BuzzerOnRadioBtn.Location = New System.Drawing.Point(5, 18)
        Me.BuzzerOnRadioBtn.Name = "BuzzerOnRadioBtn"
        Me.BuzzerOnRadioBtn.Size = New System.Drawing.Size(69, 17)
        Me.BuzzerOnRadioBtn.TabIndex = 0
        Me.BuzzerOnRadioBtn.TabStop = True
        Me.BuzzerOnRadioBtn.Text = "Prender"
        Me.BuzzerOnRadioBtn.UseVisualStyleBackColor = True
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.AckVerTxt)
        Me.GroupBox35.Controls.Add(Me.LeerReintentosAckBtn)
        Me.GroupBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox35.Location = New System.Drawing.Point(7, 450)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(117, 66)
        Me.GroupBox35.TabIndex = 18
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "Reintentos/ACK"
        '
        'AckVerTxt
        '
        Me.AckVerTxt.Location = New System.Drawing.Point(7, 26)
        Me.AckVerTxt.MaxLength = 2
        Me.AckVerTxt.Name = "AckVerTxt"
        Me.AckVerTxt.ReadOnly = True
        Me.AckVerTxt.Size = New System.Drawing.Size(23, 20)
        Me.AckVerTxt.TabIndex = 1
        Me.AckVerTxt.Text = "08"
        '
        'LeerReintentosAckBtn
        '
        Me.LeerReintentosAckBtn.Location = New System.Drawing.Point(35, 24)
        Me.LeerReintentosAckBtn.Name = "LeerReintentosAckBtn"
        Me.LeerReintentosAckBtn.Size = New System.Drawing.Size(75, 26)
        Me.LeerReintentosAckBtn.TabIndex = 1
        Me.LeerReintentosAckBtn.Text = "Leer"
        Me.LeerReintentosAckBtn.UseVisualStyleBackColor = True
        '
        'AhorroVerGpb
        '
        Me.AhorroVerGpb.Controls.Add(Me.AhorroMaxVerChkBox)
        Me.AhorroVerGpb.Controls.Add(Me.LeerAhorroBtn)
        Me.AhorroVerGpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AhorroVerGpb.Location = New System.Drawing.Point(126, 450)
        Me.AhorroVerGpb.Name = "AhorroVerGpb"
        Me.AhorroVerGpb.Size = New System.Drawing.Size(112, 81)
        Me.AhorroVerGpb.TabIndex = 17
        Me.AhorroVerGpb.TabStop = False
        Me.AhorroVerGpb.Text = "Ahorro"
        '
        'AhorroMaxVerChkBox
        '
        Me.AhorroMaxVerChkBox.AutoCheck = False
        Me.AhorroMaxVerChkBox.AutoSize = True
        Me.AhorroMaxVerChkBox.Location = New System.Drawing.Point(7, 22)
        Me.AhorroMaxVerChkBox.Name = "AhorroMaxVerChkBox"
        Me.AhorroMaxVerChkBox.Size = New System.Drawing.Size(109, 17)
        Me.AhorroMaxVerChkBox.TabIndex = 7
        Me.AhorroMaxVerChkBox.Text = "Ahorro Maximo"
        Me.AhorroMaxVerChkBox.UseVisualStyleBackColor = True
        '
        'LeerAhorroBtn
        '
        Me.LeerAhorroBtn.Location = New System.Drawing.Point(7, 47)
        Me.LeerAhorroBtn.Name = "LeerAhorroBtn"
        Me.LeerAhorroBtn.Size = New System.Drawing.Size(75, 28)
        Me.LeerAhorroBtn.TabIndex = 6
        Me.LeerAhorroBtn.Text = "Leer"
        Me.LeerAhorroBtn.UseVisualStyleBackColor = True
        '
        'VelocidadesVerGpb
        '
        Me.VelocidadesVerGpb.Controls.Add(Me.Label35)
        Me.VelocidadesVerGpb.Controls.Add(Me.UmbralHdopVerTxt)
        Me.VelocidadesVerGpb.Controls.Add(Me.Vel0VerTxt)
        Me.VelocidadesVerGpb.Controls.Add(Me.LeerVelocidadesBtn)
        Me.VelocidadesVerGpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VelocidadesVerGpb.Location = New System.Drawing.Point(435, 6)
        Me.VelocidadesVerGpb.Name = "VelocidadesVerGpb"
        Me.VelocidadesVerGpb.Size = New System.Drawing.Size(157, 107)
        Me.VelocidadesVerGpb.TabIndex = 16
        Me.VelocidadesVerGpb.TabStop = False
        Me.VelocidadesVerGpb.Text = "Velocidades"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(44, 52)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(85, 13)
        Me.Label35.TabIndex = 10
        Me.Label35.Text = "Umbral HDOP"
        '
        'UmbralHdopVerTxt
        '
        Me.UmbralHdopVerTxt.Location = New System.Drawing.Point(7, 49)
        Me.UmbralHdopVerTxt.MaxLength = 3
        Me.UmbralHdopVerTxt.Name = "UmbralHdopVerTxt"
        Me.UmbralHdopVerTxt.Size = New System.Drawing.Size(33, 20)
        Me.UmbralHdopVerTxt.TabIndex = 9
        Me.UmbralHdopVerTxt.Text = "000"
        Me.UmbralHdopVerTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vel0VerTxt
        '
        Me.Vel0VerTxt.Location = New System.Drawing.Point(7, 20)
        Me.Vel0VerTxt.MaxLength = 3
        Me.Vel0VerTxt.Name = "Vel0VerTxt"
        Me.Vel0VerTxt.Size = New System.Drawing.Size(33, 20)
        Me.Vel0VerTxt.TabIndex = 8
        Me.Vel0VerTxt.Text = "000"
        Me.Vel0VerTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LeerVelocidadesBtn
        '
        Me.LeerVelocidadesBtn.Location = New System.Drawing.Point(7, 75)
        Me.LeerVelocidadesBtn.Name = "LeerVelocidadesBtn"
        Me.LeerVelocidadesBtn.Size = New System.Drawing.Size(75, 28)
        Me.LeerVelocidadesBtn.TabIndex = 6
        Me.LeerVelocidadesBtn.Text = "Leer"
        Me.LeerVelocidadesBtn.UseVisualStyleBackColor = True
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.TimerxTxt)
        Me.GroupBox32.Controls.Add(Me.LeerTimerxCmb)
        Me.GroupBox32.Controls.Add(Me.TimersListBox)
        Me.GroupBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox32.Location = New System.Drawing.Point(598, 6)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(130, 331)
        Me.GroupBox32.TabIndex = 15
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "Timers"
        '
        'TimerxTxt
        '
        Me.TimerxTxt.Location = New System.Drawing.Point(7, 51)
        Me.TimerxTxt.Name = "TimerxTxt"
        Me.TimerxTxt.ReadOnly = True
        Me.TimerxTxt.Size = New System.Drawing.Size(117, 20)
        Me.TimerxTxt.TabIndex = 2
        '
        'LeerTimerxCmb
        '
        Me.LeerTimerxCmb.FormattingEnabled = True
        Me.LeerTimerxCmb.Items.AddRange(New Object() {"Todos", "Timer 00", "Timer 01", "Timer 02", "Timer 03", "Timer 04", "Timer 05", "Timer 06", "Timer 07", "Timer 08", "Timer 09", "Timer 10", "Timer 11", "Timer 12", "Timer 13", "Timer 14", "Timer 15"})
        Me.LeerTimerxCmb.Location = New System.Drawing.Point(7, 21)
        Me.LeerTimerxCmb.Name = "LeerTimerxCmb"
        Me.LeerTimerxCmb.Size = New System.Drawing.Size(92, 21)
        Me.LeerTimerxCmb.TabIndex = 1
        Me.LeerTimerxCmb.Text = "Seleccionar"
        '
        'TimersListBox
        '
        Me.TimersListBox.FormattingEnabled = True
        Me.TimersListBox.Location = New System.Drawing.Point(7, 80)
        Me.TimersListBox.Name = "TimersListBox"
        Me.TimersListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.TimersListBox.Size = New System.Drawing.Size(117, 238)
        Me.TimersListBox.TabIndex = 0
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label31)
        Me.GroupBox31.Controls.Add(Me.Temp2Txt)
        Me.GroupBox31.Controls.Add(Me.Label13)
        Me.GroupBox31.Controls.Add(Me.Temp1Txt)
        Me.GroupBox31.Controls.Add(Me.Label12)
        Me.GroupBox31.Controls.Add(Me.Label11)
        Me.GroupBox31.Controls.Add(Me.Label10)
        Me.GroupBox31.Controls.Add(Me.Label9)
        Me.GroupBox31.Controls.Add(Me.SeñalGsmTxt)
        Me.GroupBox31.Controls.Add(Me.CregActualTxt)
        Me.GroupBox31.Controls.Add(Me.VoltBatIntTxt)
        Me.GroupBox31.Controls.Add(Me.VoltBatExtTxt)
        Me.GroupBox31.Controls.Add(Me.LeerAdcBtn)
        Me.GroupBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox31.Location = New System.Drawing.Point(255, 6)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(174, 274)
        Me.GroupBox31.TabIndex = 14
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "ADC/GSM"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(75, 188)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(49, 13)
        Me.Label31.TabIndex = 20
        Me.Label31.Text = "Temp 2"
        '
        'Temp2Txt
        '
        Me.Temp2Txt.Location = New System.Drawing.Point(7, 183)
        Me.Temp2Txt.Name = "Temp2Txt"
        Me.Temp2Txt.ReadOnly = True
        Me.Temp2Txt.Size = New System.Drawing.Size(67, 20)
        Me.Temp2Txt.TabIndex = 19
        Me.Temp2Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(75, 159)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 13)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "Temp 1"
        '
        'Temp1Txt
        '
        Me.Temp1Txt.Location = New System.Drawing.Point(7, 154)
        Me.Temp1Txt.Name = "Temp1Txt"
        Me.Temp1Txt.ReadOnly = True
        Me.Temp1Txt.Size = New System.Drawing.Size(67, 20)
        Me.Temp1Txt.TabIndex = 17
        Me.Temp1Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(75, 130)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 13)
        Me.Label12.TabIndex = 16
        Me.Label12.Text = "Señal GSM"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(75, 94)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 13)
        Me.Label11.TabIndex = 15
        Me.Label11.Text = "CREG"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(75, 60)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 13)
        Me.Label10.TabIndex = 14
        Me.Label10.Text = "Bat. Int."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(75, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(56, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Bat. Ext."
        '
        'SeñalGsmTxt
        '
        Me.SeñalGsmTxt.Location = New System.Drawing.Point(7, 125)
        Me.SeñalGsmTxt.Name = "SeñalGsmTxt"
        Me.SeñalGsmTxt.ReadOnly = True
        Me.SeñalGsmTxt.Size = New System.Drawing.Size(67, 20)
        Me.SeñalGsmTxt.TabIndex = 12
        Me.SeñalGsmTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CregActualTxt
        '
        Me.CregActualTxt.Location = New System.Drawing.Point(7, 91)
        Me.CregActualTxt.Name = "CregActualTxt"
        Me.CregActualTxt.ReadOnly = True
        Me.CregActualTxt.Size = New System.Drawing.Size(67, 20)
        Me.CregActualTxt.TabIndex = 10
        Me.CregActualTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VoltBatIntTxt
        '
        Me.VoltBatIntTxt.Location = New System.Drawing.Point(7, 57)
        Me.VoltBatIntTxt.Name = "VoltBatIntTxt"
        Me.VoltBatIntTxt.ReadOnly = True
        Me.VoltBatIntTxt.Size = New System.Drawing.Size(67, 20)
        Me.VoltBatIntTxt.TabIndex = 8
        Me.VoltBatIntTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VoltBatExtTxt
        '
        Me.VoltBatExtTxt.Location = New System.Drawing.Point(7, 25)
        Me.VoltBatExtTxt.Name = "VoltBatExtTxt"
        Me.VoltBatExtTxt.ReadOnly = True
        Me.VoltBatExtTxt.Size = New System.Drawing.Size(67, 20)
        Me.VoltBatExtTxt.TabIndex = 6
        Me.VoltBatExtTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LeerAdcBtn
        '
        Me.LeerAdcBtn.Location = New System.Drawing.Point(7, 231)
        Me.LeerAdcBtn.Name = "LeerAdcBtn"
        Me.LeerAdcBtn.Size = New System.Drawing.Size(75, 28)
        Me.LeerAdcBtn.TabIndex = 5
        Me.LeerAdcBtn.Text = "Leer"
        Me.LeerAdcBtn.UseVisualStyleBackColor = True
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Dns1VerTxt)
        Me.GroupBox30.Controls.Add(Me.Dns0VerTxt)
        Me.GroupBox30.Controls.Add(Me.PedirDnsBtn)
        Me.GroupBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox30.Location = New System.Drawing.Point(435, 166)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(157, 114)
        Me.GroupBox30.TabIndex = 13
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "DNSs"
        '
        'Dns1VerTxt
        '
        Me.Dns1VerTxt.Location = New System.Drawing.Point(7, 57)
        Me.Dns1VerTxt.Name = "Dns1VerTxt"
        Me.Dns1VerTxt.ReadOnly = True
        Me.Dns1VerTxt.Size = New System.Drawing.Size(145, 20)
        Me.Dns1VerTxt.TabIndex = 8
        '
        'Dns0VerTxt
        '
        Me.Dns0VerTxt.Location = New System.Drawing.Point(7, 25)
        Me.Dns0VerTxt.Name = "Dns0VerTxt"
        Me.Dns0VerTxt.ReadOnly = True
        Me.Dns0VerTxt.Size = New System.Drawing.Size(145, 20)
        Me.Dns0VerTxt.TabIndex = 6
        '
        'PedirDnsBtn
        '
        Me.PedirDnsBtn.Location = New System.Drawing.Point(76, 86)
        Me.PedirDnsBtn.Name = "PedirDnsBtn"
        Me.PedirDnsBtn.Size = New System.Drawing.Size(75, 28)
        Me.PedirDnsBtn.TabIndex = 5
        Me.PedirDnsBtn.Text = "Leer"
        Me.PedirDnsBtn.UseVisualStyleBackColor = True
        '
        'ApnsGpbVer
        '
        Me.ApnsGpbVer.Controls.Add(Me.ApnSim2VerTxt)
        Me.ApnsGpbVer.Controls.Add(Me.LeerApnSim2Btn)
        Me.ApnsGpbVer.Controls.Add(Me.Apn3VerTxt)
        Me.ApnsGpbVer.Controls.Add(Me.LeerApn3Btn)
        Me.ApnsGpbVer.Controls.Add(Me.Apn2VerTxt)
        Me.ApnsGpbVer.Controls.Add(Me.LeerApn2Btn)
        Me.ApnsGpbVer.Controls.Add(Me.Apn1VerTxt)
        Me.ApnsGpbVer.Controls.Add(Me.LeerApn1Btn)
        Me.ApnsGpbVer.Controls.Add(Me.ApnSim1VerTxt)
        Me.ApnsGpbVer.Controls.Add(Me.LeerApnSim1Btn)
        Me.ApnsGpbVer.Location = New System.Drawing.Point(255, 281)
        Me.ApnsGpbVer.Name = "ApnsGpbVer"
        Me.ApnsGpbVer.Size = New System.Drawing.Size(337, 219)
        Me.ApnsGpbVer.TabIndex = 12
        Me.ApnsGpbVer.TabStop = False
        Me.ApnsGpbVer.Text = "APNs"
        '
        'ApnSim2VerTxt
        '
        Me.ApnSim2VerTxt.Location = New System.Drawing.Point(7, 59)
        Me.ApnSim2VerTxt.Name = "ApnSim2VerTxt"
        Me.ApnSim2VerTxt.ReadOnly = True
        Me.ApnSim2VerTxt.Size = New System.Drawing.Size(240, 20)
        Me.ApnSim2VerTxt.TabIndex = 14
        '
        'LeerApnSim2Btn
        '
        Me.LeerApnSim2Btn.Location = New System.Drawing.Point(251, 53)
        Me.LeerApnSim2Btn.Name = "LeerApnSim2Btn"
        Me.LeerApnSim2Btn.Size = New System.Drawing.Size(80, 28)
        Me.LeerApnSim2Btn.TabIndex = 13
        Me.LeerApnSim2Btn.Text = "APN SIM 2"
        Me.LeerApnSim2Btn.UseVisualStyleBackColor = True
        '
        'Apn3VerTxt
        '
        Me.Apn3VerTxt.Location = New System.Drawing.Point(7, 182)
        Me.Apn3VerTxt.Name = "Apn3VerTxt"
        Me.Apn3VerTxt.ReadOnly = True
        Me.Apn3VerTxt.Size = New System.Drawing.Size(240, 20)
        Me.Apn3VerTxt.TabIndex = 12
        '
        'LeerApn3Btn
        '
        Me.LeerApn3Btn.Location = New System.Drawing.Point(251, 177)
        Me.LeerApn3Btn.Name = "LeerApn3Btn"
        Me.LeerApn3Btn.Size = New System.Drawing.Size(80, 28)
        Me.LeerApn3Btn.TabIndex = 11
        Me.LeerApn3Btn.Text = "Auto APN3"
        Me.LeerApn3Btn.UseVisualStyleBackColor = True
        '
        'Apn2VerTxt
        '
        Me.Apn2VerTxt.Location = New System.Drawing.Point(7, 148)
        Me.Apn2VerTxt.Name = "Apn2VerTxt"
        Me.Apn2VerTxt.ReadOnly = True
        Me.Apn2VerTxt.Size = New System.Drawing.Size(240, 20)
        Me.Apn2VerTxt.TabIndex = 10
        '
        'LeerApn2Btn
        '
        Me.LeerApn2Btn.Location = New System.Drawing.Point(251, 143)
        Me.LeerApn2Btn.Name = "LeerApn2Btn"
        Me.LeerApn2Btn.Size = New System.Drawing.Size(80, 28)
        Me.LeerApn2Btn.TabIndex = 9
        Me.LeerApn2Btn.Text = "Auto APN2"
        Me.LeerApn2Btn.UseVisualStyleBackColor = True
        '
        'Apn1VerTxt
        '
        Me.Apn1VerTxt.Location = New System.Drawing.Point(7, 114)
        Me.Apn1VerTxt.Name = "Apn1VerTxt"
    End Sub

End Class
