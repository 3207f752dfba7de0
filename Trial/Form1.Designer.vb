Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    Friend WithEvents Button1 As Trial.ElongatedButton
    Friend WithEvents Label2 As Trial.ShadowLabels
    Friend WithEvents Label1 As Trial.TrapeziumLabel
    Friend WithEvents IxrolorOvalButton1 As Trial.ElongatedButton
    Friend WithEvents Button3 As Trial.ElongatedButton
    Friend WithEvents GroupBox1 As Trial.GroupBoxWithChamfer
    Friend WithEvents GroupBox2 As Trial.RoundedRectangularGroupbox
    Friend WithEvents GroupBox3 As Trial.RoundedRectangularGroupboxWithToolBar
    Friend WithEvents ElongatedButton1 As Trial.ElongatedButton
    Friend WithEvents ElongatedButton2 As Trial.ElongatedButton
    Friend WithEvents RoundedRectangularGroupbox1 As Trial.RoundedRectangularGroupbox
    Friend WithEvents GroupBoxWithChamfer1 As Trial.GroupBoxWithChamfer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RoundedRectangularGroupboxWithToolBar1 As Trial.RoundedRectangularGroupboxWithToolBar
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(Form1))
        Me.Button1 = New Trial.ElongatedButton
        Me.Label2 = New Trial.ShadowLabels
        Me.Label1 = New Trial.TrapeziumLabel
        Me.Button3 = New Trial.ElongatedButton
        Me.IxrolorOvalButton1 = New Trial.ElongatedButton
        Me.GroupBox1 = New Trial.GroupBoxWithChamfer
        Me.Label3 = New System.Windows.Forms.Label
        Me.GroupBox2 = New Trial.RoundedRectangularGroupbox
        Me.GroupBox3 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.ElongatedButton1 = New Trial.ElongatedButton
        Me.ElongatedButton2 = New Trial.ElongatedButton
        Me.RoundedRectangularGroupbox1 = New Trial.RoundedRectangularGroupbox
        Me.GroupBoxWithChamfer1 = New Trial.GroupBoxWithChamfer
        Me.Label4 = New System.Windows.Forms.Label
        Me.RoundedRectangularGroupboxWithToolBar1 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBoxWithChamfer1.SuspendLayout()
        Me.RoundedRectangularGroupboxWithToolBar1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackgroundBottomColor = System.Drawing.Color.FromArgb(CType(194, Byte), CType(168, Byte), CType(120, Byte))
        Me.Button1.BackgroundTopColor = System.Drawing.Color.FromArgb(CType(248, Byte), CType(245, Byte), CType(224, Byte))
        Me.Button1.BorderBottomColor = System.Drawing.Color.FromArgb(CType(229, Byte), CType(219, Byte), CType(196, Byte))
        Me.Button1.BorderTopColor = System.Drawing.Color.FromArgb(CType(194, Byte), CType(168, Byte), CType(120, Byte))
        Me.Button1.ColorScheme = Trial.EnmColorScheme.Yellow
        Me.Button1.DefaultBorderColor = System.Drawing.Color.FromArgb(CType(189, Byte), CType(153, Byte), CType(74, Byte))
        Me.Button1.DisabledFontColor = System.Drawing.Color.FromArgb(CType(156, Byte), CType(147, Byte), CType(113, Byte))
        Me.Button1.DisbaledBottomColor = System.Drawing.Color.FromArgb(CType(216, Byte), CType(198, Byte), CType(159, Byte))
        Me.Button1.DisabledTopColor = System.Drawing.Color.FromArgb(CType(241, Byte), CType(236, Byte), CType(212, Byte))
        Me.Button1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Button1.Location = New System.Drawing.Point(236, 7)
        Me.Button1.PressedFontColor = System.Drawing.Color.Black
        Me.Button1.FontColor = System.Drawing.Color.FromArgb(CType(96, Byte), CType(83, Byte), CType(43, Byte))
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(121, 17)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "Enabled With Focus"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(250, Byte), CType(248, Byte), CType(232, Byte))
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.FromArgb(CType(57, Byte), CType(66, Byte), CType(1, Byte))
        Me.Label2.Location = New System.Drawing.Point(506, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.ShadowLength = 3
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Shadow Labels"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(250, Byte), CType(248, Byte), CType(232, Byte))
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(CType(57, Byte), CType(66, Byte), CType(1, Byte))
        Me.Label1.GradientBottomRightColor = System.Drawing.Color.FromArgb(CType(134, Byte), CType(138, Byte), CType(77, Byte))
        Me.Label1.GradientTopLeftColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(225, Byte), CType(183, Byte))
        Me.Label1.Location = New System.Drawing.Point(32, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.ShadowLength = 0
        Me.Label1.Size = New System.Drawing.Size(126, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Trapezium Label"
        '
        'Button3
        '
        Me.Button3.BackgroundBottomColor = System.Drawing.Color.FromArgb(CType(194, Byte), CType(168, Byte), CType(120, Byte))
        Me.Button3.BackgroundTopColor = System.Drawing.Color.FromArgb(CType(248, Byte), CType(245, Byte), CType(224, Byte))
        Me.Button3.BorderBottomColor = System.Drawing.Color.FromArgb(CType(229, Byte), CType(219, Byte), CType(196, Byte))
        Me.Button3.BorderTopColor = System.Drawing.Color.FromArgb(CType(194, Byte), CType(168, Byte), CType(120, Byte))
        Me.Button3.ColorScheme = Trial.EnmColorScheme.Yellow
        Me.Button3.DefaultBorderColor = System.Drawing.Color.FromArgb(CType(189, Byte), CType(153, Byte), CType(74, Byte))
        Me.Button3.DisabledFontColor = System.Drawing.Color.FromArgb(CType(156, Byte), CType(147, Byte), CType(113, Byte))
        Me.Button3.DisbaledBottomColor = System.Drawing.Color.FromArgb(CType(216, Byte), CType(198, Byte), CType(159, Byte))
        Me.Button3.DisabledTopColor = System.Drawing.Color.FromArgb(CType(241, Byte), CType(236, Byte), CType(212, Byte))
        Me.Button3.Enabled = False
        Me.Button3.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.Button3.Location = New System.Drawing.Point(372, 7)
        Me.Button3.PressedFontColor = System.Drawing.Color.Black
        Me.Button3.FontColor = System.Drawing.Color.FromArgb(CType(96, Byte), CType(83, Byte), CType(43, Byte))
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 17)
        Me.Button3.TabIndex = 5
        Me.Button3.Text = "Disabled"
        '
        'IxrolorOvalButton1
        '
        Me.IxrolorOvalButton1.BackgroundBottomColor = System.Drawing.Color.FromArgb(CType(194, Byte), CType(168, Byte), CType(120, Byte))
        Me.IxrolorOvalButton1.BackgroundTopColor = System.Drawing.Color.FromArgb(CType(248, Byte), CType(245, Byte), CType(224, Byte))
        Me.IxrolorOvalButton1.BorderBottomColor = System.Drawing.Color.FromArgb(CType(229, Byte), CType(219, Byte), CType(196, Byte))
        Me.IxrolorOvalButton1.BorderTopColor = System.Drawing.Color.FromArgb(CType(194, Byte), CType(168, Byte), CType(120, Byte))
        Me.IxrolorOvalButton1.ColorScheme = Trial.EnmColorScheme.Yellow
        Me.IxrolorOvalButton1.DefaultBorderColor = System.Drawing.Color.FromArgb(CType(189, Byte), CType(153, Byte), CType(74, Byte))
        Me.IxrolorOvalButton1.DisabledFontColor = System.Drawing.Color.FromArgb(CType(156, Byte), CType(147, Byte), CType(113, Byte))
        Me.IxrolorOvalButton1.DisbaledBottomColor = System.Drawing.Color.FromArgb(CType(216, Byte), CType(198, Byte), CType(159, Byte))
        Me.IxrolorOvalButton1.DisabledTopColor = System.Drawing.Color.FromArgb(CType(241, Byte), CType(236, Byte), CType(212, Byte))
        Me.IxrolorOvalButton1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.IxrolorOvalButton1.Location = New System.Drawing.Point(12, 6)
        Me.IxrolorOvalButton1.PressedFontColor = System.Drawing.Color.Black
        Me.IxrolorOvalButton1.FontColor = System.Drawing.Color.FromArgb(CType(96, Byte), CType(83, Byte), CType(43, Byte))
        Me.IxrolorOvalButton1.Name = "IxrolorOvalButton1"
        Me.IxrolorOvalButton1.Size = New System.Drawing.Size(215, 19)
        Me.IxrolorOvalButton1.TabIndex = 6
        Me.IxrolorOvalButton1.Text = "Enabled Without Focus-Yellow Scheme"
        '
        'GroupBox1
        '
        Me.GroupBox1.BorderWidth = 6
        Me.GroupBox1.ColorScheme = Trial.EnmColorScheme.Green
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.GradientBottomColor = System.Drawing.Color.FromArgb(CType(167, Byte), CType(168, Byte), CType(127, Byte))
        Me.GroupBox1.GradientTopColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(225, Byte), CType(183, Byte))
        Me.GroupBox1.HeaderTextColor = System.Drawing.Color.FromArgb(CType(57, Byte), CType(66, Byte), CType(1, Byte))
        Me.GroupBox1.InteriorGradientBottomColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(209, Byte), CType(153, Byte))
        Me.GroupBox1.InteriorGradientTopColor = System.Drawing.Color.FromArgb(CType(245, Byte), CType(243, Byte), CType(219, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(16, 80)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(292, 96)
        Me.GroupBox1.TabIndex = 7
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "GroupBox With Chamfer"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(59, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(148, 18)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Green Color Scheme"
        '
        'GroupBox2
        '
        Me.GroupBox2.BackGroundGradientBottomColor = System.Drawing.Color.FromArgb(CType(214, Byte), CType(209, Byte), CType(153, Byte))
        Me.GroupBox2.BackGroundGradientTopColor = System.Drawing.Color.FromArgb(CType(245, Byte), CType(243, Byte), CType(219, Byte))
        Me.GroupBox2.BorderWidth = 6
        Me.GroupBox2.ColorScheme = Trial.EnmColorScheme.Green
        Me.GroupBox2.GradientBottomColor = System.Drawing.Color.FromArgb(CType(167, Byte), CType(168, Byte), CType(127, Byte))
        Me.GroupBox2.GradientTopColor = System.Drawing.Color.FromArgb(CType(225, Byte), CType(225, Byte), CType(183, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(22, 183)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(260, 87)
        Me.GroupBox2.TabIndex = 8
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "GroupBox2"
        '
        'GroupBox3
        '
        Me.GroupBox3.BorderWidth = 6
        Me.GroupBox3.ColorScheme = Trial.EnmColorScheme.Green
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Location = New System.Drawing.Point(24, 279)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.ShadowColor = System.Drawing.Color.FromArgb(CType(142, Byte), CType(143, Byte), CType(116, Byte))
        Me.GroupBox3.Size = New System.Drawing.Size(260, 77)
        Me.GroupBox3.TabIndex = 9
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "GroupBox3"
        Me.GroupBox3.ToolbarWidth = 45
        '
        'ImageList1
        '
        Me.ImageList1.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageList1.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        '
        'ElongatedButton1
        '
        Me.ElongatedButton1.BackgroundBottomColor = System.Drawing.Color.FromArgb(CType(183, Byte), CType(157, Byte), CType(206, Byte))
        Me.ElongatedButton1.BackgroundTopColor = System.Drawing.Color.FromArgb(CType(231, Byte), CType(222, Byte), CType(239, Byte))
        Me.ElongatedButton1.BorderBottomColor = System.Drawing.Color.FromArgb(CType(224, Byte), CType(215, Byte), CType(233, Byte))
        Me.ElongatedButton1.BorderTopColor = System.Drawing.Color.FromArgb(CType(193, Byte), CType(157, Byte), CType(206, Byte))
        Me.ElongatedButton1.ColorScheme = Trial.EnmColorScheme.Purple
        Me.ElongatedButton1.DefaultBorderColor = System.Drawing.Color.FromArgb(CType(132, Byte), CType(100, Byte), CType(161, Byte))
        Me.ElongatedButton1.DisabledFontColor = System.Drawing.Color.FromArgb(CType(143, Byte), CType(116, Byte), CType(156, Byte))
        Me.ElongatedButton1.DisbaledBottomColor = System.Drawing.Color.FromArgb(CType(209, Byte), CType(192, Byte), CType(210, Byte))
        Me.ElongatedButton1.DisabledTopColor = System.Drawing.Color.FromArgb(CType(237, Byte), CType(231, Byte), CType(230, Byte))
        Me.ElongatedButton1.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ElongatedButton1.Location = New System.Drawing.Point(349, 54)
        Me.ElongatedButton1.PressedFontColor = System.Drawing.Color.Black
        Me.ElongatedButton1.FontColor = System.Drawing.Color.FromArgb(CType(74, Byte), CType(30, Byte), CType(115, Byte))
        Me.ElongatedButton1.Name = "ElongatedButton1"
        Me.ElongatedButton1.Size = New System.Drawing.Size(223, 17)
        Me.ElongatedButton1.TabIndex = 10
        Me.ElongatedButton1.Text = "Enabled Without Focus-PurpleScheme"
        '
        'ElongatedButton2
        '
        Me.ElongatedButton2.BackgroundBottomColor = System.Drawing.Color.FromArgb(CType(193, Byte), CType(201, Byte), CType(140, Byte))
        Me.ElongatedButton2.BackgroundTopColor = System.Drawing.Color.FromArgb(CType(230, Byte), CType(233, Byte), CType(208, Byte))
        Me.ElongatedButton2.BorderBottomColor = System.Drawing.Color.FromArgb(CType(230, Byte), CType(233, Byte), CType(208, Byte))
        Me.ElongatedButton2.BorderTopColor = System.Drawing.Color.FromArgb(CType(193, Byte), CType(201, Byte), CType(140, Byte))
        Me.ElongatedButton2.ColorScheme = Trial.EnmColorScheme.Green
        Me.ElongatedButton2.DefaultBorderColor = System.Drawing.Color.FromArgb(CType(167, Byte), CType(168, Byte), CType(127, Byte))
        Me.ElongatedButton2.DisabledFontColor = System.Drawing.Color.FromArgb(CType(156, Byte), CType(147, Byte), CType(113, Byte))
        Me.ElongatedButton2.DisbaledBottomColor = System.Drawing.Color.FromArgb(CType(216, Byte), CType(198, Byte), CType(159, Byte))
        Me.ElongatedButton2.DisabledTopColor = System.Drawing.Color.FromArgb(CType(241, Byte), CType(236, Byte), CType(212, Byte))
        Me.ElongatedButton2.Font = New System.Drawing.Font("Tahoma", 8.0!)
        Me.ElongatedButton2.Location = New System.Drawing.Point(18, 59)
        Me.ElongatedButton2.PressedFontColor = System.Drawing.Color.Black
        Me.ElongatedButton2.FontColor = System.Drawing.Color.FromArgb(CType(105, Byte), CType(110, Byte), CType(26, Byte))
        Me.ElongatedButton2.Name = "ElongatedButton2"
        Me.ElongatedButton2.Size = New System.Drawing.Size(239, 17)
        Me.ElongatedButton2.TabIndex = 11
        Me.ElongatedButton2.Text = "Enabled Without Focus-Green Scheme"
        '
        'RoundedRectangularGroupbox1
        '
        Me.RoundedRectangularGroupbox1.BackGroundGradientBottomColor = System.Drawing.Color.FromArgb(CType(241, Byte), CType(229, Byte), CType(249, Byte))
        Me.RoundedRectangularGroupbox1.BackGroundGradientTopColor = System.Drawing.Color.FromArgb(CType(251, Byte), CType(246, Byte), CType(255, Byte))
        Me.RoundedRectangularGroupbox1.BorderWidth = 6
        Me.RoundedRectangularGroupbox1.ColorScheme = Trial.EnmColorScheme.Purple
        Me.RoundedRectangularGroupbox1.GradientBottomColor = System.Drawing.Color.FromArgb(CType(191, Byte), CType(161, Byte), CType(211, Byte))
        Me.RoundedRectangularGroupbox1.GradientTopColor = System.Drawing.Color.FromArgb(CType(234, Byte), CType(218, Byte), CType(245, Byte))
        Me.RoundedRectangularGroupbox1.Location = New System.Drawing.Point(337, 178)
        Me.RoundedRectangularGroupbox1.Name = "RoundedRectangularGroupbox1"
        Me.RoundedRectangularGroupbox1.Size = New System.Drawing.Size(260, 96)
        Me.RoundedRectangularGroupbox1.TabIndex = 12
        Me.RoundedRectangularGroupbox1.TabStop = False
        Me.RoundedRectangularGroupbox1.Text = "RoundedRectangularGroupbox1"
        '
        'GroupBoxWithChamfer1
        '
        Me.GroupBoxWithChamfer1.BorderWidth = 6
        Me.GroupBoxWithChamfer1.ColorScheme = Trial.EnmColorScheme.Purple
        Me.GroupBoxWithChamfer1.Controls.Add(Me.Label4)
        Me.GroupBoxWithChamfer1.GradientBottomColor = System.Drawing.Color.FromArgb(CType(191, Byte), CType(161, Byte), CType(211, Byte))
        Me.GroupBoxWithChamfer1.GradientTopColor = System.Drawing.Color.FromArgb(CType(234, Byte), CType(218, Byte), CType(245, Byte))
        Me.GroupBoxWithChamfer1.HeaderTextColor = System.Drawing.Color.FromArgb(CType(137, Byte), CType(101, Byte), CType(163, Byte))
        Me.GroupBoxWithChamfer1.InteriorGradientBottomColor = System.Drawing.Color.FromArgb(CType(241, Byte), CType(229, Byte), CType(249, Byte))
        Me.GroupBoxWithChamfer1.InteriorGradientTopColor = System.Drawing.Color.FromArgb(CType(251, Byte), CType(246, Byte), CType(255, Byte))
        Me.GroupBoxWithChamfer1.Location = New System.Drawing.Point(316, 80)
        Me.GroupBoxWithChamfer1.Name = "GroupBoxWithChamfer1"
        Me.GroupBoxWithChamfer1.Size = New System.Drawing.Size(292, 96)
        Me.GroupBoxWithChamfer1.TabIndex = 13
        Me.GroupBoxWithChamfer1.TabStop = False
        Me.GroupBoxWithChamfer1.Text = "GroupBox With Chamfer"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(72, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(148, 18)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Puple Color Scheme"
        '
        'RoundedRectangularGroupboxWithToolBar1
        '
        Me.RoundedRectangularGroupboxWithToolBar1.BorderWidth = 6
        Me.RoundedRectangularGroupboxWithToolBar1.ColorScheme = Trial.EnmColorScheme.Purple
        Me.RoundedRectangularGroupboxWithToolBar1.Controls.Add(Me.Label5)
        Me.RoundedRectangularGroupboxWithToolBar1.Location = New System.Drawing.Point(331, 281)
        Me.RoundedRectangularGroupboxWithToolBar1.Name = "RoundedRectangularGroupboxWithToolBar1"
        Me.RoundedRectangularGroupboxWithToolBar1.ShadowColor = System.Drawing.Color.FromArgb(CType(110, Byte), CType(92, Byte), CType(121, Byte))
        Me.RoundedRectangularGroupboxWithToolBar1.Size = New System.Drawing.Size(260, 77)
        Me.RoundedRectangularGroupboxWithToolBar1.TabIndex = 14
        Me.RoundedRectangularGroupboxWithToolBar1.TabStop = False
        Me.RoundedRectangularGroupboxWithToolBar1.Text = "GroupBox4"
        Me.RoundedRectangularGroupboxWithToolBar1.ToolbarWidth = 50
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.ImageIndex = 0
        Me.Label5.ImageList = Me.ImageList1
        Me.Label5.Location = New System.Drawing.Point(218, 6)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(16, 16)
        Me.Label5.TabIndex = 0
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ImageIndex = 1
        Me.Label6.ImageList = Me.ImageList1
        Me.Label6.Location = New System.Drawing.Point(224, 7)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(16, 16)
        Me.Label6.TabIndex = 0
        '
        'Form1
        '
        Me.AcceptButton = Me.Button1
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(620, 361)
        Me.Controls.Add(Me.RoundedRectangularGroupboxWithToolBar1)
        Me.Controls.Add(Me.GroupBoxWithChamfer1)
        Me.Controls.Add(Me.RoundedRectangularGroupbox1)
        Me.Controls.Add(Me.ElongatedButton2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.IxrolorOvalButton1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.ElongatedButton1)
        Me.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(57, Byte), CType(66, Byte), CType(1, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBoxWithChamfer1.ResumeLayout(False)
        Me.RoundedRectangularGroupboxWithToolBar1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
