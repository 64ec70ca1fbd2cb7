<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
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
        Me.DroneTheme1 = New Log_Organizer.DroneTheme()
        Me.DroneTheme2 = New Log_Organizer.DroneTheme()
        Me.DroneButton4 = New Log_Organizer.DroneButton()
        Me.DroneButton3 = New Log_Organizer.DroneButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.DroneTheme2.SuspendLayout()
        Me.SuspendLayout()
        '
        'DroneTheme1
        '
        Me.DroneTheme1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.DroneTheme1.Colors = New Log_Organizer.Bloom(-1) {}
        Me.DroneTheme1.Customization = ""
        Me.DroneTheme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DroneTheme1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneTheme1.Image = Nothing
        Me.DroneTheme1.Location = New System.Drawing.Point(0, 0)
        Me.DroneTheme1.Movable = True
        Me.DroneTheme1.Name = "DroneTheme1"
        Me.DroneTheme1.NoRounding = False
        Me.DroneTheme1.Sizable = True
        Me.DroneTheme1.Size = New System.Drawing.Size(493, 137)
        Me.DroneTheme1.SmartBounds = True
        Me.DroneTheme1.TabIndex = 0
        Me.DroneTheme1.Text = "DroneTheme1"
        Me.DroneTheme1.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.DroneTheme1.Transparent = False
        '
        'DroneTheme2
        '
        Me.DroneTheme2.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.DroneTheme2.Colors = New Log_Organizer.Bloom(-1) {}
        Me.DroneTheme2.Controls.Add(Me.DroneButton4)
        Me.DroneTheme2.Controls.Add(Me.DroneButton3)
        Me.DroneTheme2.Controls.Add(Me.Label2)
        Me.DroneTheme2.Controls.Add(Me.TextBox2)
        Me.DroneTheme2.Customization = ""
        Me.DroneTheme2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DroneTheme2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneTheme2.Image = Nothing
        Me.DroneTheme2.Location = New System.Drawing.Point(0, 0)
        Me.DroneTheme2.Movable = True
        Me.DroneTheme2.Name = "DroneTheme2"
        Me.DroneTheme2.NoRounding = False
        Me.DroneTheme2.Sizable = False
        Me.DroneTheme2.Size = New System.Drawing.Size(493, 137)
        Me.DroneTheme2.SmartBounds = True
        Me.DroneTheme2.TabIndex = 1
        Me.DroneTheme2.Text = "Line Isolator"
        Me.DroneTheme2.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.DroneTheme2.Transparent = False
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
        Me.Label2.Size = New System.Drawing.Size(207, 13)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Lines Containing Phrase to Isolate:"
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
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(493, 137)
        Me.Controls.Add(Me.DroneTheme2)
        Me.Controls.Add(Me.DroneTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Form3"
        Me.Text = "Form3"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.DroneTheme2.ResumeLayout(False)
        Me.DroneTheme2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DroneTheme1 As Log_Organizer.DroneTheme
    Friend WithEvents DroneTheme2 As Log_Organizer.DroneTheme
    Friend WithEvents DroneButton4 As Log_Organizer.DroneButton
    Friend WithEvents DroneButton3 As Log_Organizer.DroneButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
End Class
