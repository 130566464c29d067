<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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
        Me.components = New System.ComponentModel.Container()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.OvalShape1 = New Microsoft.VisualBasic.PowerPacks.OvalShape()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.T20 = New System.Windows.Forms.Button()
        Me.T19 = New System.Windows.Forms.Button()
        Me.T18 = New System.Windows.Forms.Button()
        Me.T17 = New System.Windows.Forms.Button()
        Me.T16 = New System.Windows.Forms.Button()
        Me.T15 = New System.Windows.Forms.Button()
        Me.T14 = New System.Windows.Forms.Button()
        Me.T13 = New System.Windows.Forms.Button()
        Me.T12 = New System.Windows.Forms.Button()
        Me.T11 = New System.Windows.Forms.Button()
        Me.T10 = New System.Windows.Forms.Button()
        Me.T9 = New System.Windows.Forms.Button()
        Me.T8 = New System.Windows.Forms.Button()
        Me.T7 = New System.Windows.Forms.Button()
        Me.T6 = New System.Windows.Forms.Button()
        Me.T4 = New System.Windows.Forms.Button()
        Me.T5 = New System.Windows.Forms.Button()
        Me.T3 = New System.Windows.Forms.Button()
        Me.T2 = New System.Windows.Forms.Button()
        Me.T1 = New System.Windows.Forms.Button()
        Me.Settings_p2 = New System.Windows.Forms.Panel()
        Me.Smart_pad = New System.Windows.Forms.Panel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.left = New System.Windows.Forms.Button()
        Me.Keyboard = New System.Windows.Forms.Panel()
        Me.Key_l = New System.Windows.Forms.Label()
        Me.ShapeContainer2 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Border = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Horizondal1 = New Beta.Horizondal()
        Me.Close1 = New Beta.close()
        Me.Min1 = New Beta.min()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.Settings_p2.SuspendLayout()
        Me.Smart_pad.SuspendLayout()
        Me.Keyboard.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Panel1.Controls.Add(Me.Button4)
        Me.Panel1.Controls.Add(Me.Panel2)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.Button2)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button5)
        Me.Panel1.Controls.Add(Me.ShapeContainer1)
        Me.Panel1.Location = New System.Drawing.Point(1, 30)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(158, 400)
        Me.Panel1.TabIndex = 0
        '
        'Button5
        '
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.Location = New System.Drawing.Point(0, 56)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(158, 42)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "Home"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer), CType(CType(145, Byte), Integer))
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.Location = New System.Drawing.Point(0, 248)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(158, 42)
        Me.Button4.TabIndex = 6
        Me.Button4.Text = "Extras"
        Me.Button4.UseVisualStyleBackColor = False
        Me.Button4.Visible = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(158, 49)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(432, 286)
        Me.Panel2.TabIndex = 5
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(0, 200)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(158, 42)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "Extras"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderSize = 0
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.Location = New System.Drawing.Point(0, 152)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(158, 42)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "Settings"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(0, 104)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(158, 42)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "Theme"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.OvalShape1})
        Me.ShapeContainer1.Size = New System.Drawing.Size(40, 45)
        Me.ShapeContainer1.TabIndex = 1
        Me.ShapeContainer1.TabStop = False
        '
        'OvalShape1
        '
        Me.OvalShape1.BackColor = System.Drawing.Color.Transparent
        Me.OvalShape1.BackgroundImage = My.Resources.Resources.arrowLeft
        Me.OvalShape1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.OvalShape1.BorderColor = System.Drawing.Color.Transparent
        Me.OvalShape1.FillColor = System.Drawing.Color.Transparent
        Me.OvalShape1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.OvalShape1.Location = New System.Drawing.Point(4, 9)
        Me.OvalShape1.Name = "OvalShape1"
        Me.OvalShape1.Size = New System.Drawing.Size(30, 30)
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Panel3.Controls.Add(Me.T20)
        Me.Panel3.Controls.Add(Me.T19)
        Me.Panel3.Controls.Add(Me.T18)
        Me.Panel3.Controls.Add(Me.T17)
        Me.Panel3.Controls.Add(Me.T16)
        Me.Panel3.Controls.Add(Me.T15)
        Me.Panel3.Controls.Add(Me.T14)
        Me.Panel3.Controls.Add(Me.T13)
        Me.Panel3.Controls.Add(Me.T12)
        Me.Panel3.Controls.Add(Me.T11)
        Me.Panel3.Controls.Add(Me.T10)
        Me.Panel3.Controls.Add(Me.T9)
        Me.Panel3.Controls.Add(Me.T8)
        Me.Panel3.Controls.Add(Me.T7)
        Me.Panel3.Controls.Add(Me.T6)
        Me.Panel3.Controls.Add(Me.T4)
        Me.Panel3.Controls.Add(Me.T5)
        Me.Panel3.Controls.Add(Me.T3)
        Me.Panel3.Controls.Add(Me.T2)
        Me.Panel3.Controls.Add(Me.T1)
        Me.Panel3.Location = New System.Drawing.Point(170, 40)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(440, 360)
        Me.Panel3.TabIndex = 6
        '
        'T20
        '
        Me.T20.BackColor = System.Drawing.Color.SpringGreen
        Me.T20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T20.Location = New System.Drawing.Point(362, 271)
        Me.T20.Name = "T20"
        Me.T20.Size = New System.Drawing.Size(64, 77)
        Me.T20.TabIndex = 19
        Me.T20.UseVisualStyleBackColor = False
        '
        'T19
        '
        Me.T19.BackColor = System.Drawing.Color.DarkSlateGray
        Me.T19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T19.Location = New System.Drawing.Point(292, 271)
        Me.T19.Name = "T19"
        Me.T19.Size = New System.Drawing.Size(64, 77)
        Me.T19.TabIndex = 18
        Me.T19.UseVisualStyleBackColor = False
        '
        'T18
        '
        Me.T18.BackColor = System.Drawing.Color.RoyalBlue
        Me.T18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T18.Location = New System.Drawing.Point(221, 271)
        Me.T18.Name = "T18"
        Me.T18.Size = New System.Drawing.Size(64, 77)
        Me.T18.TabIndex = 17
        Me.T18.UseVisualStyleBackColor = False
        '
        'T17
        '
        Me.T17.BackColor = System.Drawing.Color.Indigo
        Me.T17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T17.Location = New System.Drawing.Point(151, 271)
        Me.T17.Name = "T17"
        Me.T17.Size = New System.Drawing.Size(64, 77)
        Me.T17.TabIndex = 16
        Me.T17.UseVisualStyleBackColor = False
        '
        'T16
        '
        Me.T16.BackColor = System.Drawing.Color.Violet
        Me.T16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T16.Location = New System.Drawing.Point(81, 271)
        Me.T16.Name = "T16"
        Me.T16.Size = New System.Drawing.Size(64, 77)
        Me.T16.TabIndex = 15
        Me.T16.UseVisualStyleBackColor = False
        '
        'T15
        '
        Me.T15.BackColor = System.Drawing.Color.MediumOrchid
        Me.T15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T15.Location = New System.Drawing.Point(362, 188)
        Me.T15.Name = "T15"
        Me.T15.Size = New System.Drawing.Size(64, 77)
        Me.T15.TabIndex = 14
        Me.T15.UseVisualStyleBackColor = False
        '
        'T14
        '
        Me.T14.BackColor = System.Drawing.Color.DodgerBlue
        Me.T14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T14.Location = New System.Drawing.Point(292, 188)
        Me.T14.Name = "T14"
        Me.T14.Size = New System.Drawing.Size(64, 77)
        Me.T14.TabIndex = 13
        Me.T14.UseVisualStyleBackColor = False
        '
        'T13
        '
        Me.T13.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.T13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T13.Location = New System.Drawing.Point(221, 188)
        Me.T13.Name = "T13"
        Me.T13.Size = New System.Drawing.Size(64, 77)
        Me.T13.TabIndex = 12
        Me.T13.UseVisualStyleBackColor = False
        '
        'T12
        '
        Me.T12.BackColor = System.Drawing.Color.DarkCyan
        Me.T12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T12.Location = New System.Drawing.Point(151, 188)
        Me.T12.Name = "T12"
        Me.T12.Size = New System.Drawing.Size(64, 77)
        Me.T12.TabIndex = 11
        Me.T12.UseVisualStyleBackColor = False
        '
        'T11
        '
        Me.T11.BackColor = System.Drawing.Color.MediumTurquoise
        Me.T11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T11.Location = New System.Drawing.Point(81, 188)
        Me.T11.Name = "T11"
        Me.T11.Size = New System.Drawing.Size(64, 77)
        Me.T11.TabIndex = 10
        Me.T11.UseVisualStyleBackColor = False
        '
        'T10
        '
        Me.T10.BackColor = System.Drawing.Color.LawnGreen
        Me.T10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T10.Location = New System.Drawing.Point(362, 103)
        Me.T10.Name = "T10"
        Me.T10.Size = New System.Drawing.Size(64, 77)
        Me.T10.TabIndex = 9
        Me.T10.UseVisualStyleBackColor = False
        '
        'T9
        '
        Me.T9.BackColor = System.Drawing.Color.Gray
        Me.T9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T9.Location = New System.Drawing.Point(292, 103)
        Me.T9.Name = "T9"
        Me.T9.Size = New System.Drawing.Size(64, 77)
        Me.T9.TabIndex = 8
        Me.T9.UseVisualStyleBackColor = False
        '
        'T8
        '
        Me.T8.BackColor = System.Drawing.Color.Olive
        Me.T8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T8.Location = New System.Drawing.Point(221, 103)
        Me.T8.Name = "T8"
        Me.T8.Size = New System.Drawing.Size(64, 77)
        Me.T8.TabIndex = 7
        Me.T8.UseVisualStyleBackColor = False
        '
        'T7
        '
        Me.T7.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T7.Location = New System.Drawing.Point(151, 103)
        Me.T7.Name = "T7"
        Me.T7.Size = New System.Drawing.Size(64, 77)
        Me.T7.TabIndex = 6
        Me.T7.UseVisualStyleBackColor = False
        '
        'T6
        '
        Me.T6.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.T6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T6.Location = New System.Drawing.Point(81, 103)
        Me.T6.Name = "T6"
        Me.T6.Size = New System.Drawing.Size(64, 77)
        Me.T6.TabIndex = 5
        Me.T6.UseVisualStyleBackColor = False
        '
        'T4
        '
        Me.T4.BackColor = System.Drawing.Color.Navy
        Me.T4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T4.Location = New System.Drawing.Point(291, 20)
        Me.T4.Name = "T4"
        Me.T4.Size = New System.Drawing.Size(64, 77)
        Me.T4.TabIndex = 4
        Me.T4.UseVisualStyleBackColor = False
        '
        'T5
        '
        Me.T5.BackColor = System.Drawing.Color.Purple
        Me.T5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T5.Location = New System.Drawing.Point(361, 20)
        Me.T5.Name = "T5"
        Me.T5.Size = New System.Drawing.Size(64, 77)
        Me.T5.TabIndex = 3
        Me.T5.UseVisualStyleBackColor = False
        '
        'T3
        '
        Me.T3.BackColor = System.Drawing.Color.Green
        Me.T3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T3.Location = New System.Drawing.Point(221, 20)
        Me.T3.Name = "T3"
        Me.T3.Size = New System.Drawing.Size(64, 77)
        Me.T3.TabIndex = 2
        Me.T3.UseVisualStyleBackColor = False
        '
        'T2
        '
        Me.T2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T2.Location = New System.Drawing.Point(151, 20)
        Me.T2.Name = "T2"
        Me.T2.Size = New System.Drawing.Size(64, 77)
        Me.T2.TabIndex = 1
        Me.T2.UseVisualStyleBackColor = False
        '
        'T1
        '
        Me.T1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T1.Location = New System.Drawing.Point(81, 20)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(64, 77)
        Me.T1.TabIndex = 0
        Me.T1.UseVisualStyleBackColor = False
        '
        'Settings_p2
        '
        Me.Settings_p2.BackColor = System.Drawing.Color.FromArgb(CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer), CType(CType(30, Byte), Integer))
        Me.Settings_p2.Controls.Add(Me.Smart_pad)
        Me.Settings_p2.Controls.Add(Me.Button6)
        Me.Settings_p2.Controls.Add(Me.left)
        Me.Settings_p2.Controls.Add(Me.Keyboard)
        Me.Settings_p2.Location = New System.Drawing.Point(12, 60)
        Me.Settings_p2.Name = "Settings_p2"
        Me.Settings_p2.Size = New System.Drawing.Size(975, 405)
        Me.Settings_p2.TabIndex = 8
        Me.Settings_p2.Visible = False
        '
        'Smart_pad
        '
        Me.Smart_pad.BackColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer), CType(CType(45, Byte), Integer))
        Me.Smart_pad.Controls.Add(Me.Label2)
        Me.Smart_pad.Location = New System.Drawing.Point(487, 37)
        Me.Smart_pad.Name = "Smart_pad"
        Me.Smart_pad.Size = New System.Drawing.Size(485, 340)
        Me.Smart_pad.TabIndex = 9
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe Script", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label2.Location = New System.Drawing.Point(-4, 1)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(214, 23)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Change smartpad settings"
        '
        'Button6
        '
        Me.Button6.BackgroundImage = My.Resources.Resources.simpleArrowRight
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.FlatAppearance.BorderSize = 0
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Location = New System.Drawing.Point(32, 8)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(23, 23)
        Me.Button6.TabIndex = 1
        Me.Button6.UseVisualStyleBackColor = True
        '
        'left
        '
        Me.left.BackgroundImage = My.Resources.Resources.simpleArrowLeft
        Me.left.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.left.FlatAppearance.BorderSize = 0
        Me.left.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.left.Location = New System.Drawing.Point(4, 8)
        Me.left.Name = "left"
        Me.left.Size = New System.Drawing.Size(23, 23)
        Me.left.TabIndex = 0
        Me.left.UseVisualStyleBackColor = True
        '
        'Keyboard
        '
        Me.Keyboard.BackColor = System.Drawing.Color.FromArgb(CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer), CType(CType(40, Byte), Integer))
        Me.Keyboard.Controls.Add(Me.Key_l)
        Me.Keyboard.Location = New System.Drawing.Point(2, 37)
        Me.Keyboard.Name = "Keyboard"
        Me.Keyboard.Size = New System.Drawing.Size(485, 340)
        Me.Keyboard.TabIndex = 2
        '
        'Key_l
        '
        Me.Key_l.AutoSize = True
        Me.Key_l.Font = New System.Drawing.Font("Segoe Script", 11.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Key_l.ForeColor = System.Drawing.SystemColors.ControlLightLight
        Me.Key_l.Location = New System.Drawing.Point(3, 4)
        Me.Key_l.Name = "Key_l"
        Me.Key_l.Size = New System.Drawing.Size(212, 23)
        Me.Key_l.TabIndex = 0
        Me.Key_l.Text = "Change keyboard settings"
        '
        'ShapeContainer2
        '
        Me.ShapeContainer2.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer2.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer2.Name = "ShapeContainer2"
        Me.ShapeContainer2.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.Border})
        Me.ShapeContainer2.Size = New System.Drawing.Size(647, 509)
        Me.ShapeContainer2.TabIndex = 9
        Me.ShapeContainer2.TabStop = False
        '
        'Border
        '
        Me.Border.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Border.Location = New System.Drawing.Point(0, 0)
        Me.Border.Name = "Border"
        Me.Border.Size = New System.Drawing.Size(646, 508)
        '
        'Horizondal1
        '
        Me.Horizondal1.Location = New System.Drawing.Point(165, 440)
        Me.Horizondal1.Name = "Horizondal1"
        Me.Horizondal1.Size = New System.Drawing.Size(470, 22)
        Me.Horizondal1.TabIndex = 10
        '
        'Close1
        '
        Me.Close1.Location = New System.Drawing.Point(624, 2)
        Me.Close1.Name = "Close1"
        Me.Close1.Size = New System.Drawing.Size(21, 26)
        Me.Close1.TabIndex = 11
        '
        'Min1
        '
        Me.Min1.Location = New System.Drawing.Point(602, 2)
        Me.Min1.Name = "Min1"
        Me.Min1.Size = New System.Drawing.Size(21, 26)
        Me.Min1.TabIndex = 12
        '
        'Timer1
        '
        Me.Timer1.Interval = 1000
        '
        'Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer), CType(CType(35, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(647, 509)
        Me.Controls.Add(Me.Close1)
        Me.Controls.Add(Me.Min1)
        Me.Controls.Add(Me.Horizondal1)
        Me.Controls.Add(Me.Settings_p2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.ShapeContainer2)
        Me.ForeColor = System.Drawing.SystemColors.Control
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "Main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Main"
        Me.Panel1.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.Settings_p2.ResumeLayout(False)
        Me.Smart_pad.ResumeLayout(False)
        Me.Smart_pad.PerformLayout()
        Me.Keyboard.ResumeLayout(False)
        Me.Keyboard.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents OvalShape1 As Microsoft.VisualBasic.PowerPacks.OvalShape
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents T20 As System.Windows.Forms.Button
    Friend WithEvents T19 As System.Windows.Forms.Button
    Friend WithEvents T18 As System.Windows.Forms.Button
    Friend WithEvents T17 As System.Windows.Forms.Button
    Friend WithEvents T16 As System.Windows.Forms.Button
    Friend WithEvents T15 As System.Windows.Forms.Button
    Friend WithEvents T14 As System.Windows.Forms.Button
    Friend WithEvents T13 As System.Windows.Forms.Button
    Friend WithEvents T12 As System.Windows.Forms.Button
    Friend WithEvents T11 As System.Windows.Forms.Button
    Friend WithEvents T10 As System.Windows.Forms.Button
    Friend WithEvents T9 As System.Windows.Forms.Button
    Friend WithEvents T8 As System.Windows.Forms.Button
    Friend WithEvents T7 As System.Windows.Forms.Button
    Friend WithEvents T6 As System.Windows.Forms.Button
    Friend WithEvents T4 As System.Windows.Forms.Button
    Friend WithEvents T5 As System.Windows.Forms.Button
    Friend WithEvents T3 As System.Windows.Forms.Button
    Friend WithEvents T2 As System.Windows.Forms.Button
    Friend WithEvents T1 As System.Windows.Forms.Button
    Friend WithEvents Settings_p2 As System.Windows.Forms.Panel
    Friend WithEvents left As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Keyboard As System.Windows.Forms.Panel
    Friend WithEvents Smart_pad As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Key_l As System.Windows.Forms.Label
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ShapeContainer2 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents Border As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents Horizondal1 As Beta.Horizondal
    Friend WithEvents Close1 As Beta.close
    Friend WithEvents Min1 As Beta.min
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
