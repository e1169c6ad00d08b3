''' <summary>
''' Panel de un timer del equipo: nombre, segundos y tipo. El formulario crea 16 (Timer0 a Timer15)
''' y cada loader les da el nombre, los segundos y el estado del modelo elegido.
''' </summary>
Public Class TimerPanel
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents TimerBox As New GroupBox
    Friend WithEvents NombreTimerTxt As New TextBox
    Friend WithEvents SegundosNud As New NumericUpDown
    Friend WithEvents SegundosLbl As New Label
    Friend WithEvents TimerTypeChk As New CheckBox

    Public Sub New()
        NombreTimerTxt.Location = New Point(6, 18)
        NombreTimerTxt.Size = New Size(170, 20)
        SegundosNud.Location = New Point(182, 18)
        SegundosNud.Size = New Size(70, 20)
        SegundosNud.Maximum = 999999
        SegundosLbl.Location = New Point(254, 21)
        SegundosLbl.AutoSize = True
        SegundosLbl.Text = "seg."
        TimerTypeChk.Location = New Point(284, 18)
        TimerTypeChk.AutoSize = True
        TimerTypeChk.Checked = True
        TimerBox.Controls.AddRange(New Control() {NombreTimerTxt, SegundosNud, SegundosLbl, TimerTypeChk})
        TimerBox.Dock = DockStyle.Fill
        Controls.Add(TimerBox)
        Size = New Size(340, 48)
    End Sub

    Public Property Segundos As Integer
        Get
            Return CInt(SegundosNud.Value)
        End Get
        Set(ByVal value As Integer)
            SegundosNud.Value = value
        End Set
    End Property
End Class
