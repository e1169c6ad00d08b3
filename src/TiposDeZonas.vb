''' <summary>
''' Tipo de una zona: el formulario agrega uno por zona (ModZoneTypePrg1 a ModZoneTypePrg16) y
''' SendZoneTypesBtnPrg envia los dos primeros caracteres del item elegido.
''' </summary>
Public Class TiposDeZonas
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents Label1 As New Label
    Friend WithEvents ComboBox1 As New ComboBox

    Public Sub New()
        Label1.Location = New Point(3, 6)
        Label1.AutoSize = True
        ComboBox1.Location = New Point(70, 3)
        ComboBox1.Size = New Size(100, 21)
        ComboBox1.Items.AddRange("00,01,02,03,04,05,06,07,08,09,10,11,12,13,14,15".Split(","c))
        ComboBox1.Text = "Seleccionar"
        Controls.Add(Label1)
        Controls.Add(ComboBox1)
        Size = New Size(180, 30)
    End Sub
End Class
