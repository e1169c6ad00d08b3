Partial Class Panel_Bratenia
    Inherits System.Windows.Forms.Form

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Panel_Bratenia))
        '
        'TiempoUdpLbl
        '
        Me.TiempoUdpLbl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TiempoUdpLbl.Location = New System.Drawing.Point(803, 33)
        Me.TiempoUdpLbl.Name = "TiempoUdpLbl"
        Me.TiempoUdpLbl.Size = New System.Drawing.Size(57, 13)
        Me.TiempoUdpLbl.TabIndex = 10
        Me.TiempoUdpLbl.Text = "??:??:??"
        '
        'PedirReglasBgw
        '
        Me.PedirReglasBgw.WorkerSupportsCancellation = True
        '
        'ActualizarProgChk
        '
        Me.ActualizarProgChk.AutoSize = True
        Me.ActualizarProgChk.Location = New System.Drawing.Point(882, 31)
        Me.ActualizarProgChk.Name = "ActualizarProgChk"
        Me.ActualizarProgChk.Size = New System.Drawing.Size(139, 17)
        Me.ActualizarProgChk.TabIndex = 4
        Me.ActualizarProgChk.Text = "Actualizar programacion"
        Me.ActualizarProgChk.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.ModeCmb)
        Me.GroupBox8.Location = New System.Drawing.Point(890, 70)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(125, 45)
        Me.GroupBox8.TabIndex = 12
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Modelo del equipo"
        '
        'ModeCmb
        '
        Me.ModeCmb.FormattingEnabled = True
        Me.ModeCmb.Items.AddRange(New Object() {"T1700 16K", "T1700LP", "TH100", "TH100W/TH200W", "TH200", "TH400", "TH500"})
        Me.ModeCmb.Location = New System.Drawing.Point(7, 16)
        Me.ModeCmb.Name = "ModeCmb"
        Me.ModeCmb.Size = New System.Drawing.Size(110, 21)
        Me.ModeCmb.TabIndex = 0
        Me.ModeCmb.Text = "Seleccionar"
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(890, 120)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(95, 17)
        Me.Label36.TabIndex = 13
        Me.Label36.Text = "Puerto COM"
        '
        'TimerCOM
        '
        Me.TimerCOM.Interval = 1000
        '
        'GrabarTodoBtn
        '
        Me.GrabarTodoBtn.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GrabarTodoBtn.Location = New System.Drawing.Point(893, 525)
        Me.GrabarTodoBtn.Name = "GrabarTodoBtn"
        Me.GrabarTodoBtn.Size = New System.Drawing.Size(128, 48)
        Me.GrabarTodoBtn.TabIndex = 9
        Me.GrabarTodoBtn.Text = "Grabar Todo"
        Me.GrabarTodoBtn.UseVisualStyleBackColor = True
        '
        'GrabarPerfilBgw
        '
        Me.GrabarPerfilBgw.WorkerReportsProgress = True
        Me.GrabarPerfilBgw.WorkerSupportsCancellation = True
        '
        'TimerUDP
        '
        Me.TimerUDP.Interval = 1000
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(893, 340)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(128, 42)
        Me.Button1.TabIndex = 22
        Me.Button1.Text = "Enable/Disable TimerCOM"
        Me.Button1.UseVisualStyleBackColor = True
        Me.Button1.Visible = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(893, 426)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(128, 23)
        Me.Button2.TabIndex = 23
        Me.Button2.Text = "Generar comandos"
        Me.Button2.UseVisualStyleBackColor = True
        Me.Button2.Visible = False
        '
        'LedComPB
        '
        Me.LedComPB.Location = New System.Drawing.Point(991, 124)
        Me.LedComPB.Name = "LedComPB"
        Me.LedComPB.Size = New System.Drawing.Size(10, 10)
        Me.LedComPB.TabIndex = 24
        Me.LedComPB.TabStop = False
        '
        'Panel_Bratenia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 742)
        Me.Controls.Add(Me.LedComPB)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ApagarEquipoBtn)
        Me.Controls.Add(Me.GrabarTodoBtn)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.OutPortGpb)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.ActualizarProgChk)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.TiempoUdpLbl)
        Me.Controls.Add(Me.UsarSoloEsteIdChk)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PuertoEscuchaLbl)
        Me.Controls.Add(Me.IpRemotaLbl)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.IdActualTxt)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1040, 900)
        Me.MinimumSize = New System.Drawing.Size(1040, 735)
        Me.Name = "Panel_Bratenia"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Panel Bratenia"
        Me.TabControl1.ResumeLayout(False)
        Me.ProgTabPage.ResumeLayout(False)
        Me.ProgTab.ResumeLayout(False)
        Me.IdenTelTab.ResumeLayout(False)
        Me.ApnSim2GpbPrg.ResumeLayout(False)
        Me.ApnSim2GpbPrg.PerformLayout()
        Me.AutoApnGpbPrg.ResumeLayout(False)
        Me.AutoApnGpbPrg.PerformLayout()
        Me.ApnSim1GpbPrg.ResumeLayout(False)
        Me.ApnSim1GpbPrg.PerformLayout()
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.VectoresGpB.ResumeLayout(False)
        Me.VectoresGpB.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.VelAhorroTab.ResumeLayout(False)
        Me.VelocidadesGPB.ResumeLayout(False)
        Me.VelocidadesGPB.PerformLayout()
        Me.AhorrosGpb.ResumeLayout(False)
        Me.AhorrosGpb.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TimersTab.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.ReglasPrgTab.ResumeLayout(False)
        Me.SmsReglasProgTab.ResumeLayout(False)
        Me.ConfigThProgTab.ResumeLayout(False)
        Me.PanicModePrgGpb.ResumeLayout(False)
        Me.PanicModePrgGpb.PerformLayout()
        Me.EvtEntGpbPrg.ResumeLayout(False)
        Me.EvtEntGpbPrg.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.OpcionesGeneralesPrgGpb.ResumeLayout(False)
        Me.OpcionesGeneralesPrgGpb.PerformLayout()
        Me.ConfiguracionWifiGpbPrg.ResumeLayout(False)
        Me.ConfiguracionWifiGpbPrg.PerformLayout()
        Me.RemotoMasterGpbPrg.ResumeLayout(False)
        Me.GrabarRemotosGpbPrg.ResumeLayout(False)
        Me.CidBusErrPrgGpb.ResumeLayout(False)
        Me.CidBusErrPrgGpb.PerformLayout()
        Me.CidTimer1PrgGPB.ResumeLayout(False)
        Me.CidTimer1PrgGPB.PerformLayout()
        Me.FiltrosSmsPrgGpb.ResumeLayout(False)
        Me.FiltRestPrgGpb.ResumeLayout(False)
        Me.FiltRestPrgGpb.PerformLayout()
        Me.FiltEvtPrgGpb.ResumeLayout(False)
        Me.FiltEvtPrgGpb.PerformLayout()
        Me.ModEnvSmsPrgGpb.ResumeLayout(False)
        Me.ModEnvSmsPrgGpb.PerformLayout()
        Me.DestinosPrgGpb.ResumeLayout(False)
        Me.DestinosPrgGpb.PerformLayout()
        Me.ProtocolosPrgGpb.ResumeLayout(False)
        Me.ProtocolosPrgGpb.PerformLayout()
        Me.CodActDesactGpbPrg.ResumeLayout(False)
        Me.CodActDesactGpbPrg.PerformLayout()
        Me.ZoneTypesTabPrg.ResumeLayout(False)
        Me.VerificacionTabPage.ResumeLayout(False)
        Me.TabControl2.ResumeLayout(False)
        Me.CpuTab.ResumeLayout(False)
        Me.ReglasTabControl.ResumeLayout(False)
        Me.GeneralesVerTab.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.MccMncGpbVer.ResumeLayout(False)
        Me.MccMncGpbVer.PerformLayout()
        Me.iButtonGpbVer.ResumeLayout(False)
        Me.iButtonGpbVer.PerformLayout()
        Me.CorteMotorGpb.ResumeLayout(False)
        Me.CorteMotorGpb.PerformLayout()
        Me.BuzzerGpb.ResumeLayout(False)
        Me.BuzzerGpb.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.AhorroVerGpb.ResumeLayout(False)
        Me.AhorroVerGpb.PerformLayout()
        Me.VelocidadesVerGpb.ResumeLayout(False)
        Me.VelocidadesVerGpb.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.ApnsGpbVer.ResumeLayout(False)
        Me.ApnsGpbVer.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.ReglasVerTab.ResumeLayout(False)
        Me.SmsReglasVerTab.ResumeLayout(False)
        Me.ConfigThVerTab.ResumeLayout(False)
        Me.PanicModeVerGpb.ResumeLayout(False)
        Me.PanicModeVerGpb.PerformLayout()
        Me.EvtEntGpbVer.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        Me.OpcionesGeneralesVerGpb.ResumeLayout(False)
        Me.OpcionesGeneralesVerGpb.PerformLayout()
        Me.ConfiguracionWifiGpbVer.ResumeLayout(False)
        Me.ConfiguracionWifiGpbVer.PerformLayout()
        Me.CidBusErrVerGpb.ResumeLayout(False)
        Me.CidBusErrVerGpb.PerformLayout()
        Me.CidTimer1VerGPB.ResumeLayout(False)
        Me.CidTimer1VerGPB.PerformLayout()
        Me.FiltrosSmsVerGpb.ResumeLayout(False)
        Me.FiltRestVerGpb.ResumeLayout(False)
        Me.FiltRestVerGpb.PerformLayout()
        Me.FiltEvtVerGpb.ResumeLayout(False)
        Me.FiltEvtVerGpb.PerformLayout()
        Me.ModEnvSmsVerGpb.ResumeLayout(False)
        Me.ModEnvSmsVerGpb.PerformLayout()
        Me.DestinosVerGpb.ResumeLayout(False)
        Me.DestinosVerGpb.PerformLayout()
        Me.ProtocolosVerGpb.ResumeLayout(False)
        Me.ProtocolosVerGpb.PerformLayout()
        Me.CodActDesactGpbVer.ResumeLayout(False)
        Me.CodActDesactGpbVer.PerformLayout()
        Me.GpsTab.ResumeLayout(False)
        Me.GpsTab.PerformLayout()
        Me.GroupBox43.ResumeLayout(False)
        Me.GpsInfoBox.ResumeLayout(False)
        Me.GpsInfoBox.PerformLayout()
        Me.GprsSmsTab.ResumeLayout(False)
        Me.GprsSmsTab.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.LastContactIdGpb.ResumeLayout(False)
        Me.LastContactIdGpb.PerformLayout()
        Me.MetricasPanelAlarmaGpb.ResumeLayout(False)
        Me.MetricasPanelAlarmaGpb.PerformLayout()
        Me.EstadoPanelAlarmaGpb.ResumeLayout(False)
        Me.EstadoPanelAlarmaGpb.PerformLayout()
        Me.ErrorLogTabPage.ResumeLayout(False)
        Me.SmsLogTab.ResumeLayout(False)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.OutPortGpb.ResumeLayout(False)
        Me.OutPortGpb.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        CType(Me.LedComPB, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
