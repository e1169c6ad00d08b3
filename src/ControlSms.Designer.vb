<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ControlSms
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.GPB1 = New System.Windows.Forms.GroupBox()
        Me.CantCaracteresLbl = New System.Windows.Forms.Label()
        Me.GrabarLeerTextoBtn = New System.Windows.Forms.Button()
        Me.TextoSmsTxt = New System.Windows.Forms.TextBox()
        Me.GPB1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GPB1
        '
        Me.GPB1.Controls.Add(Me.CantCaracteresLbl)
        Me.GPB1.Controls.Add(Me.GrabarLeerTextoBtn)
        Me.GPB1.Controls.Add(Me.TextoSmsTxt)
        Me.GPB1.Location = New System.Drawing.Point(3, 3)
        Me.GPB1.Name = "GPB1"
        Me.GPB1.Size = New System.Drawing.Size(794, 72)
        Me.GPB1.TabIndex = 0
        Me.GPB1.TabStop = False
        Me.GPB1.Text = "Texto SMS regla 0"
        '
        'CantCaracteresLbl
        '
        Me.CantCaracteresLbl.AutoSize = True
        Me.CantCaracteresLbl.ForeColor = System.Drawing.Color.Silver
        Me.CantCaracteresLbl.Location = New System.Drawing.Point(7, 43)
        Me.CantCaracteresLbl.Name = "CantCaracteresLbl"
        Me.CantCaracteresLbl.Size = New System.Drawing.Size(13, 13)
        Me.CantCaracteresLbl.TabIndex = 2
        Me.CantCaracteresLbl.Text = "0"
        '
        'GrabarLeerTextoBtn
        '
        Me.GrabarLeerTextoBtn.Location = New System.Drawing.Point(713, 43)
        Me.GrabarLeerTextoBtn.Name = "GrabarLeerTextoBtn"
        Me.GrabarLeerTextoBtn.Size = New System.Drawing.Size(75, 23)
        Me.GrabarLeerTextoBtn.TabIndex = 1
        Me.GrabarLeerTextoBtn.Text = "Grabar texto"
        Me.GrabarLeerTextoBtn.UseVisualStyleBackColor = True
        '
        'TextoSmsTxt
        '
        Me.TextoSmsTxt.Location = New System.Drawing.Point(7, 19)
        Me.TextoSmsTxt.MaxLength = 120
        Me.TextoSmsTxt.Name = "TextoSmsTxt"
        Me.TextoSmsTxt.Size = New System.Drawing.Size(782, 20)
        Me.TextoSmsTxt.TabIndex = 0
        '
        'ControlSms
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GPB1)
        Me.Name = "ControlSms"
        Me.Size = New System.Drawing.Size(800, 80)
        Me.GPB1.ResumeLayout(False)
        Me.GPB1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GPB1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextoSmsTxt As System.Windows.Forms.TextBox
    Friend WithEvents GrabarLeerTextoBtn As System.Windows.Forms.Button
    Friend WithEvents CantCaracteresLbl As System.Windows.Forms.Label

End Class
