<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Horizondal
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
        Me.components = New System.ComponentModel.Container()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.p6 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.p5 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.p4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.p3 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.p2 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.p1 = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(80, 4)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "0"
        Me.Label5.Visible = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(61, 4)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 11
        Me.Label4.Text = "0"
        Me.Label4.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(42, 4)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "0"
        Me.Label3.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(23, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(13, 13)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "0"
        Me.Label2.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(13, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "0"
        Me.Label1.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(99, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(13, 13)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "0"
        Me.Label6.Visible = False
        '
        'p6
        '
        Me.p6.BorderColor = System.Drawing.Color.Transparent
        Me.p6.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.p6.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.p6.Location = New System.Drawing.Point(102, 7)
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(5, 5)
        Me.p6.Visible = False
        '
        'p5
        '
        Me.p5.BorderColor = System.Drawing.Color.Transparent
        Me.p5.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.p5.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.p5.Location = New System.Drawing.Point(83, 7)
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(5, 5)
        Me.p5.Visible = False
        '
        'p4
        '
        Me.p4.BorderColor = System.Drawing.Color.Transparent
        Me.p4.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.p4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.p4.Location = New System.Drawing.Point(64, 7)
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(5, 5)
        Me.p4.Visible = False
        '
        'p3
        '
        Me.p3.BorderColor = System.Drawing.Color.Transparent
        Me.p3.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.p3.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.p3.Location = New System.Drawing.Point(45, 7)
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(5, 5)
        Me.p3.Visible = False
        '
        'p2
        '
        Me.p2.BorderColor = System.Drawing.Color.Transparent
        Me.p2.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.p2.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.p2.Location = New System.Drawing.Point(26, 8)
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(5, 5)
        Me.p2.Visible = False
        '
        'p1
        '
        Me.p1.BorderColor = System.Drawing.Color.Transparent
        Me.p1.FillColor = System.Drawing.Color.DeepSkyBlue
        Me.p1.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.p1.Location = New System.Drawing.Point(7, 8)
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(5, 5)
        Me.p1.Visible = False
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.p1, Me.p2, Me.p3, Me.p4, Me.p5, Me.p6})
        Me.ShapeContainer1.Size = New System.Drawing.Size(612, 22)
        Me.ShapeContainer1.TabIndex = 14
        Me.ShapeContainer1.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Interval = 1
        '
        'Horizondal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.Name = "Horizondal"
        Me.Size = New System.Drawing.Size(612, 22)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Public WithEvents Timer1 As System.Windows.Forms.Timer
    Public WithEvents p6 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents p5 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents p4 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents p3 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents p2 As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Public WithEvents p1 As Microsoft.VisualBasic.PowerPacks.RectangleShape

End Class
