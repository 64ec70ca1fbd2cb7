<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DroneTheme1 = New DroneTheme()
        Me.DroneButton12 = New DroneButton()
        Me.DroneGroupBox2 = New DroneGroupBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DroneButton5 = New DroneButton()
        Me.DroneButton4 = New DroneButton()
        Me.DroneGroupBox1 = New DroneGroupBox()
        Me.DroneButton11 = New DroneButton()
        Me.DroneButton10 = New DroneButton()
        Me.DroneSeperator1 = New DroneSeperator()
        Me.DroneButton9 = New DroneButton()
        Me.DroneButton8 = New DroneButton()
        Me.DroneButton7 = New DroneButton()
        Me.DroneButton6 = New DroneButton()
        Me.DroneButton3 = New DroneButton()
        Me.DroneButton2 = New DroneButton()
        Me.DroneButton1 = New DroneButton()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DroneTheme1.SuspendLayout()
        Me.DroneGroupBox2.SuspendLayout()
        Me.DroneGroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'DroneTheme1
        '
        Me.DroneTheme1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.DroneTheme1.Colors = New Bloom() {}
        Me.DroneTheme1.Controls.Add(Me.DroneButton12)
        Me.DroneTheme1.Controls.Add(Me.DroneGroupBox2)
        Me.DroneTheme1.Controls.Add(Me.Label2)
        Me.DroneTheme1.Controls.Add(Me.DroneButton5)
        Me.DroneTheme1.Controls.Add(Me.DroneButton4)
        Me.DroneTheme1.Controls.Add(Me.DroneGroupBox1)
        Me.DroneTheme1.Controls.Add(Me.TextBox1)
        Me.DroneTheme1.Customization = ""
        Me.DroneTheme1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DroneTheme1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneTheme1.Image = Nothing
        Me.DroneTheme1.Location = New System.Drawing.Point(0, 0)
        Me.DroneTheme1.Movable = True
        Me.DroneTheme1.Name = "DroneTheme1"
        Me.DroneTheme1.NoRounding = False
        Me.DroneTheme1.Sizable = False
        Me.DroneTheme1.Size = New System.Drawing.Size(750, 455)
        Me.DroneTheme1.SmartBounds = True
        Me.DroneTheme1.TabIndex = 0
        Me.DroneTheme1.Text = "Sytarix Tool's Log Organizer"
        Me.DroneTheme1.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.DroneTheme1.Transparent = False
        '
        'DroneButton12
        '
        Me.DroneButton12.Colors = New Bloom() {}
        Me.DroneButton12.Customization = ""
        Me.DroneButton12.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton12.Image = Nothing
        Me.DroneButton12.Location = New System.Drawing.Point(27, 409)
        Me.DroneButton12.Name = "DroneButton12"
        Me.DroneButton12.NoRounding = False
        Me.DroneButton12.Size = New System.Drawing.Size(489, 26)
        Me.DroneButton12.TabIndex = 10
        Me.DroneButton12.Text = "Go to Sytarix Tool's Website"
        Me.DroneButton12.Transparent = False
        '
        'DroneGroupBox2
        '
        Me.DroneGroupBox2.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.DroneGroupBox2.Colors = New Bloom() {}
        Me.DroneGroupBox2.Controls.Add(Me.Label5)
        Me.DroneGroupBox2.Controls.Add(Me.Label1)
        Me.DroneGroupBox2.Controls.Add(Me.Label4)
        Me.DroneGroupBox2.Controls.Add(Me.Label3)
        Me.DroneGroupBox2.Customization = ""
        Me.DroneGroupBox2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneGroupBox2.Image = Nothing
        Me.DroneGroupBox2.Location = New System.Drawing.Point(27, 333)
        Me.DroneGroupBox2.Movable = True
        Me.DroneGroupBox2.Name = "DroneGroupBox2"
        Me.DroneGroupBox2.NoRounding = False
        Me.DroneGroupBox2.Sizable = True
        Me.DroneGroupBox2.Size = New System.Drawing.Size(489, 69)
        Me.DroneGroupBox2.SmartBounds = True
        Me.DroneGroupBox2.TabIndex = 10
        Me.DroneGroupBox2.Text = "Statistics"
        Me.DroneGroupBox2.TransparencyKey = System.Drawing.Color.Empty
        Me.DroneGroupBox2.Transparent = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label5.Location = New System.Drawing.Point(382, 43)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(53, 13)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "Spaces:"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label1.Location = New System.Drawing.Point(260, 43)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 13)
        Me.Label1.TabIndex = 13
        Me.Label1.Text = "Unique Lines:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.SteelBlue
        Me.Label4.Location = New System.Drawing.Point(124, 43)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Duplicate Lines:"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label3.Location = New System.Drawing.Point(6, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(73, 13)
        Me.Label3.TabIndex = 11
        Me.Label3.Text = "Total Lines:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.DodgerBlue
        Me.Label2.Location = New System.Drawing.Point(24, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(96, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Enter Log here:"
        '
        'DroneButton5
        '
        Me.DroneButton5.Colors = New Bloom() {}
        Me.DroneButton5.Customization = ""
        Me.DroneButton5.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton5.Image = Nothing
        Me.DroneButton5.Location = New System.Drawing.Point(690, 3)
        Me.DroneButton5.Name = "DroneButton5"
        Me.DroneButton5.NoRounding = False
        Me.DroneButton5.Size = New System.Drawing.Size(24, 22)
        Me.DroneButton5.TabIndex = 7
        Me.DroneButton5.Text = "DroneButton5"
        Me.DroneButton5.Transparent = False
        '
        'DroneButton4
        '
        Me.DroneButton4.Colors = New Bloom() {}
        Me.DroneButton4.Customization = ""
        Me.DroneButton4.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton4.Image = Nothing
        Me.DroneButton4.Location = New System.Drawing.Point(714, 3)
        Me.DroneButton4.Name = "DroneButton4"
        Me.DroneButton4.NoRounding = False
        Me.DroneButton4.Size = New System.Drawing.Size(24, 22)
        Me.DroneButton4.TabIndex = 6
        Me.DroneButton4.Text = "DroneButton4"
        Me.DroneButton4.Transparent = False
        '
        'DroneGroupBox1
        '
        Me.DroneGroupBox1.BorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.DroneGroupBox1.Colors = New Bloom() {}
        Me.DroneGroupBox1.Controls.Add(Me.DroneButton11)
        Me.DroneGroupBox1.Controls.Add(Me.DroneButton10)
        Me.DroneGroupBox1.Controls.Add(Me.DroneSeperator1)
        Me.DroneGroupBox1.Controls.Add(Me.DroneButton9)
        Me.DroneGroupBox1.Controls.Add(Me.DroneButton8)
        Me.DroneGroupBox1.Controls.Add(Me.DroneButton7)
        Me.DroneGroupBox1.Controls.Add(Me.DroneButton6)
        Me.DroneGroupBox1.Controls.Add(Me.DroneButton3)
        Me.DroneGroupBox1.Controls.Add(Me.DroneButton2)
        Me.DroneGroupBox1.Controls.Add(Me.DroneButton1)
        Me.DroneGroupBox1.Customization = ""
        Me.DroneGroupBox1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneGroupBox1.Image = Nothing
        Me.DroneGroupBox1.Location = New System.Drawing.Point(531, 51)
        Me.DroneGroupBox1.Movable = True
        Me.DroneGroupBox1.Name = "DroneGroupBox1"
        Me.DroneGroupBox1.NoRounding = False
        Me.DroneGroupBox1.Sizable = True
        Me.DroneGroupBox1.Size = New System.Drawing.Size(187, 384)
        Me.DroneGroupBox1.SmartBounds = True
        Me.DroneGroupBox1.TabIndex = 5
        Me.DroneGroupBox1.Text = "Options"
        Me.DroneGroupBox1.TransparencyKey = System.Drawing.Color.Empty
        Me.DroneGroupBox1.Transparent = False
        '
        'DroneButton11
        '
        Me.DroneButton11.Colors = New Bloom() {}
        Me.DroneButton11.Customization = ""
        Me.DroneButton11.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton11.Image = Nothing
        Me.DroneButton11.Location = New System.Drawing.Point(18, 342)
        Me.DroneButton11.Name = "DroneButton11"
        Me.DroneButton11.NoRounding = False
        Me.DroneButton11.Size = New System.Drawing.Size(156, 29)
        Me.DroneButton11.TabIndex = 9
        Me.DroneButton11.Text = "Save to .txt"
        Me.DroneButton11.Transparent = False
        '
        'DroneButton10
        '
        Me.DroneButton10.Colors = New Bloom() {}
        Me.DroneButton10.Customization = ""
        Me.DroneButton10.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton10.Image = Nothing
        Me.DroneButton10.Location = New System.Drawing.Point(18, 186)
        Me.DroneButton10.Name = "DroneButton10"
        Me.DroneButton10.NoRounding = False
        Me.DroneButton10.Size = New System.Drawing.Size(156, 29)
        Me.DroneButton10.TabIndex = 8
        Me.DroneButton10.Text = "Remove Spaces"
        Me.DroneButton10.Transparent = False
        '
        'DroneSeperator1
        '
        Me.DroneSeperator1.BackColor = System.Drawing.Color.Transparent
        Me.DroneSeperator1.Colors = New Bloom() {}
        Me.DroneSeperator1.Customization = ""
        Me.DroneSeperator1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneSeperator1.Image = Nothing
        Me.DroneSeperator1.Location = New System.Drawing.Point(18, 221)
        Me.DroneSeperator1.Name = "DroneSeperator1"
        Me.DroneSeperator1.NoRounding = False
        Me.DroneSeperator1.Orientation = System.Windows.Forms.Orientation.Horizontal
        Me.DroneSeperator1.Size = New System.Drawing.Size(156, 14)
        Me.DroneSeperator1.TabIndex = 7
        Me.DroneSeperator1.Text = "DroneSeperator1"
        Me.DroneSeperator1.Transparent = True
        '
        'DroneButton9
        '
        Me.DroneButton9.Colors = New Bloom() {}
        Me.DroneButton9.Customization = ""
        Me.DroneButton9.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton9.Image = Nothing
        Me.DroneButton9.Location = New System.Drawing.Point(18, 274)
        Me.DroneButton9.Name = "DroneButton9"
        Me.DroneButton9.NoRounding = False
        Me.DroneButton9.Size = New System.Drawing.Size(156, 29)
        Me.DroneButton9.TabIndex = 6
        Me.DroneButton9.Text = "Paste from Clipboard"
        Me.DroneButton9.Transparent = False
        '
        'DroneButton8
        '
        Me.DroneButton8.Colors = New Bloom() {}
        Me.DroneButton8.Customization = ""
        Me.DroneButton8.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton8.Image = Nothing
        Me.DroneButton8.Location = New System.Drawing.Point(18, 239)
        Me.DroneButton8.Name = "DroneButton8"
        Me.DroneButton8.NoRounding = False
        Me.DroneButton8.Size = New System.Drawing.Size(156, 29)
        Me.DroneButton8.TabIndex = 5
        Me.DroneButton8.Text = "Select All"
        Me.DroneButton8.Transparent = False
        '
        'DroneButton7
        '
        Me.DroneButton7.Colors = New Bloom() {}
        Me.DroneButton7.Customization = ""
        Me.DroneButton7.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton7.Image = Nothing
        Me.DroneButton7.Location = New System.Drawing.Point(18, 150)
        Me.DroneButton7.Name = "DroneButton7"
        Me.DroneButton7.NoRounding = False
        Me.DroneButton7.Size = New System.Drawing.Size(156, 29)
        Me.DroneButton7.TabIndex = 4
        Me.DroneButton7.Text = "Remove Empty Lines"
        Me.DroneButton7.Transparent = False
        '
        'DroneButton6
        '
        Me.DroneButton6.Colors = New Bloom() {}
        Me.DroneButton6.Customization = ""
        Me.DroneButton6.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton6.Image = Nothing
        Me.DroneButton6.Location = New System.Drawing.Point(18, 309)
        Me.DroneButton6.Name = "DroneButton6"
        Me.DroneButton6.NoRounding = False
        Me.DroneButton6.Size = New System.Drawing.Size(156, 29)
        Me.DroneButton6.TabIndex = 3
        Me.DroneButton6.Text = "Copy to Clipboard"
        Me.DroneButton6.Transparent = False
        '
        'DroneButton3
        '
        Me.DroneButton3.Colors = New Bloom() {}
        Me.DroneButton3.Customization = ""
        Me.DroneButton3.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton3.Image = Nothing
        Me.DroneButton3.Location = New System.Drawing.Point(18, 45)
        Me.DroneButton3.Name = "DroneButton3"
        Me.DroneButton3.NoRounding = False
        Me.DroneButton3.Size = New System.Drawing.Size(156, 29)
        Me.DroneButton3.TabIndex = 2
        Me.DroneButton3.Text = "Isolate Lines"
        Me.DroneButton3.Transparent = False
        '
        'DroneButton2
        '
        Me.DroneButton2.Colors = New Bloom() {}
        Me.DroneButton2.Customization = ""
        Me.DroneButton2.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton2.Image = Nothing
        Me.DroneButton2.Location = New System.Drawing.Point(18, 80)
        Me.DroneButton2.Name = "DroneButton2"
        Me.DroneButton2.NoRounding = False
        Me.DroneButton2.Size = New System.Drawing.Size(156, 29)
        Me.DroneButton2.TabIndex = 1
        Me.DroneButton2.Text = "Remove Phrase"
        Me.DroneButton2.Transparent = False
        '
        'DroneButton1
        '
        Me.DroneButton1.Colors = New Bloom() {}
        Me.DroneButton1.Customization = ""
        Me.DroneButton1.Font = New System.Drawing.Font("Verdana", 8.0!)
        Me.DroneButton1.Image = Nothing
        Me.DroneButton1.Location = New System.Drawing.Point(18, 115)
        Me.DroneButton1.Name = "DroneButton1"
        Me.DroneButton1.NoRounding = False
        Me.DroneButton1.Size = New System.Drawing.Size(156, 29)
        Me.DroneButton1.TabIndex = 0
        Me.DroneButton1.Text = "Remove Duplicates"
        Me.DroneButton1.Transparent = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.ForeColor = System.Drawing.Color.DodgerBlue
        Me.TextBox1.Location = New System.Drawing.Point(27, 51)
        Me.TextBox1.MaxLength = 100000000
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(489, 276)
        Me.TextBox1.TabIndex = 4
        Me.TextBox1.WordWrap = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(750, 455)
        Me.Controls.Add(Me.DroneTheme1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "Sytarix Tool's Log Organizer"
        Me.TransparencyKey = System.Drawing.Color.Fuchsia
        Me.DroneTheme1.ResumeLayout(False)
        Me.DroneTheme1.PerformLayout()
        Me.DroneGroupBox2.ResumeLayout(False)
        Me.DroneGroupBox2.PerformLayout()
        Me.DroneGroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DroneTheme1 As DroneTheme
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents DroneGroupBox1 As DroneGroupBox
    Friend WithEvents DroneButton1 As DroneButton
    Friend WithEvents DroneButton2 As DroneButton
    Friend WithEvents DroneButton3 As DroneButton
    Friend WithEvents DroneButton5 As DroneButton
    Friend WithEvents DroneButton4 As DroneButton
    Friend WithEvents DroneButton6 As DroneButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DroneButton7 As DroneButton
    Friend WithEvents DroneGroupBox2 As DroneGroupBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DroneButton8 As DroneButton
    Friend WithEvents DroneButton9 As DroneButton
    Friend WithEvents DroneSeperator1 As DroneSeperator
    Friend WithEvents DroneButton10 As DroneButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents DroneButton12 As DroneButton
    Friend WithEvents DroneButton11 As DroneButton

End Class
