<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class udlform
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(udlform))
        Me.lblin = New System.Windows.Forms.Label
        Me.lbll = New System.Windows.Forms.Label
        Me.lblr1 = New System.Windows.Forms.Label
        Me.lblr2 = New System.Windows.Forms.Label
        Me.txtw = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblm = New System.Windows.Forms.Label
        Me.lblzs = New System.Windows.Forms.Label
        Me.lblu1r1 = New System.Windows.Forms.Label
        Me.lblu1r2 = New System.Windows.Forms.Label
        Me.lblu1m = New System.Windows.Forms.Label
        Me.lblu1zs = New System.Windows.Forms.Label
        Me.btncalc = New Super_Beam_Calc.UFlatButton
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.UFlatButton1 = New Super_Beam_Calc.UFlatButton
        Me.UFlatButton2 = New Super_Beam_Calc.UFlatButton
        Me.txtl = New System.Windows.Forms.TextBox
        Me.lblx = New System.Windows.Forms.Label
        Me.txtx = New System.Windows.Forms.TextBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblin
        '
        Me.lblin.AutoSize = True
        Me.lblin.Location = New System.Drawing.Point(2, 23)
        Me.lblin.Name = "lblin"
        Me.lblin.Size = New System.Drawing.Size(93, 13)
        Me.lblin.TabIndex = 1
        Me.lblin.Text = "Load Intensity (W)"
        '
        'lbll
        '
        Me.lbll.AutoSize = True
        Me.lbll.Location = New System.Drawing.Point(2, 64)
        Me.lbll.Name = "lbll"
        Me.lbll.Size = New System.Drawing.Size(97, 13)
        Me.lbll.TabIndex = 2
        Me.lbll.Text = "Length of Beam (L)"
        '
        'lblr1
        '
        Me.lblr1.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.lblr1, "Shows the reaction at the extreme left support")
        Me.lblr1.Location = New System.Drawing.Point(2, 179)
        Me.lblr1.Name = "lblr1"
        Me.HelpProvider1.SetShowHelp(Me.lblr1, True)
        Me.lblr1.Size = New System.Drawing.Size(30, 13)
        Me.lblr1.TabIndex = 3
        Me.lblr1.Text = "R1= "
        Me.ToolTip1.SetToolTip(Me.lblr1, "Reaction at the extreme left support.")
        '
        'lblr2
        '
        Me.lblr2.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.lblr2, "Shows the reaction at the extreme right support")
        Me.lblr2.Location = New System.Drawing.Point(2, 202)
        Me.lblr2.Name = "lblr2"
        Me.HelpProvider1.SetShowHelp(Me.lblr2, True)
        Me.lblr2.Size = New System.Drawing.Size(30, 13)
        Me.lblr2.TabIndex = 4
        Me.lblr2.Text = "R2= "
        Me.ToolTip1.SetToolTip(Me.lblr2, "Reaction at the extreme right support.")
        '
        'txtw
        '
        Me.HelpProvider1.SetHelpString(Me.txtw, "Load Intensity on the beam, represented by W")
        Me.txtw.Location = New System.Drawing.Point(117, 20)
        Me.txtw.Name = "txtw"
        Me.HelpProvider1.SetShowHelp(Me.txtw, True)
        Me.txtw.Size = New System.Drawing.Size(100, 20)
        Me.txtw.TabIndex = 6
        '
        'lblm
        '
        Me.lblm.AutoSize = True
        Me.lblm.Location = New System.Drawing.Point(2, 225)
        Me.lblm.Name = "lblm"
        Me.lblm.Size = New System.Drawing.Size(54, 13)
        Me.lblm.TabIndex = 9
        Me.lblm.Text = "Moment= "
        Me.ToolTip1.SetToolTip(Me.lblm, "Moment ofthe beam about right support")
        '
        'lblzs
        '
        Me.lblzs.AutoSize = True
        Me.lblzs.Location = New System.Drawing.Point(2, 248)
        Me.lblzs.Name = "lblzs"
        Me.lblzs.Size = New System.Drawing.Size(88, 13)
        Me.lblzs.TabIndex = 10
        Me.lblzs.Text = "Zero Shear is at: "
        Me.ToolTip1.SetToolTip(Me.lblzs, "Distance of the point of zero shear from the left suppport")
        '
        'lblu1r1
        '
        Me.lblu1r1.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.lblu1r1, "Shows the reaction at the extreme left support of the beam shown against it")
        Me.lblu1r1.Location = New System.Drawing.Point(2, 271)
        Me.lblu1r1.Name = "lblu1r1"
        Me.HelpProvider1.SetShowHelp(Me.lblu1r1, True)
        Me.lblu1r1.Size = New System.Drawing.Size(30, 13)
        Me.lblu1r1.TabIndex = 23
        Me.lblu1r1.Text = "R1= "
        Me.ToolTip1.SetToolTip(Me.lblu1r1, "Reaction at the extreme left support.")
        '
        'lblu1r2
        '
        Me.lblu1r2.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.lblu1r2, "Shows the reaction at the extreme left support of the beam shown against it")
        Me.lblu1r2.Location = New System.Drawing.Point(2, 294)
        Me.lblu1r2.Name = "lblu1r2"
        Me.HelpProvider1.SetShowHelp(Me.lblu1r2, True)
        Me.lblu1r2.Size = New System.Drawing.Size(30, 13)
        Me.lblu1r2.TabIndex = 24
        Me.lblu1r2.Text = "R2= "
        Me.ToolTip1.SetToolTip(Me.lblu1r2, "Reaction at the extreme right support.")
        '
        'lblu1m
        '
        Me.lblu1m.AutoSize = True
        Me.lblu1m.Location = New System.Drawing.Point(2, 317)
        Me.lblu1m.Name = "lblu1m"
        Me.lblu1m.Size = New System.Drawing.Size(54, 13)
        Me.lblu1m.TabIndex = 25
        Me.lblu1m.Text = "Moment= "
        Me.ToolTip1.SetToolTip(Me.lblu1m, "Moment ofthe beam about right support")
        '
        'lblu1zs
        '
        Me.lblu1zs.AutoSize = True
        Me.lblu1zs.Location = New System.Drawing.Point(2, 340)
        Me.lblu1zs.Name = "lblu1zs"
        Me.lblu1zs.Size = New System.Drawing.Size(88, 13)
        Me.lblu1zs.TabIndex = 26
        Me.lblu1zs.Text = "Zero Shear is at: "
        Me.ToolTip1.SetToolTip(Me.lblu1zs, "Distance of the point of zero shear from the left suppport")
        '
        'btncalc
        '
        Me.btncalc.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btncalc.Caption = "Calculate"
        Me.btncalc.ContrastBlue = 100
        Me.btncalc.ContrastGreen = 100
        Me.btncalc.ContrastRed = 100
        Me.btncalc.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btncalc, "Calculate reactions moments and the points of zero shear.")
        Me.btncalc.Image = Global.Super_Beam_Calc.My.Resources.Resources.calc
        Me.btncalc.ImageAlign = Super_Beam_Calc.UFlatButton.ImagePosition.Left
        Me.btncalc.ImageSize = New System.Drawing.Size(23, 25)
        Me.btncalc.Location = New System.Drawing.Point(102, 130)
        Me.btncalc.Name = "btncalc"
        Me.HelpProvider1.SetShowHelp(Me.btncalc, True)
        Me.btncalc.Size = New System.Drawing.Size(124, 34)
        Me.btncalc.Style = Super_Beam_Calc.UFlatButton.ButtonStyle.Popup
        Me.btncalc.TabIndex = 12
        Me.ToolTip1.SetToolTip(Me.btncalc, "Calculate reactions moments and the points of zero shear.")
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.UDL_2
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(291, 248)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(417, 140)
        Me.PictureBox2.TabIndex = 22
        Me.PictureBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox2, "Uniformly Distributed Load at a section of the beam")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.UDL1
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(291, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(417, 140)
        Me.PictureBox1.TabIndex = 8
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Uniformly Distributed Load")
        '
        'UFlatButton1
        '
        Me.UFlatButton1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UFlatButton1.Caption = "Calculate"
        Me.UFlatButton1.ContrastBlue = 100
        Me.UFlatButton1.ContrastGreen = 100
        Me.UFlatButton1.ContrastRed = 100
        Me.UFlatButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.UFlatButton1, "Calculate reactions moments and the points of zero shear.")
        Me.UFlatButton1.Image = Global.Super_Beam_Calc.My.Resources.Resources.calc
        Me.UFlatButton1.ImageAlign = Super_Beam_Calc.UFlatButton.ImagePosition.Left
        Me.UFlatButton1.ImageSize = New System.Drawing.Size(23, 25)
        Me.UFlatButton1.Location = New System.Drawing.Point(102, 354)
        Me.UFlatButton1.Name = "UFlatButton1"
        Me.HelpProvider1.SetShowHelp(Me.UFlatButton1, True)
        Me.UFlatButton1.Size = New System.Drawing.Size(124, 34)
        Me.UFlatButton1.Style = Super_Beam_Calc.UFlatButton.ButtonStyle.Popup
        Me.UFlatButton1.TabIndex = 31
        Me.ToolTip1.SetToolTip(Me.UFlatButton1, "Calculate reactions moments and the points of zero shear.")
        '
        'UFlatButton2
        '
        Me.UFlatButton2.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UFlatButton2.Caption = "Close"
        Me.UFlatButton2.ContrastBlue = 100
        Me.UFlatButton2.ContrastGreen = 100
        Me.UFlatButton2.ContrastRed = 100
        Me.UFlatButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.UFlatButton2, "Calculate reactions moments and the points of zero shear.")
        Me.UFlatButton2.Image = Global.Super_Beam_Calc.My.Resources.Resources._error1
        Me.UFlatButton2.ImageAlign = Super_Beam_Calc.UFlatButton.ImagePosition.Left
        Me.UFlatButton2.ImageSize = New System.Drawing.Size(32, 32)
        Me.UFlatButton2.Location = New System.Drawing.Point(440, 190)
        Me.UFlatButton2.Name = "UFlatButton2"
        Me.HelpProvider1.SetShowHelp(Me.UFlatButton2, True)
        Me.UFlatButton2.Size = New System.Drawing.Size(124, 34)
        Me.UFlatButton2.Style = Super_Beam_Calc.UFlatButton.ButtonStyle.Popup
        Me.UFlatButton2.TabIndex = 32
        Me.ToolTip1.SetToolTip(Me.UFlatButton2, "Calculate reactions moments and the points of zero shear.")
        '
        'txtl
        '
        Me.HelpProvider1.SetHelpString(Me.txtl, "Length of beam under the UDL, in this case it is the full length of the beam.")
        Me.txtl.Location = New System.Drawing.Point(117, 62)
        Me.txtl.Name = "txtl"
        Me.HelpProvider1.SetShowHelp(Me.txtl, True)
        Me.txtl.Size = New System.Drawing.Size(100, 20)
        Me.txtl.TabIndex = 7
        '
        'lblx
        '
        Me.lblx.AutoSize = True
        Me.lblx.Location = New System.Drawing.Point(2, 105)
        Me.lblx.Name = "lblx"
        Me.lblx.Size = New System.Drawing.Size(105, 13)
        Me.lblx.TabIndex = 27
        Me.lblx.Text = "Length of Section (x)"
        '
        'txtx
        '
        Me.HelpProvider1.SetHelpString(Me.txtx, "Length of the beam under the UDL")
        Me.txtx.Location = New System.Drawing.Point(117, 104)
        Me.txtx.Name = "txtx"
        Me.HelpProvider1.SetShowHelp(Me.txtx, True)
        Me.txtx.Size = New System.Drawing.Size(100, 20)
        Me.txtx.TabIndex = 28
        '
        'udlform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(722, 404)
        Me.Controls.Add(Me.UFlatButton2)
        Me.Controls.Add(Me.UFlatButton1)
        Me.Controls.Add(Me.txtx)
        Me.Controls.Add(Me.lblx)
        Me.Controls.Add(Me.lblu1zs)
        Me.Controls.Add(Me.lblu1m)
        Me.Controls.Add(Me.lblu1r2)
        Me.Controls.Add(Me.lblu1r1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.btncalc)
        Me.Controls.Add(Me.lblzs)
        Me.Controls.Add(Me.lblm)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.txtl)
        Me.Controls.Add(Me.txtw)
        Me.Controls.Add(Me.lblr2)
        Me.Controls.Add(Me.lblr1)
        Me.Controls.Add(Me.lbll)
        Me.Controls.Add(Me.lblin)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.HelpButton = True
        Me.HelpProvider1.SetHelpString(Me, resources.GetString("$this.HelpString"))
        Me.MaximizeBox = False
        Me.Name = "udlform"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Uniformly Distributed Load Calculation                              For Testing" & _
            " and Evaluation Only"
        Me.ToolTip1.SetToolTip(Me, "Uniformly Distributed Load Calculation(For Testing and Evaluation Only)")
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblin As System.Windows.Forms.Label
    Friend WithEvents lbll As System.Windows.Forms.Label
    Friend WithEvents lblr1 As System.Windows.Forms.Label
    Friend WithEvents lblr2 As System.Windows.Forms.Label
    Friend WithEvents txtw As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents txtl As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblm As System.Windows.Forms.Label
    Friend WithEvents lblzs As System.Windows.Forms.Label
    Friend WithEvents btncalc As Super_Beam_Calc.UFlatButton
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblu1r1 As System.Windows.Forms.Label
    Friend WithEvents lblu1r2 As System.Windows.Forms.Label
    Friend WithEvents lblu1m As System.Windows.Forms.Label
    Friend WithEvents lblu1zs As System.Windows.Forms.Label
    Friend WithEvents lblx As System.Windows.Forms.Label
    Friend WithEvents txtx As System.Windows.Forms.TextBox
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents UFlatButton1 As Super_Beam_Calc.UFlatButton
    Friend WithEvents UFlatButton2 As Super_Beam_Calc.UFlatButton
End Class
