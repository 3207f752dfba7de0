<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SplashScreen
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim BarClass1 As SplitProgressBar.BarClass = New SplitProgressBar.BarClass
        Dim BarClass2 As SplitProgressBar.BarClass = New SplitProgressBar.BarClass
        Dim TextClass1 As SplitProgressBar.TextClass = New SplitProgressBar.TextClass
        Me.SpinningProgress1 = New CircularProgress.SpinningProgress.SpinningProgress
        Me.Label1 = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.tmranimation = New System.Windows.Forms.Timer(Me.components)
        Me.Label3 = New System.Windows.Forms.Label
        Me.progbar1 = New SplitProgressBar.SplitProgressBar
        Me.tmrAnimation2 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.SpinningProgress2 = New CircularProgress.SpinningProgress.SpinningProgress
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SpinningProgress1
        '
        Me.SpinningProgress1.ActiveSegmentColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SpinningProgress1.BackColor = System.Drawing.Color.SteelBlue
        Me.SpinningProgress1.Location = New System.Drawing.Point(94, 152)
        Me.SpinningProgress1.Name = "SpinningProgress1"
        Me.SpinningProgress1.Size = New System.Drawing.Size(30, 30)
        Me.SpinningProgress1.TabIndex = 1
        Me.SpinningProgress1.TransistionSegment = 0
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.SteelBlue
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(130, 169)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(80, 13)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Initializing...."
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PictureBox1.Image = My.Resources.Resources.beam_final
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(582, 334)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PictureBox1.TabIndex = 4
        Me.PictureBox1.TabStop = False
        '
        'tmranimation
        '
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Label3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(376, 310)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(206, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Copyright © 2008-All Rights Reserved"
        '
        'progbar1
        '
        Me.progbar1.BarBackColor = System.Drawing.SystemColors.ActiveCaptionText
        BarClass1.BarMax = 0
        BarClass1.BarMin = 0
        BarClass1.BarStep = 0
        BarClass1.BarValue = 0
        Me.progbar1.BarBottom = BarClass1
        Me.progbar1.BarBottomColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        BarClass2.BarMax = 0
        BarClass2.BarMin = 0
        BarClass2.BarStep = 0
        BarClass2.BarValue = 0
        Me.progbar1.BarTop = BarClass2
        Me.progbar1.BarTopColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.progbar1.BorderColor = System.Drawing.SystemColors.ActiveCaption
        Me.progbar1.GradientBars = False
        Me.progbar1.Location = New System.Drawing.Point(188, 282)
        Me.progbar1.Name = "progbar1"
        TextClass1.TextLabel = ""
        TextClass1.TextPanelAutoSize = False
        TextClass1.TextPanelWidth = 0
        Me.progbar1.PanelText = TextClass1
        Me.progbar1.Size = New System.Drawing.Size(206, 15)
        Me.progbar1.SyncTopAndBottom = True
        Me.progbar1.TabIndex = 7
        Me.progbar1.TextBackColor = System.Drawing.SystemColors.Control
        Me.progbar1.TextColor = System.Drawing.Color.Black
        '
        'tmrAnimation2
        '
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.sj12
        Me.PictureBox2.Location = New System.Drawing.Point(6, 7)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(153, 91)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(188, 266)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 13)
        Me.Label2.TabIndex = 17
        Me.Label2.Text = "Initializing...."
        '
        'SpinningProgress2
        '
        Me.SpinningProgress2.ActiveSegmentColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.SpinningProgress2.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.SpinningProgress2.InactiveSegmentColour = System.Drawing.Color.LightGray
        Me.SpinningProgress2.Location = New System.Drawing.Point(147, 249)
        Me.SpinningProgress2.Name = "SpinningProgress2"
        Me.SpinningProgress2.Size = New System.Drawing.Size(30, 30)
        Me.SpinningProgress2.TabIndex = 16
        Me.SpinningProgress2.TransistionSegment = 5
        Me.SpinningProgress2.TransistionSegmentColour = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(3, 98)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(153, 15)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "Group of Programmers"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.FromArgb(CType(CType(28, Byte), Integer), CType(CType(98, Byte), Integer), CType(CType(158, Byte), Integer))
        Me.Label6.Font = New System.Drawing.Font("Algerian", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Orange
        Me.Label6.Location = New System.Drawing.Point(162, 63)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(348, 35)
        Me.Label6.TabIndex = 20
        Me.Label6.Text = "Beam Analysis Tool"
        '
        'SplashScreen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.OSminimal
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(582, 334)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.SpinningProgress2)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.progbar1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.SpinningProgress1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "SplashScreen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "SplashScreen"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SpinningProgress1 As CircularProgress.SpinningProgress.SpinningProgress
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents tmranimation As System.Windows.Forms.Timer
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents progbar1 As SplitProgressBar.SplitProgressBar
    Friend WithEvents tmrAnimation2 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SpinningProgress2 As CircularProgress.SpinningProgress.SpinningProgress
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
