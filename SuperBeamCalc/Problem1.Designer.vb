<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Problem1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Problem1))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.lblreac = New System.Windows.Forms.Label
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Labely = New System.Windows.Forms.Label
        Me.Labelz = New System.Windows.Forms.Label
        Me.Labelp2 = New System.Windows.Forms.Label
        Me.Labelr2 = New System.Windows.Forms.Label
        Me.Labelr1 = New System.Windows.Forms.Label
        Me.Labelp1 = New System.Windows.Forms.Label
        Me.Labelx = New System.Windows.Forms.Label
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.pic_bmd = New System.Windows.Forms.PictureBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.UFlatButton2 = New UFlatButton
        Me.btnAddPL = New UFlatButton
        Me.btnm = New UFlatButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.si = New System.Windows.Forms.RadioButton
        Me.FPS = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.btns = New UFlatButton
        Me.txtz = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.txtp1 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txty = New System.Windows.Forms.TextBox
        Me.txtx = New System.Windows.Forms.TextBox
        Me.txtp2 = New System.Windows.Forms.TextBox
        Me.btnreset = New UFlatButton
        Me.UFlatButton3 = New UFlatButton
        Me.gbMoment = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.gbShear = New System.Windows.Forms.GroupBox
        Me.txtS = New System.Windows.Forms.TextBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.pic_sfd = New System.Windows.Forms.PictureBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.UFlatButton1 = New UFlatButton
        Me.btnsave = New UFlatButton
        Me.chkmer = New System.Windows.Forms.CheckBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pic_bmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.gbMoment.SuspendLayout()
        Me.gbShear.SuspendLayout()
        CType(Me.pic_sfd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.lblreac)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 171)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(124, 122)
        Me.GroupBox3.TabIndex = 0
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Reactions"
        Me.ToolTip1.SetToolTip(Me.GroupBox3, "Reactions at support")
        '
        'lblreac
        '
        Me.lblreac.AutoSize = True
        Me.lblreac.Location = New System.Drawing.Point(8, 27)
        Me.lblreac.Name = "lblreac"
        Me.lblreac.Size = New System.Drawing.Size(39, 13)
        Me.lblreac.TabIndex = 0
        Me.lblreac.Text = "Label7"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Labely)
        Me.GroupBox6.Controls.Add(Me.Labelz)
        Me.GroupBox6.Controls.Add(Me.Labelp2)
        Me.GroupBox6.Controls.Add(Me.Labelr2)
        Me.GroupBox6.Controls.Add(Me.Labelr1)
        Me.GroupBox6.Controls.Add(Me.Labelp1)
        Me.GroupBox6.Controls.Add(Me.Labelx)
        Me.GroupBox6.Controls.Add(Me.PictureBox4)
        Me.GroupBox6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox6.Location = New System.Drawing.Point(424, 12)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(329, 103)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Typical Figure"
        '
        'Labely
        '
        Me.Labely.AutoSize = True
        Me.Labely.Location = New System.Drawing.Point(130, 65)
        Me.Labely.Name = "Labely"
        Me.Labely.Size = New System.Drawing.Size(20, 13)
        Me.Labely.TabIndex = 23
        Me.Labely.Text = " Y "
        '
        'Labelz
        '
        Me.Labelz.AutoSize = True
        Me.Labelz.Location = New System.Drawing.Point(245, 66)
        Me.Labelz.Name = "Labelz"
        Me.Labelz.Size = New System.Drawing.Size(20, 13)
        Me.Labelz.TabIndex = 22
        Me.Labelz.Text = " Z "
        '
        'Labelp2
        '
        Me.Labelp2.AutoSize = True
        Me.Labelp2.Location = New System.Drawing.Point(210, 35)
        Me.Labelp2.Name = "Labelp2"
        Me.Labelp2.Size = New System.Drawing.Size(20, 13)
        Me.Labelp2.TabIndex = 21
        Me.Labelp2.Text = "P2"
        '
        'Labelr2
        '
        Me.Labelr2.AutoSize = True
        Me.Labelr2.Location = New System.Drawing.Point(282, 86)
        Me.Labelr2.Name = "Labelr2"
        Me.Labelr2.Size = New System.Drawing.Size(21, 13)
        Me.Labelr2.TabIndex = 20
        Me.Labelr2.Text = "R2"
        '
        'Labelr1
        '
        Me.Labelr1.AutoSize = True
        Me.Labelr1.Location = New System.Drawing.Point(85, 83)
        Me.Labelr1.Name = "Labelr1"
        Me.Labelr1.Size = New System.Drawing.Size(21, 13)
        Me.Labelr1.TabIndex = 19
        Me.Labelr1.Text = "R1"
        '
        'Labelp1
        '
        Me.Labelp1.AutoSize = True
        Me.Labelp1.Location = New System.Drawing.Point(14, 34)
        Me.Labelp1.Name = "Labelp1"
        Me.Labelp1.Size = New System.Drawing.Size(20, 13)
        Me.Labelp1.TabIndex = 18
        Me.Labelp1.Text = "P1"
        '
        'Labelx
        '
        Me.Labelx.AutoSize = True
        Me.Labelx.Location = New System.Drawing.Point(45, 66)
        Me.Labelx.Name = "Labelx"
        Me.Labelx.Size = New System.Drawing.Size(20, 13)
        Me.Labelx.TabIndex = 17
        Me.Labelx.Text = " X "
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.jj1
        Me.PictureBox4.Location = New System.Drawing.Point(8, 25)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(305, 67)
        Me.PictureBox4.TabIndex = 16
        Me.PictureBox4.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(145, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(13, 13)
        Me.Label4.TabIndex = 35
        Me.Label4.Text = "  "
        '
        'pic_bmd
        '
        Me.pic_bmd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pic_bmd.Location = New System.Drawing.Point(3, 16)
        Me.pic_bmd.Name = "pic_bmd"
        Me.pic_bmd.Size = New System.Drawing.Size(400, 237)
        Me.pic_bmd.TabIndex = 0
        Me.pic_bmd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pic_bmd, "Bending Moment Diagram of the above beam.")
        '
        'GroupBox2
        '
        Me.GroupBox2.AutoSize = True
        Me.GroupBox2.Location = New System.Drawing.Point(672, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(65, 41)
        Me.GroupBox2.TabIndex = 39
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SFD"
        '
        'GroupBox4
        '
        Me.GroupBox4.AutoSize = True
        Me.GroupBox4.Controls.Add(Me.pic_bmd)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 296)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(406, 256)
        Me.GroupBox4.TabIndex = 40
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "BMD"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.UFlatButton2)
        Me.GroupBox5.Controls.Add(Me.btnAddPL)
        Me.GroupBox5.Controls.Add(Me.btnm)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.si)
        Me.GroupBox5.Controls.Add(Me.FPS)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.btns)
        Me.GroupBox5.Controls.Add(Me.txtz)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.txtp1)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.txty)
        Me.GroupBox5.Controls.Add(Me.txtx)
        Me.GroupBox5.Controls.Add(Me.txtp2)
        Me.GroupBox5.Controls.Add(Me.btnreset)
        Me.GroupBox5.Controls.Add(Me.UFlatButton3)
        Me.GroupBox5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.GroupBox5.Location = New System.Drawing.Point(6, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(409, 154)
        Me.GroupBox5.TabIndex = 41
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Input"
        '
        'UFlatButton2
        '
        Me.UFlatButton2.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UFlatButton2.Caption = "S.F.D & B.M.D"
        Me.UFlatButton2.ContrastBlue = 100
        Me.UFlatButton2.ContrastGreen = 100
        Me.UFlatButton2.ContrastRed = 100
        Me.UFlatButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UFlatButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UFlatButton2.Image = My.Resources.Resources.acrobat
        Me.UFlatButton2.ImageAlign = UFlatButton.ImagePosition.Left
        Me.UFlatButton2.ImageSize = New System.Drawing.Size(32, 32)
        Me.UFlatButton2.Location = New System.Drawing.Point(140, 114)
        Me.UFlatButton2.Name = "UFlatButton2"
        Me.UFlatButton2.Size = New System.Drawing.Size(124, 34)
        Me.UFlatButton2.Style = UFlatButton.ButtonStyle.Popup
        Me.UFlatButton2.TabIndex = 44
        Me.ToolTip1.SetToolTip(Me.UFlatButton2, "Draw Shear force and Bending Moment Diagrams")
        '
        'btnAddPL
        '
        Me.btnAddPL.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnAddPL.Caption = "Reactions"
        Me.btnAddPL.ContrastBlue = 100
        Me.btnAddPL.ContrastGreen = 100
        Me.btnAddPL.ContrastRed = 100
        Me.btnAddPL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddPL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btnAddPL, "Click to see the reactions at the support in the groupbox below.")
        Me.btnAddPL.Image = My.Resources.Resources.arrowDOWNs
        Me.btnAddPL.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btnAddPL.ImageSize = New System.Drawing.Size(22, 22)
        Me.btnAddPL.Location = New System.Drawing.Point(10, 79)
        Me.btnAddPL.Name = "btnAddPL"
        Me.HelpProvider1.SetShowHelp(Me.btnAddPL, True)
        Me.btnAddPL.Size = New System.Drawing.Size(124, 34)
        Me.btnAddPL.Style = UFlatButton.ButtonStyle.Popup
        Me.btnAddPL.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.btnAddPL, "Calculate Reactions")
        '
        'btnm
        '
        Me.btnm.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnm.Caption = "Moment"
        Me.btnm.ContrastBlue = 100
        Me.btnm.ContrastGreen = 100
        Me.btnm.ContrastRed = 100
        Me.btnm.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnm.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btnm, "Click to see the moments, in the groupbox below.")
        Me.btnm.Image = CType(resources.GetObject("btnm.Image"), System.Drawing.Image)
        Me.btnm.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btnm.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnm.Location = New System.Drawing.Point(140, 79)
        Me.btnm.Name = "btnm"
        Me.HelpProvider1.SetShowHelp(Me.btnm, True)
        Me.btnm.Size = New System.Drawing.Size(124, 34)
        Me.btnm.Style = UFlatButton.ButtonStyle.Popup
        Me.btnm.TabIndex = 43
        Me.ToolTip1.SetToolTip(Me.btnm, "Calculate Moments")
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(291, 42)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 13)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Unit System :-"
        Me.ToolTip1.SetToolTip(Me.Label6, "System of Units")
        '
        'si
        '
        Me.si.AutoSize = True
        Me.si.Location = New System.Drawing.Point(337, 58)
        Me.si.Name = "si"
        Me.si.Size = New System.Drawing.Size(35, 17)
        Me.si.TabIndex = 37
        Me.si.TabStop = True
        Me.si.Text = "SI"
        Me.ToolTip1.SetToolTip(Me.si, "System of Units")
        Me.si.UseVisualStyleBackColor = True
        '
        'FPS
        '
        Me.FPS.AutoSize = True
        Me.FPS.Location = New System.Drawing.Point(285, 58)
        Me.FPS.Name = "FPS"
        Me.FPS.Size = New System.Drawing.Size(45, 17)
        Me.FPS.TabIndex = 36
        Me.FPS.TabStop = True
        Me.FPS.Text = "FPS"
        Me.ToolTip1.SetToolTip(Me.FPS, "System of Units")
        Me.FPS.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(243, 44)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(13, 13)
        Me.Label3.TabIndex = 36
        Me.Label3.Text = "  "
        Me.ToolTip1.SetToolTip(Me.Label3, "Selected Units")
        '
        'btns
        '
        Me.btns.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btns.Caption = "Shear"
        Me.btns.ContrastBlue = 100
        Me.btns.ContrastGreen = 100
        Me.btns.ContrastRed = 100
        Me.btns.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btns.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btns.Image = My.Resources.Resources.arrowDOWN
        Me.btns.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btns.ImageSize = New System.Drawing.Size(20, 20)
        Me.btns.Location = New System.Drawing.Point(10, 114)
        Me.btns.Name = "btns"
        Me.btns.Size = New System.Drawing.Size(124, 34)
        Me.btns.Style = UFlatButton.ButtonStyle.Popup
        Me.btns.TabIndex = 42
        Me.ToolTip1.SetToolTip(Me.btns, "Calculate Shear")
        '
        'txtz
        '
        Me.txtz.Location = New System.Drawing.Point(294, 15)
        Me.txtz.Name = "txtz"
        Me.txtz.Size = New System.Drawing.Size(71, 20)
        Me.txtz.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.txtz, "Input Z""")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(112, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(10, 13)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = " "
        Me.ToolTip1.SetToolTip(Me.Label1, "Selected Units")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(241, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(10, 13)
        Me.Label2.TabIndex = 33
        Me.Label2.Text = " "
        Me.ToolTip1.SetToolTip(Me.Label2, "Selected Units")
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(8, 18)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(23, 13)
        Me.Label16.TabIndex = 8
        Me.Label16.Text = "X ="
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(111, 44)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(13, 13)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "  "
        Me.ToolTip1.SetToolTip(Me.Label17, "Selected Units")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(369, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(13, 13)
        Me.Label5.TabIndex = 34
        Me.Label5.Text = "  "
        Me.ToolTip1.SetToolTip(Me.Label5, "Selected Units")
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(134, 42)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(29, 13)
        Me.Label19.TabIndex = 9
        Me.Label19.Text = "P1 ="
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(264, 18)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(23, 13)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Z ="
        '
        'txtp1
        '
        Me.txtp1.Location = New System.Drawing.Point(168, 39)
        Me.txtp1.Name = "txtp1"
        Me.txtp1.Size = New System.Drawing.Size(71, 20)
        Me.txtp1.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.txtp1, "Input Force2")
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(139, 18)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(23, 13)
        Me.Label21.TabIndex = 11
        Me.Label21.Text = "Y ="
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(2, 44)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 13)
        Me.Label22.TabIndex = 12
        Me.Label22.Text = "P2 ="
        '
        'txty
        '
        Me.txty.Location = New System.Drawing.Point(169, 15)
        Me.txty.Name = "txty"
        Me.txty.Size = New System.Drawing.Size(71, 20)
        Me.txty.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.txty, "Input ""Y""")
        '
        'txtx
        '
        Me.txtx.Location = New System.Drawing.Point(37, 15)
        Me.txtx.Name = "txtx"
        Me.txtx.Size = New System.Drawing.Size(71, 20)
        Me.txtx.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.txtx, "Input ""X""")
        '
        'txtp2
        '
        Me.txtp2.Location = New System.Drawing.Point(37, 39)
        Me.txtp2.Name = "txtp2"
        Me.txtp2.Size = New System.Drawing.Size(71, 20)
        Me.txtp2.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.txtp2, "Input Force1")
        '
        'btnreset
        '
        Me.btnreset.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnreset.Caption = "Reset"
        Me.btnreset.ContrastBlue = 100
        Me.btnreset.ContrastGreen = 100
        Me.btnreset.ContrastRed = 100
        Me.btnreset.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnreset.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnreset.Image = My.Resources.Resources.Connecting
        Me.btnreset.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btnreset.ImageSize = New System.Drawing.Size(22, 22)
        Me.btnreset.Location = New System.Drawing.Point(10, 78)
        Me.btnreset.Name = "btnreset"
        Me.btnreset.Size = New System.Drawing.Size(124, 34)
        Me.btnreset.Style = UFlatButton.ButtonStyle.Popup
        Me.btnreset.TabIndex = 42
        Me.btnreset.Visible = False
        '
        'UFlatButton3
        '
        Me.UFlatButton3.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UFlatButton3.Caption = "Clear Figs."
        Me.UFlatButton3.ContrastBlue = 100
        Me.UFlatButton3.ContrastGreen = 100
        Me.UFlatButton3.ContrastRed = 100
        Me.UFlatButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UFlatButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UFlatButton3.Image = My.Resources.Resources.Cancel
        Me.UFlatButton3.ImageAlign = UFlatButton.ImagePosition.Left
        Me.UFlatButton3.ImageSize = New System.Drawing.Size(32, 32)
        Me.UFlatButton3.Location = New System.Drawing.Point(140, 114)
        Me.UFlatButton3.Name = "UFlatButton3"
        Me.UFlatButton3.Size = New System.Drawing.Size(124, 34)
        Me.UFlatButton3.Style = UFlatButton.ButtonStyle.Popup
        Me.UFlatButton3.TabIndex = 46
        Me.UFlatButton3.Visible = False
        '
        'gbMoment
        '
        Me.gbMoment.Controls.Add(Me.TextBox1)
        Me.gbMoment.Location = New System.Drawing.Point(285, 172)
        Me.gbMoment.Name = "gbMoment"
        Me.gbMoment.Size = New System.Drawing.Size(130, 122)
        Me.gbMoment.TabIndex = 43
        Me.gbMoment.TabStop = False
        Me.gbMoment.Text = "Moment"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(2, 15)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(120, 106)
        Me.TextBox1.TabIndex = 6
        Me.ToolTip1.SetToolTip(Me.TextBox1, "Shear force at each section")
        '
        'gbShear
        '
        Me.gbShear.Controls.Add(Me.txtS)
        Me.gbShear.Location = New System.Drawing.Point(140, 171)
        Me.gbShear.Name = "gbShear"
        Me.gbShear.Size = New System.Drawing.Size(138, 122)
        Me.gbShear.TabIndex = 42
        Me.gbShear.TabStop = False
        Me.gbShear.Text = "Shear Force"
        '
        'txtS
        '
        Me.txtS.Location = New System.Drawing.Point(10, 13)
        Me.txtS.Multiline = True
        Me.txtS.Name = "txtS"
        Me.txtS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtS.Size = New System.Drawing.Size(120, 106)
        Me.txtS.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtS, "Shear force at each section")
        '
        'pic_sfd
        '
        Me.pic_sfd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pic_sfd.Location = New System.Drawing.Point(0, 0)
        Me.pic_sfd.Name = "pic_sfd"
        Me.pic_sfd.Size = New System.Drawing.Size(406, 256)
        Me.pic_sfd.TabIndex = 39
        Me.pic_sfd.TabStop = False
        Me.ToolTip1.SetToolTip(Me.pic_sfd, "Shear Force Diagram of the above beam.")
        '
        'UFlatButton1
        '
        Me.UFlatButton1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UFlatButton1.Caption = "Close"
        Me.UFlatButton1.ContrastBlue = 100
        Me.UFlatButton1.ContrastGreen = 100
        Me.UFlatButton1.ContrastRed = 100
        Me.UFlatButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UFlatButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.UFlatButton1, "Closes this form.")
        Me.UFlatButton1.Image = My.Resources.Resources._error1
        Me.UFlatButton1.ImageAlign = UFlatButton.ImagePosition.Left
        Me.UFlatButton1.ImageSize = New System.Drawing.Size(28, 28)
        Me.UFlatButton1.Location = New System.Drawing.Point(277, 126)
        Me.UFlatButton1.Name = "UFlatButton1"
        Me.HelpProvider1.SetShowHelp(Me.UFlatButton1, True)
        Me.UFlatButton1.Size = New System.Drawing.Size(124, 34)
        Me.UFlatButton1.Style = UFlatButton.ButtonStyle.Popup
        Me.UFlatButton1.TabIndex = 45
        '
        'btnsave
        '
        Me.btnsave.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnsave.Caption = "Save"
        Me.btnsave.ContrastBlue = 100
        Me.btnsave.ContrastGreen = 100
        Me.btnsave.ContrastRed = 100
        Me.btnsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnsave.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btnsave, "Saves the Document in simple text format.")
        Me.btnsave.Image = My.Resources.Resources.saveee
        Me.btnsave.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btnsave.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnsave.Location = New System.Drawing.Point(277, 91)
        Me.btnsave.Name = "btnsave"
        Me.HelpProvider1.SetShowHelp(Me.btnsave, True)
        Me.btnsave.Size = New System.Drawing.Size(124, 34)
        Me.btnsave.Style = UFlatButton.ButtonStyle.Popup
        Me.btnsave.TabIndex = 44
        '
        'chkmer
        '
        Me.chkmer.AutoSize = True
        Me.chkmer.Checked = True
        Me.chkmer.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkmer.Location = New System.Drawing.Point(461, 171)
        Me.chkmer.Name = "chkmer"
        Me.chkmer.Size = New System.Drawing.Size(84, 17)
        Me.chkmer.TabIndex = 46
        Me.chkmer.Text = "Show Merlin"
        Me.chkmer.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.pic_sfd)
        Me.Panel1.Location = New System.Drawing.Point(421, 296)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(406, 256)
        Me.Panel1.TabIndex = 47
        '
        'Problem1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(837, 573)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.chkmer)
        Me.Controls.Add(Me.UFlatButton1)
        Me.Controls.Add(Me.btnsave)
        Me.Controls.Add(Me.gbMoment)
        Me.Controls.Add(Me.gbShear)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox6)
        Me.MaximumSize = New System.Drawing.Size(870, 800)
        Me.MinimumSize = New System.Drawing.Size(798, 568)
        Me.Name = "Problem1"
        Me.Text = "2 Point Loads"
        Me.ToolTip1.SetToolTip(Me, "Analyze the beam in the figure")
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pic_bmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.gbMoment.ResumeLayout(False)
        Me.gbMoment.PerformLayout()
        Me.gbShear.ResumeLayout(False)
        Me.gbShear.PerformLayout()
        CType(Me.pic_sfd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Labely As System.Windows.Forms.Label
    Friend WithEvents Labelz As System.Windows.Forms.Label
    Friend WithEvents Labelp2 As System.Windows.Forms.Label
    Friend WithEvents Labelr2 As System.Windows.Forms.Label
    Friend WithEvents Labelr1 As System.Windows.Forms.Label
    Friend WithEvents Labelp1 As System.Windows.Forms.Label
    Friend WithEvents Labelx As System.Windows.Forms.Label
    Friend WithEvents lblreac As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pic_bmd As System.Windows.Forms.PictureBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents btnm As UFlatButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents si As System.Windows.Forms.RadioButton
    Friend WithEvents FPS As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btns As UFlatButton
    Friend WithEvents txtz As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents txtp1 As System.Windows.Forms.TextBox
    Friend WithEvents btnAddPL As UFlatButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents txty As System.Windows.Forms.TextBox
    Friend WithEvents txtx As System.Windows.Forms.TextBox
    Friend WithEvents txtp2 As System.Windows.Forms.TextBox
    Friend WithEvents btnreset As UFlatButton
    Friend WithEvents UFlatButton3 As UFlatButton
    Friend WithEvents UFlatButton2 As UFlatButton
    Friend WithEvents gbMoment As System.Windows.Forms.GroupBox
    Friend WithEvents gbShear As System.Windows.Forms.GroupBox
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents btnsave As UFlatButton
    Friend WithEvents UFlatButton1 As UFlatButton
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents chkmer As System.Windows.Forms.CheckBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents pic_sfd As System.Windows.Forms.PictureBox
End Class
