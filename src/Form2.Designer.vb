<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DroneTheme1 = New Log_Organizer.DroneTheme()
        Me.DroneButton4 = New Log_Organizer.DroneButton()
        Me.DroneButton3 = New Log_Organizer.DroneButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DroneTheme1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(19, 53)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(139, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Enter Phrase to delete:"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(50, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(22, 80)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(407, 20)
        Me.TextBox1.TabIndex = 3
        '
        'DroneTheme1
        '
        Me.DroneTheme1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.DroneTheme1.Colors = New Log_Organizer.Bloom(-1) {}
        Me.DroneTheme1.Controls.Add(Me.DroneButton4)
        Me.DroneTheme1.Controls.Add(Me.DroneButton3)
        Me.DroneTheme1.Controls.Add(Me.Label2)
        Me.DroneTheme1.Controls.Add(Me.TextBox2)
        Me.DroneTheme1.Customization = ""
        Me.DroneTheme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DroneTheme1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneTheme1.Image = Nothing
        Me.DroneTheme1.Location = New System.Drawing.Point(0, 0)
        Me.DroneTheme1.Movable = True
        Me.DroneTheme1.Name = "DroneTheme1"
        Me.DroneTheme1.NoRounding = False
        Me.DroneTheme1.Sizable = False
        Me.DroneTheme1.Size = New System.Drawing.Size(498, 131)
        Me.DroneTheme1.SmartBounds = True
        Me.DroneTheme1.TabIndex = 0
        Me.DroneTheme1.Text = "Remove Phrase"
        Me.DroneTheme1.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.DroneTheme1.Transparent = False
        '
        'DroneButton4
        '
        Me.DroneButton4.Colors = New Log_Organizer.Bloom(-1) {}
        Me.DroneButton4.Customization = ""
        Me.DroneButton4.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton4.Image = Nothing
        Me.DroneButton4.Location = New System.Drawing.Point(26, 87)
        Me.DroneButton4.Name = "DroneButton4"
        Me.DroneButton4.NoRounding = False
        Me.DroneButton4.Size = New System.Drawing.Size(205, 24)
        Me.DroneButton4.TabIndex = 8
        Me.DroneButton4.Text = "Ok"
        Me.DroneButton4.Transparent = False
        '
        'DroneButton3
        '
        Me.DroneButton3.Colors = New Log_Organizer.Bloom(-1) {}
        Me.DroneButton3.Customization = ""
        Me.DroneButton3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton3.Image = Nothing
        Me.DroneButton3.Location = New System.Drawing.Point(260, 87)
        Me.DroneButton3.Name = "DroneButton3"
        Me.DroneButton3.NoRounding = False
        Me.DroneButton3.Size = New System.Drawing.Size(205, 24)
        Me.DroneButton3.TabIndex = 7
        Me.DroneButton3.Text = "Cancel"
        Me.DroneButton3.Transparent = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label2.Location = New System.Drawing.Point(23, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(112, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Phrase to Remove"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.TextBox2.Location = New System.Drawing.Point(26, 56)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(439, 20)
        Me.TextBox2.TabIndex = 5
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(498, 131)
        Me.Controls.Add(Me.DroneTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form2"
        Me.Text = "Form2"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.DroneTheme1.ResumeLayout(False)
        Me.DroneTheme1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DroneTheme1 As Log_Organizer.DroneTheme
    Friend WithEvents DroneButton4 As Log_Organizer.DroneButton
    Friend WithEvents DroneButton3 As Log_Organizer.DroneButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
