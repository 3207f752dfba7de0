Partial Class Unit
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Unit))
        Me.tab4 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.gp1 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.btnex = New System.Windows.Forms.Button
        Me.cbtom = New PowerComboBox.PowerComboBox
        Me.cbfromm = New PowerComboBox.PowerComboBox
        Me.Button27 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.btnf = New UFlatButton
        Me.txtresf = New System.Windows.Forms.TextBox
        Me.lblRes = New System.Windows.Forms.Label
        Me.lblin = New System.Windows.Forms.Label
        Me.txtinf = New System.Windows.Forms.TextBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.gp2 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.cbtos = New PowerComboBox.PowerComboBox
        Me.cbfroms = New PowerComboBox.PowerComboBox
        Me.Button28 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtinst = New System.Windows.Forms.TextBox
        Me.txtresst = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.btns = New UFlatButton
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.gp3 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.cbtol = New PowerComboBox.PowerComboBox
        Me.cbFromL = New PowerComboBox.PowerComboBox
        Me.Button29 = New System.Windows.Forms.Button
        Me.Button17 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Label8 = New System.Windows.Forms.Label
        Me.btnl = New UFlatButton
        Me.txtresl = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtinl = New System.Windows.Forms.TextBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.gp5 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.cbtomf = New PowerComboBox.PowerComboBox
        Me.cbfrommf = New PowerComboBox.PowerComboBox
        Me.Button30 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Label14 = New System.Windows.Forms.Label
        Me.btnmf = New UFlatButton
        Me.txtresmf = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.txtinmf = New System.Windows.Forms.TextBox
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.gp4 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.cbtoma = New PowerComboBox.PowerComboBox
        Me.cbfromma = New PowerComboBox.PowerComboBox
        Me.Button31 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Label11 = New System.Windows.Forms.Label
        Me.btnma = New UFlatButton
        Me.txtresma = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.txtinma = New System.Windows.Forms.TextBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.gp6 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.cbtod = New PowerComboBox.PowerComboBox
        Me.cbfromd = New PowerComboBox.PowerComboBox
        Me.Button32 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label20 = New System.Windows.Forms.Label
        Me.btnd = New UFlatButton
        Me.txtresd = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.txtind = New System.Windows.Forms.TextBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.gp7 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.cbtop = New PowerComboBox.PowerComboBox
        Me.cbfromp = New PowerComboBox.PowerComboBox
        Me.Button33 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Label23 = New System.Windows.Forms.Label
        Me.btnp = New UFlatButton
        Me.txtresp = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.txtinp = New System.Windows.Forms.TextBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.gp8 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.cbtoa = New PowerComboBox.PowerComboBox
        Me.cbfroma = New PowerComboBox.PowerComboBox
        Me.Button34 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label33 = New System.Windows.Forms.Label
        Me.btna = New UFlatButton
        Me.txtresa = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.txtina = New System.Windows.Forms.TextBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.gp9 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.cbtot = New PowerComboBox.PowerComboBox
        Me.cbfromt = New PowerComboBox.PowerComboBox
        Me.Button35 = New System.Windows.Forms.Button
        Me.Button23 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.btnt = New UFlatButton
        Me.txtrest = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.txtint = New System.Windows.Forms.TextBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TabPage10 = New System.Windows.Forms.TabPage
        Me.gp10 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.cbtov = New PowerComboBox.PowerComboBox
        Me.cbfromv = New PowerComboBox.PowerComboBox
        Me.Button36 = New System.Windows.Forms.Button
        Me.Button24 = New System.Windows.Forms.Button
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.Button12 = New System.Windows.Forms.Button
        Me.btnv = New UFlatButton
        Me.txtresv = New System.Windows.Forms.TextBox
        Me.txtinv = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.TabPage11 = New System.Windows.Forms.TabPage
        Me.gp11 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.cbtosp = New PowerComboBox.PowerComboBox
        Me.cbfromsp = New PowerComboBox.PowerComboBox
        Me.Button37 = New System.Windows.Forms.Button
        Me.Button25 = New System.Windows.Forms.Button
        Me.PictureBox13 = New System.Windows.Forms.PictureBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.Button13 = New System.Windows.Forms.Button
        Me.btnsp = New UFlatButton
        Me.txtressp = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.txtinsp = New System.Windows.Forms.TextBox
        Me.TabPage12 = New System.Windows.Forms.TabPage
        Me.gp12 = New Trial.RoundedRectangularGroupboxWithToolBar
        Me.Button38 = New System.Windows.Forms.Button
        Me.Button26 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.UFlatButton3 = New UFlatButton
        Me.Label45 = New System.Windows.Forms.Label
        Me.txtinnew = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.txtfac = New System.Windows.Forms.TextBox
        Me.txtnewto = New System.Windows.Forms.TextBox
        Me.txtnew = New System.Windows.Forms.TextBox
        Me.PictureBox14 = New System.Windows.Forms.PictureBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.ComboBox11 = New System.Windows.Forms.ComboBox
        Me.ComboBox12 = New System.Windows.Forms.ComboBox
        Me.ComboBox4 = New System.Windows.Forms.ComboBox
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button6 = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.conmenustrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EnableSpeechToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.grdPeople = New System.Windows.Forms.DataGrid
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.ExportToExcelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HideLogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.tab4.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.gp1.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.gp2.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        Me.gp3.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        Me.gp5.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.gp4.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.gp6.SuspendLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage7.SuspendLayout()
        Me.gp7.SuspendLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage8.SuspendLayout()
        Me.gp8.SuspendLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        Me.gp9.SuspendLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage10.SuspendLayout()
        Me.gp10.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage11.SuspendLayout()
        Me.gp11.SuspendLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.gp12.SuspendLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grdPeople, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'tab4
        '
        Me.tab4.Controls.Add(Me.TabPage1)
        Me.tab4.Controls.Add(Me.TabPage2)
        Me.tab4.Controls.Add(Me.TabPage3)
        Me.tab4.Controls.Add(Me.TabPage5)
        Me.tab4.Controls.Add(Me.TabPage4)
        Me.tab4.Controls.Add(Me.TabPage6)
        Me.tab4.Controls.Add(Me.TabPage7)
        Me.tab4.Controls.Add(Me.TabPage8)
        Me.tab4.Controls.Add(Me.TabPage9)
        Me.tab4.Controls.Add(Me.TabPage10)
        Me.tab4.Controls.Add(Me.TabPage11)
        Me.tab4.Controls.Add(Me.TabPage12)
        Me.tab4.Location = New System.Drawing.Point(0, 0)
        Me.tab4.Multiline = True
        Me.tab4.Name = "tab4"
        Me.tab4.SelectedIndex = 0
        Me.tab4.ShowToolTips = True
        Me.tab4.Size = New System.Drawing.Size(319, 340)
        Me.tab4.TabIndex = 25
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.gp1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 40)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(311, 296)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Force"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'gp1
        '
        Me.gp1.BorderWidth = 6
        Me.gp1.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp1.Controls.Add(Me.btnex)
        Me.gp1.Controls.Add(Me.cbtom)
        Me.gp1.Controls.Add(Me.cbfromm)
        Me.gp1.Controls.Add(Me.Button27)
        Me.gp1.Controls.Add(Me.Button15)
        Me.gp1.Controls.Add(Me.Button3)
        Me.gp1.Controls.Add(Me.btnf)
        Me.gp1.Controls.Add(Me.txtresf)
        Me.gp1.Controls.Add(Me.lblRes)
        Me.gp1.Controls.Add(Me.lblin)
        Me.gp1.Controls.Add(Me.txtinf)
        Me.gp1.Controls.Add(Me.PictureBox3)
        Me.gp1.Controls.Add(Me.Label3)
        Me.gp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gp1.Location = New System.Drawing.Point(3, 3)
        Me.gp1.Name = "gp1"
        Me.gp1.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.gp1.Size = New System.Drawing.Size(305, 290)
        Me.gp1.TabIndex = 0
        Me.gp1.TabStop = False
        Me.gp1.Text = "Force Conversion"
        Me.gp1.ToolbarWidth = 110
        '
        'btnex
        '
        Me.btnex.BackColor = System.Drawing.SystemColors.ButtonFace
        Me.btnex.Location = New System.Drawing.Point(213, 7)
        Me.btnex.Name = "btnex"
        Me.btnex.Size = New System.Drawing.Size(19, 20)
        Me.btnex.TabIndex = 90
        Me.ToolTip1.SetToolTip(Me.btnex, "Export to Excel")
        Me.btnex.UseVisualStyleBackColor = False
        '
        'cbtom
        '
        Me.cbtom.CheckBoxes = False
        Me.cbtom.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtom.DividerFormat = "---"
        Me.cbtom.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtom.FormattingEnabled = True
        Me.cbtom.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtom.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtom.Items.AddRange(New Object() {"---S.I", "mg", "g", "Kg", "N", "---F.P.S", "lb", "kips", "dynes", "---British", "ounce"})
        Me.cbtom.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtom.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtom.Location = New System.Drawing.Point(195, 99)
        Me.cbtom.Name = "cbtom"
        Me.cbtom.Size = New System.Drawing.Size(67, 21)
        Me.cbtom.TabIndex = 89
        '
        'cbfromm
        '
        Me.cbfromm.CheckBoxes = False
        Me.cbfromm.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbfromm.DividerFormat = "---"
        Me.cbfromm.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfromm.FormattingEnabled = True
        Me.cbfromm.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbfromm.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbfromm.Items.AddRange(New Object() {"---S.I", "mg", "g", "Kg", "N", "---F.P.S", "lb", "kips", "dynes", "---British", "ounce"})
        Me.cbfromm.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbfromm.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbfromm.Location = New System.Drawing.Point(91, 99)
        Me.cbfromm.Name = "cbfromm"
        Me.cbfromm.Size = New System.Drawing.Size(67, 21)
        Me.cbfromm.TabIndex = 88
        '
        'Button27
        '
        Me.Button27.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button27.Location = New System.Drawing.Point(233, 7)
        Me.Button27.Margin = New System.Windows.Forms.Padding(0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(19, 20)
        Me.Button27.TabIndex = 82
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button15.FlatAppearance.BorderSize = 0
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button15.Location = New System.Drawing.Point(253, 7)
        Me.Button15.Margin = New System.Windows.Forms.Padding(0)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(19, 20)
        Me.Button15.TabIndex = 81
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.FlatAppearance.BorderSize = 0
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button3.Location = New System.Drawing.Point(273, 7)
        Me.Button3.Margin = New System.Windows.Forms.Padding(0)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(19, 20)
        Me.Button3.TabIndex = 78
        Me.Button3.UseVisualStyleBackColor = True
        '
        'btnf
        '
        Me.btnf.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnf.Caption = "Change Force"
        Me.btnf.ContrastBlue = 100
        Me.btnf.ContrastGreen = 100
        Me.btnf.ContrastRed = 100
        Me.btnf.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnf.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btnf, "Click this button to convert force from one unit to another")
        Me.btnf.Image = Nothing
        Me.btnf.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnf.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnf.Location = New System.Drawing.Point(129, 141)
        Me.btnf.Margin = New System.Windows.Forms.Padding(0)
        Me.btnf.Name = "btnf"
        Me.HelpProvider1.SetShowHelp(Me.btnf, True)
        Me.btnf.Size = New System.Drawing.Size(88, 31)
        Me.btnf.Style = UFlatButton.ButtonStyle.Normal
        Me.btnf.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.btnf, "Converts force from one unit to another.")
        '
        'txtresf
        '
        Me.txtresf.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtresf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresf.Location = New System.Drawing.Point(91, 192)
        Me.txtresf.Multiline = True
        Me.txtresf.Name = "txtresf"
        Me.txtresf.ReadOnly = True
        Me.txtresf.Size = New System.Drawing.Size(171, 20)
        Me.txtresf.TabIndex = 40
        '
        'lblRes
        '
        Me.lblRes.AutoSize = True
        Me.lblRes.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRes.Location = New System.Drawing.Point(11, 190)
        Me.lblRes.Name = "lblRes"
        Me.lblRes.Size = New System.Drawing.Size(84, 20)
        Me.lblRes.TabIndex = 39
        Me.lblRes.Text = "Result is:"
        '
        'lblin
        '
        Me.lblin.AutoSize = True
        Me.lblin.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblin.Location = New System.Drawing.Point(44, 59)
        Me.lblin.Name = "lblin"
        Me.lblin.Size = New System.Drawing.Size(41, 16)
        Me.lblin.TabIndex = 37
        Me.lblin.Text = "Input"
        '
        'txtinf
        '
        Me.txtinf.AllowDrop = True
        Me.txtinf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinf.Location = New System.Drawing.Point(91, 55)
        Me.txtinf.Name = "txtinf"
        Me.txtinf.Size = New System.Drawing.Size(171, 20)
        Me.txtinf.TabIndex = 38
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(158, 99)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(35, 21)
        Me.PictureBox3.TabIndex = 36
        Me.PictureBox3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox3, "To")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(51, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(34, 13)
        Me.Label3.TabIndex = 35
        Me.Label3.Text = "From"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.gp2)
        Me.TabPage2.Location = New System.Drawing.Point(4, 40)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(311, 296)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "Stress"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'gp2
        '
        Me.gp2.BorderWidth = 6
        Me.gp2.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp2.Controls.Add(Me.cbtos)
        Me.gp2.Controls.Add(Me.cbfroms)
        Me.gp2.Controls.Add(Me.Button28)
        Me.gp2.Controls.Add(Me.Button16)
        Me.gp2.Controls.Add(Me.Label2)
        Me.gp2.Controls.Add(Me.txtinst)
        Me.gp2.Controls.Add(Me.txtresst)
        Me.gp2.Controls.Add(Me.Label1)
        Me.gp2.Controls.Add(Me.Button1)
        Me.gp2.Controls.Add(Me.btns)
        Me.gp2.Controls.Add(Me.PictureBox1)
        Me.gp2.Controls.Add(Me.Label4)
        Me.gp2.Controls.Add(Me.Label27)
        Me.gp2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gp2.Location = New System.Drawing.Point(3, 3)
        Me.gp2.Name = "gp2"
        Me.gp2.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.gp2.Size = New System.Drawing.Size(305, 290)
        Me.gp2.TabIndex = 35
        Me.gp2.TabStop = False
        Me.gp2.ToolbarWidth = 110
        '
        'cbtos
        '
        Me.cbtos.CheckBoxes = False
        Me.cbtos.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtos.DividerFormat = "---"
        Me.cbtos.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtos.FormattingEnabled = True
        Me.cbtos.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtos.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtos.Items.AddRange(New Object() {"---S.I", "N/sq mm(Mpa)", "N/sq cm", "N/sq m(pa)", "---F.P.S", "psi", "psf", "ksi", "ksf", "ton/sq in", "ton/sq ft", "---British", "millibar", "bar"})
        Me.cbtos.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtos.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtos.Location = New System.Drawing.Point(198, 104)
        Me.cbtos.Name = "cbtos"
        Me.cbtos.Size = New System.Drawing.Size(78, 21)
        Me.cbtos.TabIndex = 90
        '
        'cbfroms
        '
        Me.cbfroms.CheckBoxes = False
        Me.cbfroms.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbfroms.DividerFormat = "---"
        Me.cbfroms.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfroms.FormattingEnabled = True
        Me.cbfroms.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbfroms.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbfroms.Items.AddRange(New Object() {"---S.I", "N/sq mm(Mpa)", "N/sq cm", "N/sq m(pa)", "---F.P.S", "psi", "psf", "ksi", "ksf", "ton/sq in", "ton/sq ft", "---British", "millibar", "bar"})
        Me.cbfroms.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbfroms.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbfroms.Location = New System.Drawing.Point(74, 104)
        Me.cbfroms.Name = "cbfroms"
        Me.cbfroms.Size = New System.Drawing.Size(78, 21)
        Me.cbfroms.TabIndex = 89
        '
        'Button28
        '
        Me.Button28.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button28.Location = New System.Drawing.Point(236, 7)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(19, 20)
        Me.Button28.TabIndex = 85
        Me.Button28.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button16.FlatAppearance.BorderSize = 0
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button16.Location = New System.Drawing.Point(255, 7)
        Me.Button16.Margin = New System.Windows.Forms.Padding(0)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(19, 20)
        Me.Button16.TabIndex = 84
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(33, 62)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 16)
        Me.Label2.TabIndex = 82
        Me.Label2.Text = "Input"
        '
        'txtinst
        '
        Me.txtinst.AllowDrop = True
        Me.txtinst.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinst.Location = New System.Drawing.Point(94, 58)
        Me.txtinst.Name = "txtinst"
        Me.txtinst.Size = New System.Drawing.Size(167, 20)
        Me.txtinst.TabIndex = 83
        '
        'txtresst
        '
        Me.txtresst.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtresst.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresst.Location = New System.Drawing.Point(94, 198)
        Me.txtresst.Multiline = True
        Me.txtresst.Name = "txtresst"
        Me.txtresst.ReadOnly = True
        Me.txtresst.Size = New System.Drawing.Size(167, 20)
        Me.txtresst.TabIndex = 81
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(14, 197)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(84, 20)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "Result is:"
        '
        'Button1
        '
        Me.Button1.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button1.FlatAppearance.BorderSize = 0
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button1.Location = New System.Drawing.Point(274, 7)
        Me.Button1.Margin = New System.Windows.Forms.Padding(0)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(19, 20)
        Me.Button1.TabIndex = 77
        Me.Button1.UseVisualStyleBackColor = True
        '
        'btns
        '
        Me.btns.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btns.Caption = "Change Stress"
        Me.btns.ContrastBlue = 100
        Me.btns.ContrastGreen = 100
        Me.btns.ContrastRed = 100
        Me.btns.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btns.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btns, "Click this button to convert force from one unit to another.")
        Me.btns.Image = Nothing
        Me.btns.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btns.ImageSize = New System.Drawing.Size(32, 32)
        Me.btns.Location = New System.Drawing.Point(130, 147)
        Me.btns.Name = "btns"
        Me.HelpProvider1.SetShowHelp(Me.btns, True)
        Me.btns.Size = New System.Drawing.Size(88, 31)
        Me.btns.Style = UFlatButton.ButtonStyle.Normal
        Me.btns.TabIndex = 75
        Me.ToolTip1.SetToolTip(Me.btns, "Converts Stress from one unit to another.")
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(156, 104)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(38, 23)
        Me.PictureBox1.TabIndex = 70
        Me.PictureBox1.TabStop = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(33, 112)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(34, 13)
        Me.Label4.TabIndex = 69
        Me.Label4.Text = "From"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label27.Image = Global.Super_Beam_Calc.My.Resources.Resources.Cancel
        Me.Label27.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label27.Location = New System.Drawing.Point(319, 5)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(20, 21)
        Me.Label27.TabIndex = 66
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.gp3)
        Me.TabPage3.Location = New System.Drawing.Point(4, 40)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage3.Size = New System.Drawing.Size(311, 296)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "Length"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'gp3
        '
        Me.gp3.BorderWidth = 6
        Me.gp3.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp3.Controls.Add(Me.cbtol)
        Me.gp3.Controls.Add(Me.cbFromL)
        Me.gp3.Controls.Add(Me.Button29)
        Me.gp3.Controls.Add(Me.Button17)
        Me.gp3.Controls.Add(Me.Button4)
        Me.gp3.Controls.Add(Me.Label8)
        Me.gp3.Controls.Add(Me.btnl)
        Me.gp3.Controls.Add(Me.txtresl)
        Me.gp3.Controls.Add(Me.Label9)
        Me.gp3.Controls.Add(Me.Label10)
        Me.gp3.Controls.Add(Me.txtinl)
        Me.gp3.Controls.Add(Me.PictureBox4)
        Me.gp3.Controls.Add(Me.Label28)
        Me.gp3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gp3.Location = New System.Drawing.Point(3, 3)
        Me.gp3.Name = "gp3"
        Me.gp3.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.gp3.Size = New System.Drawing.Size(305, 290)
        Me.gp3.TabIndex = 1
        Me.gp3.TabStop = False
        Me.gp3.Text = "Length Conversion"
        Me.gp3.ToolbarWidth = 110
        '
        'cbtol
        '
        Me.cbtol.CheckBoxes = False
        Me.cbtol.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtol.DividerFormat = "---"
        Me.cbtol.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtol.FormattingEnabled = True
        Me.cbtol.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtol.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtol.Items.AddRange(New Object() {"---S.I", "mm", "cm", "m", "Km", "---F.P.S", "in", "ft", "---British", "Yards", "miles"})
        Me.cbtol.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtol.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtol.Location = New System.Drawing.Point(194, 99)
        Me.cbtol.Name = "cbtol"
        Me.cbtol.Size = New System.Drawing.Size(70, 21)
        Me.cbtol.TabIndex = 91
        '
        'cbFromL
        '
        Me.cbFromL.CheckBoxes = False
        Me.cbFromL.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbFromL.DividerFormat = "---"
        Me.cbFromL.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbFromL.FormattingEnabled = True
        Me.cbFromL.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbFromL.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbFromL.Items.AddRange(New Object() {"---S.I", "mm", "cm", "m", "Km", "---F.P.S", "in", "ft", "---British", "Yards", "miles"})
        Me.cbFromL.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbFromL.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbFromL.Location = New System.Drawing.Point(85, 99)
        Me.cbFromL.Name = "cbFromL"
        Me.cbFromL.Size = New System.Drawing.Size(70, 21)
        Me.cbFromL.TabIndex = 90
        '
        'Button29
        '
        Me.Button29.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button29.FlatAppearance.BorderSize = 0
        Me.Button29.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button29.Location = New System.Drawing.Point(236, 7)
        Me.Button29.Margin = New System.Windows.Forms.Padding(0)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(19, 20)
        Me.Button29.TabIndex = 85
        Me.Button29.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button17.FlatAppearance.BorderSize = 0
        Me.Button17.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button17.Location = New System.Drawing.Point(255, 7)
        Me.Button17.Margin = New System.Windows.Forms.Padding(0)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(19, 20)
        Me.Button17.TabIndex = 82
        Me.Button17.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button4.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button4.FlatAppearance.BorderSize = 0
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button4.Location = New System.Drawing.Point(274, 7)
        Me.Button4.Margin = New System.Windows.Forms.Padding(0)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(19, 20)
        Me.Button4.TabIndex = 78
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label8.Image = Global.Super_Beam_Calc.My.Resources.Resources.Cancel
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label8.Location = New System.Drawing.Point(319, 5)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(20, 21)
        Me.Label8.TabIndex = 66
        '
        'btnl
        '
        Me.btnl.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnl.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnl.Caption = "Change Length"
        Me.btnl.ContrastBlue = 100
        Me.btnl.ContrastGreen = 100
        Me.btnl.ContrastRed = 100
        Me.btnl.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnl.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btnl, "Click this button to convert Length from one unit to another.")
        Me.btnl.Image = Nothing
        Me.btnl.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnl.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnl.Location = New System.Drawing.Point(127, 141)
        Me.btnl.Margin = New System.Windows.Forms.Padding(0)
        Me.btnl.Name = "btnl"
        Me.HelpProvider1.SetShowHelp(Me.btnl, True)
        Me.btnl.Size = New System.Drawing.Size(88, 31)
        Me.btnl.Style = UFlatButton.ButtonStyle.Normal
        Me.btnl.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.btnl, "Converts Length from one unit to another.")
        '
        'txtresl
        '
        Me.txtresl.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtresl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresl.Location = New System.Drawing.Point(89, 192)
        Me.txtresl.Multiline = True
        Me.txtresl.Name = "txtresl"
        Me.txtresl.ReadOnly = True
        Me.txtresl.Size = New System.Drawing.Size(169, 20)
        Me.txtresl.TabIndex = 40
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(11, 190)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 20)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "Result is:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(42, 59)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(41, 16)
        Me.Label10.TabIndex = 37
        Me.Label10.Text = "Input"
        '
        'txtinl
        '
        Me.txtinl.AllowDrop = True
        Me.txtinl.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinl.Location = New System.Drawing.Point(89, 55)
        Me.txtinl.Name = "txtinl"
        Me.txtinl.Size = New System.Drawing.Size(169, 20)
        Me.txtinl.TabIndex = 38
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(157, 99)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(35, 21)
        Me.PictureBox4.TabIndex = 36
        Me.PictureBox4.TabStop = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.Location = New System.Drawing.Point(49, 107)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(34, 13)
        Me.Label28.TabIndex = 35
        Me.Label28.Text = "From"
        '
        'TabPage5
        '
        Me.TabPage5.Controls.Add(Me.gp5)
        Me.TabPage5.Location = New System.Drawing.Point(4, 40)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(311, 296)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Moment of Force"
        Me.TabPage5.UseVisualStyleBackColor = True
        '
        'gp5
        '
        Me.gp5.BorderWidth = 6
        Me.gp5.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp5.Controls.Add(Me.cbtomf)
        Me.gp5.Controls.Add(Me.cbfrommf)
        Me.gp5.Controls.Add(Me.Button30)
        Me.gp5.Controls.Add(Me.Button18)
        Me.gp5.Controls.Add(Me.Button7)
        Me.gp5.Controls.Add(Me.Label14)
        Me.gp5.Controls.Add(Me.btnmf)
        Me.gp5.Controls.Add(Me.txtresmf)
        Me.gp5.Controls.Add(Me.Label15)
        Me.gp5.Controls.Add(Me.Label16)
        Me.gp5.Controls.Add(Me.txtinmf)
        Me.gp5.Controls.Add(Me.PictureBox6)
        Me.gp5.Controls.Add(Me.Label30)
        Me.gp5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gp5.Location = New System.Drawing.Point(3, 3)
        Me.gp5.Name = "gp5"
        Me.gp5.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.gp5.Size = New System.Drawing.Size(305, 290)
        Me.gp5.TabIndex = 1
        Me.gp5.TabStop = False
        Me.gp5.Text = "Moment of Force Conversion"
        Me.gp5.ToolbarWidth = 110
        '
        'cbtomf
        '
        Me.cbtomf.CheckBoxes = False
        Me.cbtomf.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtomf.DividerFormat = "---"
        Me.cbtomf.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtomf.FormattingEnabled = True
        Me.cbtomf.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtomf.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtomf.Items.AddRange(New Object() {"---S.I", "N-mm", "N-cm", "N-m(Joules)", "KN-m", "---F.P.S", "lb-in", "lb-ft", "kips-in", "kips-ft", "tons-in", "tons-ft", "---British"})
        Me.cbtomf.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtomf.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtomf.Location = New System.Drawing.Point(194, 99)
        Me.cbtomf.Name = "cbtomf"
        Me.cbtomf.Size = New System.Drawing.Size(72, 21)
        Me.cbtomf.TabIndex = 90
        '
        'cbfrommf
        '
        Me.cbfrommf.CheckBoxes = False
        Me.cbfrommf.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbfrommf.DividerFormat = "---"
        Me.cbfrommf.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfrommf.FormattingEnabled = True
        Me.cbfrommf.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbfrommf.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbfrommf.Items.AddRange(New Object() {"---S.I", "N-mm", "N-cm", "N-m(Joules)", "KN-m", "---F.P.S", "lb-in", "lb-ft", "kips-in", "kips-ft", "tons-in", "tons-ft", "---British"})
        Me.cbfrommf.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbfrommf.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbfrommf.Location = New System.Drawing.Point(78, 99)
        Me.cbfrommf.Name = "cbfrommf"
        Me.cbfrommf.Size = New System.Drawing.Size(72, 21)
        Me.cbfrommf.TabIndex = 89
        '
        'Button30
        '
        Me.Button30.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button30.FlatAppearance.BorderSize = 0
        Me.Button30.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button30.Location = New System.Drawing.Point(236, 7)
        Me.Button30.Margin = New System.Windows.Forms.Padding(0)
        Me.Button30.Name = "Button30"
        Me.Button30.Size = New System.Drawing.Size(19, 20)
        Me.Button30.TabIndex = 85
        Me.Button30.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button18.FlatAppearance.BorderSize = 0
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button18.Location = New System.Drawing.Point(255, 7)
        Me.Button18.Margin = New System.Windows.Forms.Padding(0)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(19, 20)
        Me.Button18.TabIndex = 82
        Me.Button18.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Button7.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button7.FlatAppearance.BorderSize = 0
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button7.Location = New System.Drawing.Point(274, 7)
        Me.Button7.Margin = New System.Windows.Forms.Padding(0)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(19, 20)
        Me.Button7.TabIndex = 78
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label14.Image = Global.Super_Beam_Calc.My.Resources.Resources.Cancel
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label14.Location = New System.Drawing.Point(319, 5)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(20, 21)
        Me.Label14.TabIndex = 66
        '
        'btnmf
        '
        Me.btnmf.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnmf.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnmf.Caption = "Change Moment of Force"
        Me.btnmf.ContrastBlue = 100
        Me.btnmf.ContrastGreen = 100
        Me.btnmf.ContrastRed = 100
        Me.btnmf.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnmf.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btnmf, "Click this button to convert force from one unit to another")
        Me.btnmf.Image = Nothing
        Me.btnmf.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnmf.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnmf.Location = New System.Drawing.Point(130, 141)
        Me.btnmf.Margin = New System.Windows.Forms.Padding(0)
        Me.btnmf.Name = "btnmf"
        Me.HelpProvider1.SetShowHelp(Me.btnmf, True)
        Me.btnmf.Size = New System.Drawing.Size(95, 31)
        Me.btnmf.Style = UFlatButton.ButtonStyle.Normal
        Me.btnmf.TabIndex = 41
        '
        'txtresmf
        '
        Me.txtresmf.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtresmf.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresmf.Location = New System.Drawing.Point(89, 195)
        Me.txtresmf.Multiline = True
        Me.txtresmf.Name = "txtresmf"
        Me.txtresmf.ReadOnly = True
        Me.txtresmf.Size = New System.Drawing.Size(167, 20)
        Me.txtresmf.TabIndex = 40
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(11, 190)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(84, 20)
        Me.Label15.TabIndex = 39
        Me.Label15.Text = "Result is:"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(42, 59)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(41, 16)
        Me.Label16.TabIndex = 37
        Me.Label16.Text = "Input"
        '
        'txtinmf
        '
        Me.txtinmf.AllowDrop = True
        Me.txtinmf.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinmf.Location = New System.Drawing.Point(89, 55)
        Me.txtinmf.Name = "txtinmf"
        Me.txtinmf.Size = New System.Drawing.Size(167, 20)
        Me.txtinmf.TabIndex = 38
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(153, 99)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(39, 23)
        Me.PictureBox6.TabIndex = 36
        Me.PictureBox6.TabStop = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.Location = New System.Drawing.Point(45, 107)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(34, 13)
        Me.Label30.TabIndex = 35
        Me.Label30.Text = "From"
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.gp4)
        Me.TabPage4.Location = New System.Drawing.Point(4, 40)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(311, 296)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Moment of Area"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'gp4
        '
        Me.gp4.BorderWidth = 6
        Me.gp4.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp4.Controls.Add(Me.cbtoma)
        Me.gp4.Controls.Add(Me.cbfromma)
        Me.gp4.Controls.Add(Me.Button31)
        Me.gp4.Controls.Add(Me.Button19)
        Me.gp4.Controls.Add(Me.Button5)
        Me.gp4.Controls.Add(Me.Label11)
        Me.gp4.Controls.Add(Me.btnma)
        Me.gp4.Controls.Add(Me.txtresma)
        Me.gp4.Controls.Add(Me.Label12)
        Me.gp4.Controls.Add(Me.Label13)
        Me.gp4.Controls.Add(Me.txtinma)
        Me.gp4.Controls.Add(Me.PictureBox5)
        Me.gp4.Controls.Add(Me.Label29)
        Me.gp4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gp4.Location = New System.Drawing.Point(3, 3)
        Me.gp4.Name = "gp4"
        Me.gp4.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.gp4.Size = New System.Drawing.Size(305, 290)
        Me.gp4.TabIndex = 1
        Me.gp4.TabStop = False
        Me.gp4.Text = "Moment of Area Conversion"
        Me.gp4.ToolbarWidth = 110
        '
        'cbtoma
        '
        Me.cbtoma.CheckBoxes = False
        Me.cbtoma.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtoma.DividerFormat = "---"
        Me.cbtoma.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtoma.FormattingEnabled = True
        Me.cbtoma.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtoma.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtoma.Items.AddRange(New Object() {"---S.I", "mm^4", "cm^4", "m^4", "Km^4", "---F.P.S", "in^4", "ft^4", "---British", "yard^4", "mile^4"})
        Me.cbtoma.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtoma.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtoma.Location = New System.Drawing.Point(195, 100)
        Me.cbtoma.Name = "cbtoma"
        Me.cbtoma.Size = New System.Drawing.Size(60, 21)
        Me.cbtoma.TabIndex = 91
        '
        'cbfromma
        '
        Me.cbfromma.CheckBoxes = False
        Me.cbfromma.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbfromma.DividerFormat = "---"
        Me.cbfromma.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfromma.FormattingEnabled = True
        Me.cbfromma.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbfromma.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbfromma.Items.AddRange(New Object() {"---S.I", "mm^4", "cm^4", "m^4", "Km^4", "---F.P.S", "in^4", "ft^4", "---British", "yard^4", "mile^4"})
        Me.cbfromma.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbfromma.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbfromma.Location = New System.Drawing.Point(89, 100)
        Me.cbfromma.Name = "cbfromma"
        Me.cbfromma.Size = New System.Drawing.Size(60, 21)
        Me.cbfromma.TabIndex = 90
        '
        'Button31
        '
        Me.Button31.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button31.FlatAppearance.BorderSize = 0
        Me.Button31.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button31.Location = New System.Drawing.Point(236, 7)
        Me.Button31.Margin = New System.Windows.Forms.Padding(0)
        Me.Button31.Name = "Button31"
        Me.Button31.Size = New System.Drawing.Size(19, 20)
        Me.Button31.TabIndex = 85
        Me.Button31.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button19.FlatAppearance.BorderSize = 0
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button19.Location = New System.Drawing.Point(255, 7)
        Me.Button19.Margin = New System.Windows.Forms.Padding(0)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(19, 20)
        Me.Button19.TabIndex = 82
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button5.FlatAppearance.BorderSize = 0
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button5.Location = New System.Drawing.Point(274, 7)
        Me.Button5.Margin = New System.Windows.Forms.Padding(0)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(19, 20)
        Me.Button5.TabIndex = 78
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label11.Image = Global.Super_Beam_Calc.My.Resources.Resources.Cancel
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label11.Location = New System.Drawing.Point(319, 5)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(20, 21)
        Me.Label11.TabIndex = 66
        '
        'btnma
        '
        Me.btnma.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnma.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnma.Caption = "Change Moment of Area"
        Me.btnma.ContrastBlue = 100
        Me.btnma.ContrastGreen = 100
        Me.btnma.ContrastRed = 100
        Me.btnma.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnma.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btnma, "Click this button to convert force from one unit to another")
        Me.btnma.Image = Nothing
        Me.btnma.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnma.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnma.Location = New System.Drawing.Point(128, 141)
        Me.btnma.Margin = New System.Windows.Forms.Padding(0)
        Me.btnma.Name = "btnma"
        Me.HelpProvider1.SetShowHelp(Me.btnma, True)
        Me.btnma.Size = New System.Drawing.Size(92, 31)
        Me.btnma.Style = UFlatButton.ButtonStyle.Normal
        Me.btnma.TabIndex = 41
        '
        'txtresma
        '
        Me.txtresma.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtresma.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresma.Location = New System.Drawing.Point(89, 192)
        Me.txtresma.Multiline = True
        Me.txtresma.Name = "txtresma"
        Me.txtresma.ReadOnly = True
        Me.txtresma.Size = New System.Drawing.Size(167, 20)
        Me.txtresma.TabIndex = 40
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(11, 190)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(84, 20)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Result is:"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(42, 59)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 16)
        Me.Label13.TabIndex = 37
        Me.Label13.Text = "Input"
        '
        'txtinma
        '
        Me.txtinma.AllowDrop = True
        Me.txtinma.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinma.Location = New System.Drawing.Point(89, 55)
        Me.txtinma.Name = "txtinma"
        Me.txtinma.Size = New System.Drawing.Size(167, 20)
        Me.txtinma.TabIndex = 38
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(153, 99)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(39, 23)
        Me.PictureBox5.TabIndex = 36
        Me.PictureBox5.TabStop = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(49, 107)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(34, 13)
        Me.Label29.TabIndex = 35
        Me.Label29.Text = "From"
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.gp6)
        Me.TabPage6.Location = New System.Drawing.Point(4, 40)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(311, 296)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "Density"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'gp6
        '
        Me.gp6.BorderWidth = 6
        Me.gp6.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp6.Controls.Add(Me.cbtod)
        Me.gp6.Controls.Add(Me.cbfromd)
        Me.gp6.Controls.Add(Me.Button32)
        Me.gp6.Controls.Add(Me.Button20)
        Me.gp6.Controls.Add(Me.Button8)
        Me.gp6.Controls.Add(Me.Label20)
        Me.gp6.Controls.Add(Me.btnd)
        Me.gp6.Controls.Add(Me.txtresd)
        Me.gp6.Controls.Add(Me.Label21)
        Me.gp6.Controls.Add(Me.Label22)
        Me.gp6.Controls.Add(Me.txtind)
        Me.gp6.Controls.Add(Me.PictureBox8)
        Me.gp6.Controls.Add(Me.Label31)
        Me.gp6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gp6.Location = New System.Drawing.Point(3, 3)
        Me.gp6.Name = "gp6"
        Me.gp6.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.gp6.Size = New System.Drawing.Size(305, 290)
        Me.gp6.TabIndex = 1
        Me.gp6.TabStop = False
        Me.gp6.Text = "Density Conversion"
        Me.gp6.ToolbarWidth = 110
        '
        'cbtod
        '
        Me.cbtod.CheckBoxes = False
        Me.cbtod.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtod.DividerFormat = "---"
        Me.cbtod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtod.FormattingEnabled = True
        Me.cbtod.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtod.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtod.Items.AddRange(New Object() {"---S.I", "N/cu mm", "N/cu cm", "N/cu m", "Kg/cu mm", "Kg/cu cm", "Kg/cu m", "---F.P.S", "lb/cu in", "lb/cu ft", "Kips/cu in", "Kips/cu ft", "---British", "Tonnes/cu mm", "Tonnes/cu cm", "Tonnes/cu m"})
        Me.cbtod.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtod.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtod.Location = New System.Drawing.Point(197, 99)
        Me.cbtod.Name = "cbtod"
        Me.cbtod.Size = New System.Drawing.Size(71, 21)
        Me.cbtod.TabIndex = 92
        '
        'cbfromd
        '
        Me.cbfromd.CheckBoxes = False
        Me.cbfromd.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbfromd.DividerFormat = "---"
        Me.cbfromd.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfromd.FormattingEnabled = True
        Me.cbfromd.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbfromd.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbfromd.Items.AddRange(New Object() {"---S.I", "N/cu mm", "N/cu cm", "N/cu m", "Kg/cu mm", "Kg/cu cm", "Kg/cu m", "---F.P.S", "lb/cu in", "lb/cu ft", "Kips/cu in", "Kips/cu ft", "---British", "Tonnes/cu mm", "Tonnes/cu cm", "Tonnes/cu m"})
        Me.cbfromd.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbfromd.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbfromd.Location = New System.Drawing.Point(79, 99)
        Me.cbfromd.Name = "cbfromd"
        Me.cbfromd.Size = New System.Drawing.Size(71, 21)
        Me.cbfromd.TabIndex = 91
        '
        'Button32
        '
        Me.Button32.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button32.FlatAppearance.BorderSize = 0
        Me.Button32.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button32.Location = New System.Drawing.Point(236, 7)
        Me.Button32.Margin = New System.Windows.Forms.Padding(0)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(19, 20)
        Me.Button32.TabIndex = 85
        Me.Button32.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button20.FlatAppearance.BorderSize = 0
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button20.Location = New System.Drawing.Point(255, 7)
        Me.Button20.Margin = New System.Windows.Forms.Padding(0)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(19, 20)
        Me.Button20.TabIndex = 83
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button8.FlatAppearance.BorderSize = 0
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button8.Location = New System.Drawing.Point(274, 7)
        Me.Button8.Margin = New System.Windows.Forms.Padding(0)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(19, 20)
        Me.Button8.TabIndex = 78
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label20.Image = Global.Super_Beam_Calc.My.Resources.Resources.Cancel
        Me.Label20.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label20.Location = New System.Drawing.Point(319, 5)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(20, 21)
        Me.Label20.TabIndex = 66
        '
        'btnd
        '
        Me.btnd.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnd.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnd.Caption = "Change Density"
        Me.btnd.ContrastBlue = 100
        Me.btnd.ContrastGreen = 100
        Me.btnd.ContrastRed = 100
        Me.btnd.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnd.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btnd, "Click this button to convert Density from one unit to another")
        Me.btnd.Image = Nothing
        Me.btnd.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnd.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnd.Location = New System.Drawing.Point(127, 141)
        Me.btnd.Margin = New System.Windows.Forms.Padding(0)
        Me.btnd.Name = "btnd"
        Me.HelpProvider1.SetShowHelp(Me.btnd, True)
        Me.btnd.Size = New System.Drawing.Size(93, 31)
        Me.btnd.Style = UFlatButton.ButtonStyle.Normal
        Me.btnd.TabIndex = 41
        Me.ToolTip1.SetToolTip(Me.btnd, "Converts force from one unit to another.")
        '
        'txtresd
        '
        Me.txtresd.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtresd.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresd.Location = New System.Drawing.Point(89, 192)
        Me.txtresd.Multiline = True
        Me.txtresd.Name = "txtresd"
        Me.txtresd.ReadOnly = True
        Me.txtresd.Size = New System.Drawing.Size(167, 20)
        Me.txtresd.TabIndex = 40
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(10, 190)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(84, 20)
        Me.Label21.TabIndex = 39
        Me.Label21.Text = "Result is:"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(39, 59)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(41, 16)
        Me.Label22.TabIndex = 37
        Me.Label22.Text = "Input"
        '
        'txtind
        '
        Me.txtind.AllowDrop = True
        Me.txtind.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtind.Location = New System.Drawing.Point(89, 55)
        Me.txtind.Name = "txtind"
        Me.txtind.Size = New System.Drawing.Size(167, 20)
        Me.txtind.TabIndex = 38
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(154, 99)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(38, 23)
        Me.PictureBox8.TabIndex = 36
        Me.PictureBox8.TabStop = False
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(39, 105)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(34, 13)
        Me.Label31.TabIndex = 35
        Me.Label31.Text = "From"
        '
        'TabPage7
        '
        Me.TabPage7.Controls.Add(Me.gp7)
        Me.TabPage7.Location = New System.Drawing.Point(4, 40)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(311, 296)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "Power"
        Me.TabPage7.UseVisualStyleBackColor = True
        '
        'gp7
        '
        Me.gp7.BorderWidth = 6
        Me.gp7.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp7.Controls.Add(Me.cbtop)
        Me.gp7.Controls.Add(Me.cbfromp)
        Me.gp7.Controls.Add(Me.Button33)
        Me.gp7.Controls.Add(Me.Button21)
        Me.gp7.Controls.Add(Me.Button9)
        Me.gp7.Controls.Add(Me.Label23)
        Me.gp7.Controls.Add(Me.btnp)
        Me.gp7.Controls.Add(Me.txtresp)
        Me.gp7.Controls.Add(Me.Label24)
        Me.gp7.Controls.Add(Me.Label25)
        Me.gp7.Controls.Add(Me.txtinp)
        Me.gp7.Controls.Add(Me.PictureBox9)
        Me.gp7.Controls.Add(Me.Label32)
        Me.gp7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gp7.Location = New System.Drawing.Point(3, 3)
        Me.gp7.Name = "gp7"
        Me.gp7.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.gp7.Size = New System.Drawing.Size(305, 290)
        Me.gp7.TabIndex = 1
        Me.gp7.TabStop = False
        Me.gp7.Text = "Power Conversion"
        Me.gp7.ToolbarWidth = 110
        '
        'cbtop
        '
        Me.cbtop.CheckBoxes = False
        Me.cbtop.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtop.DividerFormat = "---"
        Me.cbtop.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtop.FormattingEnabled = True
        Me.cbtop.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtop.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtop.Items.AddRange(New Object() {"---S.I", "w", "Kw", "Mw", "---F.P.S", "cal/s", "Kcal/h", "lb-ft / s", "lb-ft / min", "---British", "Btu/s", "Btu/h", "Horsepower", "Erg/s"})
        Me.cbtop.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtop.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtop.Location = New System.Drawing.Point(196, 99)
        Me.cbtop.Name = "cbtop"
        Me.cbtop.Size = New System.Drawing.Size(60, 21)
        Me.cbtop.TabIndex = 91
        '
        'cbfromp
        '
        Me.cbfromp.CheckBoxes = False
        Me.cbfromp.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbfromp.DividerFormat = "---"
        Me.cbfromp.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfromp.FormattingEnabled = True
        Me.cbfromp.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbfromp.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbfromp.Items.AddRange(New Object() {"---S.I", "w", "Kw", "Mw", "---F.P.S", "cal/s", "Kcal/h", "lb-ft / s", "lb-ft / min", "---British", "Btu/s", "Btu/h", "Horsepower", "Erg/s"})
        Me.cbfromp.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbfromp.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbfromp.Location = New System.Drawing.Point(89, 99)
        Me.cbfromp.Name = "cbfromp"
        Me.cbfromp.Size = New System.Drawing.Size(60, 21)
        Me.cbfromp.TabIndex = 90
        '
        'Button33
        '
        Me.Button33.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button33.FlatAppearance.BorderSize = 0
        Me.Button33.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button33.Location = New System.Drawing.Point(236, 7)
        Me.Button33.Margin = New System.Windows.Forms.Padding(0)
        Me.Button33.Name = "Button33"
        Me.Button33.Size = New System.Drawing.Size(19, 20)
        Me.Button33.TabIndex = 85
        Me.Button33.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button21.FlatAppearance.BorderSize = 0
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button21.Location = New System.Drawing.Point(255, 7)
        Me.Button21.Margin = New System.Windows.Forms.Padding(0)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(19, 20)
        Me.Button21.TabIndex = 83
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button9.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button9.FlatAppearance.BorderSize = 0
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button9.Location = New System.Drawing.Point(274, 7)
        Me.Button9.Margin = New System.Windows.Forms.Padding(0)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(19, 20)
        Me.Button9.TabIndex = 78
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label23.Image = Global.Super_Beam_Calc.My.Resources.Resources.Cancel
        Me.Label23.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label23.Location = New System.Drawing.Point(319, 5)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(20, 21)
        Me.Label23.TabIndex = 66
        '
        'btnp
        '
        Me.btnp.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnp.Caption = "Change Power"
        Me.btnp.ContrastBlue = 100
        Me.btnp.ContrastGreen = 100
        Me.btnp.ContrastRed = 100
        Me.btnp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnp.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btnp, "Click this button to convert force from one unit to another")
        Me.btnp.Image = Nothing
        Me.btnp.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnp.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnp.Location = New System.Drawing.Point(127, 141)
        Me.btnp.Margin = New System.Windows.Forms.Padding(0)
        Me.btnp.Name = "btnp"
        Me.HelpProvider1.SetShowHelp(Me.btnp, True)
        Me.btnp.Size = New System.Drawing.Size(88, 31)
        Me.btnp.Style = UFlatButton.ButtonStyle.Normal
        Me.btnp.TabIndex = 41
        '
        'txtresp
        '
        Me.txtresp.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtresp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresp.Location = New System.Drawing.Point(89, 192)
        Me.txtresp.Multiline = True
        Me.txtresp.Name = "txtresp"
        Me.txtresp.ReadOnly = True
        Me.txtresp.Size = New System.Drawing.Size(167, 20)
        Me.txtresp.TabIndex = 40
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(11, 190)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(84, 20)
        Me.Label24.TabIndex = 39
        Me.Label24.Text = "Result is:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(42, 59)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(41, 16)
        Me.Label25.TabIndex = 37
        Me.Label25.Text = "Input"
        '
        'txtinp
        '
        Me.txtinp.AllowDrop = True
        Me.txtinp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtinp.Location = New System.Drawing.Point(89, 55)
        Me.txtinp.Name = "txtinp"
        Me.txtinp.Size = New System.Drawing.Size(167, 20)
        Me.txtinp.TabIndex = 38
        '
        'PictureBox9
        '
        Me.PictureBox9.Image = CType(resources.GetObject("PictureBox9.Image"), System.Drawing.Image)
        Me.PictureBox9.Location = New System.Drawing.Point(153, 99)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(39, 23)
        Me.PictureBox9.TabIndex = 36
        Me.PictureBox9.TabStop = False
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(49, 107)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(34, 13)
        Me.Label32.TabIndex = 35
        Me.Label32.Text = "From"
        '
        'TabPage8
        '
        Me.TabPage8.Controls.Add(Me.gp8)
        Me.TabPage8.Location = New System.Drawing.Point(4, 40)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(311, 296)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "Area"
        Me.TabPage8.UseVisualStyleBackColor = True
        '
        'gp8
        '
        Me.gp8.BorderWidth = 6
        Me.gp8.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp8.Controls.Add(Me.cbtoa)
        Me.gp8.Controls.Add(Me.cbfroma)
        Me.gp8.Controls.Add(Me.Button34)
        Me.gp8.Controls.Add(Me.Button22)
        Me.gp8.Controls.Add(Me.Button10)
        Me.gp8.Controls.Add(Me.Label33)
        Me.gp8.Controls.Add(Me.btna)
        Me.gp8.Controls.Add(Me.txtresa)
        Me.gp8.Controls.Add(Me.Label34)
        Me.gp8.Controls.Add(Me.Label35)
        Me.gp8.Controls.Add(Me.txtina)
        Me.gp8.Controls.Add(Me.PictureBox10)
        Me.gp8.Controls.Add(Me.Label36)
        Me.gp8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gp8.Location = New System.Drawing.Point(3, 3)
        Me.gp8.Name = "gp8"
        Me.gp8.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.gp8.Size = New System.Drawing.Size(305, 290)
        Me.gp8.TabIndex = 1
        Me.gp8.TabStop = False
        Me.gp8.Text = "Area Conversion"
        Me.gp8.ToolbarWidth = 110
        '
        'cbtoa
        '
        Me.cbtoa.CheckBoxes = False
        Me.cbtoa.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtoa.DividerFormat = "---"
        Me.cbtoa.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtoa.FormattingEnabled = True
        Me.cbtoa.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtoa.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtoa.Items.AddRange(New Object() {"---S.I", "Sq mm", "Sq cm", "Sq m", "Sq Km", "---F.P.S", "Sq in", "Sq ft", "---British", "Sq yd", "Sq mile", "Hectare", "Acre"})
        Me.cbtoa.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtoa.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtoa.Location = New System.Drawing.Point(196, 99)
        Me.cbtoa.Name = "cbtoa"
        Me.cbtoa.Size = New System.Drawing.Size(60, 21)
        Me.cbtoa.TabIndex = 92
        '
        'cbfroma
        '
        Me.cbfroma.CheckBoxes = False
        Me.cbfroma.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbfroma.DividerFormat = "---"
        Me.cbfroma.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfroma.FormattingEnabled = True
        Me.cbfroma.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbfroma.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbfroma.Items.AddRange(New Object() {"---S.I", "Sq mm", "Sq cm", "Sq m", "Sq Km", "---F.P.S", "Sq in", "Sq ft", "---British", "Sq yd", "Sq mile", "Hectare", "Acre"})
        Me.cbfroma.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbfroma.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbfroma.Location = New System.Drawing.Point(89, 99)
        Me.cbfroma.Name = "cbfroma"
        Me.cbfroma.Size = New System.Drawing.Size(60, 21)
        Me.cbfroma.TabIndex = 91
        '
        'Button34
        '
        Me.Button34.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button34.FlatAppearance.BorderSize = 0
        Me.Button34.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button34.Location = New System.Drawing.Point(236, 7)
        Me.Button34.Margin = New System.Windows.Forms.Padding(0)
        Me.Button34.Name = "Button34"
        Me.Button34.Size = New System.Drawing.Size(19, 20)
        Me.Button34.TabIndex = 85
        Me.Button34.UseVisualStyleBackColor = True
        '
        'Button22
        '
        Me.Button22.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button22.FlatAppearance.BorderSize = 0
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button22.Location = New System.Drawing.Point(255, 7)
        Me.Button22.Margin = New System.Windows.Forms.Padding(0)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(19, 20)
        Me.Button22.TabIndex = 83
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button10
        '
        Me.Button10.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button10.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button10.FlatAppearance.BorderSize = 0
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button10.Location = New System.Drawing.Point(274, 7)
        Me.Button10.Margin = New System.Windows.Forms.Padding(0)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(19, 20)
        Me.Button10.TabIndex = 78
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.FromArgb(CType(CType(222, Byte), Integer), CType(CType(222, Byte), Integer), CType(CType(190, Byte), Integer))
        Me.Label33.Image = Global.Super_Beam_Calc.My.Resources.Resources.Cancel
        Me.Label33.ImageAlign = System.Drawing.ContentAlignment.TopLeft
        Me.Label33.Location = New System.Drawing.Point(319, 5)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(20, 21)
        Me.Label33.TabIndex = 66
        '
        'btna
        '
        Me.btna.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btna.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btna.Caption = "Change Area"
        Me.btna.ContrastBlue = 100
        Me.btna.ContrastGreen = 100
        Me.btna.ContrastRed = 100
        Me.btna.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btna.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btna, "Click this button to convert force from one unit to another")
        Me.btna.Image = Nothing
        Me.btna.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btna.ImageSize = New System.Drawing.Size(32, 32)
        Me.btna.Location = New System.Drawing.Point(126, 141)
        Me.btna.Margin = New System.Windows.Forms.Padding(0)
        Me.btna.Name = "btna"
        Me.HelpProvider1.SetShowHelp(Me.btna, True)
        Me.btna.Size = New System.Drawing.Size(88, 31)
        Me.btna.Style = UFlatButton.ButtonStyle.Normal
        Me.btna.TabIndex = 41
        '
        'txtresa
        '
        Me.txtresa.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtresa.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtresa.Location = New System.Drawing.Point(89, 192)
        Me.txtresa.Multiline = True
        Me.txtresa.Name = "txtresa"
        Me.txtresa.ReadOnly = True
        Me.txtresa.Size = New System.Drawing.Size(167, 20)
        Me.txtresa.TabIndex = 40
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.Location = New System.Drawing.Point(10, 190)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(84, 20)
        Me.Label34.TabIndex = 39
        Me.Label34.Text = "Result is:"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(42, 59)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(41, 16)
        Me.Label35.TabIndex = 37
        Me.Label35.Text = "Input"
        '
        'txtina
        '
        Me.txtina.AllowDrop = True
        Me.txtina.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtina.Location = New System.Drawing.Point(89, 55)
        Me.txtina.Name = "txtina"
        Me.txtina.Size = New System.Drawing.Size(167, 20)
        Me.txtina.TabIndex = 38
        '
        'PictureBox10
        '
        Me.PictureBox10.Image = CType(resources.GetObject("PictureBox10.Image"), System.Drawing.Image)
        Me.PictureBox10.Location = New System.Drawing.Point(153, 99)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(39, 23)
        Me.PictureBox10.TabIndex = 36
        Me.PictureBox10.TabStop = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.Location = New System.Drawing.Point(49, 107)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(34, 13)
        Me.Label36.TabIndex = 35
        Me.Label36.Text = "From"
        '
        'TabPage9
        '
        Me.TabPage9.Controls.Add(Me.gp9)
        Me.TabPage9.Location = New System.Drawing.Point(4, 40)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(311, 296)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "Time"
        Me.TabPage9.UseVisualStyleBackColor = True
        '
        'gp9
        '
        Me.gp9.BorderWidth = 6
        Me.gp9.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp9.Controls.Add(Me.cbtot)
        Me.gp9.Controls.Add(Me.cbfromt)
        Me.gp9.Controls.Add(Me.Button35)
        Me.gp9.Controls.Add(Me.Button23)
        Me.gp9.Controls.Add(Me.Button11)
        Me.gp9.Controls.Add(Me.btnt)
        Me.gp9.Controls.Add(Me.txtrest)
        Me.gp9.Controls.Add(Me.Label26)
        Me.gp9.Controls.Add(Me.Label37)
        Me.gp9.Controls.Add(Me.txtint)
        Me.gp9.Controls.Add(Me.PictureBox11)
        Me.gp9.Controls.Add(Me.Label38)
        Me.gp9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpProvider1.SetHelpString(Me.gp9, "Groupbox for Time Conversion.")
        Me.gp9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.gp9.Location = New System.Drawing.Point(0, 0)
        Me.gp9.Name = "gp9"
        Me.gp9.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.HelpProvider1.SetShowHelp(Me.gp9, True)
        Me.gp9.Size = New System.Drawing.Size(311, 296)
        Me.gp9.TabIndex = 1
        Me.gp9.TabStop = False
        Me.gp9.Text = "Time Conversion"
        Me.gp9.ToolbarWidth = 110
        Me.ToolTip1.SetToolTip(Me.gp9, "Time Conversion")
        '
        'cbtot
        '
        Me.cbtot.CheckBoxes = False
        Me.cbtot.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtot.DividerFormat = "---"
        Me.cbtot.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtot.FormattingEnabled = True
        Me.cbtot.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtot.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtot.Items.AddRange(New Object() {"---S.I", "milliseconds", "sec", "Min", "Hours", "---F.P.S", "Days", "Weeks", "Fortnight", "Months", "---British", "Years", "Lunar Months"})
        Me.cbtot.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtot.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtot.Location = New System.Drawing.Point(197, 99)
        Me.cbtot.Name = "cbtot"
        Me.cbtot.Size = New System.Drawing.Size(75, 21)
        Me.cbtot.TabIndex = 93
        '
        'cbfromt
        '
        Me.cbfromt.CheckBoxes = False
        Me.cbfromt.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbfromt.DividerFormat = "---"
        Me.cbfromt.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfromt.FormattingEnabled = True
        Me.cbfromt.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbfromt.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbfromt.Items.AddRange(New Object() {"---S.I", "milliseconds", "sec", "Min", "Hours", "---F.P.S", "Days", "Weeks", "Fortnight", "Months", "---British", "Years", "Lunar Months"})
        Me.cbfromt.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbfromt.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbfromt.Location = New System.Drawing.Point(77, 99)
        Me.cbfromt.Name = "cbfromt"
        Me.cbfromt.Size = New System.Drawing.Size(75, 21)
        Me.cbfromt.TabIndex = 92
        '
        'Button35
        '
        Me.Button35.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button35.FlatAppearance.BorderSize = 0
        Me.Button35.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button35.Location = New System.Drawing.Point(234, 7)
        Me.Button35.Margin = New System.Windows.Forms.Padding(0)
        Me.Button35.Name = "Button35"
        Me.Button35.Size = New System.Drawing.Size(19, 20)
        Me.Button35.TabIndex = 85
        Me.ToolTip1.SetToolTip(Me.Button35, "Return to Beam Calc")
        Me.Button35.UseVisualStyleBackColor = True
        '
        'Button23
        '
        Me.Button23.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button23.FlatAppearance.BorderSize = 0
        Me.HelpProvider1.SetHelpString(Me.Button23, "Closes the groupbox of Force Conversion.")
        Me.Button23.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button23.Location = New System.Drawing.Point(253, 7)
        Me.Button23.Margin = New System.Windows.Forms.Padding(0)
        Me.Button23.Name = "Button23"
        Me.HelpProvider1.SetShowHelp(Me.Button23, True)
        Me.Button23.Size = New System.Drawing.Size(19, 20)
        Me.Button23.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.Button23, "See Log of beam Calc")
        Me.Button23.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button11.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button11.FlatAppearance.BorderSize = 0
        Me.HelpProvider1.SetHelpString(Me.Button11, "Closes the groupbox of Force Conversion.")
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button11.Location = New System.Drawing.Point(274, 7)
        Me.Button11.Margin = New System.Windows.Forms.Padding(0)
        Me.Button11.Name = "Button11"
        Me.HelpProvider1.SetShowHelp(Me.Button11, True)
        Me.Button11.Size = New System.Drawing.Size(19, 20)
        Me.Button11.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.Button11, "Close.")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'btnt
        '
        Me.btnt.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnt.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnt.Caption = "Change Time"
        Me.btnt.ContrastBlue = 100
        Me.btnt.ContrastGreen = 100
        Me.btnt.ContrastRed = 100
        Me.btnt.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnt.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btnt, "Click this button to convert force from one unit to another")
        Me.btnt.Image = Nothing
        Me.btnt.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnt.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnt.Location = New System.Drawing.Point(129, 141)
        Me.btnt.Margin = New System.Windows.Forms.Padding(0)
        Me.btnt.Name = "btnt"
        Me.HelpProvider1.SetShowHelp(Me.btnt, True)
        Me.btnt.Size = New System.Drawing.Size(88, 31)
        Me.btnt.Style = UFlatButton.ButtonStyle.Normal
        Me.btnt.TabIndex = 41
        '
        'txtrest
        '
        Me.txtrest.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtrest.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.txtrest, "This is the resulted conversion")
        Me.txtrest.Location = New System.Drawing.Point(91, 192)
        Me.txtrest.Multiline = True
        Me.txtrest.Name = "txtrest"
        Me.txtrest.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.txtrest, True)
        Me.txtrest.Size = New System.Drawing.Size(167, 20)
        Me.txtrest.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.txtrest, "Displays the result after conversion.")
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(11, 187)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(84, 20)
        Me.Label26.TabIndex = 39
        Me.Label26.Text = "Result is:"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.Location = New System.Drawing.Point(40, 59)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(41, 16)
        Me.Label37.TabIndex = 37
        Me.Label37.Text = "Input"
        '
        'txtint
        '
        Me.txtint.AllowDrop = True
        Me.txtint.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.txtint, "Input numeric values to have conversion between different units of force.")
        Me.txtint.Location = New System.Drawing.Point(91, 55)
        Me.txtint.Name = "txtint"
        Me.HelpProvider1.SetShowHelp(Me.txtint, True)
        Me.txtint.Size = New System.Drawing.Size(167, 20)
        Me.txtint.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.txtint, "Input Textbox.")
        '
        'PictureBox11
        '
        Me.HelpProvider1.SetHelpString(Me.PictureBox11, "Points towards the units to which conversion is made.")
        Me.PictureBox11.Image = CType(resources.GetObject("PictureBox11.Image"), System.Drawing.Image)
        Me.PictureBox11.Location = New System.Drawing.Point(155, 99)
        Me.PictureBox11.Name = "PictureBox11"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox11, True)
        Me.PictureBox11.Size = New System.Drawing.Size(39, 23)
        Me.PictureBox11.TabIndex = 36
        Me.PictureBox11.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox11, "To...")
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(40, 107)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(34, 13)
        Me.Label38.TabIndex = 35
        Me.Label38.Text = "From"
        '
        'TabPage10
        '
        Me.TabPage10.Controls.Add(Me.gp10)
        Me.TabPage10.Location = New System.Drawing.Point(4, 40)
        Me.TabPage10.Name = "TabPage10"
        Me.TabPage10.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage10.Size = New System.Drawing.Size(311, 296)
        Me.TabPage10.TabIndex = 9
        Me.TabPage10.Text = "Vol"
        Me.TabPage10.UseVisualStyleBackColor = True
        '
        'gp10
        '
        Me.gp10.BorderWidth = 6
        Me.gp10.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp10.Controls.Add(Me.cbtov)
        Me.gp10.Controls.Add(Me.cbfromv)
        Me.gp10.Controls.Add(Me.Button36)
        Me.gp10.Controls.Add(Me.Button24)
        Me.gp10.Controls.Add(Me.PictureBox12)
        Me.gp10.Controls.Add(Me.Label41)
        Me.gp10.Controls.Add(Me.Button12)
        Me.gp10.Controls.Add(Me.btnv)
        Me.gp10.Controls.Add(Me.txtresv)
        Me.gp10.Controls.Add(Me.txtinv)
        Me.gp10.Controls.Add(Me.Label39)
        Me.gp10.Controls.Add(Me.Label40)
        Me.gp10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpProvider1.SetHelpString(Me.gp10, "Groupbox for Volume Conversion.")
        Me.gp10.Location = New System.Drawing.Point(3, 3)
        Me.gp10.Name = "gp10"
        Me.gp10.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.HelpProvider1.SetShowHelp(Me.gp10, True)
        Me.gp10.Size = New System.Drawing.Size(305, 290)
        Me.gp10.TabIndex = 2
        Me.gp10.TabStop = False
        Me.gp10.Text = "Volumetric Conversion"
        Me.gp10.ToolbarWidth = 110
        Me.ToolTip1.SetToolTip(Me.gp10, "Volumetric Conversion")
        '
        'cbtov
        '
        Me.cbtov.CheckBoxes = False
        Me.cbtov.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtov.DividerFormat = "---"
        Me.cbtov.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtov.FormattingEnabled = True
        Me.cbtov.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtov.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtov.Items.AddRange(New Object() {"---S.I", "cu mm", "cu cm", "cu m", "cu Km", "---F.P.S", "cu in", "cu ft", "---British", "millilitres", "Litres", "cu miles"})
        Me.cbtov.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtov.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtov.Location = New System.Drawing.Point(201, 101)
        Me.cbtov.Name = "cbtov"
        Me.cbtov.Size = New System.Drawing.Size(60, 21)
        Me.cbtov.TabIndex = 94
        '
        'cbfromv
        '
        Me.cbfromv.CheckBoxes = False
        Me.cbfromv.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbfromv.DividerFormat = "---"
        Me.cbfromv.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfromv.FormattingEnabled = True
        Me.cbfromv.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbfromv.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbfromv.Items.AddRange(New Object() {"---S.I", "cu mm", "cu cm", "cu m", "cu Km", "---F.P.S", "cu in", "cu ft", "---British", "millilitres", "Litres", "cu miles"})
        Me.cbfromv.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbfromv.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbfromv.Location = New System.Drawing.Point(91, 101)
        Me.cbfromv.Name = "cbfromv"
        Me.cbfromv.Size = New System.Drawing.Size(60, 21)
        Me.cbfromv.TabIndex = 93
        '
        'Button36
        '
        Me.Button36.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button36.FlatAppearance.BorderSize = 0
        Me.Button36.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button36.Location = New System.Drawing.Point(236, 7)
        Me.Button36.Margin = New System.Windows.Forms.Padding(0)
        Me.Button36.Name = "Button36"
        Me.Button36.Size = New System.Drawing.Size(19, 20)
        Me.Button36.TabIndex = 85
        Me.ToolTip1.SetToolTip(Me.Button36, "Return to Beam Calc")
        Me.Button36.UseVisualStyleBackColor = True
        '
        'Button24
        '
        Me.Button24.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button24.FlatAppearance.BorderSize = 0
        Me.HelpProvider1.SetHelpString(Me.Button24, "Closes the groupbox of Force Conversion.")
        Me.Button24.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button24.Location = New System.Drawing.Point(255, 7)
        Me.Button24.Margin = New System.Windows.Forms.Padding(0)
        Me.Button24.Name = "Button24"
        Me.HelpProvider1.SetShowHelp(Me.Button24, True)
        Me.Button24.Size = New System.Drawing.Size(19, 20)
        Me.Button24.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.Button24, "See Log of beam Calc")
        Me.Button24.UseVisualStyleBackColor = True
        '
        'PictureBox12
        '
        Me.HelpProvider1.SetHelpString(Me.PictureBox12, "Points towards the units to which conversion is made.")
        Me.PictureBox12.Image = CType(resources.GetObject("PictureBox12.Image"), System.Drawing.Image)
        Me.PictureBox12.Location = New System.Drawing.Point(157, 99)
        Me.PictureBox12.Name = "PictureBox12"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox12, True)
        Me.PictureBox12.Size = New System.Drawing.Size(38, 23)
        Me.PictureBox12.TabIndex = 82
        Me.PictureBox12.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox12, "To...")
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(47, 104)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(34, 13)
        Me.Label41.TabIndex = 81
        Me.Label41.Text = "From"
        '
        'Button12
        '
        Me.Button12.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button12.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button12.FlatAppearance.BorderSize = 0
        Me.HelpProvider1.SetHelpString(Me.Button12, "Closes the groupbox of Force Conversion.")
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button12.Location = New System.Drawing.Point(274, 7)
        Me.Button12.Margin = New System.Windows.Forms.Padding(0)
        Me.Button12.Name = "Button12"
        Me.HelpProvider1.SetShowHelp(Me.Button12, True)
        Me.Button12.Size = New System.Drawing.Size(19, 20)
        Me.Button12.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.Button12, "Close.")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'btnv
        '
        Me.btnv.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnv.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnv.Caption = "Change Volume"
        Me.btnv.ContrastBlue = 100
        Me.btnv.ContrastGreen = 100
        Me.btnv.ContrastRed = 100
        Me.btnv.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnv.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btnv, "Click this button to convert force from one unit to another")
        Me.btnv.Image = Nothing
        Me.btnv.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnv.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnv.Location = New System.Drawing.Point(129, 141)
        Me.btnv.Margin = New System.Windows.Forms.Padding(0)
        Me.btnv.Name = "btnv"
        Me.HelpProvider1.SetShowHelp(Me.btnv, True)
        Me.btnv.Size = New System.Drawing.Size(88, 31)
        Me.btnv.Style = UFlatButton.ButtonStyle.Normal
        Me.btnv.TabIndex = 41
        '
        'txtresv
        '
        Me.txtresv.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtresv.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.txtresv, "This is the resulted conversion")
        Me.txtresv.Location = New System.Drawing.Point(91, 192)
        Me.txtresv.Multiline = True
        Me.txtresv.Name = "txtresv"
        Me.txtresv.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.txtresv, True)
        Me.txtresv.Size = New System.Drawing.Size(167, 20)
        Me.txtresv.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.txtresv, "Displays the result after conversion.")
        '
        'txtinv
        '
        Me.txtinv.AllowDrop = True
        Me.txtinv.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.txtinv, "Input numeric values to have conversion between different units of force.")
        Me.txtinv.Location = New System.Drawing.Point(91, 55)
        Me.txtinv.Name = "txtinv"
        Me.HelpProvider1.SetShowHelp(Me.txtinv, True)
        Me.txtinv.Size = New System.Drawing.Size(167, 20)
        Me.txtinv.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.txtinv, "Input Textbox.")
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(11, 187)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(84, 20)
        Me.Label39.TabIndex = 39
        Me.Label39.Text = "Result is:"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(40, 59)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 16)
        Me.Label40.TabIndex = 37
        Me.Label40.Text = "Input"
        '
        'TabPage11
        '
        Me.TabPage11.Controls.Add(Me.gp11)
        Me.TabPage11.Location = New System.Drawing.Point(4, 40)
        Me.TabPage11.Name = "TabPage11"
        Me.TabPage11.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage11.Size = New System.Drawing.Size(311, 296)
        Me.TabPage11.TabIndex = 10
        Me.TabPage11.Text = "Speed"
        Me.TabPage11.UseVisualStyleBackColor = True
        '
        'gp11
        '
        Me.gp11.BorderWidth = 6
        Me.gp11.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp11.Controls.Add(Me.cbtosp)
        Me.gp11.Controls.Add(Me.cbfromsp)
        Me.gp11.Controls.Add(Me.Button37)
        Me.gp11.Controls.Add(Me.Button25)
        Me.gp11.Controls.Add(Me.PictureBox13)
        Me.gp11.Controls.Add(Me.Label42)
        Me.gp11.Controls.Add(Me.Button13)
        Me.gp11.Controls.Add(Me.btnsp)
        Me.gp11.Controls.Add(Me.txtressp)
        Me.gp11.Controls.Add(Me.Label43)
        Me.gp11.Controls.Add(Me.Label44)
        Me.gp11.Controls.Add(Me.txtinsp)
        Me.gp11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpProvider1.SetHelpString(Me.gp11, "Groupbox for Speed Conversion.")
        Me.gp11.Location = New System.Drawing.Point(3, 3)
        Me.gp11.Name = "gp11"
        Me.gp11.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.HelpProvider1.SetShowHelp(Me.gp11, True)
        Me.gp11.Size = New System.Drawing.Size(305, 290)
        Me.gp11.TabIndex = 3
        Me.gp11.TabStop = False
        Me.gp11.Text = "Time Conversion"
        Me.gp11.ToolbarWidth = 110
        Me.ToolTip1.SetToolTip(Me.gp11, "Time Conversion")
        '
        'cbtosp
        '
        Me.cbtosp.CheckBoxes = False
        Me.cbtosp.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbtosp.DividerFormat = "---"
        Me.cbtosp.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbtosp.FormattingEnabled = True
        Me.cbtosp.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbtosp.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbtosp.Items.AddRange(New Object() {"---S.I", "cm/s", "cm/min", "cm/h", "m/s", "m/min", "m/h", "Km/s", "Km/h", "---F.P.S", "in/s", "in/h", "ft/s", "ft/min", "ft/h", "---British", "miles/h", "miles/s"})
        Me.cbtosp.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbtosp.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbtosp.Location = New System.Drawing.Point(198, 98)
        Me.cbtosp.Name = "cbtosp"
        Me.cbtosp.Size = New System.Drawing.Size(60, 21)
        Me.cbtosp.TabIndex = 95
        '
        'cbfromsp
        '
        Me.cbfromsp.CheckBoxes = False
        Me.cbfromsp.Checked = System.Windows.Forms.CheckState.Unchecked
        Me.cbfromsp.DividerFormat = "---"
        Me.cbfromsp.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.cbfromsp.FormattingEnabled = True
        Me.cbfromsp.GridColor = System.Drawing.Color.FromArgb(CType(CType(240, Byte), Integer), CType(CType(248, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.cbfromsp.GroupColor = System.Drawing.SystemColors.WindowText
        Me.cbfromsp.Items.AddRange(New Object() {"---S.I", "cm/s", "cm/min", "cm/h", "m/s", "m/min", "m/h", "Km/s", "Km/h", "---F.P.S", "in/s", "in/h", "ft/s", "ft/min", "ft/h", "---British", "miles/h", "miles/s"})
        Me.cbfromsp.ItemSeparator1 = Global.Microsoft.VisualBasic.ChrW(44)
        Me.cbfromsp.ItemSeparator2 = Global.Microsoft.VisualBasic.ChrW(38)
        Me.cbfromsp.Location = New System.Drawing.Point(91, 98)
        Me.cbfromsp.Name = "cbfromsp"
        Me.cbfromsp.Size = New System.Drawing.Size(60, 21)
        Me.cbfromsp.TabIndex = 94
        '
        'Button37
        '
        Me.Button37.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button37.FlatAppearance.BorderSize = 0
        Me.Button37.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button37.Location = New System.Drawing.Point(236, 7)
        Me.Button37.Margin = New System.Windows.Forms.Padding(0)
        Me.Button37.Name = "Button37"
        Me.Button37.Size = New System.Drawing.Size(19, 20)
        Me.Button37.TabIndex = 85
        Me.ToolTip1.SetToolTip(Me.Button37, "Return to Beam Calc")
        Me.Button37.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button25.FlatAppearance.BorderSize = 0
        Me.HelpProvider1.SetHelpString(Me.Button25, "Closes the groupbox of Force Conversion.")
        Me.Button25.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button25.Location = New System.Drawing.Point(255, 7)
        Me.Button25.Margin = New System.Windows.Forms.Padding(0)
        Me.Button25.Name = "Button25"
        Me.HelpProvider1.SetShowHelp(Me.Button25, True)
        Me.Button25.Size = New System.Drawing.Size(19, 20)
        Me.Button25.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.Button25, "See Log of beam Calc")
        Me.Button25.UseVisualStyleBackColor = True
        '
        'PictureBox13
        '
        Me.HelpProvider1.SetHelpString(Me.PictureBox13, "Points towards the units to which conversion is made.")
        Me.PictureBox13.Image = CType(resources.GetObject("PictureBox13.Image"), System.Drawing.Image)
        Me.PictureBox13.Location = New System.Drawing.Point(155, 98)
        Me.PictureBox13.Name = "PictureBox13"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox13, True)
        Me.PictureBox13.Size = New System.Drawing.Size(38, 23)
        Me.PictureBox13.TabIndex = 82
        Me.PictureBox13.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox13, "To...")
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(47, 103)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(34, 13)
        Me.Label42.TabIndex = 81
        Me.Label42.Text = "From"
        '
        'Button13
        '
        Me.Button13.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button13.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button13.FlatAppearance.BorderSize = 0
        Me.HelpProvider1.SetHelpString(Me.Button13, "Closes the groupbox of Force Conversion.")
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button13.Location = New System.Drawing.Point(274, 7)
        Me.Button13.Margin = New System.Windows.Forms.Padding(0)
        Me.Button13.Name = "Button13"
        Me.HelpProvider1.SetShowHelp(Me.Button13, True)
        Me.Button13.Size = New System.Drawing.Size(19, 20)
        Me.Button13.TabIndex = 78
        Me.ToolTip1.SetToolTip(Me.Button13, "Close.")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'btnsp
        '
        Me.btnsp.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnsp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnsp.Caption = "Change Speed"
        Me.btnsp.ContrastBlue = 100
        Me.btnsp.ContrastGreen = 100
        Me.btnsp.ContrastRed = 100
        Me.btnsp.DialogResult = System.Windows.Forms.DialogResult.None
        Me.btnsp.ForeColor = System.Drawing.Color.Black
        Me.HelpProvider1.SetHelpString(Me.btnsp, "Click this button to convert force from one unit to another")
        Me.btnsp.Image = Nothing
        Me.btnsp.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnsp.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnsp.Location = New System.Drawing.Point(129, 141)
        Me.btnsp.Margin = New System.Windows.Forms.Padding(0)
        Me.btnsp.Name = "btnsp"
        Me.HelpProvider1.SetShowHelp(Me.btnsp, True)
        Me.btnsp.Size = New System.Drawing.Size(88, 31)
        Me.btnsp.Style = UFlatButton.ButtonStyle.Normal
        Me.btnsp.TabIndex = 41
        '
        'txtressp
        '
        Me.txtressp.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtressp.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.txtressp, "This is the resulted conversion")
        Me.txtressp.Location = New System.Drawing.Point(91, 192)
        Me.txtressp.Multiline = True
        Me.txtressp.Name = "txtressp"
        Me.txtressp.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.txtressp, True)
        Me.txtressp.Size = New System.Drawing.Size(167, 20)
        Me.txtressp.TabIndex = 40
        Me.ToolTip1.SetToolTip(Me.txtressp, "Displays the result after conversion.")
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.Location = New System.Drawing.Point(11, 187)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(84, 20)
        Me.Label43.TabIndex = 39
        Me.Label43.Text = "Result is:"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(40, 59)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(41, 16)
        Me.Label44.TabIndex = 37
        Me.Label44.Text = "Input"
        '
        'txtinsp
        '
        Me.txtinsp.AllowDrop = True
        Me.txtinsp.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.txtinsp, "Input numeric values to have conversion between different units of force.")
        Me.txtinsp.Location = New System.Drawing.Point(91, 55)
        Me.txtinsp.Name = "txtinsp"
        Me.HelpProvider1.SetShowHelp(Me.txtinsp, True)
        Me.txtinsp.Size = New System.Drawing.Size(167, 20)
        Me.txtinsp.TabIndex = 38
        Me.ToolTip1.SetToolTip(Me.txtinsp, "Input Textbox.")
        '
        'TabPage12
        '
        Me.TabPage12.Controls.Add(Me.gp12)
        Me.TabPage12.Location = New System.Drawing.Point(4, 40)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(311, 296)
        Me.TabPage12.TabIndex = 11
        Me.TabPage12.Text = "New Unit"
        Me.TabPage12.UseVisualStyleBackColor = True
        '
        'gp12
        '
        Me.gp12.BorderWidth = 6
        Me.gp12.ColorScheme = Trial.EnmColorScheme.Blue
        Me.gp12.Controls.Add(Me.Button38)
        Me.gp12.Controls.Add(Me.Button26)
        Me.gp12.Controls.Add(Me.Button14)
        Me.gp12.Controls.Add(Me.UFlatButton3)
        Me.gp12.Controls.Add(Me.Label45)
        Me.gp12.Controls.Add(Me.txtinnew)
        Me.gp12.Controls.Add(Me.Label46)
        Me.gp12.Controls.Add(Me.txtfac)
        Me.gp12.Controls.Add(Me.txtnewto)
        Me.gp12.Controls.Add(Me.txtnew)
        Me.gp12.Controls.Add(Me.PictureBox14)
        Me.gp12.Controls.Add(Me.Label47)
        Me.gp12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.HelpProvider1.SetHelpString(Me.gp12, "This groupbox provides an area in which you can convert the units(while knowing n" & _
                "ecessarily the conversion factor between them) which are not specified in this u" & _
                "niit conversion.")
        Me.gp12.Location = New System.Drawing.Point(3, 3)
        Me.gp12.Name = "gp12"
        Me.gp12.ShadowColor = System.Drawing.Color.FromArgb(CType(CType(142, Byte), Integer), CType(CType(143, Byte), Integer), CType(CType(116, Byte), Integer))
        Me.HelpProvider1.SetShowHelp(Me.gp12, True)
        Me.gp12.Size = New System.Drawing.Size(305, 290)
        Me.gp12.TabIndex = 0
        Me.gp12.TabStop = False
        Me.gp12.Text = "New Unit Conversion"
        Me.gp12.ToolbarWidth = 110
        Me.ToolTip1.SetToolTip(Me.gp12, "New Unit Conversion")
        '
        'Button38
        '
        Me.Button38.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.activity
        Me.Button38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button38.FlatAppearance.BorderSize = 0
        Me.Button38.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button38.Location = New System.Drawing.Point(236, 7)
        Me.Button38.Margin = New System.Windows.Forms.Padding(0)
        Me.Button38.Name = "Button38"
        Me.Button38.Size = New System.Drawing.Size(19, 20)
        Me.Button38.TabIndex = 85
        Me.ToolTip1.SetToolTip(Me.Button38, "Return to Beam Calc")
        Me.Button38.UseVisualStyleBackColor = True
        '
        'Button26
        '
        Me.Button26.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources.arrowDOWN
        Me.Button26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button26.FlatAppearance.BorderSize = 0
        Me.HelpProvider1.SetHelpString(Me.Button26, "Closes the groupbox of Force Conversion.")
        Me.Button26.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button26.Location = New System.Drawing.Point(255, 7)
        Me.Button26.Margin = New System.Windows.Forms.Padding(0)
        Me.Button26.Name = "Button26"
        Me.HelpProvider1.SetShowHelp(Me.Button26, True)
        Me.Button26.Size = New System.Drawing.Size(19, 20)
        Me.Button26.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.Button26, "See Log of beam Calc")
        Me.Button26.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackgroundImage = Global.Super_Beam_Calc.My.Resources.Resources._error
        Me.Button14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button14.FlatAppearance.BorderSize = 0
        Me.HelpProvider1.SetHelpString(Me.Button14, "Closes the groupbox of Force Conversion.")
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button14.Location = New System.Drawing.Point(274, 7)
        Me.Button14.Margin = New System.Windows.Forms.Padding(0)
        Me.Button14.Name = "Button14"
        Me.HelpProvider1.SetShowHelp(Me.Button14, True)
        Me.Button14.Size = New System.Drawing.Size(19, 20)
        Me.Button14.TabIndex = 79
        Me.ToolTip1.SetToolTip(Me.Button14, "Close.")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'UFlatButton3
        '
        Me.UFlatButton3.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UFlatButton3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.UFlatButton3.Caption = "Change Units"
        Me.UFlatButton3.ContrastBlue = 100
        Me.UFlatButton3.ContrastGreen = 100
        Me.UFlatButton3.ContrastRed = 100
        Me.UFlatButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UFlatButton3.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.UFlatButton3, "Performs the function of conversion")
        Me.UFlatButton3.Image = Global.Super_Beam_Calc.My.Resources.Resources.A_Sort_Md_N
        Me.UFlatButton3.ImageAlign = UFlatButton.ImagePosition.Left
        Me.UFlatButton3.ImageSize = New System.Drawing.Size(32, 32)
        Me.UFlatButton3.Location = New System.Drawing.Point(103, 200)
        Me.UFlatButton3.Name = "UFlatButton3"
        Me.HelpProvider1.SetShowHelp(Me.UFlatButton3, True)
        Me.UFlatButton3.Size = New System.Drawing.Size(100, 38)
        Me.UFlatButton3.Style = UFlatButton.ButtonStyle.Normal
        Me.UFlatButton3.TabIndex = 73
        Me.ToolTip1.SetToolTip(Me.UFlatButton3, "Change Units")
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(230, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.Label45.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(62, 70)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(34, 15)
        Me.Label45.TabIndex = 72
        Me.Label45.Text = "Input"
        '
        'txtinnew
        '
        Me.HelpProvider1.SetHelpString(Me.txtinnew, "Type the value from which to convert.")
        Me.txtinnew.Location = New System.Drawing.Point(103, 68)
        Me.txtinnew.Name = "txtinnew"
        Me.HelpProvider1.SetShowHelp(Me.txtinnew, True)
        Me.txtinnew.Size = New System.Drawing.Size(100, 20)
        Me.txtinnew.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.txtinnew, "Input Textbox.")
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(220, Byte), Integer), CType(CType(176, Byte), Integer))
        Me.Label46.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(62, 159)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(38, 15)
        Me.Label46.TabIndex = 70
        Me.Label46.Text = "Factor"
        '
        'txtfac
        '
        Me.txtfac.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.txtfac, "Type the multiplicative factor between the two units.")
        Me.txtfac.Location = New System.Drawing.Point(103, 155)
        Me.txtfac.Name = "txtfac"
        Me.HelpProvider1.SetShowHelp(Me.txtfac, True)
        Me.txtfac.Size = New System.Drawing.Size(100, 21)
        Me.txtfac.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.txtfac, "Conversion Factor.")
        '
        'txtnewto
        '
        Me.HelpProvider1.SetHelpString(Me.txtnewto, "Contains different units, specified by the user.")
        Me.txtnewto.Location = New System.Drawing.Point(190, 112)
        Me.txtnewto.Name = "txtnewto"
        Me.HelpProvider1.SetShowHelp(Me.txtnewto, True)
        Me.txtnewto.Size = New System.Drawing.Size(76, 20)
        Me.txtnewto.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.txtnewto, "Units")
        '
        'txtnew
        '
        Me.HelpProvider1.SetHelpString(Me.txtnew, "Contains different units, specified by the user.")
        Me.txtnew.Location = New System.Drawing.Point(65, 112)
        Me.txtnew.Name = "txtnew"
        Me.HelpProvider1.SetShowHelp(Me.txtnew, True)
        Me.txtnew.Size = New System.Drawing.Size(76, 20)
        Me.txtnew.TabIndex = 66
        Me.ToolTip1.SetToolTip(Me.txtnew, "Units")
        '
        'PictureBox14
        '
        Me.HelpProvider1.SetHelpString(Me.PictureBox14, "Points towards the units to which conversion is made.")
        Me.PictureBox14.Image = Global.Super_Beam_Calc.My.Resources.Resources.Image1
        Me.PictureBox14.Location = New System.Drawing.Point(147, 111)
        Me.PictureBox14.Name = "PictureBox14"
        Me.HelpProvider1.SetShowHelp(Me.PictureBox14, True)
        Me.PictureBox14.Size = New System.Drawing.Size(37, 23)
        Me.PictureBox14.TabIndex = 67
        Me.PictureBox14.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox14, "To...")
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(183, Byte), Integer))
        Me.Label47.Font = New System.Drawing.Font("Times New Roman", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(21, 109)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(37, 30)
        Me.Label47.TabIndex = 65
        Me.Label47.Text = "From" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Unit)"
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox11.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(93, 144)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(167, 20)
        Me.TextBox11.TabIndex = 30
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 139)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(83, 25)
        Me.Label17.TabIndex = 29
        Me.Label17.Text = "Result is:"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(24, 77)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(34, 13)
        Me.Label19.TabIndex = 11
        Me.Label19.Text = "From"
        '
        'TextBox12
        '
        Me.TextBox12.AllowDrop = True
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(93, 23)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(167, 20)
        Me.TextBox12.TabIndex = 27
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(156, 68)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(41, 23)
        Me.PictureBox7.TabIndex = 24
        Me.PictureBox7.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(24, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(34, 13)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "From"
        '
        'ComboBox11
        '
        Me.ComboBox11.FormattingEnabled = True
        Me.ComboBox11.Items.AddRange(New Object() {"mg", "g", "Kg", "ounce", "lb", "kips", "dynes", "N"})
        Me.ComboBox11.Location = New System.Drawing.Point(200, 68)
        Me.ComboBox11.Name = "ComboBox11"
        Me.ComboBox11.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox11.TabIndex = 8
        Me.ComboBox11.Text = "mg"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"mg", "g", "Kg", "ounce", "lb", "kips", "dynes", "N"})
        Me.ComboBox12.Location = New System.Drawing.Point(93, 68)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox12.TabIndex = 9
        Me.ComboBox12.Text = "mg"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"mg", "g", "Kg", "ounce", "lb", "kips", "dynes", "N"})
        Me.ComboBox4.Location = New System.Drawing.Point(93, 68)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox4.TabIndex = 9
        Me.ComboBox4.Text = "mg"
        '
        'ToolTip1
        '
        Me.ToolTip1.IsBalloon = True
        '
        'Button6
        '
        Me.Button6.BackgroundImage = CType(resources.GetObject("Button6.BackgroundImage"), System.Drawing.Image)
        Me.Button6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button6.Location = New System.Drawing.Point(122, 105)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(106, 23)
        Me.Button6.TabIndex = 14
        Me.Button6.Text = "Change &Weight"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(23, 27)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 16)
        Me.Label18.TabIndex = 26
        Me.Label18.Text = "Input"
        '
        'TextBox4
        '
        Me.TextBox4.AllowDrop = True
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(93, 23)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(167, 20)
        Me.TextBox4.TabIndex = 27
        '
        'conmenustrip
        '
        Me.conmenustrip.Name = "conmenustrip"
        Me.conmenustrip.Size = New System.Drawing.Size(61, 4)
        '
        'EnableSpeechToolStripMenuItem
        '
        Me.EnableSpeechToolStripMenuItem.Name = "EnableSpeechToolStripMenuItem"
        Me.EnableSpeechToolStripMenuItem.Size = New System.Drawing.Size(155, 22)
        Me.EnableSpeechToolStripMenuItem.Text = "Enable Speech"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(156, 68)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(41, 23)
        Me.PictureBox2.TabIndex = 24
        Me.PictureBox2.TabStop = False
        '
        'Button2
        '
        Me.Button2.BackgroundImage = CType(resources.GetObject("Button2.BackgroundImage"), System.Drawing.Image)
        Me.Button2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(122, 105)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 23)
        Me.Button2.TabIndex = 14
        Me.Button2.Text = "Change &Weight"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"mg", "g", "Kg", "ounce", "lb", "kips", "dynes", "N"})
        Me.ComboBox3.Location = New System.Drawing.Point(200, 68)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(60, 21)
        Me.ComboBox3.TabIndex = 8
        Me.ComboBox3.Text = "mg"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(23, 27)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 16)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "Input"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(93, 144)
        Me.TextBox3.Multiline = True
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(167, 20)
        Me.TextBox3.TabIndex = 30
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(6, 139)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(83, 25)
        Me.Label5.TabIndex = 29
        Me.Label5.Text = "Result is:"
        '
        'grdPeople
        '
        Me.grdPeople.ContextMenuStrip = Me.conmenustrip
        Me.grdPeople.DataMember = ""
        Me.grdPeople.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grdPeople.HeaderForeColor = System.Drawing.SystemColors.ControlText
        Me.grdPeople.Location = New System.Drawing.Point(3, 16)
        Me.grdPeople.Name = "grdPeople"
        Me.grdPeople.PreferredColumnWidth = 90
        Me.grdPeople.ReadOnly = True
        Me.grdPeople.Size = New System.Drawing.Size(244, 305)
        Me.grdPeople.TabIndex = 26
        Me.grdPeople.TabStop = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.grdPeople)
        Me.GroupBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.GroupBox1.Location = New System.Drawing.Point(322, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(250, 324)
        Me.GroupBox1.TabIndex = 27
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Log of Unit Converter"
        '
        'ExportToExcelToolStripMenuItem
        '
        Me.ExportToExcelToolStripMenuItem.Name = "ExportToExcelToolStripMenuItem"
        Me.ExportToExcelToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.ExportToExcelToolStripMenuItem.Text = "Export to Excel"
        '
        'HideLogToolStripMenuItem
        '
        Me.HideLogToolStripMenuItem.Name = "HideLogToolStripMenuItem"
        Me.HideLogToolStripMenuItem.Size = New System.Drawing.Size(158, 22)
        Me.HideLogToolStripMenuItem.Text = "Hide Log"
        '
        'Unit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(225, Byte), Integer), CType(CType(199, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(317, 340)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.tab4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.HelpButton = True
        Me.MaximizeBox = False
        Me.Name = "Unit"
        Me.Text = "Unit Converter"
        Me.tab4.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.gp1.ResumeLayout(False)
        Me.gp1.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.gp2.ResumeLayout(False)
        Me.gp2.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.gp3.ResumeLayout(False)
        Me.gp3.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.gp5.ResumeLayout(False)
        Me.gp5.PerformLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.gp4.ResumeLayout(False)
        Me.gp4.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.gp6.ResumeLayout(False)
        Me.gp6.PerformLayout()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.gp7.ResumeLayout(False)
        Me.gp7.PerformLayout()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage8.ResumeLayout(False)
        Me.gp8.ResumeLayout(False)
        Me.gp8.PerformLayout()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.gp9.ResumeLayout(False)
        Me.gp9.PerformLayout()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage10.ResumeLayout(False)
        Me.gp10.ResumeLayout(False)
        Me.gp10.PerformLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage11.ResumeLayout(False)
        Me.gp11.ResumeLayout(False)
        Me.gp11.PerformLayout()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage12.ResumeLayout(False)
        Me.gp12.ResumeLayout(False)
        Me.gp12.PerformLayout()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grdPeople, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
