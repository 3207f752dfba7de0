Partial Class Calci
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Calci))
        Me.txtOutput = New System.Windows.Forms.TextBox
        Me.txtInput = New System.Windows.Forms.TextBox
        Me.log_btnClear = New System.Windows.Forms.Button
        Me.log_btnAdd = New System.Windows.Forms.Button
        Me.txtLog = New System.Windows.Forms.TextBox
        Me.groupBox1 = New System.Windows.Forms.GroupBox
        Me.btn_key27 = New System.Windows.Forms.Button
        Me.btn_key24 = New System.Windows.Forms.Button
        Me.btn_key1 = New System.Windows.Forms.Button
        Me.btn_key26 = New System.Windows.Forms.Button
        Me.btn_key25 = New System.Windows.Forms.Button
        Me.btn_key2 = New System.Windows.Forms.Button
        Me.btn_key23 = New System.Windows.Forms.Button
        Me.btn_key22 = New System.Windows.Forms.Button
        Me.btn_key21 = New System.Windows.Forms.Button
        Me.btn_key20 = New System.Windows.Forms.Button
        Me.btn_key19 = New System.Windows.Forms.Button
        Me.btn_key18 = New System.Windows.Forms.Button
        Me.btn_key17 = New System.Windows.Forms.Button
        Me.btn_key16 = New System.Windows.Forms.Button
        Me.btn_key13 = New System.Windows.Forms.Button
        Me.btn_key10 = New System.Windows.Forms.Button
        Me.btn_key7 = New System.Windows.Forms.Button
        Me.btn_key11 = New System.Windows.Forms.Button
        Me.btn_key12 = New System.Windows.Forms.Button
        Me.btn_key14 = New System.Windows.Forms.Button
        Me.btn_key15 = New System.Windows.Forms.Button
        Me.btn_key9 = New System.Windows.Forms.Button
        Me.btn_key8 = New System.Windows.Forms.Button
        Me.btn_key6 = New System.Windows.Forms.Button
        Me.btn_key5 = New System.Windows.Forms.Button
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.cbo_key1 = New System.Windows.Forms.ComboBox
        Me.btn_key3 = New System.Windows.Forms.Button
        Me.cboEQ_UnitSystem = New System.Windows.Forms.ComboBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.parse_txt3 = New System.Windows.Forms.TextBox
        Me.testL2 = New System.Windows.Forms.Label
        Me.testL1 = New System.Windows.Forms.Label
        Me.txtOutput2 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.EQtxt2 = New System.Windows.Forms.TextBox
        Me.EQtxt3 = New System.Windows.Forms.TextBox
        Me.EQtxt4 = New System.Windows.Forms.TextBox
        Me.EQtxt10 = New System.Windows.Forms.TextBox
        Me.EQtxt5 = New System.Windows.Forms.TextBox
        Me.EQtxt9 = New System.Windows.Forms.TextBox
        Me.EQtxt1 = New System.Windows.Forms.TextBox
        Me.EQtxt6 = New System.Windows.Forms.TextBox
        Me.EQtxt8 = New System.Windows.Forms.TextBox
        Me.EQtxt7 = New System.Windows.Forms.TextBox
        Me.EQlabel1 = New System.Windows.Forms.Label
        Me.EQlabel10 = New System.Windows.Forms.Label
        Me.EQlabel9 = New System.Windows.Forms.Label
        Me.EQlabel5 = New System.Windows.Forms.Label
        Me.EQlabel6 = New System.Windows.Forms.Label
        Me.EQlabel7 = New System.Windows.Forms.Label
        Me.EQlabel8 = New System.Windows.Forms.Label
        Me.EQlabel3 = New System.Windows.Forms.Label
        Me.EQlabel4 = New System.Windows.Forms.Label
        Me.EQlabel2 = New System.Windows.Forms.Label
        Me.c_listbox = New System.Windows.Forms.ListBox
        Me.c_txtValue = New System.Windows.Forms.TextBox
        Me.c_txtName = New System.Windows.Forms.TextBox
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button27 = New System.Windows.Forms.Button
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.groupBox1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtOutput
        '
        Me.txtOutput.BackColor = System.Drawing.SystemColors.Control
        Me.HelpProvider1.SetHelpString(Me.txtOutput, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.txtOutput.Location = New System.Drawing.Point(8, 32)
        Me.txtOutput.Name = "txtOutput"
        Me.txtOutput.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.txtOutput, True)
        Me.txtOutput.Size = New System.Drawing.Size(200, 20)
        Me.txtOutput.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.txtOutput, "Calculated Result")
        '
        'txtInput
        '
        Me.HelpProvider1.SetHelpString(Me.txtInput, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.txtInput.Location = New System.Drawing.Point(8, 8)
        Me.txtInput.Name = "txtInput"
        Me.HelpProvider1.SetShowHelp(Me.txtInput, True)
        Me.txtInput.Size = New System.Drawing.Size(454, 20)
        Me.txtInput.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtInput, "Inputbox")
        '
        'log_btnClear
        '
        Me.HelpProvider1.SetHelpString(Me.log_btnClear, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.log_btnClear.Location = New System.Drawing.Point(304, 104)
        Me.log_btnClear.Name = "log_btnClear"
        Me.HelpProvider1.SetShowHelp(Me.log_btnClear, True)
        Me.log_btnClear.Size = New System.Drawing.Size(88, 24)
        Me.log_btnClear.TabIndex = 33
        Me.log_btnClear.Tag = "2"
        Me.log_btnClear.Text = "Clear Logs"
        Me.ToolTip1.SetToolTip(Me.log_btnClear, "Clear the logs")
        '
        'log_btnAdd
        '
        Me.HelpProvider1.SetHelpString(Me.log_btnAdd, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.log_btnAdd.Location = New System.Drawing.Point(304, 74)
        Me.log_btnAdd.Name = "log_btnAdd"
        Me.HelpProvider1.SetShowHelp(Me.log_btnAdd, True)
        Me.log_btnAdd.Size = New System.Drawing.Size(88, 24)
        Me.log_btnAdd.TabIndex = 32
        Me.log_btnAdd.Tag = "1"
        Me.log_btnAdd.Text = "Log Answer"
        Me.ToolTip1.SetToolTip(Me.log_btnAdd, "Record the answers in a log below.")
        '
        'txtLog
        '
        Me.txtLog.BackColor = System.Drawing.SystemColors.Control
        Me.HelpProvider1.SetHelpString(Me.txtLog, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.txtLog.Location = New System.Drawing.Point(8, 452)
        Me.txtLog.Multiline = True
        Me.txtLog.Name = "txtLog"
        Me.txtLog.ReadOnly = True
        Me.txtLog.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.HelpProvider1.SetShowHelp(Me.txtLog, True)
        Me.txtLog.Size = New System.Drawing.Size(454, 106)
        Me.txtLog.TabIndex = 46
        '
        'groupBox1
        '
        Me.groupBox1.Controls.Add(Me.btn_key27)
        Me.groupBox1.Controls.Add(Me.btn_key24)
        Me.groupBox1.Controls.Add(Me.btn_key1)
        Me.groupBox1.Controls.Add(Me.btn_key26)
        Me.groupBox1.Controls.Add(Me.btn_key25)
        Me.groupBox1.Controls.Add(Me.btn_key2)
        Me.groupBox1.Controls.Add(Me.btn_key23)
        Me.groupBox1.Controls.Add(Me.btn_key22)
        Me.groupBox1.Controls.Add(Me.btn_key21)
        Me.groupBox1.Controls.Add(Me.btn_key20)
        Me.groupBox1.Controls.Add(Me.btn_key19)
        Me.groupBox1.Controls.Add(Me.btn_key18)
        Me.groupBox1.Controls.Add(Me.btn_key17)
        Me.groupBox1.Controls.Add(Me.btn_key16)
        Me.groupBox1.Controls.Add(Me.btn_key13)
        Me.groupBox1.Controls.Add(Me.btn_key10)
        Me.groupBox1.Controls.Add(Me.btn_key7)
        Me.groupBox1.Controls.Add(Me.btn_key11)
        Me.groupBox1.Controls.Add(Me.btn_key12)
        Me.groupBox1.Controls.Add(Me.btn_key14)
        Me.groupBox1.Controls.Add(Me.btn_key15)
        Me.groupBox1.Controls.Add(Me.btn_key9)
        Me.groupBox1.Controls.Add(Me.btn_key8)
        Me.groupBox1.Controls.Add(Me.btn_key6)
        Me.groupBox1.Controls.Add(Me.btn_key5)
        Me.HelpProvider1.SetHelpString(Me.groupBox1, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.groupBox1.Location = New System.Drawing.Point(8, 58)
        Me.groupBox1.Name = "groupBox1"
        Me.HelpProvider1.SetShowHelp(Me.groupBox1, True)
        Me.groupBox1.Size = New System.Drawing.Size(200, 120)
        Me.groupBox1.TabIndex = 0
        Me.groupBox1.TabStop = False
        Me.groupBox1.Text = "Keypad"
        Me.ToolTip1.SetToolTip(Me.groupBox1, "Keypad")
        '
        'btn_key27
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key27, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key27.Location = New System.Drawing.Point(6, 88)
        Me.btn_key27.Name = "btn_key27"
        Me.HelpProvider1.SetShowHelp(Me.btn_key27, True)
        Me.btn_key27.Size = New System.Drawing.Size(24, 24)
        Me.btn_key27.TabIndex = 31
        Me.btn_key27.Tag = "27"
        Me.btn_key27.Text = "z"
        Me.ToolTip1.SetToolTip(Me.btn_key27, "Variables")
        '
        'btn_key24
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key24, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key24.Location = New System.Drawing.Point(30, 88)
        Me.btn_key24.Name = "btn_key24"
        Me.HelpProvider1.SetShowHelp(Me.btn_key24, True)
        Me.btn_key24.Size = New System.Drawing.Size(24, 24)
        Me.btn_key24.TabIndex = 28
        Me.btn_key24.Tag = "24"
        Me.btn_key24.Text = "="
        '
        'btn_key1
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key1, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key1.Location = New System.Drawing.Point(6, 16)
        Me.btn_key1.Name = "btn_key1"
        Me.HelpProvider1.SetShowHelp(Me.btn_key1, True)
        Me.btn_key1.Size = New System.Drawing.Size(48, 24)
        Me.btn_key1.TabIndex = 5
        Me.btn_key1.Tag = "1"
        Me.btn_key1.Text = "Delete"
        '
        'btn_key26
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key26, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key26.Location = New System.Drawing.Point(30, 64)
        Me.btn_key26.Name = "btn_key26"
        Me.HelpProvider1.SetShowHelp(Me.btn_key26, True)
        Me.btn_key26.Size = New System.Drawing.Size(24, 24)
        Me.btn_key26.TabIndex = 30
        Me.btn_key26.Tag = "26"
        Me.btn_key26.Text = "y"
        Me.ToolTip1.SetToolTip(Me.btn_key26, "Variables")
        '
        'btn_key25
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key25, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key25.Location = New System.Drawing.Point(6, 64)
        Me.btn_key25.Name = "btn_key25"
        Me.HelpProvider1.SetShowHelp(Me.btn_key25, True)
        Me.btn_key25.Size = New System.Drawing.Size(24, 24)
        Me.btn_key25.TabIndex = 29
        Me.btn_key25.Tag = "25"
        Me.btn_key25.Text = "x"
        Me.ToolTip1.SetToolTip(Me.btn_key25, "Variables")
        '
        'btn_key2
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key2, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key2.Location = New System.Drawing.Point(6, 40)
        Me.btn_key2.Name = "btn_key2"
        Me.HelpProvider1.SetShowHelp(Me.btn_key2, True)
        Me.btn_key2.Size = New System.Drawing.Size(48, 24)
        Me.btn_key2.TabIndex = 6
        Me.btn_key2.Tag = "2"
        Me.btn_key2.Text = "Clear"
        '
        'btn_key23
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key23, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key23.Location = New System.Drawing.Point(164, 88)
        Me.btn_key23.Name = "btn_key23"
        Me.HelpProvider1.SetShowHelp(Me.btn_key23, True)
        Me.btn_key23.Size = New System.Drawing.Size(24, 24)
        Me.btn_key23.TabIndex = 27
        Me.btn_key23.Tag = "23"
        Me.btn_key23.Text = "%"
        '
        'btn_key22
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key22, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key22.Location = New System.Drawing.Point(140, 88)
        Me.btn_key22.Name = "btn_key22"
        Me.HelpProvider1.SetShowHelp(Me.btn_key22, True)
        Me.btn_key22.Size = New System.Drawing.Size(24, 24)
        Me.btn_key22.TabIndex = 26
        Me.btn_key22.Tag = "22"
        Me.btn_key22.Text = "^"
        '
        'btn_key21
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key21, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key21.Location = New System.Drawing.Point(164, 64)
        Me.btn_key21.Name = "btn_key21"
        Me.HelpProvider1.SetShowHelp(Me.btn_key21, True)
        Me.btn_key21.Size = New System.Drawing.Size(24, 24)
        Me.btn_key21.TabIndex = 25
        Me.btn_key21.Tag = "21"
        Me.btn_key21.Text = ")"
        '
        'btn_key20
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key20, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key20.Location = New System.Drawing.Point(140, 64)
        Me.btn_key20.Name = "btn_key20"
        Me.HelpProvider1.SetShowHelp(Me.btn_key20, True)
        Me.btn_key20.Size = New System.Drawing.Size(24, 24)
        Me.btn_key20.TabIndex = 24
        Me.btn_key20.Tag = "20"
        Me.btn_key20.Text = "("
        '
        'btn_key19
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key19, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key19.Location = New System.Drawing.Point(164, 40)
        Me.btn_key19.Name = "btn_key19"
        Me.HelpProvider1.SetShowHelp(Me.btn_key19, True)
        Me.btn_key19.Size = New System.Drawing.Size(24, 24)
        Me.btn_key19.TabIndex = 23
        Me.btn_key19.Tag = "19"
        Me.btn_key19.Text = "/"
        '
        'btn_key18
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key18, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key18.Location = New System.Drawing.Point(140, 40)
        Me.btn_key18.Name = "btn_key18"
        Me.HelpProvider1.SetShowHelp(Me.btn_key18, True)
        Me.btn_key18.Size = New System.Drawing.Size(24, 24)
        Me.btn_key18.TabIndex = 22
        Me.btn_key18.Tag = "18"
        Me.btn_key18.Text = "-"
        '
        'btn_key17
        '
        Me.btn_key17.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HelpProvider1.SetHelpString(Me.btn_key17, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key17.Location = New System.Drawing.Point(164, 16)
        Me.btn_key17.Name = "btn_key17"
        Me.HelpProvider1.SetShowHelp(Me.btn_key17, True)
        Me.btn_key17.Size = New System.Drawing.Size(24, 24)
        Me.btn_key17.TabIndex = 21
        Me.btn_key17.Tag = "17"
        Me.btn_key17.Text = "*"
        '
        'btn_key16
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key16, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key16.Location = New System.Drawing.Point(140, 16)
        Me.btn_key16.Name = "btn_key16"
        Me.HelpProvider1.SetShowHelp(Me.btn_key16, True)
        Me.btn_key16.Size = New System.Drawing.Size(24, 24)
        Me.btn_key16.TabIndex = 20
        Me.btn_key16.Tag = "16"
        Me.btn_key16.Text = "+"
        '
        'btn_key13
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key13, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key13.Location = New System.Drawing.Point(108, 64)
        Me.btn_key13.Name = "btn_key13"
        Me.HelpProvider1.SetShowHelp(Me.btn_key13, True)
        Me.btn_key13.Size = New System.Drawing.Size(24, 24)
        Me.btn_key13.TabIndex = 17
        Me.btn_key13.Tag = "13"
        Me.btn_key13.Text = "9"
        '
        'btn_key10
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key10, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key10.Location = New System.Drawing.Point(108, 40)
        Me.btn_key10.Name = "btn_key10"
        Me.HelpProvider1.SetShowHelp(Me.btn_key10, True)
        Me.btn_key10.Size = New System.Drawing.Size(24, 24)
        Me.btn_key10.TabIndex = 14
        Me.btn_key10.Tag = "10"
        Me.btn_key10.Text = "6"
        '
        'btn_key7
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key7, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key7.Location = New System.Drawing.Point(108, 16)
        Me.btn_key7.Name = "btn_key7"
        Me.HelpProvider1.SetShowHelp(Me.btn_key7, True)
        Me.btn_key7.Size = New System.Drawing.Size(24, 24)
        Me.btn_key7.TabIndex = 11
        Me.btn_key7.Tag = "7"
        Me.btn_key7.Text = "3"
        '
        'btn_key11
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key11, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key11.Location = New System.Drawing.Point(60, 64)
        Me.btn_key11.Name = "btn_key11"
        Me.HelpProvider1.SetShowHelp(Me.btn_key11, True)
        Me.btn_key11.Size = New System.Drawing.Size(24, 24)
        Me.btn_key11.TabIndex = 15
        Me.btn_key11.Tag = "11"
        Me.btn_key11.Text = "7"
        '
        'btn_key12
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key12, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key12.Location = New System.Drawing.Point(84, 64)
        Me.btn_key12.Name = "btn_key12"
        Me.HelpProvider1.SetShowHelp(Me.btn_key12, True)
        Me.btn_key12.Size = New System.Drawing.Size(24, 24)
        Me.btn_key12.TabIndex = 16
        Me.btn_key12.Tag = "12"
        Me.btn_key12.Text = "8"
        '
        'btn_key14
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key14, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key14.Location = New System.Drawing.Point(60, 88)
        Me.btn_key14.Name = "btn_key14"
        Me.HelpProvider1.SetShowHelp(Me.btn_key14, True)
        Me.btn_key14.Size = New System.Drawing.Size(48, 24)
        Me.btn_key14.TabIndex = 18
        Me.btn_key14.Tag = "14"
        Me.btn_key14.Text = "0"
        '
        'btn_key15
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key15, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key15.Location = New System.Drawing.Point(108, 88)
        Me.btn_key15.Name = "btn_key15"
        Me.HelpProvider1.SetShowHelp(Me.btn_key15, True)
        Me.btn_key15.Size = New System.Drawing.Size(24, 24)
        Me.btn_key15.TabIndex = 19
        Me.btn_key15.Tag = "15"
        Me.btn_key15.Text = "."
        '
        'btn_key9
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key9, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key9.Location = New System.Drawing.Point(84, 40)
        Me.btn_key9.Name = "btn_key9"
        Me.HelpProvider1.SetShowHelp(Me.btn_key9, True)
        Me.btn_key9.Size = New System.Drawing.Size(24, 24)
        Me.btn_key9.TabIndex = 13
        Me.btn_key9.Tag = "9"
        Me.btn_key9.Text = "5"
        '
        'btn_key8
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key8, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key8.Location = New System.Drawing.Point(60, 40)
        Me.btn_key8.Name = "btn_key8"
        Me.HelpProvider1.SetShowHelp(Me.btn_key8, True)
        Me.btn_key8.Size = New System.Drawing.Size(24, 24)
        Me.btn_key8.TabIndex = 12
        Me.btn_key8.Tag = "8"
        Me.btn_key8.Text = "4"
        '
        'btn_key6
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key6, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key6.Location = New System.Drawing.Point(84, 16)
        Me.btn_key6.Name = "btn_key6"
        Me.HelpProvider1.SetShowHelp(Me.btn_key6, True)
        Me.btn_key6.Size = New System.Drawing.Size(24, 24)
        Me.btn_key6.TabIndex = 10
        Me.btn_key6.Tag = "6"
        Me.btn_key6.Text = "2"
        '
        'btn_key5
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key5, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key5.Location = New System.Drawing.Point(60, 16)
        Me.btn_key5.Name = "btn_key5"
        Me.HelpProvider1.SetShowHelp(Me.btn_key5, True)
        Me.btn_key5.Size = New System.Drawing.Size(24, 24)
        Me.btn_key5.TabIndex = 9
        Me.btn_key5.Tag = "5"
        Me.btn_key5.Text = "1"
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.HelpProvider1.SetHelpString(Me.RadioButton2, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.RadioButton2.Location = New System.Drawing.Point(10, 90)
        Me.RadioButton2.Name = "RadioButton2"
        Me.HelpProvider1.SetShowHelp(Me.RadioButton2, True)
        Me.RadioButton2.Size = New System.Drawing.Size(64, 17)
        Me.RadioButton2.TabIndex = 51
        Me.RadioButton2.Text = "Radians"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.HelpProvider1.SetHelpString(Me.RadioButton1, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.RadioButton1.Location = New System.Drawing.Point(9, 70)
        Me.RadioButton1.Name = "RadioButton1"
        Me.HelpProvider1.SetShowHelp(Me.RadioButton1, True)
        Me.RadioButton1.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton1.TabIndex = 50
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Degrees"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'cbo_key1
        '
        Me.HelpProvider1.SetHelpString(Me.cbo_key1, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.cbo_key1.Location = New System.Drawing.Point(8, 14)
        Me.cbo_key1.Name = "cbo_key1"
        Me.HelpProvider1.SetShowHelp(Me.cbo_key1, True)
        Me.cbo_key1.Size = New System.Drawing.Size(65, 21)
        Me.cbo_key1.TabIndex = 7
        Me.ToolTip1.SetToolTip(Me.cbo_key1, "Functions")
        '
        'btn_key3
        '
        Me.HelpProvider1.SetHelpString(Me.btn_key3, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.btn_key3.Location = New System.Drawing.Point(6, 38)
        Me.btn_key3.Name = "btn_key3"
        Me.HelpProvider1.SetShowHelp(Me.btn_key3, True)
        Me.btn_key3.Size = New System.Drawing.Size(67, 24)
        Me.btn_key3.TabIndex = 8
        Me.btn_key3.Tag = "3"
        Me.btn_key3.Text = "Insert"
        Me.ToolTip1.SetToolTip(Me.btn_key3, "Select a function from above and initialize it.")
        '
        'cboEQ_UnitSystem
        '
        Me.cboEQ_UnitSystem.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.HelpProvider1.SetHelpString(Me.cboEQ_UnitSystem, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.cboEQ_UnitSystem.Location = New System.Drawing.Point(366, 31)
        Me.cboEQ_UnitSystem.Name = "cboEQ_UnitSystem"
        Me.HelpProvider1.SetShowHelp(Me.cboEQ_UnitSystem, True)
        Me.cboEQ_UnitSystem.Size = New System.Drawing.Size(64, 21)
        Me.cboEQ_UnitSystem.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.cboEQ_UnitSystem, "Unit System")
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.parse_txt3)
        Me.GroupBox5.Controls.Add(Me.testL2)
        Me.GroupBox5.Controls.Add(Me.testL1)
        Me.HelpProvider1.SetHelpString(Me.GroupBox5, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.GroupBox5.Location = New System.Drawing.Point(680, 8)
        Me.GroupBox5.Name = "GroupBox5"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox5, True)
        Me.GroupBox5.Size = New System.Drawing.Size(242, 361)
        Me.GroupBox5.TabIndex = 8
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "The First Parse"
        '
        'parse_txt3
        '
        Me.HelpProvider1.SetHelpString(Me.parse_txt3, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.parse_txt3.Location = New System.Drawing.Point(104, 16)
        Me.parse_txt3.Multiline = True
        Me.parse_txt3.Name = "parse_txt3"
        Me.parse_txt3.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.parse_txt3, True)
        Me.parse_txt3.Size = New System.Drawing.Size(132, 338)
        Me.parse_txt3.TabIndex = 53
        '
        'testL2
        '
        Me.testL2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.testL2, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.testL2.Location = New System.Drawing.Point(38, 16)
        Me.testL2.Name = "testL2"
        Me.HelpProvider1.SetShowHelp(Me.testL2, True)
        Me.testL2.Size = New System.Drawing.Size(60, 338)
        Me.testL2.TabIndex = 1
        '
        'testL1
        '
        Me.testL1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.testL1, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.testL1.Location = New System.Drawing.Point(8, 16)
        Me.testL1.Name = "testL1"
        Me.HelpProvider1.SetShowHelp(Me.testL1, True)
        Me.testL1.Size = New System.Drawing.Size(24, 338)
        Me.testL1.TabIndex = 0
        '
        'txtOutput2
        '
        Me.txtOutput2.BackColor = System.Drawing.SystemColors.Control
        Me.HelpProvider1.SetHelpString(Me.txtOutput2, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.txtOutput2.Location = New System.Drawing.Point(216, 32)
        Me.txtOutput2.Name = "txtOutput2"
        Me.txtOutput2.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.txtOutput2, True)
        Me.txtOutput2.Size = New System.Drawing.Size(144, 20)
        Me.txtOutput2.TabIndex = 2
        '
        'Button1
        '
        Me.HelpProvider1.SetHelpString(Me.Button1, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.Button1.Image = My.Resources.Resources.arrowDOWN
        Me.Button1.Location = New System.Drawing.Point(436, 30)
        Me.Button1.Name = "Button1"
        Me.HelpProvider1.SetShowHelp(Me.Button1, True)
        Me.Button1.Size = New System.Drawing.Size(26, 23)
        Me.Button1.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.Button1, "View Constants")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button2)
        Me.GroupBox3.Controls.Add(Me.EQtxt2)
        Me.GroupBox3.Controls.Add(Me.EQtxt3)
        Me.GroupBox3.Controls.Add(Me.EQtxt4)
        Me.GroupBox3.Controls.Add(Me.EQtxt10)
        Me.GroupBox3.Controls.Add(Me.EQtxt5)
        Me.GroupBox3.Controls.Add(Me.EQtxt9)
        Me.GroupBox3.Controls.Add(Me.EQtxt1)
        Me.GroupBox3.Controls.Add(Me.EQtxt6)
        Me.GroupBox3.Controls.Add(Me.EQtxt8)
        Me.GroupBox3.Controls.Add(Me.EQtxt7)
        Me.GroupBox3.Controls.Add(Me.EQlabel1)
        Me.GroupBox3.Controls.Add(Me.EQlabel10)
        Me.GroupBox3.Controls.Add(Me.EQlabel9)
        Me.GroupBox3.Controls.Add(Me.EQlabel5)
        Me.GroupBox3.Controls.Add(Me.EQlabel6)
        Me.GroupBox3.Controls.Add(Me.EQlabel7)
        Me.GroupBox3.Controls.Add(Me.EQlabel8)
        Me.GroupBox3.Controls.Add(Me.EQlabel3)
        Me.GroupBox3.Controls.Add(Me.EQlabel4)
        Me.GroupBox3.Controls.Add(Me.EQlabel2)
        Me.HelpProvider1.SetHelpString(Me.GroupBox3, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.GroupBox3.Location = New System.Drawing.Point(8, 189)
        Me.GroupBox3.Name = "GroupBox3"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox3, True)
        Me.GroupBox3.Size = New System.Drawing.Size(454, 257)
        Me.GroupBox3.TabIndex = 20
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Constants And Variables"
        '
        'Button2
        '
        Me.HelpProvider1.SetHelpString(Me.Button2, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.Button2.Location = New System.Drawing.Point(428, 16)
        Me.Button2.Name = "Button2"
        Me.HelpProvider1.SetShowHelp(Me.Button2, True)
        Me.Button2.Size = New System.Drawing.Size(20, 236)
        Me.Button2.TabIndex = 49
        Me.Button2.Text = "CONSTANTS"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'EQtxt2
        '
        Me.HelpProvider1.SetHelpString(Me.EQtxt2, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQtxt2.Location = New System.Drawing.Point(238, 40)
        Me.EQtxt2.Name = "EQtxt2"
        Me.HelpProvider1.SetShowHelp(Me.EQtxt2, True)
        Me.EQtxt2.Size = New System.Drawing.Size(184, 20)
        Me.EQtxt2.TabIndex = 68
        '
        'EQtxt3
        '
        Me.HelpProvider1.SetHelpString(Me.EQtxt3, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQtxt3.Location = New System.Drawing.Point(238, 64)
        Me.EQtxt3.Name = "EQtxt3"
        Me.HelpProvider1.SetShowHelp(Me.EQtxt3, True)
        Me.EQtxt3.Size = New System.Drawing.Size(184, 20)
        Me.EQtxt3.TabIndex = 69
        '
        'EQtxt4
        '
        Me.HelpProvider1.SetHelpString(Me.EQtxt4, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQtxt4.Location = New System.Drawing.Point(238, 88)
        Me.EQtxt4.Name = "EQtxt4"
        Me.HelpProvider1.SetShowHelp(Me.EQtxt4, True)
        Me.EQtxt4.Size = New System.Drawing.Size(184, 20)
        Me.EQtxt4.TabIndex = 70
        '
        'EQtxt10
        '
        Me.HelpProvider1.SetHelpString(Me.EQtxt10, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQtxt10.Location = New System.Drawing.Point(238, 232)
        Me.EQtxt10.Name = "EQtxt10"
        Me.HelpProvider1.SetShowHelp(Me.EQtxt10, True)
        Me.EQtxt10.Size = New System.Drawing.Size(184, 20)
        Me.EQtxt10.TabIndex = 76
        '
        'EQtxt5
        '
        Me.HelpProvider1.SetHelpString(Me.EQtxt5, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQtxt5.Location = New System.Drawing.Point(238, 112)
        Me.EQtxt5.Name = "EQtxt5"
        Me.HelpProvider1.SetShowHelp(Me.EQtxt5, True)
        Me.EQtxt5.Size = New System.Drawing.Size(184, 20)
        Me.EQtxt5.TabIndex = 71
        '
        'EQtxt9
        '
        Me.HelpProvider1.SetHelpString(Me.EQtxt9, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQtxt9.Location = New System.Drawing.Point(238, 208)
        Me.EQtxt9.Name = "EQtxt9"
        Me.HelpProvider1.SetShowHelp(Me.EQtxt9, True)
        Me.EQtxt9.Size = New System.Drawing.Size(184, 20)
        Me.EQtxt9.TabIndex = 75
        '
        'EQtxt1
        '
        Me.HelpProvider1.SetHelpString(Me.EQtxt1, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQtxt1.Location = New System.Drawing.Point(238, 16)
        Me.EQtxt1.Name = "EQtxt1"
        Me.HelpProvider1.SetShowHelp(Me.EQtxt1, True)
        Me.EQtxt1.Size = New System.Drawing.Size(184, 20)
        Me.EQtxt1.TabIndex = 67
        '
        'EQtxt6
        '
        Me.HelpProvider1.SetHelpString(Me.EQtxt6, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQtxt6.Location = New System.Drawing.Point(238, 136)
        Me.EQtxt6.Name = "EQtxt6"
        Me.HelpProvider1.SetShowHelp(Me.EQtxt6, True)
        Me.EQtxt6.Size = New System.Drawing.Size(184, 20)
        Me.EQtxt6.TabIndex = 72
        '
        'EQtxt8
        '
        Me.HelpProvider1.SetHelpString(Me.EQtxt8, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQtxt8.Location = New System.Drawing.Point(238, 184)
        Me.EQtxt8.Name = "EQtxt8"
        Me.HelpProvider1.SetShowHelp(Me.EQtxt8, True)
        Me.EQtxt8.Size = New System.Drawing.Size(184, 20)
        Me.EQtxt8.TabIndex = 74
        '
        'EQtxt7
        '
        Me.HelpProvider1.SetHelpString(Me.EQtxt7, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQtxt7.Location = New System.Drawing.Point(238, 160)
        Me.EQtxt7.Name = "EQtxt7"
        Me.HelpProvider1.SetShowHelp(Me.EQtxt7, True)
        Me.EQtxt7.Size = New System.Drawing.Size(184, 20)
        Me.EQtxt7.TabIndex = 73
        '
        'EQlabel1
        '
        Me.EQlabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.EQlabel1, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQlabel1.Location = New System.Drawing.Point(24, 16)
        Me.EQlabel1.Name = "EQlabel1"
        Me.HelpProvider1.SetShowHelp(Me.EQlabel1, True)
        Me.EQlabel1.Size = New System.Drawing.Size(208, 16)
        Me.EQlabel1.TabIndex = 57
        Me.EQlabel1.Tag = "1"
        '
        'EQlabel10
        '
        Me.EQlabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.EQlabel10, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQlabel10.Location = New System.Drawing.Point(24, 232)
        Me.EQlabel10.Name = "EQlabel10"
        Me.HelpProvider1.SetShowHelp(Me.EQlabel10, True)
        Me.EQlabel10.Size = New System.Drawing.Size(208, 16)
        Me.EQlabel10.TabIndex = 66
        Me.EQlabel10.Tag = "10"
        '
        'EQlabel9
        '
        Me.EQlabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.EQlabel9, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQlabel9.Location = New System.Drawing.Point(24, 208)
        Me.EQlabel9.Name = "EQlabel9"
        Me.HelpProvider1.SetShowHelp(Me.EQlabel9, True)
        Me.EQlabel9.Size = New System.Drawing.Size(208, 16)
        Me.EQlabel9.TabIndex = 65
        Me.EQlabel9.Tag = "9"
        '
        'EQlabel5
        '
        Me.EQlabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.EQlabel5, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQlabel5.Location = New System.Drawing.Point(24, 112)
        Me.EQlabel5.Name = "EQlabel5"
        Me.HelpProvider1.SetShowHelp(Me.EQlabel5, True)
        Me.EQlabel5.Size = New System.Drawing.Size(208, 16)
        Me.EQlabel5.TabIndex = 61
        Me.EQlabel5.Tag = "5"
        '
        'EQlabel6
        '
        Me.EQlabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.EQlabel6, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQlabel6.Location = New System.Drawing.Point(24, 136)
        Me.EQlabel6.Name = "EQlabel6"
        Me.HelpProvider1.SetShowHelp(Me.EQlabel6, True)
        Me.EQlabel6.Size = New System.Drawing.Size(208, 16)
        Me.EQlabel6.TabIndex = 62
        Me.EQlabel6.Tag = "6"
        '
        'EQlabel7
        '
        Me.EQlabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.EQlabel7, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQlabel7.Location = New System.Drawing.Point(24, 160)
        Me.EQlabel7.Name = "EQlabel7"
        Me.HelpProvider1.SetShowHelp(Me.EQlabel7, True)
        Me.EQlabel7.Size = New System.Drawing.Size(208, 16)
        Me.EQlabel7.TabIndex = 63
        Me.EQlabel7.Tag = "7"
        '
        'EQlabel8
        '
        Me.EQlabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.EQlabel8, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQlabel8.Location = New System.Drawing.Point(24, 184)
        Me.EQlabel8.Name = "EQlabel8"
        Me.HelpProvider1.SetShowHelp(Me.EQlabel8, True)
        Me.EQlabel8.Size = New System.Drawing.Size(208, 16)
        Me.EQlabel8.TabIndex = 64
        Me.EQlabel8.Tag = "8"
        '
        'EQlabel3
        '
        Me.EQlabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.EQlabel3, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQlabel3.Location = New System.Drawing.Point(24, 64)
        Me.EQlabel3.Name = "EQlabel3"
        Me.HelpProvider1.SetShowHelp(Me.EQlabel3, True)
        Me.EQlabel3.Size = New System.Drawing.Size(208, 16)
        Me.EQlabel3.TabIndex = 59
        Me.EQlabel3.Tag = "3"
        '
        'EQlabel4
        '
        Me.EQlabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.EQlabel4, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQlabel4.Location = New System.Drawing.Point(24, 88)
        Me.EQlabel4.Name = "EQlabel4"
        Me.HelpProvider1.SetShowHelp(Me.EQlabel4, True)
        Me.EQlabel4.Size = New System.Drawing.Size(208, 16)
        Me.EQlabel4.TabIndex = 60
        Me.EQlabel4.Tag = "4"
        '
        'EQlabel2
        '
        Me.EQlabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.HelpProvider1.SetHelpString(Me.EQlabel2, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.EQlabel2.Location = New System.Drawing.Point(24, 40)
        Me.EQlabel2.Name = "EQlabel2"
        Me.HelpProvider1.SetShowHelp(Me.EQlabel2, True)
        Me.EQlabel2.Size = New System.Drawing.Size(208, 16)
        Me.EQlabel2.TabIndex = 58
        Me.EQlabel2.Tag = "2"
        '
        'c_listbox
        '
        Me.c_listbox.FormattingEnabled = True
        Me.HelpProvider1.SetHelpString(Me.c_listbox, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.c_listbox.Location = New System.Drawing.Point(468, 60)
        Me.c_listbox.Name = "c_listbox"
        Me.HelpProvider1.SetShowHelp(Me.c_listbox, True)
        Me.c_listbox.Size = New System.Drawing.Size(206, 498)
        Me.c_listbox.TabIndex = 47
        '
        'c_txtValue
        '
        Me.HelpProvider1.SetHelpString(Me.c_txtValue, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.c_txtValue.Location = New System.Drawing.Point(468, 34)
        Me.c_txtValue.Name = "c_txtValue"
        Me.c_txtValue.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.c_txtValue, True)
        Me.c_txtValue.Size = New System.Drawing.Size(206, 20)
        Me.c_txtValue.TabIndex = 48
        '
        'c_txtName
        '
        Me.HelpProvider1.SetHelpString(Me.c_txtName, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.c_txtName.Location = New System.Drawing.Point(468, 8)
        Me.c_txtName.Name = "c_txtName"
        Me.c_txtName.ReadOnly = True
        Me.HelpProvider1.SetShowHelp(Me.c_txtName, True)
        Me.c_txtName.Size = New System.Drawing.Size(206, 20)
        Me.c_txtName.TabIndex = 49
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.HelpProvider1.SetHelpString(Me.CheckBox1, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.CheckBox1.Location = New System.Drawing.Point(304, 134)
        Me.CheckBox1.Name = "CheckBox1"
        Me.HelpProvider1.SetShowHelp(Me.CheckBox1, True)
        Me.CheckBox1.Size = New System.Drawing.Size(70, 17)
        Me.CheckBox1.TabIndex = 50
        Me.CheckBox1.Text = "Translate"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btn_key3)
        Me.GroupBox2.Controls.Add(Me.RadioButton2)
        Me.GroupBox2.Controls.Add(Me.cbo_key1)
        Me.GroupBox2.Controls.Add(Me.RadioButton1)
        Me.HelpProvider1.SetHelpString(Me.GroupBox2, "Sorry to say....!Calculator's help manual will be issued later on.")
        Me.GroupBox2.Location = New System.Drawing.Point(216, 60)
        Me.GroupBox2.Name = "GroupBox2"
        Me.HelpProvider1.SetShowHelp(Me.GroupBox2, True)
        Me.GroupBox2.Size = New System.Drawing.Size(82, 118)
        Me.GroupBox2.TabIndex = 52
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Functions"
        '
        'Button27
        '
        Me.Button27.BackgroundImage = My.Resources.Resources.activity
        Me.Button27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button27.FlatAppearance.BorderSize = 0
        Me.Button27.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Button27.Location = New System.Drawing.Point(436, 56)
        Me.Button27.Margin = New System.Windows.Forms.Padding(0)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(26, 23)
        Me.Button27.TabIndex = 83
        Me.ToolTip1.SetToolTip(Me.Button27, "Return to Beam Calc")
        Me.Button27.UseVisualStyleBackColor = True
        '
        'Calci
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(468, 186)
        Me.Controls.Add(Me.Button27)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.log_btnClear)
        Me.Controls.Add(Me.c_txtName)
        Me.Controls.Add(Me.log_btnAdd)
        Me.Controls.Add(Me.c_txtValue)
        Me.Controls.Add(Me.c_listbox)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.txtOutput2)
        Me.Controls.Add(Me.txtOutput)
        Me.Controls.Add(Me.txtLog)
        Me.Controls.Add(Me.txtInput)
        Me.Controls.Add(Me.groupBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.cboEQ_UnitSystem)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(940, 600)
        Me.MinimumSize = New System.Drawing.Size(476, 220)
        Me.Name = "Calci"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Beam Calc Calculator"
        Me.groupBox1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
