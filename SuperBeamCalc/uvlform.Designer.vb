<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class uvlform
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblm = New System.Windows.Forms.Label
        Me.lblw = New System.Windows.Forms.Label
        Me.btncalc = New UFlatButton
        Me.txtw = New System.Windows.Forms.TextBox
        Me.txtl = New System.Windows.Forms.TextBox
        Me.lblr2 = New System.Windows.Forms.Label
        Me.lblr1 = New System.Windows.Forms.Label
        Me.lbll = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.lblm2 = New System.Windows.Forms.Label
        Me.txtx2 = New System.Windows.Forms.TextBox
        Me.lblx = New System.Windows.Forms.Label
        Me.UFlatButton1 = New UFlatButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtw2 = New System.Windows.Forms.TextBox
        Me.txtl2 = New System.Windows.Forms.TextBox
        Me.lblr22 = New System.Windows.Forms.Label
        Me.lblr12 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblm3 = New System.Windows.Forms.Label
        Me.txtx3 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.UFlatButton2 = New UFlatButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtw3 = New System.Windows.Forms.TextBox
        Me.txtl3 = New System.Windows.Forms.TextBox
        Me.lblr23 = New System.Windows.Forms.Label
        Me.lblr13 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblm)
        Me.GroupBox1.Controls.Add(Me.lblw)
        Me.GroupBox1.Controls.Add(Me.btncalc)
        Me.GroupBox1.Controls.Add(Me.txtw)
        Me.GroupBox1.Controls.Add(Me.txtl)
        Me.GroupBox1.Controls.Add(Me.lblr2)
        Me.GroupBox1.Controls.Add(Me.lblr1)
        Me.GroupBox1.Controls.Add(Me.lbll)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 17)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(294, 189)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Single Uvl"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Single Uvl")
        '
        'lblm
        '
        Me.lblm.AutoSize = True
        Me.lblm.Location = New System.Drawing.Point(8, 167)
        Me.lblm.Name = "lblm"
        Me.lblm.Size = New System.Drawing.Size(58, 13)
        Me.lblm.TabIndex = 7
        Me.lblm.Text = "Moment is:"
        '
        'lblw
        '
        Me.lblw.AutoSize = True
        Me.lblw.Location = New System.Drawing.Point(17, 23)
        Me.lblw.Name = "lblw"
        Me.lblw.Size = New System.Drawing.Size(73, 13)
        Me.lblw.TabIndex = 1
        Me.lblw.Text = "Load Intensity"
        '
        'btncalc
        '
        Me.btncalc.Caption = "Calculate"
        Me.btncalc.ContrastBlue = 100
        Me.btncalc.ContrastGreen = 100
        Me.btncalc.ContrastRed = 100
        Me.btncalc.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btncalc, "Calculate the reaction and moments of the Single UVl beam as shown on the right==>")
        Me.btncalc.Image = Nothing
        Me.btncalc.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btncalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btncalc.Location = New System.Drawing.Point(155, 87)
        Me.btncalc.Name = "btncalc"
        Me.HelpProvider1.SetShowHelp(Me.btncalc, True)
        Me.btncalc.Size = New System.Drawing.Size(78, 26)
        Me.btncalc.Style = UFlatButton.ButtonStyle.Normal
        Me.btncalc.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.btncalc, "Calculate reactions and moments.")
        '
        'txtw
        '
        Me.HelpProvider1.SetHelpString(Me.txtw, "Enter any numerical value for the Maximum Load Intensity of the UVL.")
        Me.txtw.Location = New System.Drawing.Point(133, 20)
        Me.txtw.Name = "txtw"
        Me.HelpProvider1.SetShowHelp(Me.txtw, True)
        Me.txtw.Size = New System.Drawing.Size(100, 20)
        Me.txtw.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtw, "Load Intensity of UVL")
        '
        'txtl
        '
        Me.HelpProvider1.SetHelpString(Me.txtl, "Length of beam under the UVL; in this case it is the full length of the beam.")
        Me.txtl.Location = New System.Drawing.Point(133, 52)
        Me.txtl.Name = "txtl"
        Me.HelpProvider1.SetShowHelp(Me.txtl, True)
        Me.txtl.Size = New System.Drawing.Size(100, 20)
        Me.txtl.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtl, "Length of Beam under UVL")
        '
        'lblr2
        '
        Me.lblr2.AutoSize = True
        Me.lblr2.Location = New System.Drawing.Point(8, 141)
        Me.lblr2.Name = "lblr2"
        Me.lblr2.Size = New System.Drawing.Size(30, 13)
        Me.lblr2.TabIndex = 6
        Me.lblr2.Text = "R2= "
        '
        'lblr1
        '
        Me.lblr1.AutoSize = True
        Me.lblr1.Location = New System.Drawing.Point(8, 120)
        Me.lblr1.Name = "lblr1"
        Me.lblr1.Size = New System.Drawing.Size(30, 13)
        Me.lblr1.TabIndex = 6
        Me.lblr1.Text = "R1= "
        '
        'lbll
        '
        Me.lbll.AutoSize = True
        Me.lbll.Location = New System.Drawing.Point(17, 55)
        Me.lbll.Name = "lbll"
        Me.lbll.Size = New System.Drawing.Size(82, 13)
        Me.lbll.TabIndex = 3
        Me.lbll.Text = "Length of Beam"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.lblm2)
        Me.GroupBox2.Controls.Add(Me.txtx2)
        Me.GroupBox2.Controls.Add(Me.lblx)
        Me.GroupBox2.Controls.Add(Me.UFlatButton1)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.txtw2)
        Me.GroupBox2.Controls.Add(Me.txtl2)
        Me.GroupBox2.Controls.Add(Me.lblr22)
        Me.GroupBox2.Controls.Add(Me.lblr12)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 212)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(294, 196)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Double Uvl"
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "Double Uvl")
        '
        'lblm2
        '
        Me.lblm2.AutoSize = True
        Me.lblm2.Location = New System.Drawing.Point(6, 168)
        Me.lblm2.Name = "lblm2"
        Me.lblm2.Size = New System.Drawing.Size(55, 13)
        Me.lblm2.TabIndex = 23
        Me.lblm2.Text = "Moment is"
        '
        'txtx2
        '
        Me.HelpProvider1.SetHelpString(Me.txtx2, "Length of beam under either of the UVLs")
        Me.txtx2.Location = New System.Drawing.Point(133, 48)
        Me.txtx2.Name = "txtx2"
        Me.HelpProvider1.SetShowHelp(Me.txtx2, True)
        Me.txtx2.Size = New System.Drawing.Size(100, 20)
        Me.txtx2.TabIndex = 22
        '
        'lblx
        '
        Me.lblx.AutoSize = True
        Me.lblx.Location = New System.Drawing.Point(8, 49)
        Me.lblx.Name = "lblx"
        Me.lblx.Size = New System.Drawing.Size(91, 13)
        Me.lblx.TabIndex = 21
        Me.lblx.Text = "Lenght of Section"
        '
        'UFlatButton1
        '
        Me.UFlatButton1.Caption = "Calculate"
        Me.UFlatButton1.ContrastBlue = 100
        Me.UFlatButton1.ContrastGreen = 100
        Me.UFlatButton1.ContrastRed = 100
        Me.UFlatButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UFlatButton1.Image = Nothing
        Me.UFlatButton1.ImageAlign = UFlatButton.ImagePosition.Center
        Me.UFlatButton1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UFlatButton1.Location = New System.Drawing.Point(155, 111)
        Me.UFlatButton1.Name = "UFlatButton1"
        Me.UFlatButton1.Size = New System.Drawing.Size(78, 26)
        Me.UFlatButton1.Style = UFlatButton.ButtonStyle.Normal
        Me.UFlatButton1.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.UFlatButton1, "Calculate reactions and moments.")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(73, 13)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "Load Intensity"
        '
        'txtw2
        '
        Me.HelpProvider1.SetHelpString(Me.txtw2, "Enter any numerical value for the Maximum Load Intensity of the UVL.")
        Me.txtw2.Location = New System.Drawing.Point(133, 72)
        Me.txtw2.Name = "txtw2"
        Me.HelpProvider1.SetShowHelp(Me.txtw2, True)
        Me.txtw2.Size = New System.Drawing.Size(100, 20)
        Me.txtw2.TabIndex = 14
        '
        'txtl2
        '
        Me.HelpProvider1.SetHelpString(Me.txtl2, "Length of beam under the UVL; in this case it is the full length of the beam.")
        Me.txtl2.Location = New System.Drawing.Point(133, 24)
        Me.txtl2.Name = "txtl2"
        Me.HelpProvider1.SetShowHelp(Me.txtl2, True)
        Me.txtl2.Size = New System.Drawing.Size(100, 20)
        Me.txtl2.TabIndex = 18
        '
        'lblr22
        '
        Me.lblr22.AutoSize = True
        Me.lblr22.Location = New System.Drawing.Point(8, 143)
        Me.lblr22.Name = "lblr22"
        Me.lblr22.Size = New System.Drawing.Size(30, 13)
        Me.lblr22.TabIndex = 16
        Me.lblr22.Text = "R2= "
        '
        'lblr12
        '
        Me.lblr12.AutoSize = True
        Me.lblr12.Location = New System.Drawing.Point(8, 111)
        Me.lblr12.Name = "lblr12"
        Me.lblr12.Size = New System.Drawing.Size(30, 13)
        Me.lblr12.TabIndex = 15
        Me.lblr12.Text = "R1= "
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(8, 24)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(82, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Length of Beam"
        '
        'PictureBox3
        '
        Me.PictureBox3.BackgroundImage = My.Resources.Resources.UVL1
        Me.PictureBox3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox3.Location = New System.Drawing.Point(349, 37)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(417, 140)
        Me.PictureBox3.TabIndex = 32
        Me.PictureBox3.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.simpuvldouble
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpProvider1.SetHelpString(Me.PictureBox1, "Calculate the reaction and moments of the double UVl beam as shown on the right==>")
        Me.PictureBox1.Location = New System.Drawing.Point(349, 236)
        Me.PictureBox1.Name = "PictureBox1"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox1, True)
        Me.PictureBox1.Size = New System.Drawing.Size(417, 140)
        Me.PictureBox1.TabIndex = 33
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.simpuvldoub2
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.HelpProvider1.SetHelpString(Me.PictureBox2, "Calculate the reaction and moments of the double UVl beam as shown on the right==>")
        Me.PictureBox2.Location = New System.Drawing.Point(349, 445)
        Me.PictureBox2.Name = "PictureBox2"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox2, True)
        Me.PictureBox2.Size = New System.Drawing.Size(417, 140)
        Me.PictureBox2.TabIndex = 34
        Me.PictureBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblm3)
        Me.GroupBox3.Controls.Add(Me.txtx3)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.UFlatButton2)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.txtw3)
        Me.GroupBox3.Controls.Add(Me.txtl3)
        Me.GroupBox3.Controls.Add(Me.lblr23)
        Me.GroupBox3.Controls.Add(Me.lblr13)
        Me.GroupBox3.Controls.Add(Me.Label8)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 414)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(294, 194)
        Me.GroupBox3.TabIndex = 24
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Double Uvl"
        '
        'lblm3
        '
        Me.lblm3.AutoSize = True
        Me.lblm3.Location = New System.Drawing.Point(6, 163)
        Me.lblm3.Name = "lblm3"
        Me.lblm3.Size = New System.Drawing.Size(55, 13)
        Me.lblm3.TabIndex = 23
        Me.lblm3.Text = "Moment is"
        '
        'txtx3
        '
        Me.HelpProvider1.SetHelpString(Me.txtx3, "Length of beam under either of the UVLs")
        Me.txtx3.Location = New System.Drawing.Point(133, 55)
        Me.txtx3.Name = "txtx3"
        Me.HelpProvider1.SetShowHelp(Me.txtx3, True)
        Me.txtx3.Size = New System.Drawing.Size(100, 20)
        Me.txtx3.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(8, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Lenght of Section"
        '
        'UFlatButton2
        '
        Me.UFlatButton2.Caption = "Calculate"
        Me.UFlatButton2.ContrastBlue = 100
        Me.UFlatButton2.ContrastGreen = 100
        Me.UFlatButton2.ContrastRed = 100
        Me.UFlatButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UFlatButton2.Image = Nothing
        Me.UFlatButton2.ImageAlign = UFlatButton.ImagePosition.Center
        Me.UFlatButton2.ImageSize = New System.Drawing.Size(32, 32)
        Me.UFlatButton2.Location = New System.Drawing.Point(155, 118)
        Me.UFlatButton2.Name = "UFlatButton2"
        Me.UFlatButton2.Size = New System.Drawing.Size(78, 26)
        Me.UFlatButton2.Style = UFlatButton.ButtonStyle.Normal
        Me.UFlatButton2.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.UFlatButton2, "Calculate reactions and moments.")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(8, 81)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(73, 13)
        Me.Label5.TabIndex = 19
        Me.Label5.Text = "Load Intensity"
        '
        'txtw3
        '
        Me.HelpProvider1.SetHelpString(Me.txtw3, "Enter any numerical value for the Maximum Load Intensity of the UVL.")
        Me.txtw3.Location = New System.Drawing.Point(133, 79)
        Me.txtw3.Name = "txtw3"
        Me.HelpProvider1.SetShowHelp(Me.txtw3, True)
        Me.txtw3.Size = New System.Drawing.Size(100, 20)
        Me.txtw3.TabIndex = 14
        '
        'txtl3
        '
        Me.HelpProvider1.SetHelpString(Me.txtl3, "Length of beam under the UVL; in this case it is the full length of the beam.")
        Me.txtl3.Location = New System.Drawing.Point(133, 31)
        Me.txtl3.Name = "txtl3"
        Me.HelpProvider1.SetShowHelp(Me.txtl3, True)
        Me.txtl3.Size = New System.Drawing.Size(100, 20)
        Me.txtl3.TabIndex = 18
        '
        'lblr23
        '
        Me.lblr23.AutoSize = True
        Me.lblr23.Location = New System.Drawing.Point(6, 135)
        Me.lblr23.Name = "lblr23"
        Me.lblr23.Size = New System.Drawing.Size(30, 13)
        Me.lblr23.TabIndex = 16
        Me.lblr23.Text = "R2= "
        '
        'lblr13
        '
        Me.lblr13.AutoSize = True
        Me.lblr13.Location = New System.Drawing.Point(6, 103)
        Me.lblr13.Name = "lblr13"
        Me.lblr13.Size = New System.Drawing.Size(30, 13)
        Me.lblr13.TabIndex = 15
        Me.lblr13.Text = "R1= "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(8, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(82, 13)
        Me.Label8.TabIndex = 14
        Me.Label8.Text = "Length of Beam"
        '
        'uvlform
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(791, 655)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Name = "uvlform"
        Me.Text = "Uniformly Varying Load Calculation                   For Testing and Evaluation Only"
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents txtl As System.Windows.Forms.TextBox
    Friend WithEvents txtw As System.Windows.Forms.TextBox
    Friend WithEvents lblr2 As System.Windows.Forms.Label
    Friend WithEvents lblr1 As System.Windows.Forms.Label
    Friend WithEvents lbll As System.Windows.Forms.Label
    Friend WithEvents lblw As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents txtl2 As System.Windows.Forms.TextBox
    Friend WithEvents lblr22 As System.Windows.Forms.Label
    Friend WithEvents lblr12 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtw2 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btncalc As Super_Beam_Calc.UFlatButton
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents txtx2 As System.Windows.Forms.TextBox
    Friend WithEvents lblx As System.Windows.Forms.Label
    Friend WithEvents UFlatButton1 As Super_Beam_Calc.UFlatButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents lblm2 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents lblm3 As System.Windows.Forms.Label
    Friend WithEvents txtx3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents UFlatButton2 As Super_Beam_Calc.UFlatButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtw3 As System.Windows.Forms.TextBox
    Friend WithEvents txtl3 As System.Windows.Forms.TextBox
    Friend WithEvents lblr23 As System.Windows.Forms.Label
    Friend WithEvents lblr13 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents lblm As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider

End Class
