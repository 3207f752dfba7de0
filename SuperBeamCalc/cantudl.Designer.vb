<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cantudl
    Inherits System.Windows.Forms.Form

    'Windows Form overrides dispose to clean up the component list.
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
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.lblm = New System.Windows.Forms.Label
        Me.lblw = New System.Windows.Forms.Label
        Me.btncalc = New Super_Beam_Calc.UFlatButton
        Me.txtw = New System.Windows.Forms.TextBox
        Me.txtl = New System.Windows.Forms.TextBox
        Me.lblr1 = New System.Windows.Forms.Label
        Me.lbll = New System.Windows.Forms.Label
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.cantudl
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PictureBox1.Location = New System.Drawing.Point(250, 41)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(377, 154)
        Me.PictureBox1.TabIndex = 29
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Cantilever UDL")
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
        Me.GroupBox1.Size = New System.Drawing.Size(232, 203)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Cantilever Beam"
        '
        'lblm
        '
        Me.lblm.AutoSize = True
        Me.lblm.Location = New System.Drawing.Point(4, 167)
        Me.lblm.Name = "lblm"
        Me.lblm.Size = New System.Drawing.Size(61, 13)
        Me.lblm.TabIndex = 7
        Me.lblm.Text = "Moment is: "
        Me.ToolTip1.SetToolTip(Me.lblm, "Moment about the fixed end")
        '
        'lblw
        '
        Me.lblw.AutoSize = True
        Me.lblw.Location = New System.Drawing.Point(4, 32)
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
        Me.HelpProvider1.SetHelpString(Me.btncalc, "Calculates the reaction and moment of the given beam")
        Me.btncalc.Image = Nothing
        Me.btncalc.ImageAlign = Super_Beam_Calc.UFlatButton.ImagePosition.Center
        Me.btncalc.ImageSize = New System.Drawing.Size(32, 32)
        Me.btncalc.Location = New System.Drawing.Point(126, 96)
        Me.btncalc.Name = "btncalc"
        Me.HelpProvider1.SetShowHelp(Me.btncalc, True)
        Me.btncalc.Size = New System.Drawing.Size(78, 26)
        Me.btncalc.Style = Super_Beam_Calc.UFlatButton.ButtonStyle.Normal
        Me.btncalc.TabIndex = 5
        '
        'txtw
        '
        Me.txtw.Location = New System.Drawing.Point(104, 29)
        Me.txtw.Name = "txtw"
        Me.txtw.Size = New System.Drawing.Size(100, 20)
        Me.txtw.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.txtw, "Intensity of Load")
        '
        'txtl
        '
        Me.txtl.Location = New System.Drawing.Point(104, 61)
        Me.txtl.Name = "txtl"
        Me.txtl.Size = New System.Drawing.Size(100, 20)
        Me.txtl.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtl, "Full length of beam")
        '
        'lblr1
        '
        Me.lblr1.AutoSize = True
        Me.lblr1.Location = New System.Drawing.Point(4, 133)
        Me.lblr1.Name = "lblr1"
        Me.lblr1.Size = New System.Drawing.Size(59, 13)
        Me.lblr1.TabIndex = 6
        Me.lblr1.Text = "Reaction= "
        Me.ToolTip1.SetToolTip(Me.lblr1, "Reaction at the fixed end")
        '
        'lbll
        '
        Me.lbll.AutoSize = True
        Me.lbll.Location = New System.Drawing.Point(4, 64)
        Me.lbll.Name = "lbll"
        Me.lbll.Size = New System.Drawing.Size(82, 13)
        Me.lbll.TabIndex = 3
        Me.lbll.Text = "Length of Beam"
        '
        'cantudl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(635, 234)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PictureBox1)
        Me.KeyPreview = True
        Me.Name = "cantudl"
        Me.Text = "Uniformly distributed cantilever beam            For Testing and Evaluation only"
        Me.ToolTip1.SetToolTip(Me, "Uniformly distributed cantilever beam(For Testing and Evaluation only)")
        Me.WindowState = System.Windows.Forms.FormWindowState.Normal
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblm As System.Windows.Forms.Label
    Friend WithEvents lblw As System.Windows.Forms.Label
    Friend WithEvents btncalc As Super_Beam_Calc.UFlatButton
    Friend WithEvents txtw As System.Windows.Forms.TextBox
    Friend WithEvents txtl As System.Windows.Forms.TextBox
    Friend WithEvents lblr1 As System.Windows.Forms.Label
    Friend WithEvents lbll As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
End Class
