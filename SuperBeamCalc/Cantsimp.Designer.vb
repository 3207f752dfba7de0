<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Cantsimp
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
        Me.components = New System.ComponentModel.Container()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblm = New System.Windows.Forms.Label()
        Me.lblw = New System.Windows.Forms.Label()
        Me.btncalc = New Super_Beam_Calc.UFlatButton()
        Me.txtw = New System.Windows.Forms.TextBox()
        Me.txtl = New System.Windows.Forms.TextBox()
        Me.lblr1 = New System.Windows.Forms.Label()
        Me.lbll = New System.Windows.Forms.Label()
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.cantsimple
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox2.Location = New System.Drawing.Point(312, 35)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(377, 154)
        Me.PictureBox2.TabIndex = 27
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Cantilever Beam")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblm)
        Me.GroupBox1.Controls.Add(Me.lblw)
        Me.GroupBox1.Controls.Add(Me.btncalc)
        Me.GroupBox1.Controls.Add(Me.txtw)
        Me.GroupBox1.Controls.Add(Me.txtl)
        Me.GroupBox1.Controls.Add(Me.lblr1)
        Me.GroupBox1.Controls.Add(Me.lbll)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(294, 203)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cantilever Beam"
        '
        'lblm
        '
        Me.lblm.AutoSize = True
        Me.lblm.Location = New System.Drawing.Point(8, 167)
        Me.lblm.Name = "lblm"
        Me.lblm.Size = New System.Drawing.Size(61, 13)
        Me.lblm.TabIndex = 7
        Me.lblm.Text = "Moment is: "
        Me.ToolTip1.SetToolTip(Me.lblm, "Momentabout the fixed end")
        '
        'lblw
        '
        Me.lblw.AutoSize = True
        Me.lblw.Location = New System.Drawing.Point(17, 32)
        Me.lblw.Name = "lblw"
        Me.lblw.Size = New System.Drawing.Size(48, 13)
        Me.lblw.TabIndex = 1
        Me.lblw.Text = "Load (w)"
        '
        'btncalc
        '
        Me.btncalc.Caption = "Calculate"
        Me.btncalc.ContrastBlue = 100
        Me.btncalc.ContrastGreen = 100
        Me.btncalc.ContrastRed = 100
        Me.btncalc.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btncalc, "Calculates the reaction and moment of the given beam")
        Me.btncalc.Image = Nothing
        Me.btncalc.ImageAlign = Super_Beam_Calc.UFlatButton.ImagePosition.Center
        Me.btncalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btncalc.Location = New System.Drawing.Point(155, 96)
        Me.btncalc.Name = "btncalc"
        Me.HelpProvider1.SetShowHelp(Me.btncalc, True)
        Me.btncalc.Size = New System.Drawing.Size(78, 26)
        Me.btncalc.Style = Super_Beam_Calc.UFlatButton.ButtonStyle.Normal
        Me.btncalc.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btncalc, "Calculate")
        '
        'txtw
        '
        Me.HelpProvider1.SetHelpString(Me.txtw, "Enter the value of applied load")
        Me.txtw.Location = New System.Drawing.Point(133, 29)
        Me.txtw.Name = "txtw"
        Me.HelpProvider1.SetShowHelp(Me.txtw, True)
        Me.txtw.Size = New System.Drawing.Size(100, 20)
        Me.txtw.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtw, "Load")
        '
        'txtl
        '
        Me.HelpProvider1.SetHelpString(Me.txtl, "Enter the length of the beam")
        Me.txtl.Location = New System.Drawing.Point(133, 61)
        Me.txtl.Name = "txtl"
        Me.HelpProvider1.SetShowHelp(Me.txtl, True)
        Me.txtl.Size = New System.Drawing.Size(100, 20)
        Me.txtl.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtl, "Full length of the beam")
        '
        'lblr1
        '
        Me.lblr1.AutoSize = True
        Me.lblr1.Location = New System.Drawing.Point(6, 133)
        Me.lblr1.Name = "lblr1"
        Me.lblr1.Size = New System.Drawing.Size(59, 13)
        Me.lblr1.TabIndex = 6
        Me.lblr1.Text = "Reaction= "
        Me.ToolTip1.SetToolTip(Me.lblr1, "Reaction at the fixed end")
        '
        'lbll
        '
        Me.lbll.AutoSize = True
        Me.lbll.Location = New System.Drawing.Point(17, 64)
        Me.lbll.Name = "lbll"
        Me.lbll.Size = New System.Drawing.Size(82, 13)
        Me.lbll.TabIndex = 3
        Me.lbll.Text = "Length of Beam"
        '
        'Cantsimp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(700, 252)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Name = "Cantsimp"
        Me.Text = "Simple Cantilever Beam Calculator                    For Testing and Evaluation O" & _
            "nly"
        Me.ToolTip1.SetToolTip(Me, "Simple Cantilever Beam Calculator(For Testing and Evaluation Only)")
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblm As System.Windows.Forms.Label
    Friend WithEvents lblw As System.Windows.Forms.Label
    Friend WithEvents btncalc As Super_Beam_Calc.UFlatButton
    Friend WithEvents txtw As System.Windows.Forms.TextBox
    Friend WithEvents txtl As System.Windows.Forms.TextBox
    Friend WithEvents lblr1 As System.Windows.Forms.Label
    Friend WithEvents lbll As System.Windows.Forms.Label
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
