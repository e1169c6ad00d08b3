Partial Class Panel_Bratenia
    Inherits System.Windows.Forms.Form


    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'Apn1VerTxt
        '
        Me.Apn1VerTxt.ReadOnly = True
        Me.Apn1VerTxt.Size = New System.Drawing.Size(240, 20)
        Me.Apn1VerTxt.TabIndex = 8
        '
        'LeerApn1Btn
        '
        Me.LeerApn1Btn.Location = New System.Drawing.Point(251, 109)
        Me.LeerApn1Btn.Name = "LeerApn1Btn"
        Me.LeerApn1Btn.Size = New System.Drawing.Size(80, 28)
        Me.LeerApn1Btn.TabIndex = 7
        Me.LeerApn1Btn.Text = "Auto APN1"
        Me.LeerApn1Btn.UseVisualStyleBackColor = True
        '
        'ApnSim1VerTxt
        '
        Me.ApnSim1VerTxt.Location = New System.Drawing.Point(7, 25)
        Me.ApnSim1VerTxt.Name = "ApnSim1VerTxt"
        Me.ApnSim1VerTxt.ReadOnly = True
        Me.ApnSim1VerTxt.Size = New System.Drawing.Size(240, 20)
        Me.ApnSim1VerTxt.TabIndex = 6
        '
        'LeerApnSim1Btn
        '
        Me.LeerApnSim1Btn.Location = New System.Drawing.Point(251, 19)
        Me.LeerApnSim1Btn.Name = "LeerApnSim1Btn"
        Me.LeerApnSim1Btn.Size = New System.Drawing.Size(80, 28)
        Me.LeerApnSim1Btn.TabIndex = 5
        Me.LeerApnSim1Btn.Text = "APN SIM 1"
        Me.LeerApnSim1Btn.UseVisualStyleBackColor = True
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label8)
        Me.GroupBox28.Controls.Add(Me.CregLimitVerTxt)
        Me.GroupBox28.Controls.Add(Me.VectorXTxt)
        Me.GroupBox28.Controls.Add(Me.LeerVectorxCmb)
        Me.GroupBox28.Controls.Add(Me.VectoresListBox)
        Me.GroupBox28.Location = New System.Drawing.Point(7, 258)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(237, 186)
        Me.GroupBox28.TabIndex = 11
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "Vectores"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(172, 161)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 13)
        Me.Label8.TabIndex = 4
        Me.Label8.Text = "+CREG"
        '
        'CregLimitVerTxt
        '
        Me.CregLimitVerTxt.Location = New System.Drawing.Point(139, 158)
        Me.CregLimitVerTxt.Name = "CregLimitVerTxt"
        Me.CregLimitVerTxt.ReadOnly = True
        Me.CregLimitVerTxt.Size = New System.Drawing.Size(28, 20)
        Me.CregLimitVerTxt.TabIndex = 3
        Me.CregLimitVerTxt.Text = "12"
        '
        'VectorXTxt
        '
        Me.VectorXTxt.Location = New System.Drawing.Point(7, 22)
        Me.VectorXTxt.Name = "VectorXTxt"
        Me.VectorXTxt.ReadOnly = True
        Me.VectorXTxt.Size = New System.Drawing.Size(127, 20)
        Me.VectorXTxt.TabIndex = 2
        '
        'LeerVectorxCmb
        '
        Me.LeerVectorxCmb.FormattingEnabled = True
        Me.LeerVectorxCmb.Items.AddRange(New Object() {"Todos", "Vector 0", "Vector 1", "Vector 2", "Vector 3", "Vector 4", "Vector 5"})
        Me.LeerVectorxCmb.Location = New System.Drawing.Point(139, 21)
        Me.LeerVectorxCmb.Name = "LeerVectorxCmb"
        Me.LeerVectorxCmb.Size = New System.Drawing.Size(92, 21)
        Me.LeerVectorxCmb.TabIndex = 1
        Me.LeerVectorxCmb.Text = "Seleccionar"
        '
        'VectoresListBox
        '
        Me.VectoresListBox.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VectoresListBox.FormattingEnabled = True
        Me.VectoresListBox.Location = New System.Drawing.Point(7, 54)
        Me.VectoresListBox.Name = "VectoresListBox"
        Me.VectoresListBox.SelectionMode = System.Windows.Forms.SelectionMode.None
        Me.VectoresListBox.Size = New System.Drawing.Size(225, 95)
        Me.VectoresListBox.TabIndex = 0
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.NumSerieVerTxt)
        Me.GroupBox25.Controls.Add(Me.LeerNumSerieBtn)
        Me.GroupBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox25.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(237, 58)
        Me.GroupBox25.TabIndex = 8
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "Numero de serie"
        '
        'NumSerieVerTxt
        '
        Me.NumSerieVerTxt.Location = New System.Drawing.Point(7, 25)
        Me.NumSerieVerTxt.Name = "NumSerieVerTxt"
        Me.NumSerieVerTxt.ReadOnly = True
        Me.NumSerieVerTxt.Size = New System.Drawing.Size(144, 20)
        Me.NumSerieVerTxt.TabIndex = 1
        '
        'LeerNumSerieBtn
        '
        Me.LeerNumSerieBtn.Location = New System.Drawing.Point(156, 25)
        Me.LeerNumSerieBtn.Name = "LeerNumSerieBtn"
        Me.LeerNumSerieBtn.Size = New System.Drawing.Size(75, 26)
        Me.LeerNumSerieBtn.TabIndex = 1
        Me.LeerNumSerieBtn.Text = "Leer"
        Me.LeerNumSerieBtn.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.ID2VerTxt)
        Me.GroupBox27.Controls.Add(Me.LeerId2Txt)
        Me.GroupBox27.Controls.Add(Me.IDVerTxt)
        Me.GroupBox27.Controls.Add(Me.LeerIdTxt)
        Me.GroupBox27.Location = New System.Drawing.Point(7, 163)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(236, 89)
        Me.GroupBox27.TabIndex = 10
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "ID"
        '
        'ID2VerTxt
        '
        Me.ID2VerTxt.Location = New System.Drawing.Point(7, 59)
        Me.ID2VerTxt.Name = "ID2VerTxt"
        Me.ID2VerTxt.ReadOnly = True
        Me.ID2VerTxt.Size = New System.Drawing.Size(143, 20)
        Me.ID2VerTxt.TabIndex = 3
        '
        'LeerId2Txt
        '
        Me.LeerId2Txt.Location = New System.Drawing.Point(155, 57)
        Me.LeerId2Txt.Name = "LeerId2Txt"
        Me.LeerId2Txt.Size = New System.Drawing.Size(75, 26)
        Me.LeerId2Txt.TabIndex = 2
        Me.LeerId2Txt.Text = "Leer ID2"
        Me.LeerId2Txt.UseVisualStyleBackColor = True
        '
        'IDVerTxt
        '
        Me.IDVerTxt.Location = New System.Drawing.Point(7, 25)
        Me.IDVerTxt.Name = "IDVerTxt"
        Me.IDVerTxt.ReadOnly = True
        Me.IDVerTxt.Size = New System.Drawing.Size(143, 20)
        Me.IDVerTxt.TabIndex = 1
        '
        'LeerIdTxt
        '
        Me.LeerIdTxt.Location = New System.Drawing.Point(155, 23)
        Me.LeerIdTxt.Name = "LeerIdTxt"
        Me.LeerIdTxt.Size = New System.Drawing.Size(75, 26)
        Me.LeerIdTxt.TabIndex = 1
        Me.LeerIdTxt.Text = "Leer ID"
        Me.LeerIdTxt.UseVisualStyleBackColor = True
        '
        'ReglasVerTab
        '
        Me.ReglasVerTab.Controls.Add(Me.PedirReglasBtn)
        Me.ReglasVerTab.Controls.Add(Me.PanelLeerReglas)
        Me.ReglasVerTab.Location = New System.Drawing.Point(4, 22)
        Me.ReglasVerTab.Name = "ReglasVerTab"
        Me.ReglasVerTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ReglasVerTab.Size = New System.Drawing.Size(842, 563)
        Me.ReglasVerTab.TabIndex = 0
        Me.ReglasVerTab.Text = "Reglas"
        Me.ReglasVerTab.UseVisualStyleBackColor = True
        '
        'PedirReglasBtn
        '
        Me.PedirReglasBtn.Location = New System.Drawing.Point(513, 474)
        Me.PedirReglasBtn.Name = "PedirReglasBtn"
        Me.PedirReglasBtn.Size = New System.Drawing.Size(180, 29)
        Me.PedirReglasBtn.TabIndex = 2
        Me.PedirReglasBtn.Tag = "0"
        Me.PedirReglasBtn.Text = "Pedir todas las reglas"
        Me.PedirReglasBtn.UseVisualStyleBackColor = True
        '
        'PanelLeerReglas
        '
        Me.PanelLeerReglas.AutoScroll = True
        Me.PanelLeerReglas.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelLeerReglas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelLeerReglas.Location = New System.Drawing.Point(7, 7)
        Me.PanelLeerReglas.Name = "PanelLeerReglas"
        Me.PanelLeerReglas.Size = New System.Drawing.Size(500, 497)
        Me.PanelLeerReglas.TabIndex = 1
        '
        'SmsReglasVerTab
        '
        Me.SmsReglasVerTab.Controls.Add(Me.PanelSmsReglasVer)
        Me.SmsReglasVerTab.Location = New System.Drawing.Point(4, 22)
        Me.SmsReglasVerTab.Name = "SmsReglasVerTab"
        Me.SmsReglasVerTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SmsReglasVerTab.Size = New System.Drawing.Size(842, 563)
        Me.SmsReglasVerTab.TabIndex = 2
        Me.SmsReglasVerTab.Text = "SMS Reglas"
        Me.SmsReglasVerTab.UseVisualStyleBackColor = True
        '
        'PanelSmsReglasVer
        '
        Me.PanelSmsReglasVer.AutoScroll = True
        Me.PanelSmsReglasVer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelSmsReglasVer.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelSmsReglasVer.Location = New System.Drawing.Point(7, 7)
        Me.PanelSmsReglasVer.Name = "PanelSmsReglasVer"
        Me.PanelSmsReglasVer.Size = New System.Drawing.Size(830, 500)
        Me.PanelSmsReglasVer.TabIndex = 3
        '
        'ConfigThVerTab
        '
        Me.ConfigThVerTab.Controls.Add(Me.PanicModeVerGpb)
        Me.ConfigThVerTab.Controls.Add(Me.EvtEntGpbVer)
        Me.ConfigThVerTab.Controls.Add(Me.OpcionesGeneralesVerGpb)
        Me.ConfigThVerTab.Controls.Add(Me.ConfiguracionWifiGpbVer)
        Me.ConfigThVerTab.Controls.Add(Me.CidBusErrVerGpb)
        Me.ConfigThVerTab.Controls.Add(Me.CidTimer1VerGPB)
        Me.ConfigThVerTab.Controls.Add(Me.FiltrosSmsVerGpb)
        Me.ConfigThVerTab.Controls.Add(Me.ModEnvSmsVerGpb)
        Me.ConfigThVerTab.Controls.Add(Me.DestinosVerGpb)
        Me.ConfigThVerTab.Controls.Add(Me.ProtocolosVerGpb)
        Me.ConfigThVerTab.Controls.Add(Me.CodActDesactGpbVer)
        Me.ConfigThVerTab.ForeColor = System.Drawing.Color.Black
        Me.ConfigThVerTab.Location = New System.Drawing.Point(4, 22)
        Me.ConfigThVerTab.Name = "ConfigThVerTab"
        Me.ConfigThVerTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ConfigThVerTab.Size = New System.Drawing.Size(842, 563)
        Me.ConfigThVerTab.TabIndex = 3
        Me.ConfigThVerTab.Text = "Config. TH"
        Me.ConfigThVerTab.UseVisualStyleBackColor = True
        '
        'PanicModeVerGpb
        '
        Me.PanicModeVerGpb.Controls.Add(Me.PanicoSonVerRb)
        Me.PanicModeVerGpb.Controls.Add(Me.PanicoSilVerRb)
        Me.PanicModeVerGpb.Controls.Add(Me.LeerPanicModeBtn)
        Me.PanicModeVerGpb.ForeColor = System.Drawing.Color.Black
        Me.PanicModeVerGpb.Location = New System.Drawing.Point(595, 3)
        Me.PanicModeVerGpb.Name = "PanicModeVerGpb"
        Me.PanicModeVerGpb.Size = New System.Drawing.Size(138, 106)
        Me.PanicModeVerGpb.TabIndex = 19
        Me.PanicModeVerGpb.TabStop = False
        Me.PanicModeVerGpb.Text = "Panic mode"
        '
        'PanicoSonVerRb
        '
        Me.PanicoSonVerRb.AutoCheck = False
        Me.PanicoSonVerRb.AutoSize = True
        Me.PanicoSonVerRb.Location = New System.Drawing.Point(10, 40)
        Me.PanicoSonVerRb.Name = "PanicoSonVerRb"
        Me.PanicoSonVerRb.Size = New System.Drawing.Size(108, 17)
        Me.PanicoSonVerRb.TabIndex = 3
        Me.PanicoSonVerRb.Text = "Panico Sonoro"
        Me.PanicoSonVerRb.UseVisualStyleBackColor = True
        '
        'PanicoSilVerRb
        '
        Me.PanicoSilVerRb.AutoCheck = False
        Me.PanicoSilVerRb.AutoSize = True
        Me.PanicoSilVerRb.Checked = True
        Me.PanicoSilVerRb.Location = New System.Drawing.Point(10, 16)
        Me.PanicoSilVerRb.Name = "PanicoSilVerRb"
        Me.PanicoSilVerRb.Size = New System.Drawing.Size(126, 17)
        Me.PanicoSilVerRb.TabIndex = 2
        Me.PanicoSilVerRb.TabStop = True
        Me.PanicoSilVerRb.Text = "Panico Silencioso"
        Me.PanicoSilVerRb.UseVisualStyleBackColor = True
        '
        'LeerPanicModeBtn
        '
        Me.LeerPanicModeBtn.Location = New System.Drawing.Point(21, 66)
        Me.LeerPanicModeBtn.Name = "LeerPanicModeBtn"
        Me.LeerPanicModeBtn.Size = New System.Drawing.Size(79, 27)
        Me.LeerPanicModeBtn.TabIndex = 1
        Me.LeerPanicModeBtn.Text = "Leer"
        Me.LeerPanicModeBtn.UseVisualStyleBackColor = True
        '
        'EvtEntGpbVer
        '
        Me.EvtEntGpbVer.Controls.Add(Me.GroupBox14)
        Me.EvtEntGpbVer.Controls.Add(Me.GroupBox11)
        Me.EvtEntGpbVer.Controls.Add(Me.SendEvtEntBtnVer)
        Me.EvtEntGpbVer.ForeColor = System.Drawing.Color.Black
        Me.EvtEntGpbVer.Location = New System.Drawing.Point(595, 243)
        Me.EvtEntGpbVer.Name = "EvtEntGpbVer"
        Me.EvtEntGpbVer.Size = New System.Drawing.Size(147, 267)
        Me.EvtEntGpbVer.TabIndex = 17
        Me.EvtEntGpbVer.TabStop = False
        Me.EvtEntGpbVer.Text = "Eventos de Entradas"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.GroupBox9)
        Me.GroupBox14.Controls.Add(Me.Ent1XEvtNumTxtVer)
        Me.GroupBox14.Controls.Add(Me.Ent1XEnableChkVer)
        Me.GroupBox14.Location = New System.Drawing.Point(10, 18)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(128, 101)
        Me.GroupBox14.TabIndex = 19
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "Entrada A"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.PolPosEnt1XVerRb)
        Me.GroupBox9.Controls.Add(Me.PolNegEnt1XVerRb)
        Me.GroupBox9.Location = New System.Drawing.Point(8, 39)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(112, 53)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        '
        'PolPosEnt1XVerRb
        '
        Me.PolPosEnt1XVerRb.AutoCheck = False
        Me.PolPosEnt1XVerRb.AutoSize = True
        Me.PolPosEnt1XVerRb.Checked = True
        Me.PolPosEnt1XVerRb.Location = New System.Drawing.Point(0, 7)
        Me.PolPosEnt1XVerRb.Name = "PolPosEnt1XVerRb"
        Me.PolPosEnt1XVerRb.Size = New System.Drawing.Size(103, 17)
        Me.PolPosEnt1XVerRb.TabIndex = 3
        Me.PolPosEnt1XVerRb.TabStop = True
        Me.PolPosEnt1XVerRb.Text = "Disp. Positivo"
        Me.PolPosEnt1XVerRb.UseVisualStyleBackColor = True
        '
        'PolNegEnt1XVerRb
        '
        Me.PolNegEnt1XVerRb.AutoCheck = False
        Me.PolNegEnt1XVerRb.AutoSize = True
        Me.PolNegEnt1XVerRb.Location = New System.Drawing.Point(0, 30)
        Me.PolNegEnt1XVerRb.Name = "PolNegEnt1XVerRb"
        Me.PolNegEnt1XVerRb.Size = New System.Drawing.Size(109, 17)
        Me.PolNegEnt1XVerRb.TabIndex = 4
        Me.PolNegEnt1XVerRb.Text = "Disp. Negativo"
        Me.PolNegEnt1XVerRb.UseVisualStyleBackColor = True
        '
        'Ent1XEvtNumTxtVer
        '
        Me.Ent1XEvtNumTxtVer.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ent1XEvtNumTxtVer.Location = New System.Drawing.Point(9, 17)
        Me.Ent1XEvtNumTxtVer.MaxLength = 3
        Me.Ent1XEvtNumTxtVer.Name = "Ent1XEvtNumTxtVer"
        Me.Ent1XEvtNumTxtVer.ReadOnly = True
        Me.Ent1XEvtNumTxtVer.Size = New System.Drawing.Size(37, 20)
        Me.Ent1XEvtNumTxtVer.TabIndex = 4
        Me.Ent1XEvtNumTxtVer.Text = "13A"
        Me.Ent1XEvtNumTxtVer.WordWrap = False
        '
        'Ent1XEnableChkVer
        '
        Me.Ent1XEnableChkVer.AutoCheck = False
        Me.Ent1XEnableChkVer.AutoSize = True
        Me.Ent1XEnableChkVer.Checked = True
        Me.Ent1XEnableChkVer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ent1XEnableChkVer.Location = New System.Drawing.Point(52, 20)
        Me.Ent1XEnableChkVer.Name = "Ent1XEnableChkVer"
        Me.Ent1XEnableChkVer.Size = New System.Drawing.Size(73, 17)
        Me.Ent1XEnableChkVer.TabIndex = 3
        Me.Ent1XEnableChkVer.Text = "Habilitar"
        Me.Ent1XEnableChkVer.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.GroupBox13)
        Me.GroupBox11.Controls.Add(Me.Ent2XEvtNumTxtVer)
        Me.GroupBox11.Controls.Add(Me.Ent2XEnableChkVer)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Black
        Me.GroupBox11.Location = New System.Drawing.Point(9, 125)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(128, 101)
        Me.GroupBox11.TabIndex = 18
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Entrada B"
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.PolPosEnt2XVerRb)
        Me.GroupBox13.Controls.Add(Me.PolNegEnt2XVerRb)
        Me.GroupBox13.Location = New System.Drawing.Point(8, 39)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(112, 53)
        Me.GroupBox13.TabIndex = 8
        Me.GroupBox13.TabStop = False
        '
        'PolPosEnt2XVerRb
        '
        Me.PolPosEnt2XVerRb.AutoCheck = False
        Me.PolPosEnt2XVerRb.AutoSize = True
        Me.PolPosEnt2XVerRb.Checked = True
        Me.PolPosEnt2XVerRb.Location = New System.Drawing.Point(0, 7)
        Me.PolPosEnt2XVerRb.Name = "PolPosEnt2XVerRb"
        Me.PolPosEnt2XVerRb.Size = New System.Drawing.Size(103, 17)
        Me.PolPosEnt2XVerRb.TabIndex = 3
        Me.PolPosEnt2XVerRb.TabStop = True
        Me.PolPosEnt2XVerRb.Text = "Disp. Positivo"
        Me.PolPosEnt2XVerRb.UseVisualStyleBackColor = True
        '
        'PolNegEnt2XVerRb
        '
        Me.PolNegEnt2XVerRb.AutoCheck = False
        Me.PolNegEnt2XVerRb.AutoSize = True
        Me.PolNegEnt2XVerRb.Location = New System.Drawing.Point(0, 30)
        Me.PolNegEnt2XVerRb.Name = "PolNegEnt2XVerRb"
        Me.PolNegEnt2XVerRb.Size = New System.Drawing.Size(109, 17)
        Me.PolNegEnt2XVerRb.TabIndex = 4
        Me.PolNegEnt2XVerRb.Text = "Disp. Negativo"
        Me.PolNegEnt2XVerRb.UseVisualStyleBackColor = True
        '
        'Ent2XEvtNumTxtVer
        '
        Me.Ent2XEvtNumTxtVer.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.Ent2XEvtNumTxtVer.Location = New System.Drawing.Point(9, 17)
        Me.Ent2XEvtNumTxtVer.MaxLength = 3
        Me.Ent2XEvtNumTxtVer.Name = "Ent2XEvtNumTxtVer"
        Me.Ent2XEvtNumTxtVer.ReadOnly = True
        Me.Ent2XEvtNumTxtVer.Size = New System.Drawing.Size(37, 20)
        Me.Ent2XEvtNumTxtVer.TabIndex = 4
        Me.Ent2XEvtNumTxtVer.Text = "131"
        Me.Ent2XEvtNumTxtVer.WordWrap = False
        '
        'Ent2XEnableChkVer
        '
        Me.Ent2XEnableChkVer.AutoCheck = False
        Me.Ent2XEnableChkVer.AutoSize = True
        Me.Ent2XEnableChkVer.Checked = True
        Me.Ent2XEnableChkVer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Ent2XEnableChkVer.Location = New System.Drawing.Point(52, 20)
        Me.Ent2XEnableChkVer.Name = "Ent2XEnableChkVer"
        Me.Ent2XEnableChkVer.Size = New System.Drawing.Size(73, 17)
        Me.Ent2XEnableChkVer.TabIndex = 3
        Me.Ent2XEnableChkVer.Text = "Habilitar"
        Me.Ent2XEnableChkVer.UseVisualStyleBackColor = True
        '
        'SendEvtEntBtnVer
        '
        Me.SendEvtEntBtnVer.Location = New System.Drawing.Point(28, 232)
        Me.SendEvtEntBtnVer.Name = "SendEvtEntBtnVer"
        Me.SendEvtEntBtnVer.Size = New System.Drawing.Size(79, 27)
        Me.SendEvtEntBtnVer.TabIndex = 5
        Me.SendEvtEntBtnVer.Text = "Leer"
        Me.SendEvtEntBtnVer.UseVisualStyleBackColor = True
        '
        'OpcionesGeneralesVerGpb
        '
        Me.OpcionesGeneralesVerGpb.Controls.Add(Me.Enable220VReportVerChk)
        Me.OpcionesGeneralesVerGpb.Controls.Add(Me.OnlyMasterBypassVerChk)
        Me.OpcionesGeneralesVerGpb.Controls.Add(Me.EnableBtnAwayVerChk)
        Me.OpcionesGeneralesVerGpb.Controls.Add(Me.Leer015Btn)
        Me.OpcionesGeneralesVerGpb.Controls.Add(Me.EnableBtnStayVerChk)
        Me.OpcionesGeneralesVerGpb.Controls.Add(Me.EnableBtnFireVerChk)
        Me.OpcionesGeneralesVerGpb.Controls.Add(Me.EnableBtnMedicVerChk)
        Me.OpcionesGeneralesVerGpb.Controls.Add(Me.EnablePanicAlarmVerChk)
        Me.OpcionesGeneralesVerGpb.Controls.Add(Me.EnableBtnPanicoVerChk)
        Me.OpcionesGeneralesVerGpb.ForeColor = System.Drawing.Color.Black
        Me.OpcionesGeneralesVerGpb.Location = New System.Drawing.Point(364, 194)
        Me.OpcionesGeneralesVerGpb.Name = "OpcionesGeneralesVerGpb"
        Me.OpcionesGeneralesVerGpb.Size = New System.Drawing.Size(190, 185)
        Me.OpcionesGeneralesVerGpb.TabIndex = 16
        Me.OpcionesGeneralesVerGpb.TabStop = False
        Me.OpcionesGeneralesVerGpb.Text = "Opciones Generales 1"
        '
        'Enable220VReportVerChk
        '
        Me.Enable220VReportVerChk.AutoSize = True
        Me.Enable220VReportVerChk.Checked = True
        Me.Enable220VReportVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Enable220VReportVerChk.Location = New System.Drawing.Point(7, 132)
        Me.Enable220VReportVerChk.Name = "Enable220VReportVerChk"
        Me.Enable220VReportVerChk.Size = New System.Drawing.Size(139, 17)
        Me.Enable220VReportVerChk.TabIndex = 7
        Me.Enable220VReportVerChk.Text = "Reportar Falla 220V"
        Me.Enable220VReportVerChk.UseVisualStyleBackColor = True
        '
        'OnlyMasterBypassVerChk
        '
        Me.OnlyMasterBypassVerChk.AutoSize = True
        Me.OnlyMasterBypassVerChk.Location = New System.Drawing.Point(7, 116)
        Me.OnlyMasterBypassVerChk.Name = "OnlyMasterBypassVerChk"
        Me.OnlyMasterBypassVerChk.Size = New System.Drawing.Size(137, 17)
        Me.OnlyMasterBypassVerChk.TabIndex = 6
        Me.OnlyMasterBypassVerChk.Text = "Bypass Solo Master"
        Me.OnlyMasterBypassVerChk.UseVisualStyleBackColor = True
        '
        'EnableBtnAwayVerChk
        '
        Me.EnableBtnAwayVerChk.AutoSize = True
        Me.EnableBtnAwayVerChk.Checked = True
        Me.EnableBtnAwayVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBtnAwayVerChk.Location = New System.Drawing.Point(7, 100)
        Me.EnableBtnAwayVerChk.Name = "EnableBtnAwayVerChk"
        Me.EnableBtnAwayVerChk.Size = New System.Drawing.Size(144, 17)
        Me.EnableBtnAwayVerChk.TabIndex = 5
        Me.EnableBtnAwayVerChk.Text = "Habilitar Boton Away"
        Me.EnableBtnAwayVerChk.UseVisualStyleBackColor = True
        '
        'Leer015Btn
        '
        Me.Leer015Btn.Location = New System.Drawing.Point(55, 155)
        Me.Leer015Btn.Name = "Leer015Btn"
        Me.Leer015Btn.Size = New System.Drawing.Size(80, 27)
        Me.Leer015Btn.TabIndex = 2
        Me.Leer015Btn.Text = "Leer"
        Me.Leer015Btn.UseVisualStyleBackColor = True
        '
        'EnableBtnStayVerChk
        '
        Me.EnableBtnStayVerChk.AutoSize = True
        Me.EnableBtnStayVerChk.Checked = True
        Me.EnableBtnStayVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBtnStayVerChk.Location = New System.Drawing.Point(7, 84)
        Me.EnableBtnStayVerChk.Name = "EnableBtnStayVerChk"
        Me.EnableBtnStayVerChk.Size = New System.Drawing.Size(139, 17)
        Me.EnableBtnStayVerChk.TabIndex = 4
        Me.EnableBtnStayVerChk.Text = "Habilitar Boton Stay"
        Me.EnableBtnStayVerChk.UseVisualStyleBackColor = True
        '
        'EnableBtnFireVerChk
        '
        Me.EnableBtnFireVerChk.AutoSize = True
        Me.EnableBtnFireVerChk.Checked = True
        Me.EnableBtnFireVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBtnFireVerChk.Location = New System.Drawing.Point(7, 68)
        Me.EnableBtnFireVerChk.Name = "EnableBtnFireVerChk"
        Me.EnableBtnFireVerChk.Size = New System.Drawing.Size(162, 17)
        Me.EnableBtnFireVerChk.TabIndex = 3
        Me.EnableBtnFireVerChk.Text = "Habilitar Fuego Teclado"
        Me.EnableBtnFireVerChk.UseVisualStyleBackColor = True
        '
        'EnableBtnMedicVerChk
        '
        Me.EnableBtnMedicVerChk.AutoSize = True
        Me.EnableBtnMedicVerChk.Checked = True
        Me.EnableBtnMedicVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBtnMedicVerChk.Location = New System.Drawing.Point(7, 52)
        Me.EnableBtnMedicVerChk.Name = "EnableBtnMedicVerChk"
        Me.EnableBtnMedicVerChk.Size = New System.Drawing.Size(168, 17)
        Me.EnableBtnMedicVerChk.TabIndex = 2
        Me.EnableBtnMedicVerChk.Text = "Habilitar Medica Teclado"
        Me.EnableBtnMedicVerChk.UseVisualStyleBackColor = True
        '
        'EnablePanicAlarmVerChk
        '
        Me.EnablePanicAlarmVerChk.AutoSize = True
        Me.EnablePanicAlarmVerChk.Location = New System.Drawing.Point(7, 20)
        Me.EnablePanicAlarmVerChk.Name = "EnablePanicAlarmVerChk"
        Me.EnablePanicAlarmVerChk.Size = New System.Drawing.Size(109, 17)
        Me.EnablePanicAlarmVerChk.TabIndex = 0
        Me.EnablePanicAlarmVerChk.Text = "Panico Sonoro"
        Me.EnablePanicAlarmVerChk.UseVisualStyleBackColor = True
        '
        'EnableBtnPanicoVerChk
        '
        Me.EnableBtnPanicoVerChk.AutoSize = True
        Me.EnableBtnPanicoVerChk.Checked = True
        Me.EnableBtnPanicoVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBtnPanicoVerChk.Location = New System.Drawing.Point(7, 36)
        Me.EnableBtnPanicoVerChk.Name = "EnableBtnPanicoVerChk"
        Me.EnableBtnPanicoVerChk.Size = New System.Drawing.Size(166, 17)
        Me.EnableBtnPanicoVerChk.TabIndex = 1
        Me.EnableBtnPanicoVerChk.Text = "Habilitar Panico Teclado"
        Me.EnableBtnPanicoVerChk.UseVisualStyleBackColor = True
        '
        'ConfiguracionWifiGpbVer
        '
        Me.ConfiguracionWifiGpbVer.Controls.Add(Me.Label39)
        Me.ConfiguracionWifiGpbVer.Controls.Add(Me.WiFiPassVerTxt)
        Me.ConfiguracionWifiGpbVer.Controls.Add(Me.ReadApConfigBtn)
        Me.ConfiguracionWifiGpbVer.Controls.Add(Me.Label41)
        Me.ConfiguracionWifiGpbVer.Controls.Add(Me.WiFiSsidVerTxt)
        Me.ConfiguracionWifiGpbVer.ForeColor = System.Drawing.Color.Blue
        Me.ConfiguracionWifiGpbVer.Location = New System.Drawing.Point(7, 170)
        Me.ConfiguracionWifiGpbVer.Name = "ConfiguracionWifiGpbVer"
        Me.ConfiguracionWifiGpbVer.Size = New System.Drawing.Size(310, 88)
        Me.ConfiguracionWifiGpbVer.TabIndex = 7
        Me.ConfiguracionWifiGpbVer.TabStop = False
        Me.ConfiguracionWifiGpbVer.Text = "Configuracion WiFi"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(7, 48)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(61, 13)
        Me.Label39.TabIndex = 6
        Me.Label39.Text = "Password"
        '
        'WiFiPassVerTxt
        '
        Me.WiFiPassVerTxt.Location = New System.Drawing.Point(76, 49)
        Me.WiFiPassVerTxt.MaxLength = 29
        Me.WiFiPassVerTxt.Name = "WiFiPassVerTxt"
        Me.WiFiPassVerTxt.Size = New System.Drawing.Size(105, 20)
        Me.WiFiPassVerTxt.TabIndex = 2
        Me.WiFiPassVerTxt.Text = "123456890"
        Me.WiFiPassVerTxt.WordWrap = False
        '
        'ReadApConfigBtn
        '
        Me.ReadApConfigBtn.Location = New System.Drawing.Point(187, 52)
        Me.ReadApConfigBtn.Name = "ReadApConfigBtn"
        Me.ReadApConfigBtn.Size = New System.Drawing.Size(113, 29)
        Me.ReadApConfigBtn.TabIndex = 3
        Me.ReadApConfigBtn.Tag = "Profile"
        Me.ReadApConfigBtn.Text = "Leer"
        Me.ReadApConfigBtn.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.ForeColor = System.Drawing.Color.Black
        Me.Label41.Location = New System.Drawing.Point(7, 24)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(56, 13)
        Me.Label41.TabIndex = 2
        Me.Label41.Text = "AP SSID"
        '
        'WiFiSsidVerTxt
        '
        Me.WiFiSsidVerTxt.Location = New System.Drawing.Point(76, 21)
        Me.WiFiSsidVerTxt.MaxLength = 29
        Me.WiFiSsidVerTxt.Name = "WiFiSsidVerTxt"
        Me.WiFiSsidVerTxt.Size = New System.Drawing.Size(224, 20)
        Me.WiFiSsidVerTxt.TabIndex = 0
        Me.WiFiSsidVerTxt.Text = "Nombre"
        Me.WiFiSsidVerTxt.WordWrap = False
        '
        'CidBusErrVerGpb
        '
        Me.CidBusErrVerGpb.Controls.Add(Me.LeerCidBusErrBtn)
        Me.CidBusErrVerGpb.Controls.Add(Me.CidBusErrVerTxt)
        Me.CidBusErrVerGpb.ForeColor = System.Drawing.Color.Black
        Me.CidBusErrVerGpb.Location = New System.Drawing.Point(595, 180)
        Me.CidBusErrVerGpb.Name = "CidBusErrVerGpb"
        Me.CidBusErrVerGpb.Size = New System.Drawing.Size(147, 53)
        Me.CidBusErrVerGpb.TabIndex = 6
        Me.CidBusErrVerGpb.TabStop = False
        Me.CidBusErrVerGpb.Text = "Contact ID BUS Error"
        '
        'LeerCidBusErrBtn
        '
        Me.LeerCidBusErrBtn.Location = New System.Drawing.Point(52, 19)
        Me.LeerCidBusErrBtn.Name = "LeerCidBusErrBtn"
        Me.LeerCidBusErrBtn.Size = New System.Drawing.Size(79, 27)
        Me.LeerCidBusErrBtn.TabIndex = 1
        Me.LeerCidBusErrBtn.Text = "Leer"
        Me.LeerCidBusErrBtn.UseVisualStyleBackColor = True
        '
        'CidBusErrVerTxt
        '
        Me.CidBusErrVerTxt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CidBusErrVerTxt.Location = New System.Drawing.Point(9, 23)
        Me.CidBusErrVerTxt.MaxLength = 3
        Me.CidBusErrVerTxt.Name = "CidBusErrVerTxt"
        Me.CidBusErrVerTxt.ReadOnly = True
        Me.CidBusErrVerTxt.Size = New System.Drawing.Size(37, 20)
        Me.CidBusErrVerTxt.TabIndex = 0
        Me.CidBusErrVerTxt.Text = "33A"
        Me.CidBusErrVerTxt.WordWrap = False
        '
        'CidTimer1VerGPB
        '
        Me.CidTimer1VerGPB.Controls.Add(Me.LeerCidTimer1Btn)
        Me.CidTimer1VerGPB.Controls.Add(Me.CidTimer1VerTxt)
        Me.CidTimer1VerGPB.ForeColor = System.Drawing.Color.Black
        Me.CidTimer1VerGPB.Location = New System.Drawing.Point(595, 124)
        Me.CidTimer1VerGPB.Name = "CidTimer1VerGPB"
        Me.CidTimer1VerGPB.Size = New System.Drawing.Size(147, 53)
        Me.CidTimer1VerGPB.TabIndex = 5
        Me.CidTimer1VerGPB.TabStop = False
        Me.CidTimer1VerGPB.Text = "Contact ID Timer1"
        '
        'LeerCidTimer1Btn
        '
        Me.LeerCidTimer1Btn.Location = New System.Drawing.Point(52, 19)
        Me.LeerCidTimer1Btn.Name = "LeerCidTimer1Btn"
        Me.LeerCidTimer1Btn.Size = New System.Drawing.Size(79, 27)
        Me.LeerCidTimer1Btn.TabIndex = 1
        Me.LeerCidTimer1Btn.Text = "Leer"
        Me.LeerCidTimer1Btn.UseVisualStyleBackColor = True
        '
        'CidTimer1VerTxt
        '
        Me.CidTimer1VerTxt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CidTimer1VerTxt.Location = New System.Drawing.Point(9, 23)
        Me.CidTimer1VerTxt.MaxLength = 3
        Me.CidTimer1VerTxt.Name = "CidTimer1VerTxt"
        Me.CidTimer1VerTxt.ReadOnly = True
        Me.CidTimer1VerTxt.Size = New System.Drawing.Size(37, 20)
        Me.CidTimer1VerTxt.TabIndex = 0
        Me.CidTimer1VerTxt.Text = "6A3"
        Me.CidTimer1VerTxt.WordWrap = False
        '
        'FiltrosSmsVerGpb
        '
        Me.FiltrosSmsVerGpb.Controls.Add(Me.LeerFiltSmsBtn)
        Me.FiltrosSmsVerGpb.Controls.Add(Me.FiltRestVerGpb)
        Me.FiltrosSmsVerGpb.Controls.Add(Me.FiltEvtVerGpb)
        Me.FiltrosSmsVerGpb.ForeColor = System.Drawing.Color.Black
        Me.FiltrosSmsVerGpb.Location = New System.Drawing.Point(364, 3)
        Me.FiltrosSmsVerGpb.Name = "FiltrosSmsVerGpb"
        Me.FiltrosSmsVerGpb.Size = New System.Drawing.Size(225, 178)
        Me.FiltrosSmsVerGpb.TabIndex = 4
        Me.FiltrosSmsVerGpb.TabStop = False
        Me.FiltrosSmsVerGpb.Text = "Filtros SMS"
        '
        'LeerFiltSmsBtn
        '
        Me.LeerFiltSmsBtn.Location = New System.Drawing.Point(70, 145)
        Me.LeerFiltSmsBtn.Name = "LeerFiltSmsBtn"
        Me.LeerFiltSmsBtn.Size = New System.Drawing.Size(79, 27)
        Me.LeerFiltSmsBtn.TabIndex = 7
        Me.LeerFiltSmsBtn.Text = "Leer"
        Me.LeerFiltSmsBtn.UseVisualStyleBackColor = True
        '
        'FiltRestVerGpb
        '
        Me.FiltRestVerGpb.Controls.Add(Me.Filt6xxRestVerChk)
        Me.FiltRestVerGpb.Controls.Add(Me.Filt5xxRestVerChk)
        Me.FiltRestVerGpb.Controls.Add(Me.Filt4xxRestVerChk)
        Me.FiltRestVerGpb.Controls.Add(Me.Filt3xxRestVerChk)
        Me.FiltRestVerGpb.Controls.Add(Me.Filt2xxRestVerChk)
        Me.FiltRestVerGpb.Controls.Add(Me.Filt1xxRestVerChk)
        Me.FiltRestVerGpb.Location = New System.Drawing.Point(113, 19)
        Me.FiltRestVerGpb.Name = "FiltRestVerGpb"
        Me.FiltRestVerGpb.Size = New System.Drawing.Size(100, 115)
        Me.FiltRestVerGpb.TabIndex = 6
        Me.FiltRestVerGpb.TabStop = False
        Me.FiltRestVerGpb.Text = "Restituciones"
        '
        'Filt6xxRestVerChk
        '
        Me.Filt6xxRestVerChk.AutoCheck = False
        Me.Filt6xxRestVerChk.AutoSize = True
        Me.Filt6xxRestVerChk.Checked = True
        Me.Filt6xxRestVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt6xxRestVerChk.Location = New System.Drawing.Point(7, 95)
        Me.Filt6xxRestVerChk.Name = "Filt6xxRestVerChk"
        Me.Filt6xxRestVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt6xxRestVerChk.TabIndex = 5
        Me.Filt6xxRestVerChk.Text = "6xx"
        Me.Filt6xxRestVerChk.UseVisualStyleBackColor = True
        '
        'Filt5xxRestVerChk
        '
        Me.Filt5xxRestVerChk.AutoCheck = False
        Me.Filt5xxRestVerChk.AutoSize = True
        Me.Filt5xxRestVerChk.Checked = True
        Me.Filt5xxRestVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt5xxRestVerChk.Location = New System.Drawing.Point(7, 80)
        Me.Filt5xxRestVerChk.Name = "Filt5xxRestVerChk"
        Me.Filt5xxRestVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt5xxRestVerChk.TabIndex = 4
        Me.Filt5xxRestVerChk.Text = "5xx"
        Me.Filt5xxRestVerChk.UseVisualStyleBackColor = True
        '
        'Filt4xxRestVerChk
        '
        Me.Filt4xxRestVerChk.AutoCheck = False
        Me.Filt4xxRestVerChk.AutoSize = True
        Me.Filt4xxRestVerChk.Checked = True
        Me.Filt4xxRestVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt4xxRestVerChk.Location = New System.Drawing.Point(7, 65)
        Me.Filt4xxRestVerChk.Name = "Filt4xxRestVerChk"
        Me.Filt4xxRestVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt4xxRestVerChk.TabIndex = 3
        Me.Filt4xxRestVerChk.Text = "4xx"
        Me.Filt4xxRestVerChk.UseVisualStyleBackColor = True
        '
        'Filt3xxRestVerChk
        '
        Me.Filt3xxRestVerChk.AutoCheck = False
        Me.Filt3xxRestVerChk.AutoSize = True
        Me.Filt3xxRestVerChk.Checked = True
        Me.Filt3xxRestVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt3xxRestVerChk.Location = New System.Drawing.Point(7, 50)
        Me.Filt3xxRestVerChk.Name = "Filt3xxRestVerChk"
        Me.Filt3xxRestVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt3xxRestVerChk.TabIndex = 2
        Me.Filt3xxRestVerChk.Text = "3xx"
        Me.Filt3xxRestVerChk.UseVisualStyleBackColor = True
        '
        'Filt2xxRestVerChk
        '
        Me.Filt2xxRestVerChk.AutoCheck = False
        Me.Filt2xxRestVerChk.AutoSize = True
        Me.Filt2xxRestVerChk.Checked = True
        Me.Filt2xxRestVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt2xxRestVerChk.Location = New System.Drawing.Point(7, 35)
        Me.Filt2xxRestVerChk.Name = "Filt2xxRestVerChk"
        Me.Filt2xxRestVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt2xxRestVerChk.TabIndex = 1
        Me.Filt2xxRestVerChk.Text = "2xx"
        Me.Filt2xxRestVerChk.UseVisualStyleBackColor = True
        '
        'Filt1xxRestVerChk
        '
        Me.Filt1xxRestVerChk.AutoCheck = False
        Me.Filt1xxRestVerChk.AutoSize = True
        Me.Filt1xxRestVerChk.Checked = True
        Me.Filt1xxRestVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt1xxRestVerChk.Location = New System.Drawing.Point(7, 20)
        Me.Filt1xxRestVerChk.Name = "Filt1xxRestVerChk"
        Me.Filt1xxRestVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt1xxRestVerChk.TabIndex = 0
        Me.Filt1xxRestVerChk.Text = "1xx"
        Me.Filt1xxRestVerChk.UseVisualStyleBackColor = True
        '
        'FiltEvtVerGpb
        '
        Me.FiltEvtVerGpb.Controls.Add(Me.Filt6xxEvtVerChk)
        Me.FiltEvtVerGpb.Controls.Add(Me.Filt5xxEvtVerChk)
        Me.FiltEvtVerGpb.Controls.Add(Me.Filt4xxEvtVerChk)
        Me.FiltEvtVerGpb.Controls.Add(Me.Filt3xxEvtVerChk)
        Me.FiltEvtVerGpb.Controls.Add(Me.Filt2xxEvtVerChk)
        Me.FiltEvtVerGpb.Controls.Add(Me.Filt1xxEvtVerChk)
        Me.FiltEvtVerGpb.Location = New System.Drawing.Point(7, 19)
        Me.FiltEvtVerGpb.Name = "FiltEvtVerGpb"
        Me.FiltEvtVerGpb.Size = New System.Drawing.Size(100, 115)
        Me.FiltEvtVerGpb.TabIndex = 0
        Me.FiltEvtVerGpb.TabStop = False
        Me.FiltEvtVerGpb.Text = "Eventos"
        '
        'Filt6xxEvtVerChk
        '
        Me.Filt6xxEvtVerChk.AutoCheck = False
        Me.Filt6xxEvtVerChk.AutoSize = True
        Me.Filt6xxEvtVerChk.Checked = True
        Me.Filt6xxEvtVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt6xxEvtVerChk.Location = New System.Drawing.Point(7, 95)
        Me.Filt6xxEvtVerChk.Name = "Filt6xxEvtVerChk"
        Me.Filt6xxEvtVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt6xxEvtVerChk.TabIndex = 5
        Me.Filt6xxEvtVerChk.Text = "6xx"
        Me.Filt6xxEvtVerChk.UseVisualStyleBackColor = True
        '
        'Filt5xxEvtVerChk
        '
        Me.Filt5xxEvtVerChk.AutoCheck = False
        Me.Filt5xxEvtVerChk.AutoSize = True
        Me.Filt5xxEvtVerChk.Checked = True
        Me.Filt5xxEvtVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt5xxEvtVerChk.Location = New System.Drawing.Point(7, 80)
        Me.Filt5xxEvtVerChk.Name = "Filt5xxEvtVerChk"
        Me.Filt5xxEvtVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt5xxEvtVerChk.TabIndex = 4
        Me.Filt5xxEvtVerChk.Text = "5xx"
        Me.Filt5xxEvtVerChk.UseVisualStyleBackColor = True
        '
        'Filt4xxEvtVerChk
        '
        Me.Filt4xxEvtVerChk.AutoCheck = False
        Me.Filt4xxEvtVerChk.AutoSize = True
        Me.Filt4xxEvtVerChk.Checked = True
        Me.Filt4xxEvtVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt4xxEvtVerChk.Location = New System.Drawing.Point(7, 65)
        Me.Filt4xxEvtVerChk.Name = "Filt4xxEvtVerChk"
        Me.Filt4xxEvtVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt4xxEvtVerChk.TabIndex = 3
        Me.Filt4xxEvtVerChk.Text = "4xx"
        Me.Filt4xxEvtVerChk.UseVisualStyleBackColor = True
        '
        'Filt3xxEvtVerChk
        '
        Me.Filt3xxEvtVerChk.AutoCheck = False
        Me.Filt3xxEvtVerChk.AutoSize = True
        Me.Filt3xxEvtVerChk.Checked = True
        Me.Filt3xxEvtVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt3xxEvtVerChk.Location = New System.Drawing.Point(7, 50)
        Me.Filt3xxEvtVerChk.Name = "Filt3xxEvtVerChk"
        Me.Filt3xxEvtVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt3xxEvtVerChk.TabIndex = 2
        Me.Filt3xxEvtVerChk.Text = "3xx"
        Me.Filt3xxEvtVerChk.UseVisualStyleBackColor = True
        '
        'Filt2xxEvtVerChk
        '
        Me.Filt2xxEvtVerChk.AutoCheck = False
        Me.Filt2xxEvtVerChk.AutoSize = True
        Me.Filt2xxEvtVerChk.Checked = True
        Me.Filt2xxEvtVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt2xxEvtVerChk.Location = New System.Drawing.Point(7, 35)
        Me.Filt2xxEvtVerChk.Name = "Filt2xxEvtVerChk"
        Me.Filt2xxEvtVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt2xxEvtVerChk.TabIndex = 1
        Me.Filt2xxEvtVerChk.Text = "2xx"
        Me.Filt2xxEvtVerChk.UseVisualStyleBackColor = True
        '
        'Filt1xxEvtVerChk
        '
        Me.Filt1xxEvtVerChk.AutoCheck = False
        Me.Filt1xxEvtVerChk.AutoSize = True
        Me.Filt1xxEvtVerChk.Checked = True
        Me.Filt1xxEvtVerChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Filt1xxEvtVerChk.Location = New System.Drawing.Point(7, 20)
        Me.Filt1xxEvtVerChk.Name = "Filt1xxEvtVerChk"
        Me.Filt1xxEvtVerChk.Size = New System.Drawing.Size(45, 17)
        Me.Filt1xxEvtVerChk.TabIndex = 0
        Me.Filt1xxEvtVerChk.Text = "1xx"
        Me.Filt1xxEvtVerChk.UseVisualStyleBackColor = True
        '
        'ModEnvSmsVerGpb
        '
        Me.ModEnvSmsVerGpb.Controls.Add(Me.ResidencialVerRb)
        Me.ModEnvSmsVerGpb.Controls.Add(Me.RthSiaVerRb)
        Me.ModEnvSmsVerGpb.Controls.Add(Me.LeerModEnvSmsBtn)
        Me.ModEnvSmsVerGpb.ForeColor = System.Drawing.Color.Black
        Me.ModEnvSmsVerGpb.Location = New System.Drawing.Point(221, 3)
        Me.ModEnvSmsVerGpb.Name = "ModEnvSmsVerGpb"
        Me.ModEnvSmsVerGpb.Size = New System.Drawing.Size(137, 97)
        Me.ModEnvSmsVerGpb.TabIndex = 2
        Me.ModEnvSmsVerGpb.TabStop = False
        Me.ModEnvSmsVerGpb.Text = "Modo de Envio SMS"
        '
        'ResidencialVerRb
        '
        Me.ResidencialVerRb.AutoCheck = False
        Me.ResidencialVerRb.AutoSize = True
        Me.ResidencialVerRb.ForeColor = System.Drawing.Color.Black
        Me.ResidencialVerRb.Location = New System.Drawing.Point(10, 40)
        Me.ResidencialVerRb.Name = "ResidencialVerRb"
        Me.ResidencialVerRb.Size = New System.Drawing.Size(91, 17)
        Me.ResidencialVerRb.TabIndex = 1
        Me.ResidencialVerRb.Text = "Residencial"
        Me.ResidencialVerRb.UseVisualStyleBackColor = True
        '
        'RthSiaVerRb
        '
        Me.RthSiaVerRb.AutoCheck = False
        Me.RthSiaVerRb.AutoSize = True
        Me.RthSiaVerRb.Checked = True
        Me.RthSiaVerRb.ForeColor = System.Drawing.Color.Black
        Me.RthSiaVerRb.Location = New System.Drawing.Point(10, 20)
        Me.RthSiaVerRb.Name = "RthSiaVerRb"
        Me.RthSiaVerRb.Size = New System.Drawing.Size(93, 17)
        Me.RthSiaVerRb.TabIndex = 0
        Me.RthSiaVerRb.TabStop = True
        Me.RthSiaVerRb.Text = "RTH/SIA-IP"
        Me.RthSiaVerRb.UseVisualStyleBackColor = True
        '
        'LeerModEnvSmsBtn
        '
        Me.LeerModEnvSmsBtn.Location = New System.Drawing.Point(10, 63)
        Me.LeerModEnvSmsBtn.Name = "LeerModEnvSmsBtn"
        Me.LeerModEnvSmsBtn.Size = New System.Drawing.Size(79, 27)
        Me.LeerModEnvSmsBtn.TabIndex = 2
        Me.LeerModEnvSmsBtn.Text = "Leer"
        Me.LeerModEnvSmsBtn.UseVisualStyleBackColor = True
        '
        'DestinosVerGpb
        '
        Me.DestinosVerGpb.Controls.Add(Me.Multiples_VerRb)
        Me.DestinosVerGpb.Controls.Add(Me.Secuencial_VerRb)
        Me.DestinosVerGpb.Controls.Add(Me.LeerDestinosVerBtn)
        Me.DestinosVerGpb.ForeColor = System.Drawing.Color.Black
        Me.DestinosVerGpb.Location = New System.Drawing.Point(115, 3)
        Me.DestinosVerGpb.Name = "DestinosVerGpb"
        Me.DestinosVerGpb.Size = New System.Drawing.Size(100, 97)
        Me.DestinosVerGpb.TabIndex = 1
        Me.DestinosVerGpb.TabStop = False
        Me.DestinosVerGpb.Text = "Destinos"
        '
        'Multiples_VerRb
        '
        Me.Multiples_VerRb.AutoCheck = False
        Me.Multiples_VerRb.AutoSize = True
        Me.Multiples_VerRb.ForeColor = System.Drawing.Color.Black
        Me.Multiples_VerRb.Location = New System.Drawing.Point(10, 40)
        Me.Multiples_VerRb.Name = "Multiples_VerRb"
        Me.Multiples_VerRb.Size = New System.Drawing.Size(71, 17)
        Me.Multiples_VerRb.TabIndex = 1
        Me.Multiples_VerRb.Text = "Paralelo"
        Me.Multiples_VerRb.UseVisualStyleBackColor = True
        '
        'Secuencial_VerRb
        '
        Me.Secuencial_VerRb.AutoCheck = False
        Me.Secuencial_VerRb.AutoSize = True
        Me.Secuencial_VerRb.Checked = True
        Me.Secuencial_VerRb.ForeColor = System.Drawing.Color.Black
        Me.Secuencial_VerRb.Location = New System.Drawing.Point(10, 20)
        Me.Secuencial_VerRb.Name = "Secuencial_VerRb"
        Me.Secuencial_VerRb.Size = New System.Drawing.Size(88, 17)
        Me.Secuencial_VerRb.TabIndex = 0
        Me.Secuencial_VerRb.TabStop = True
        Me.Secuencial_VerRb.Text = "Secuencial"
        Me.Secuencial_VerRb.UseVisualStyleBackColor = True
        '
        'LeerDestinosVerBtn
        '
        Me.LeerDestinosVerBtn.Location = New System.Drawing.Point(10, 63)
        Me.LeerDestinosVerBtn.Name = "LeerDestinosVerBtn"
        Me.LeerDestinosVerBtn.Size = New System.Drawing.Size(79, 27)
        Me.LeerDestinosVerBtn.TabIndex = 2
        Me.LeerDestinosVerBtn.Text = "Leer"
        Me.LeerDestinosVerBtn.UseVisualStyleBackColor = True
        '
        'ProtocolosVerGpb
        '
        Me.ProtocolosVerGpb.Controls.Add(Me.SIA_TCP_VerRb)
        Me.ProtocolosVerGpb.Controls.Add(Me.SIA_UDP_VerRb)
        Me.ProtocolosVerGpb.Controls.Add(Me.L_TCP_VerRb)
        Me.ProtocolosVerGpb.Controls.Add(Me.L_UDP_VerRb)
        Me.ProtocolosVerGpb.Controls.Add(Me.LeerProtocoloBtn)
        Me.ProtocolosVerGpb.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProtocolosVerGpb.ForeColor = System.Drawing.Color.Black
        Me.ProtocolosVerGpb.Location = New System.Drawing.Point(7, 3)
        Me.ProtocolosVerGpb.Name = "ProtocolosVerGpb"
        Me.ProtocolosVerGpb.Size = New System.Drawing.Size(102, 135)
        Me.ProtocolosVerGpb.TabIndex = 0
        Me.ProtocolosVerGpb.TabStop = False
        Me.ProtocolosVerGpb.Text = "Protocolos"
        '
        'SIA_TCP_VerRb
        '
        Me.SIA_TCP_VerRb.AutoCheck = False
        Me.SIA_TCP_VerRb.AutoSize = True
        Me.SIA_TCP_VerRb.ForeColor = System.Drawing.Color.Black
        Me.SIA_TCP_VerRb.Location = New System.Drawing.Point(10, 80)
        Me.SIA_TCP_VerRb.Name = "SIA_TCP_VerRb"
        Me.SIA_TCP_VerRb.Size = New System.Drawing.Size(89, 17)
        Me.SIA_TCP_VerRb.TabIndex = 3
        Me.SIA_TCP_VerRb.Text = "SIA-IP TCP"
        Me.SIA_TCP_VerRb.UseVisualStyleBackColor = True
        '
        'SIA_UDP_VerRb
        '
        Me.SIA_UDP_VerRb.AutoCheck = False
        Me.SIA_UDP_VerRb.AutoSize = True
        Me.SIA_UDP_VerRb.ForeColor = System.Drawing.Color.Black
        Me.SIA_UDP_VerRb.Location = New System.Drawing.Point(10, 60)
        Me.SIA_UDP_VerRb.Name = "SIA_UDP_VerRb"
    End Sub
End Class
