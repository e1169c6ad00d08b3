Partial Class Panel_Bratenia
    Inherits System.Windows.Forms.Form
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'Id2NuevoTxt
        '
        Me.Id2NuevoTxt.MaxLength = 4
        Me.Id2NuevoTxt.Name = "Id2NuevoTxt"
        Me.Id2NuevoTxt.Size = New System.Drawing.Size(53, 20)
        Me.Id2NuevoTxt.TabIndex = 5
        Me.Id2NuevoTxt.Text = "0003"
        Me.Id2NuevoTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Id2NuevoLbl
        '
        Me.Id2NuevoLbl.AutoSize = True
        Me.Id2NuevoLbl.ForeColor = System.Drawing.Color.Black
        Me.Id2NuevoLbl.Location = New System.Drawing.Point(72, 50)
        Me.Id2NuevoLbl.Name = "Id2NuevoLbl"
        Me.Id2NuevoLbl.Size = New System.Drawing.Size(59, 13)
        Me.Id2NuevoLbl.TabIndex = 4
        Me.Id2NuevoLbl.Text = "ID2 Nuevo"
        '
        'GrabarIdBtn
        '
        Me.GrabarIdBtn.ForeColor = System.Drawing.Color.Black
        Me.GrabarIdBtn.Location = New System.Drawing.Point(137, 20)
        Me.GrabarIdBtn.Name = "GrabarIdBtn"
        Me.GrabarIdBtn.Size = New System.Drawing.Size(75, 23)
        Me.GrabarIdBtn.TabIndex = 3
        Me.GrabarIdBtn.Text = "Grabar ID"
        Me.GrabarIdBtn.UseVisualStyleBackColor = True
        '
        'IdNuevoTxt
        '
        Me.IdNuevoTxt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.IdNuevoTxt.Location = New System.Drawing.Point(7, 21)
        Me.IdNuevoTxt.MaxLength = 4
        Me.IdNuevoTxt.Name = "IdNuevoTxt"
        Me.IdNuevoTxt.Size = New System.Drawing.Size(53, 20)
        Me.IdNuevoTxt.TabIndex = 2
        Me.IdNuevoTxt.Text = "0003"
        Me.IdNuevoTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'IdNuevoLbl
        '
        Me.IdNuevoLbl.AutoSize = True
        Me.IdNuevoLbl.ForeColor = System.Drawing.Color.Black
        Me.IdNuevoLbl.Location = New System.Drawing.Point(72, 24)
        Me.IdNuevoLbl.Name = "IdNuevoLbl"
        Me.IdNuevoLbl.Size = New System.Drawing.Size(53, 13)
        Me.IdNuevoLbl.TabIndex = 0
        Me.IdNuevoLbl.Text = "ID Nuevo"
        '
        'VectoresGpB
        '
        Me.VectoresGpB.Controls.Add(Me.GrabarVectorBtn)
        Me.VectoresGpB.Controls.Add(Me.Label1)
        Me.VectoresGpB.Controls.Add(Me.Vector5RadioBtn)
        Me.VectoresGpB.Controls.Add(Me.Vector4RadioBtn)
        Me.VectoresGpB.Controls.Add(Me.Vector3RadioBtn)
        Me.VectoresGpB.Controls.Add(Me.Vector2RadioBtn)
        Me.VectoresGpB.Controls.Add(Me.Vector1RadioBtn)
        Me.VectoresGpB.Controls.Add(Me.Vector0RadioBtn)
        Me.VectoresGpB.Controls.Add(Me.CregTxt)
        Me.VectoresGpB.Controls.Add(Me.Ip5AliasTxt)
        Me.VectoresGpB.Controls.Add(Me.IP5Txt)
        Me.VectoresGpB.Controls.Add(Me.Ip4AliasTxt)
        Me.VectoresGpB.Controls.Add(Me.Ip3AliasTxt)
        Me.VectoresGpB.Controls.Add(Me.Ip2AliasTxt)
        Me.VectoresGpB.Controls.Add(Me.Ip1AliasTxt)
        Me.VectoresGpB.Controls.Add(Me.Ip0AliasTxt)
        Me.VectoresGpB.Controls.Add(Me.IP4Txt)
        Me.VectoresGpB.Controls.Add(Me.IP3Txt)
        Me.VectoresGpB.Controls.Add(Me.IP2Txt)
        Me.VectoresGpB.Controls.Add(Me.IP1Txt)
        Me.VectoresGpB.Controls.Add(Me.IP0Txt)
        Me.VectoresGpB.ForeColor = System.Drawing.Color.Blue
        Me.VectoresGpB.Location = New System.Drawing.Point(7, 169)
        Me.VectoresGpB.Name = "VectoresGpB"
        Me.VectoresGpB.Size = New System.Drawing.Size(396, 245)
        Me.VectoresGpB.TabIndex = 2
        Me.VectoresGpB.TabStop = False
        Me.VectoresGpB.Text = "Telefonos/SMS's/IP's"
        '
        'GrabarVectorBtn
        '
        Me.GrabarVectorBtn.ForeColor = System.Drawing.Color.Blue
        Me.GrabarVectorBtn.Location = New System.Drawing.Point(240, 189)
        Me.GrabarVectorBtn.Name = "GrabarVectorBtn"
        Me.GrabarVectorBtn.Size = New System.Drawing.Size(143, 23)
        Me.GrabarVectorBtn.TabIndex = 20
        Me.GrabarVectorBtn.Tag = "Profile"
        Me.GrabarVectorBtn.Text = "Grabar Nro. ?"
        Me.GrabarVectorBtn.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(36, 218)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Reintentos por falta de CREG"
        '
        'Vector5RadioBtn
        '
        Me.Vector5RadioBtn.AutoSize = True
        Me.Vector5RadioBtn.ForeColor = System.Drawing.Color.Black
        Me.Vector5RadioBtn.Location = New System.Drawing.Point(201, 189)
        Me.Vector5RadioBtn.Name = "Vector5RadioBtn"
        Me.Vector5RadioBtn.Size = New System.Drawing.Size(31, 17)
        Me.Vector5RadioBtn.TabIndex = 18
        Me.Vector5RadioBtn.Text = "5"
        Me.Vector5RadioBtn.UseVisualStyleBackColor = True
        '
        'Vector4RadioBtn
        '
        Me.Vector4RadioBtn.AutoSize = True
        Me.Vector4RadioBtn.ForeColor = System.Drawing.Color.Black
        Me.Vector4RadioBtn.Location = New System.Drawing.Point(162, 189)
        Me.Vector4RadioBtn.Name = "Vector4RadioBtn"
        Me.Vector4RadioBtn.Size = New System.Drawing.Size(31, 17)
        Me.Vector4RadioBtn.TabIndex = 17
        Me.Vector4RadioBtn.Text = "4"
        Me.Vector4RadioBtn.UseVisualStyleBackColor = True
        '
        'Vector3RadioBtn
        '
        Me.Vector3RadioBtn.AutoSize = True
        Me.Vector3RadioBtn.ForeColor = System.Drawing.Color.Black
        Me.Vector3RadioBtn.Location = New System.Drawing.Point(123, 189)
        Me.Vector3RadioBtn.Name = "Vector3RadioBtn"
        Me.Vector3RadioBtn.Size = New System.Drawing.Size(31, 17)
        Me.Vector3RadioBtn.TabIndex = 16
        Me.Vector3RadioBtn.Text = "3"
        Me.Vector3RadioBtn.UseVisualStyleBackColor = True
        '
        'Vector2RadioBtn
        '
        Me.Vector2RadioBtn.AutoSize = True
        Me.Vector2RadioBtn.ForeColor = System.Drawing.Color.Black
        Me.Vector2RadioBtn.Location = New System.Drawing.Point(84, 189)
        Me.Vector2RadioBtn.Name = "Vector2RadioBtn"
        Me.Vector2RadioBtn.Size = New System.Drawing.Size(31, 17)
        Me.Vector2RadioBtn.TabIndex = 15
        Me.Vector2RadioBtn.Text = "2"
        Me.Vector2RadioBtn.UseVisualStyleBackColor = True
        '
        'Vector1RadioBtn
        '
        Me.Vector1RadioBtn.AutoSize = True
        Me.Vector1RadioBtn.ForeColor = System.Drawing.Color.Black
        Me.Vector1RadioBtn.Location = New System.Drawing.Point(45, 189)
        Me.Vector1RadioBtn.Name = "Vector1RadioBtn"
        Me.Vector1RadioBtn.Size = New System.Drawing.Size(31, 17)
        Me.Vector1RadioBtn.TabIndex = 14
        Me.Vector1RadioBtn.Text = "1"
        Me.Vector1RadioBtn.UseVisualStyleBackColor = True
        '
        'Vector0RadioBtn
        '
        Me.Vector0RadioBtn.AutoSize = True
        Me.Vector0RadioBtn.Checked = True
        Me.Vector0RadioBtn.ForeColor = System.Drawing.Color.Black
        Me.Vector0RadioBtn.Location = New System.Drawing.Point(7, 189)
        Me.Vector0RadioBtn.Name = "Vector0RadioBtn"
        Me.Vector0RadioBtn.Size = New System.Drawing.Size(31, 17)
        Me.Vector0RadioBtn.TabIndex = 13
        Me.Vector0RadioBtn.TabStop = True
        Me.Vector0RadioBtn.Text = "0"
        Me.Vector0RadioBtn.UseVisualStyleBackColor = True
        '
        'CregTxt
        '
        Me.CregTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CregTxt.ForeColor = System.Drawing.Color.Red
        Me.CregTxt.Location = New System.Drawing.Point(7, 215)
        Me.CregTxt.MaxLength = 2
        Me.CregTxt.Name = "CregTxt"
        Me.CregTxt.Size = New System.Drawing.Size(24, 22)
        Me.CregTxt.TabIndex = 12
        Me.CregTxt.Text = "20"
        Me.CregTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Ip5AliasTxt
        '
        Me.Ip5AliasTxt.Location = New System.Drawing.Point(224, 161)
        Me.Ip5AliasTxt.MaxLength = 50
        Me.Ip5AliasTxt.Name = "Ip5AliasTxt"
        Me.Ip5AliasTxt.Size = New System.Drawing.Size(159, 20)
        Me.Ip5AliasTxt.TabIndex = 11
        Me.Ip5AliasTxt.Text = "Vector 5"
        Me.Ip5AliasTxt.WordWrap = False
        '
        'IP5Txt
        '
        Me.IP5Txt.Location = New System.Drawing.Point(7, 161)
        Me.IP5Txt.MaxLength = 50
        Me.IP5Txt.Name = "IP5Txt"
        Me.IP5Txt.Size = New System.Drawing.Size(212, 20)
        Me.IP5Txt.TabIndex = 5
        Me.IP5Txt.Text = "1.1.1.1,4097,4096"
        Me.IP5Txt.WordWrap = False
        '
        'Ip4AliasTxt
        '
        Me.Ip4AliasTxt.Location = New System.Drawing.Point(224, 133)
        Me.Ip4AliasTxt.MaxLength = 50
        Me.Ip4AliasTxt.Name = "Ip4AliasTxt"
        Me.Ip4AliasTxt.Size = New System.Drawing.Size(159, 20)
        Me.Ip4AliasTxt.TabIndex = 10
        Me.Ip4AliasTxt.Text = "Vector 4"
        Me.Ip4AliasTxt.WordWrap = False
        '
        'Ip3AliasTxt
        '
        Me.Ip3AliasTxt.Location = New System.Drawing.Point(224, 105)
        Me.Ip3AliasTxt.MaxLength = 50
        Me.Ip3AliasTxt.Name = "Ip3AliasTxt"
        Me.Ip3AliasTxt.Size = New System.Drawing.Size(159, 20)
        Me.Ip3AliasTxt.TabIndex = 9
        Me.Ip3AliasTxt.Text = "Vector 3"
        Me.Ip3AliasTxt.WordWrap = False
        '
        'Ip2AliasTxt
        '
        Me.Ip2AliasTxt.Location = New System.Drawing.Point(224, 77)
        Me.Ip2AliasTxt.MaxLength = 50
        Me.Ip2AliasTxt.Name = "Ip2AliasTxt"
        Me.Ip2AliasTxt.Size = New System.Drawing.Size(159, 20)
        Me.Ip2AliasTxt.TabIndex = 8
        Me.Ip2AliasTxt.Text = "Vector 2"
        Me.Ip2AliasTxt.WordWrap = False
        '
        'Ip1AliasTxt
        '
        Me.Ip1AliasTxt.Location = New System.Drawing.Point(224, 49)
        Me.Ip1AliasTxt.MaxLength = 50
        Me.Ip1AliasTxt.Name = "Ip1AliasTxt"
        Me.Ip1AliasTxt.Size = New System.Drawing.Size(159, 20)
        Me.Ip1AliasTxt.TabIndex = 7
        Me.Ip1AliasTxt.Text = "Vector 1"
        Me.Ip1AliasTxt.WordWrap = False
        '
        'Ip0AliasTxt
        '
        Me.Ip0AliasTxt.Location = New System.Drawing.Point(224, 21)
        Me.Ip0AliasTxt.MaxLength = 50
        Me.Ip0AliasTxt.Name = "Ip0AliasTxt"
        Me.Ip0AliasTxt.Size = New System.Drawing.Size(159, 20)
        Me.Ip0AliasTxt.TabIndex = 6
        Me.Ip0AliasTxt.Text = "Vector 0"
        Me.Ip0AliasTxt.WordWrap = False
        '
        'IP4Txt
        '
        Me.IP4Txt.Location = New System.Drawing.Point(7, 133)
        Me.IP4Txt.MaxLength = 50
        Me.IP4Txt.Name = "IP4Txt"
        Me.IP4Txt.Size = New System.Drawing.Size(212, 20)
        Me.IP4Txt.TabIndex = 4
        Me.IP4Txt.Text = "1.1.1.1,4097,4096"
        Me.IP4Txt.WordWrap = False
        '
        'IP3Txt
        '
        Me.IP3Txt.Location = New System.Drawing.Point(7, 105)
        Me.IP3Txt.MaxLength = 50
        Me.IP3Txt.Name = "IP3Txt"
        Me.IP3Txt.Size = New System.Drawing.Size(212, 20)
        Me.IP3Txt.TabIndex = 3
        Me.IP3Txt.Text = "1.1.1.1,4097,4096"
        Me.IP3Txt.WordWrap = False
        '
        'IP2Txt
        '
        Me.IP2Txt.Location = New System.Drawing.Point(7, 77)
        Me.IP2Txt.MaxLength = 50
        Me.IP2Txt.Name = "IP2Txt"
        Me.IP2Txt.Size = New System.Drawing.Size(212, 20)
        Me.IP2Txt.TabIndex = 2
        Me.IP2Txt.Text = "1.1.1.1,4097,4096"
        Me.IP2Txt.WordWrap = False
        '
        'IP1Txt
        '
        Me.IP1Txt.Location = New System.Drawing.Point(7, 49)
        Me.IP1Txt.MaxLength = 50
        Me.IP1Txt.Name = "IP1Txt"
        Me.IP1Txt.Size = New System.Drawing.Size(212, 20)
        Me.IP1Txt.TabIndex = 1
        Me.IP1Txt.Text = "1.1.1.1,4097,4096"
        Me.IP1Txt.WordWrap = False
        '
        'IP0Txt
        '
        Me.IP0Txt.Location = New System.Drawing.Point(7, 21)
        Me.IP0Txt.MaxLength = 50
        Me.IP0Txt.Name = "IP0Txt"
        Me.IP0Txt.Size = New System.Drawing.Size(212, 20)
        Me.IP0Txt.TabIndex = 0
        Me.IP0Txt.Text = "1.1.1.1,4097,4096"
        Me.IP0Txt.WordWrap = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GrabarSerieBtn)
        Me.GroupBox2.Controls.Add(Me.LeerSerieBtn)
        Me.GroupBox2.Controls.Add(Me.NumSerieTxt)
        Me.GroupBox2.ForeColor = System.Drawing.Color.Red
        Me.GroupBox2.Location = New System.Drawing.Point(7, 82)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(218, 81)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Código de serie"
        '
        'GrabarSerieBtn
        '
        Me.GrabarSerieBtn.ForeColor = System.Drawing.Color.Black
        Me.GrabarSerieBtn.Location = New System.Drawing.Point(7, 52)
        Me.GrabarSerieBtn.Name = "GrabarSerieBtn"
        Me.GrabarSerieBtn.Size = New System.Drawing.Size(75, 23)
        Me.GrabarSerieBtn.TabIndex = 4
        Me.GrabarSerieBtn.Text = "Grabar"
        Me.GrabarSerieBtn.UseVisualStyleBackColor = True
        Me.GrabarSerieBtn.Visible = False
        '
        'LeerSerieBtn
        '
        Me.LeerSerieBtn.ForeColor = System.Drawing.Color.Black
        Me.LeerSerieBtn.Location = New System.Drawing.Point(137, 52)
        Me.LeerSerieBtn.Name = "LeerSerieBtn"
        Me.LeerSerieBtn.Size = New System.Drawing.Size(75, 23)
        Me.LeerSerieBtn.TabIndex = 3
        Me.LeerSerieBtn.Text = "Leer"
        Me.LeerSerieBtn.UseVisualStyleBackColor = True
        '
        'NumSerieTxt
        '
        Me.NumSerieTxt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.NumSerieTxt.Location = New System.Drawing.Point(7, 21)
        Me.NumSerieTxt.MaxLength = 15
        Me.NumSerieTxt.Name = "NumSerieTxt"
        Me.NumSerieTxt.Size = New System.Drawing.Size(206, 20)
        Me.NumSerieTxt.TabIndex = 2
        Me.NumSerieTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'VelAhorroTab
        '
        Me.VelAhorroTab.Controls.Add(Me.VelocidadesGPB)
        Me.VelAhorroTab.Controls.Add(Me.AhorrosGpb)
        Me.VelAhorroTab.Controls.Add(Me.GroupBox5)
        Me.VelAhorroTab.Location = New System.Drawing.Point(4, 22)
        Me.VelAhorroTab.Name = "VelAhorroTab"
        Me.VelAhorroTab.Padding = New System.Windows.Forms.Padding(3)
        Me.VelAhorroTab.Size = New System.Drawing.Size(862, 600)
        Me.VelAhorroTab.TabIndex = 1
        Me.VelAhorroTab.Text = "Varios"
        Me.VelAhorroTab.UseVisualStyleBackColor = True
        '
        'VelocidadesGPB
        '
        Me.VelocidadesGPB.Controls.Add(Me.GrabarVelocidadesBtn)
        Me.VelocidadesGPB.Controls.Add(Me.Label5)
        Me.VelocidadesGPB.Controls.Add(Me.UmbralHdopTxt)
        Me.VelocidadesGPB.Controls.Add(Me.Vel0Txt)
        Me.VelocidadesGPB.ForeColor = System.Drawing.Color.Blue
        Me.VelocidadesGPB.Location = New System.Drawing.Point(216, 6)
        Me.VelocidadesGPB.Name = "VelocidadesGPB"
        Me.VelocidadesGPB.Size = New System.Drawing.Size(147, 160)
        Me.VelocidadesGPB.TabIndex = 3
        Me.VelocidadesGPB.TabStop = False
        Me.VelocidadesGPB.Text = "Velocidades(Km/H)"
        '
        'GrabarVelocidadesBtn
        '
        Me.GrabarVelocidadesBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GrabarVelocidadesBtn.Location = New System.Drawing.Point(7, 79)
        Me.GrabarVelocidadesBtn.Name = "GrabarVelocidadesBtn"
        Me.GrabarVelocidadesBtn.Size = New System.Drawing.Size(106, 23)
        Me.GrabarVelocidadesBtn.TabIndex = 8
        Me.GrabarVelocidadesBtn.Tag = "Profile"
        Me.GrabarVelocidadesBtn.Text = "Grabar"
        Me.GrabarVelocidadesBtn.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(44, 53)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Umbral HDOP"
        '
        'UmbralHdopTxt
        '
        Me.UmbralHdopTxt.Location = New System.Drawing.Point(7, 50)
        Me.UmbralHdopTxt.MaxLength = 3
        Me.UmbralHdopTxt.Name = "UmbralHdopTxt"
        Me.UmbralHdopTxt.Size = New System.Drawing.Size(33, 20)
        Me.UmbralHdopTxt.TabIndex = 6
        Me.UmbralHdopTxt.Text = "040"
        Me.UmbralHdopTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Vel0Txt
        '
        Me.Vel0Txt.Location = New System.Drawing.Point(7, 21)
        Me.Vel0Txt.MaxLength = 3
        Me.Vel0Txt.Name = "Vel0Txt"
        Me.Vel0Txt.Size = New System.Drawing.Size(33, 20)
        Me.Vel0Txt.TabIndex = 2
        Me.Vel0Txt.Text = "100"
        Me.Vel0Txt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'AhorrosGpb
        '
        Me.AhorrosGpb.Controls.Add(Me.AhorroMaxChk)
        Me.AhorrosGpb.Controls.Add(Me.GrabarAhorrosBtn)
        Me.AhorrosGpb.ForeColor = System.Drawing.Color.Blue
        Me.AhorrosGpb.Location = New System.Drawing.Point(7, 82)
        Me.AhorrosGpb.Name = "AhorrosGpb"
        Me.AhorrosGpb.Size = New System.Drawing.Size(204, 84)
        Me.AhorrosGpb.TabIndex = 1
        Me.AhorrosGpb.TabStop = False
        Me.AhorrosGpb.Text = "Ahorro de energía"
        '
        'AhorroMaxChk
        '
        Me.AhorroMaxChk.AutoSize = True
        Me.AhorroMaxChk.ForeColor = System.Drawing.SystemColors.ControlText
        Me.AhorroMaxChk.Location = New System.Drawing.Point(10, 21)
        Me.AhorroMaxChk.Name = "AhorroMaxChk"
        Me.AhorroMaxChk.Size = New System.Drawing.Size(96, 17)
        Me.AhorroMaxChk.TabIndex = 2
        Me.AhorroMaxChk.Text = "Ahorro Máximo"
        Me.AhorroMaxChk.UseVisualStyleBackColor = True
        '
        'GrabarAhorrosBtn
        '
        Me.GrabarAhorrosBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GrabarAhorrosBtn.Location = New System.Drawing.Point(75, 47)
        Me.GrabarAhorrosBtn.Name = "GrabarAhorrosBtn"
        Me.GrabarAhorrosBtn.Size = New System.Drawing.Size(106, 23)
        Me.GrabarAhorrosBtn.TabIndex = 1
        Me.GrabarAhorrosBtn.Tag = "Profile"
        Me.GrabarAhorrosBtn.Text = "Grabar"
        Me.GrabarAhorrosBtn.UseVisualStyleBackColor = True
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.GrabarReAckBtn)
        Me.GroupBox5.Controls.Add(Me.ReAckTxt)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Blue
        Me.GroupBox5.Location = New System.Drawing.Point(7, 7)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(204, 70)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Reintentos por falta de ACK"
        '
        'GrabarReAckBtn
        '
        Me.GrabarReAckBtn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GrabarReAckBtn.Location = New System.Drawing.Point(75, 29)
        Me.GrabarReAckBtn.Name = "GrabarReAckBtn"
        Me.GrabarReAckBtn.Size = New System.Drawing.Size(106, 23)
        Me.GrabarReAckBtn.TabIndex = 1
        Me.GrabarReAckBtn.Tag = "Profile"
        Me.GrabarReAckBtn.Text = "Grabar"
        Me.GrabarReAckBtn.UseVisualStyleBackColor = True
        '
        'ReAckTxt
        '
        Me.ReAckTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReAckTxt.ForeColor = System.Drawing.Color.Red
        Me.ReAckTxt.Location = New System.Drawing.Point(7, 30)
        Me.ReAckTxt.MaxLength = 2
        Me.ReAckTxt.Name = "ReAckTxt"
        Me.ReAckTxt.Size = New System.Drawing.Size(41, 22)
        Me.ReAckTxt.TabIndex = 1
        Me.ReAckTxt.Text = "07"
        Me.ReAckTxt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TimersTab
        '
        Me.TimersTab.Controls.Add(Me.GroupBox41)
        Me.TimersTab.Location = New System.Drawing.Point(4, 22)
        Me.TimersTab.Name = "TimersTab"
        Me.TimersTab.Padding = New System.Windows.Forms.Padding(3)
        Me.TimersTab.Size = New System.Drawing.Size(862, 600)
        Me.TimersTab.TabIndex = 2
        Me.TimersTab.Text = "Timers"
        Me.TimersTab.UseVisualStyleBackColor = True
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.SetTimerXBtn)
        Me.GroupBox41.Controls.Add(Me.ChooseTmrCmb)
        Me.GroupBox41.Location = New System.Drawing.Point(681, 7)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Size = New System.Drawing.Size(175, 61)
        Me.GroupBox41.TabIndex = 1
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "Setear Timer"
        '
        'SetTimerXBtn
        '
        Me.SetTimerXBtn.Location = New System.Drawing.Point(7, 22)
        Me.SetTimerXBtn.Name = "SetTimerXBtn"
        Me.SetTimerXBtn.Size = New System.Drawing.Size(111, 27)
        Me.SetTimerXBtn.TabIndex = 2
        Me.SetTimerXBtn.Text = "Enviar"
        Me.SetTimerXBtn.UseVisualStyleBackColor = True
        '
        'ChooseTmrCmb
        '
        Me.ChooseTmrCmb.FormattingEnabled = True
        Me.ChooseTmrCmb.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6", "7", "8", "9", "10", "11", "12", "13", "14", "15"})
        Me.ChooseTmrCmb.Location = New System.Drawing.Point(123, 24)
        Me.ChooseTmrCmb.Name = "ChooseTmrCmb"
        Me.ChooseTmrCmb.Size = New System.Drawing.Size(44, 21)
        Me.ChooseTmrCmb.TabIndex = 0
        '
        'ReglasPrgTab
        '
        Me.ReglasPrgTab.Controls.Add(Me.PanelModificacionReglas)
        Me.ReglasPrgTab.Location = New System.Drawing.Point(4, 22)
        Me.ReglasPrgTab.Name = "ReglasPrgTab"
        Me.ReglasPrgTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ReglasPrgTab.Size = New System.Drawing.Size(862, 600)
        Me.ReglasPrgTab.TabIndex = 3
        Me.ReglasPrgTab.Text = "Reglas"
        Me.ReglasPrgTab.UseVisualStyleBackColor = True
        '
        'PanelModificacionReglas
        '
        Me.PanelModificacionReglas.AutoScroll = True
        Me.PanelModificacionReglas.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelModificacionReglas.Location = New System.Drawing.Point(7, 7)
        Me.PanelModificacionReglas.Name = "PanelModificacionReglas"
        Me.PanelModificacionReglas.Size = New System.Drawing.Size(500, 500)
        Me.PanelModificacionReglas.TabIndex = 2
        '
        'SmsReglasProgTab
        '
        Me.SmsReglasProgTab.Controls.Add(Me.PanelSmsReglasProg)
        Me.SmsReglasProgTab.Location = New System.Drawing.Point(4, 22)
        Me.SmsReglasProgTab.Name = "SmsReglasProgTab"
        Me.SmsReglasProgTab.Padding = New System.Windows.Forms.Padding(3)
        Me.SmsReglasProgTab.Size = New System.Drawing.Size(862, 600)
        Me.SmsReglasProgTab.TabIndex = 4
        Me.SmsReglasProgTab.Text = "SMS Reglas"
        Me.SmsReglasProgTab.UseVisualStyleBackColor = True
        '
        'PanelSmsReglasProg
        '
        Me.PanelSmsReglasProg.AutoScroll = True
        Me.PanelSmsReglasProg.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelSmsReglasProg.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PanelSmsReglasProg.Location = New System.Drawing.Point(7, 7)
        Me.PanelSmsReglasProg.Name = "PanelSmsReglasProg"
        Me.PanelSmsReglasProg.Size = New System.Drawing.Size(850, 500)
        Me.PanelSmsReglasProg.TabIndex = 3
        '
        'ConfigThProgTab
        '
        Me.ConfigThProgTab.Controls.Add(Me.PanicModePrgGpb)
        Me.ConfigThProgTab.Controls.Add(Me.EvtEntGpbPrg)
        Me.ConfigThProgTab.Controls.Add(Me.OpcionesGeneralesPrgGpb)
        Me.ConfigThProgTab.Controls.Add(Me.ConfiguracionWifiGpbPrg)
        Me.ConfigThProgTab.Controls.Add(Me.RemotoMasterGpbPrg)
        Me.ConfigThProgTab.Controls.Add(Me.GrabarRemotosGpbPrg)
        Me.ConfigThProgTab.Controls.Add(Me.CidBusErrPrgGpb)
        Me.ConfigThProgTab.Controls.Add(Me.CidTimer1PrgGPB)
        Me.ConfigThProgTab.Controls.Add(Me.FiltrosSmsPrgGpb)
        Me.ConfigThProgTab.Controls.Add(Me.ModEnvSmsPrgGpb)
        Me.ConfigThProgTab.Controls.Add(Me.DestinosPrgGpb)
        Me.ConfigThProgTab.Controls.Add(Me.ProtocolosPrgGpb)
        Me.ConfigThProgTab.Controls.Add(Me.CodActDesactGpbPrg)
        Me.ConfigThProgTab.Location = New System.Drawing.Point(4, 22)
        Me.ConfigThProgTab.Name = "ConfigThProgTab"
        Me.ConfigThProgTab.Padding = New System.Windows.Forms.Padding(3)
        Me.ConfigThProgTab.Size = New System.Drawing.Size(862, 600)
        Me.ConfigThProgTab.TabIndex = 5
        Me.ConfigThProgTab.Text = "Config. TH"
        Me.ConfigThProgTab.UseVisualStyleBackColor = True
        '
        'PanicModePrgGpb
        '
        Me.PanicModePrgGpb.Controls.Add(Me.PanicoSonPrgRb)
        Me.PanicModePrgGpb.Controls.Add(Me.PanicoSilPrgRb)
        Me.PanicModePrgGpb.Controls.Add(Me.SendPanicModeBtn)
        Me.PanicModePrgGpb.ForeColor = System.Drawing.Color.Blue
        Me.PanicModePrgGpb.Location = New System.Drawing.Point(686, 3)
        Me.PanicModePrgGpb.Name = "PanicModePrgGpb"
        Me.PanicModePrgGpb.Size = New System.Drawing.Size(138, 109)
        Me.PanicModePrgGpb.TabIndex = 18
        Me.PanicModePrgGpb.TabStop = False
        Me.PanicModePrgGpb.Text = "Panic mode"
        '
        'PanicoSonPrgRb
        '
        Me.PanicoSonPrgRb.AutoSize = True
        Me.PanicoSonPrgRb.Location = New System.Drawing.Point(10, 40)
        Me.PanicoSonPrgRb.Name = "PanicoSonPrgRb"
        Me.PanicoSonPrgRb.Size = New System.Drawing.Size(95, 17)
        Me.PanicoSonPrgRb.TabIndex = 3
        Me.PanicoSonPrgRb.Text = "Panico Sonoro"
        Me.PanicoSonPrgRb.UseVisualStyleBackColor = True
        '
        'PanicoSilPrgRb
        '
        Me.PanicoSilPrgRb.AutoSize = True
        Me.PanicoSilPrgRb.Checked = True
        Me.PanicoSilPrgRb.Location = New System.Drawing.Point(10, 16)
        Me.PanicoSilPrgRb.Name = "PanicoSilPrgRb"
        Me.PanicoSilPrgRb.Size = New System.Drawing.Size(109, 17)
        Me.PanicoSilPrgRb.TabIndex = 2
        Me.PanicoSilPrgRb.TabStop = True
        Me.PanicoSilPrgRb.Text = "Panico Silencioso"
        Me.PanicoSilPrgRb.UseVisualStyleBackColor = True
        '
        'SendPanicModeBtn
        '
        Me.SendPanicModeBtn.Location = New System.Drawing.Point(21, 73)
        Me.SendPanicModeBtn.Name = "SendPanicModeBtn"
        Me.SendPanicModeBtn.Size = New System.Drawing.Size(79, 27)
        Me.SendPanicModeBtn.TabIndex = 1
        Me.SendPanicModeBtn.Text = "Grabar"
        Me.SendPanicModeBtn.UseVisualStyleBackColor = True
        '
        'EvtEntGpbPrg
        '
        Me.EvtEntGpbPrg.Controls.Add(Me.GroupBox7)
        Me.EvtEntGpbPrg.Controls.Add(Me.GroupBox6)
        Me.EvtEntGpbPrg.Controls.Add(Me.SendEvtEntBtnPrg)
        Me.EvtEntGpbPrg.Controls.Add(Me.EntXEvtNumTxtPrg)
        Me.EvtEntGpbPrg.Controls.Add(Me.EntXEnableChkPrg)
        Me.EvtEntGpbPrg.ForeColor = System.Drawing.Color.Blue
        Me.EvtEntGpbPrg.Location = New System.Drawing.Point(542, 117)
        Me.EvtEntGpbPrg.Name = "EvtEntGpbPrg"
        Me.EvtEntGpbPrg.Size = New System.Drawing.Size(198, 133)
        Me.EvtEntGpbPrg.TabIndex = 16
        Me.EvtEntGpbPrg.TabStop = False
        Me.EvtEntGpbPrg.Text = "Eventos de Entradas"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.PolPosEntXPrgRb)
        Me.GroupBox7.Controls.Add(Me.PolNegEntXPrgRb)
        Me.GroupBox7.Location = New System.Drawing.Point(92, 40)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(100, 57)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        '
        'PolPosEntXPrgRb
        '
        Me.PolPosEntXPrgRb.AutoSize = True
        Me.PolPosEntXPrgRb.Checked = True
        Me.PolPosEntXPrgRb.Location = New System.Drawing.Point(6, 10)
        Me.PolPosEntXPrgRb.Name = "PolPosEntXPrgRb"
        Me.PolPosEntXPrgRb.Size = New System.Drawing.Size(89, 17)
        Me.PolPosEntXPrgRb.TabIndex = 3
        Me.PolPosEntXPrgRb.TabStop = True
        Me.PolPosEntXPrgRb.Text = "Disp. Positivo"
        Me.PolPosEntXPrgRb.UseVisualStyleBackColor = True
        '
        'PolNegEntXPrgRb
        '
        Me.PolNegEntXPrgRb.AutoSize = True
        Me.PolNegEntXPrgRb.Location = New System.Drawing.Point(6, 31)
        Me.PolNegEntXPrgRb.Name = "PolNegEntXPrgRb"
        Me.PolNegEntXPrgRb.Size = New System.Drawing.Size(95, 17)
        Me.PolNegEntXPrgRb.TabIndex = 4
        Me.PolNegEntXPrgRb.Text = "Disp. Negativo"
        Me.PolNegEntXPrgRb.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Ent1PrgRb)
        Me.GroupBox6.Controls.Add(Me.Ent2PrgRb)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 40)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(79, 57)
        Me.GroupBox6.TabIndex = 6
        Me.GroupBox6.TabStop = False
        '
        'Ent1PrgRb
        '
        Me.Ent1PrgRb.AutoSize = True
        Me.Ent1PrgRb.Checked = True
        Me.Ent1PrgRb.Location = New System.Drawing.Point(6, 10)
        Me.Ent1PrgRb.Name = "Ent1PrgRb"
        Me.Ent1PrgRb.Size = New System.Drawing.Size(72, 17)
        Me.Ent1PrgRb.TabIndex = 3
        Me.Ent1PrgRb.TabStop = True
        Me.Ent1PrgRb.Text = "Entrada A"
        Me.Ent1PrgRb.UseVisualStyleBackColor = True
        '
        'Ent2PrgRb
        '
        Me.Ent2PrgRb.AutoSize = True
        Me.Ent2PrgRb.Location = New System.Drawing.Point(6, 31)
        Me.Ent2PrgRb.Name = "Ent2PrgRb"
        Me.Ent2PrgRb.Size = New System.Drawing.Size(72, 17)
        Me.Ent2PrgRb.TabIndex = 4
        Me.Ent2PrgRb.Text = "Entrada B"
        Me.Ent2PrgRb.UseVisualStyleBackColor = True
        '
        'SendEvtEntBtnPrg
        '
        Me.SendEvtEntBtnPrg.Location = New System.Drawing.Point(52, 103)
        Me.SendEvtEntBtnPrg.Name = "SendEvtEntBtnPrg"
        Me.SendEvtEntBtnPrg.Size = New System.Drawing.Size(79, 27)
        Me.SendEvtEntBtnPrg.TabIndex = 5
        Me.SendEvtEntBtnPrg.Text = "Grabar"
        Me.SendEvtEntBtnPrg.UseVisualStyleBackColor = True
        '
        'EntXEvtNumTxtPrg
        '
        Me.EntXEvtNumTxtPrg.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.EntXEvtNumTxtPrg.Location = New System.Drawing.Point(9, 17)
        Me.EntXEvtNumTxtPrg.MaxLength = 3
        Me.EntXEvtNumTxtPrg.Name = "EntXEvtNumTxtPrg"
        Me.EntXEvtNumTxtPrg.Size = New System.Drawing.Size(37, 20)
        Me.EntXEvtNumTxtPrg.TabIndex = 1
        Me.EntXEvtNumTxtPrg.Text = "13A"
        Me.EntXEvtNumTxtPrg.WordWrap = False
        '
        'EntXEnableChkPrg
        '
        Me.EntXEnableChkPrg.AutoSize = True
        Me.EntXEnableChkPrg.Checked = True
        Me.EntXEnableChkPrg.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EntXEnableChkPrg.Location = New System.Drawing.Point(52, 20)
        Me.EntXEnableChkPrg.Name = "EntXEnableChkPrg"
        Me.EntXEnableChkPrg.Size = New System.Drawing.Size(64, 17)
        Me.EntXEnableChkPrg.TabIndex = 2
        Me.EntXEnableChkPrg.Text = "Habilitar"
        Me.EntXEnableChkPrg.UseVisualStyleBackColor = True
        '
        'OpcionesGeneralesPrgGpb
        '
        Me.OpcionesGeneralesPrgGpb.Controls.Add(Me.Enable220VReportPrgChk)
        Me.OpcionesGeneralesPrgGpb.Controls.Add(Me.OnlyMasterBypassPrgChk)
        Me.OpcionesGeneralesPrgGpb.Controls.Add(Me.EnableBtnAwayPrgChk)
        Me.OpcionesGeneralesPrgGpb.Controls.Add(Me.Grabar015Btn)
        Me.OpcionesGeneralesPrgGpb.Controls.Add(Me.EnableBtnStayPrgChk)
        Me.OpcionesGeneralesPrgGpb.Controls.Add(Me.EnableBtnFirePrgChk)
        Me.OpcionesGeneralesPrgGpb.Controls.Add(Me.EnableBtnMedicPrgChk)
        Me.OpcionesGeneralesPrgGpb.Controls.Add(Me.EnablePanicAlarmPrgChk)
        Me.OpcionesGeneralesPrgGpb.Controls.Add(Me.EnableBtnPanicoPrgChk)
        Me.OpcionesGeneralesPrgGpb.ForeColor = System.Drawing.Color.Blue
        Me.OpcionesGeneralesPrgGpb.Location = New System.Drawing.Point(346, 181)
        Me.OpcionesGeneralesPrgGpb.Name = "OpcionesGeneralesPrgGpb"
        Me.OpcionesGeneralesPrgGpb.Size = New System.Drawing.Size(190, 185)
        Me.OpcionesGeneralesPrgGpb.TabIndex = 15
        Me.OpcionesGeneralesPrgGpb.TabStop = False
        Me.OpcionesGeneralesPrgGpb.Text = "Opciones Generales 1"
        '
        'Enable220VReportPrgChk
        '
        Me.Enable220VReportPrgChk.AutoSize = True
        Me.Enable220VReportPrgChk.Checked = True
        Me.Enable220VReportPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Enable220VReportPrgChk.Location = New System.Drawing.Point(7, 132)
        Me.Enable220VReportPrgChk.Name = "Enable220VReportPrgChk"
        Me.Enable220VReportPrgChk.Size = New System.Drawing.Size(120, 17)
        Me.Enable220VReportPrgChk.TabIndex = 7
        Me.Enable220VReportPrgChk.Text = "Reportar Falla 220V"
        Me.Enable220VReportPrgChk.UseVisualStyleBackColor = True
        '
        'OnlyMasterBypassPrgChk
        '
        Me.OnlyMasterBypassPrgChk.AutoSize = True
        Me.OnlyMasterBypassPrgChk.Location = New System.Drawing.Point(7, 116)
        Me.OnlyMasterBypassPrgChk.Name = "OnlyMasterBypassPrgChk"
        Me.OnlyMasterBypassPrgChk.Size = New System.Drawing.Size(119, 17)
        Me.OnlyMasterBypassPrgChk.TabIndex = 6
        Me.OnlyMasterBypassPrgChk.Text = "Bypass Solo Master"
        Me.OnlyMasterBypassPrgChk.UseVisualStyleBackColor = True
        '
        'EnableBtnAwayPrgChk
        '
        Me.EnableBtnAwayPrgChk.AutoSize = True
        Me.EnableBtnAwayPrgChk.Checked = True
        Me.EnableBtnAwayPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBtnAwayPrgChk.Location = New System.Drawing.Point(7, 100)
        Me.EnableBtnAwayPrgChk.Name = "EnableBtnAwayPrgChk"
        Me.EnableBtnAwayPrgChk.Size = New System.Drawing.Size(124, 17)
        Me.EnableBtnAwayPrgChk.TabIndex = 5
        Me.EnableBtnAwayPrgChk.Text = "Habilitar Boton Away"
        Me.EnableBtnAwayPrgChk.UseVisualStyleBackColor = True
        '
        'Grabar015Btn
        '
        Me.Grabar015Btn.Location = New System.Drawing.Point(55, 155)
        Me.Grabar015Btn.Name = "Grabar015Btn"
        Me.Grabar015Btn.Size = New System.Drawing.Size(80, 27)
        Me.Grabar015Btn.TabIndex = 2
        Me.Grabar015Btn.Text = "Grabar"
        Me.Grabar015Btn.UseVisualStyleBackColor = True
        '
        'EnableBtnStayPrgChk
        '
        Me.EnableBtnStayPrgChk.AutoSize = True
        Me.EnableBtnStayPrgChk.Checked = True
        Me.EnableBtnStayPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBtnStayPrgChk.Location = New System.Drawing.Point(7, 84)
        Me.EnableBtnStayPrgChk.Name = "EnableBtnStayPrgChk"
        Me.EnableBtnStayPrgChk.Size = New System.Drawing.Size(119, 17)
        Me.EnableBtnStayPrgChk.TabIndex = 4
        Me.EnableBtnStayPrgChk.Text = "Habilitar Boton Stay"
        Me.EnableBtnStayPrgChk.UseVisualStyleBackColor = True
        '
        'EnableBtnFirePrgChk
        '
        Me.EnableBtnFirePrgChk.AutoSize = True
        Me.EnableBtnFirePrgChk.Checked = True
        Me.EnableBtnFirePrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBtnFirePrgChk.Location = New System.Drawing.Point(7, 68)
        Me.EnableBtnFirePrgChk.Name = "EnableBtnFirePrgChk"
        Me.EnableBtnFirePrgChk.Size = New System.Drawing.Size(139, 17)
        Me.EnableBtnFirePrgChk.TabIndex = 3
        Me.EnableBtnFirePrgChk.Text = "Habilitar Fuego Teclado"
        Me.EnableBtnFirePrgChk.UseVisualStyleBackColor = True
        '
        'EnableBtnMedicPrgChk
        '
        Me.EnableBtnMedicPrgChk.AutoSize = True
        Me.EnableBtnMedicPrgChk.Checked = True
        Me.EnableBtnMedicPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBtnMedicPrgChk.Location = New System.Drawing.Point(7, 52)
        Me.EnableBtnMedicPrgChk.Name = "EnableBtnMedicPrgChk"
        Me.EnableBtnMedicPrgChk.Size = New System.Drawing.Size(144, 17)
        Me.EnableBtnMedicPrgChk.TabIndex = 2
        Me.EnableBtnMedicPrgChk.Text = "Habilitar Medica Teclado"
        Me.EnableBtnMedicPrgChk.UseVisualStyleBackColor = True
        '
        'EnablePanicAlarmPrgChk
        '
        Me.EnablePanicAlarmPrgChk.AutoSize = True
        Me.EnablePanicAlarmPrgChk.Location = New System.Drawing.Point(7, 20)
        Me.EnablePanicAlarmPrgChk.Name = "EnablePanicAlarmPrgChk"
        Me.EnablePanicAlarmPrgChk.Size = New System.Drawing.Size(96, 17)
        Me.EnablePanicAlarmPrgChk.TabIndex = 0
        Me.EnablePanicAlarmPrgChk.Text = "Panico Sonoro"
        Me.EnablePanicAlarmPrgChk.UseVisualStyleBackColor = True
        '
        'EnableBtnPanicoPrgChk
        '
        Me.EnableBtnPanicoPrgChk.AutoSize = True
        Me.EnableBtnPanicoPrgChk.Checked = True
        Me.EnableBtnPanicoPrgChk.CheckState = System.Windows.Forms.CheckState.Checked
        Me.EnableBtnPanicoPrgChk.Location = New System.Drawing.Point(7, 36)
        Me.EnableBtnPanicoPrgChk.Name = "EnableBtnPanicoPrgChk"
        Me.EnableBtnPanicoPrgChk.Size = New System.Drawing.Size(142, 17)
        Me.EnableBtnPanicoPrgChk.TabIndex = 1
        Me.EnableBtnPanicoPrgChk.Text = "Habilitar Panico Teclado"
        Me.EnableBtnPanicoPrgChk.UseVisualStyleBackColor = True
        '
        'ConfiguracionWifiGpbPrg
        '
        Me.ConfiguracionWifiGpbPrg.Controls.Add(Me.Label38)
        Me.ConfiguracionWifiGpbPrg.Controls.Add(Me.WiFiPassPrgTxt)
        Me.ConfiguracionWifiGpbPrg.Controls.Add(Me.WriteApConfigBtn)
        Me.ConfiguracionWifiGpbPrg.Controls.Add(Me.Label40)
        Me.ConfiguracionWifiGpbPrg.Controls.Add(Me.WiFiSsidPrgTxt)
        Me.ConfiguracionWifiGpbPrg.ForeColor = System.Drawing.Color.Blue
        Me.ConfiguracionWifiGpbPrg.Location = New System.Drawing.Point(7, 235)
        Me.ConfiguracionWifiGpbPrg.Name = "ConfiguracionWifiGpbPrg"
        Me.ConfiguracionWifiGpbPrg.Size = New System.Drawing.Size(310, 88)
        Me.ConfiguracionWifiGpbPrg.TabIndex = 8
        Me.ConfiguracionWifiGpbPrg.TabStop = False
        Me.ConfiguracionWifiGpbPrg.Text = "Configuracion WiFi"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(7, 48)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(53, 13)
        Me.Label38.TabIndex = 6
        Me.Label38.Text = "Password"
        '
        'WiFiPassPrgTxt
        '
        Me.WiFiPassPrgTxt.Location = New System.Drawing.Point(76, 49)
        Me.WiFiPassPrgTxt.MaxLength = 29
        Me.WiFiPassPrgTxt.Name = "WiFiPassPrgTxt"
        Me.WiFiPassPrgTxt.Size = New System.Drawing.Size(105, 20)
        Me.WiFiPassPrgTxt.TabIndex = 1
        Me.WiFiPassPrgTxt.Text = "123456890"
        Me.WiFiPassPrgTxt.WordWrap = False
        '
        'WriteApConfigBtn
        '
        Me.WriteApConfigBtn.Location = New System.Drawing.Point(187, 52)
        Me.WriteApConfigBtn.Name = "WriteApConfigBtn"
        Me.WriteApConfigBtn.Size = New System.Drawing.Size(113, 29)
        Me.WriteApConfigBtn.TabIndex = 2
        Me.WriteApConfigBtn.Tag = "Profile"
        Me.WriteApConfigBtn.Text = "Grabar"
        Me.WriteApConfigBtn.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.ForeColor = System.Drawing.Color.Black
        Me.Label40.Location = New System.Drawing.Point(7, 24)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(49, 13)
        Me.Label40.TabIndex = 2
        Me.Label40.Text = "AP SSID"
        '
        'WiFiSsidPrgTxt
        '
        Me.WiFiSsidPrgTxt.Location = New System.Drawing.Point(76, 21)
        Me.WiFiSsidPrgTxt.MaxLength = 29
        Me.WiFiSsidPrgTxt.Name = "WiFiSsidPrgTxt"
        Me.WiFiSsidPrgTxt.Size = New System.Drawing.Size(224, 20)
        Me.WiFiSsidPrgTxt.TabIndex = 0
        Me.WiFiSsidPrgTxt.Text = "Nombre"
        Me.WiFiSsidPrgTxt.WordWrap = False
        '
        'RemotoMasterGpbPrg
        '
        Me.RemotoMasterGpbPrg.Controls.Add(Me.GrabarRemotoMasterBtnPrg)
        Me.RemotoMasterGpbPrg.ForeColor = System.Drawing.Color.Blue
        Me.RemotoMasterGpbPrg.Location = New System.Drawing.Point(7, 155)
        Me.RemotoMasterGpbPrg.Name = "RemotoMasterGpbPrg"
        Me.RemotoMasterGpbPrg.Size = New System.Drawing.Size(98, 59)
        Me.RemotoMasterGpbPrg.TabIndex = 6
        Me.RemotoMasterGpbPrg.TabStop = False
        Me.RemotoMasterGpbPrg.Text = "Remoto Master"
        '
        'GrabarRemotoMasterBtnPrg
        '
        Me.GrabarRemotoMasterBtnPrg.Location = New System.Drawing.Point(11, 23)
        Me.GrabarRemotoMasterBtnPrg.Name = "GrabarRemotoMasterBtnPrg"
        Me.GrabarRemotoMasterBtnPrg.Size = New System.Drawing.Size(79, 27)
        Me.GrabarRemotoMasterBtnPrg.TabIndex = 0
        Me.GrabarRemotoMasterBtnPrg.Text = "Grabar"
        Me.GrabarRemotoMasterBtnPrg.UseVisualStyleBackColor = True
        '
        'GrabarRemotosGpbPrg
        '
        Me.GrabarRemotosGpbPrg.Controls.Add(Me.BorrarRemotosBtnPrg)
        Me.GrabarRemotosGpbPrg.Controls.Add(Me.GrabarRemotosBtnPrg)
        Me.GrabarRemotosGpbPrg.ForeColor = System.Drawing.Color.Blue
        Me.GrabarRemotosGpbPrg.Location = New System.Drawing.Point(111, 169)
        Me.GrabarRemotosGpbPrg.Name = "GrabarRemotosGpbPrg"
        Me.GrabarRemotosGpbPrg.Size = New System.Drawing.Size(229, 59)
        Me.GrabarRemotosGpbPrg.TabIndex = 7
        Me.GrabarRemotosGpbPrg.TabStop = False
        Me.GrabarRemotosGpbPrg.Text = "Grabar Remotos "
        '
        'BorrarRemotosBtnPrg
        '
        Me.BorrarRemotosBtnPrg.Location = New System.Drawing.Point(144, 23)
        Me.BorrarRemotosBtnPrg.Name = "BorrarRemotosBtnPrg"
        Me.BorrarRemotosBtnPrg.Size = New System.Drawing.Size(79, 27)
        Me.BorrarRemotosBtnPrg.TabIndex = 1
        Me.BorrarRemotosBtnPrg.Text = "Borrar"
        Me.BorrarRemotosBtnPrg.UseVisualStyleBackColor = True
        '
        'GrabarRemotosBtnPrg
        '
        Me.GrabarRemotosBtnPrg.Location = New System.Drawing.Point(11, 23)
        Me.GrabarRemotosBtnPrg.Name = "GrabarRemotosBtnPrg"
        Me.GrabarRemotosBtnPrg.Size = New System.Drawing.Size(79, 27)
        Me.GrabarRemotosBtnPrg.TabIndex = 0
        Me.GrabarRemotosBtnPrg.Text = "Grabar"
        Me.GrabarRemotosBtnPrg.UseVisualStyleBackColor = True
        '
        'CidBusErrPrgGpb
        '
        Me.CidBusErrPrgGpb.Controls.Add(Me.GrabarCidBusErrBtn)
        Me.CidBusErrPrgGpb.Controls.Add(Me.CidBusErrPrgTxt)
        Me.CidBusErrPrgGpb.ForeColor = System.Drawing.Color.Blue
        Me.CidBusErrPrgGpb.Location = New System.Drawing.Point(542, 58)
        Me.CidBusErrPrgGpb.Name = "CidBusErrPrgGpb"
        Me.CidBusErrPrgGpb.Size = New System.Drawing.Size(138, 53)
        Me.CidBusErrPrgGpb.TabIndex = 5
        Me.CidBusErrPrgGpb.TabStop = False
        Me.CidBusErrPrgGpb.Text = "Contact ID BUS Error"
        '
        'GrabarCidBusErrBtn
        '
        Me.GrabarCidBusErrBtn.Location = New System.Drawing.Point(52, 19)
        Me.GrabarCidBusErrBtn.Name = "GrabarCidBusErrBtn"
        Me.GrabarCidBusErrBtn.Size = New System.Drawing.Size(79, 27)
        Me.GrabarCidBusErrBtn.TabIndex = 1
        Me.GrabarCidBusErrBtn.Text = "Grabar"
        Me.GrabarCidBusErrBtn.UseVisualStyleBackColor = True
        '
        'CidBusErrPrgTxt
        '
        Me.CidBusErrPrgTxt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CidBusErrPrgTxt.Location = New System.Drawing.Point(9, 23)
        Me.CidBusErrPrgTxt.MaxLength = 3
        Me.CidBusErrPrgTxt.Name = "CidBusErrPrgTxt"
        Me.CidBusErrPrgTxt.Size = New System.Drawing.Size(37, 20)
        Me.CidBusErrPrgTxt.TabIndex = 0
        Me.CidBusErrPrgTxt.Text = "33A"
        Me.CidBusErrPrgTxt.WordWrap = False
        '
        'CidTimer1PrgGPB
        '
        Me.CidTimer1PrgGPB.Controls.Add(Me.GrabarCidTimer1Btn)
        Me.CidTimer1PrgGPB.Controls.Add(Me.CidTimer1PrgTxt)
        Me.CidTimer1PrgGPB.ForeColor = System.Drawing.Color.Blue
        Me.CidTimer1PrgGPB.Location = New System.Drawing.Point(542, 2)
        Me.CidTimer1PrgGPB.Name = "CidTimer1PrgGPB"
        Me.CidTimer1PrgGPB.Size = New System.Drawing.Size(138, 53)
        Me.CidTimer1PrgGPB.TabIndex = 4
        Me.CidTimer1PrgGPB.TabStop = False
        Me.CidTimer1PrgGPB.Text = "Contact ID Timer1"
        '
        'GrabarCidTimer1Btn
        '
        Me.GrabarCidTimer1Btn.Location = New System.Drawing.Point(52, 19)
        Me.GrabarCidTimer1Btn.Name = "GrabarCidTimer1Btn"
        Me.GrabarCidTimer1Btn.Size = New System.Drawing.Size(79, 27)
        Me.GrabarCidTimer1Btn.TabIndex = 1
        Me.GrabarCidTimer1Btn.Text = "Grabar"
        Me.GrabarCidTimer1Btn.UseVisualStyleBackColor = True
        '
        'CidTimer1PrgTxt
        '
        Me.CidTimer1PrgTxt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.CidTimer1PrgTxt.Location = New System.Drawing.Point(9, 23)
        Me.CidTimer1PrgTxt.MaxLength = 3
        Me.CidTimer1PrgTxt.Name = "CidTimer1PrgTxt"
        Me.CidTimer1PrgTxt.Size = New System.Drawing.Size(37, 20)
        Me.CidTimer1PrgTxt.TabIndex = 0
        Me.CidTimer1PrgTxt.Text = "6A3"
        Me.CidTimer1PrgTxt.WordWrap = False
        '
        'FiltrosSmsPrgGpb
        '
        Me.FiltrosSmsPrgGpb.Controls.Add(Me.GrabarFiltSmsBtn)
        Me.FiltrosSmsPrgGpb.Controls.Add(Me.FiltRestPrgGpb)
        Me.FiltrosSmsPrgGpb.Controls.Add(Me.FiltEvtPrgGpb)
        Me.FiltrosSmsPrgGpb.ForeColor = System.Drawing.Color.Blue
        Me.FiltrosSmsPrgGpb.Location = New System.Drawing.Point(346, 2)
        Me.FiltrosSmsPrgGpb.Name = "FiltrosSmsPrgGpb"
        Me.FiltrosSmsPrgGpb.Size = New System.Drawing.Size(190, 173)
        Me.FiltrosSmsPrgGpb.TabIndex = 3
        Me.FiltrosSmsPrgGpb.TabStop = False
        Me.FiltrosSmsPrgGpb.Text = "Filtros SMS"
        '
        'GrabarFiltSmsBtn
        '
        Me.GrabarFiltSmsBtn.Location = New System.Drawing.Point(55, 142)
        Me.GrabarFiltSmsBtn.Name = "GrabarFiltSmsBtn"
    End Sub
End Class
