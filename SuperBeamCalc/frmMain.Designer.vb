<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.gbInput = New System.Windows.Forms.GroupBox
        Me.txtL = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbno = New System.Windows.Forms.ComboBox
        Me.gbShear = New System.Windows.Forms.GroupBox
        Me.txtS = New System.Windows.Forms.TextBox
        Me.gbR = New System.Windows.Forms.GroupBox
        Me.lblRT2 = New System.Windows.Forms.Label
        Me.lblRT1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.gbMoment = New System.Windows.Forms.GroupBox
        Me.txtM = New System.Windows.Forms.TextBox
        Me.lblMaxMoment = New System.Windows.Forms.Label
        Me.lblZeroShear = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.txtMPt = New System.Windows.Forms.TextBox
        Me.txtSPt = New System.Windows.Forms.TextBox
        Me.gpGetVal = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblMomentVal = New System.Windows.Forms.Label
        Me.lblShearVal = New System.Windows.Forms.Label
        Me.txtval = New System.Windows.Forms.TextBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.HelpProvider1 = New System.Windows.Forms.HelpProvider
        Me.picSheet = New System.Windows.Forms.PictureBox
        Me.UFlatButton4 = New UFlatButton
        Me.UFlatButton3 = New UFlatButton
        Me.btnclose = New UFlatButton
        Me.UFlatButton2 = New UFlatButton
        Me.UFlatButton1 = New UFlatButton
        Me.btnpts = New UFlatButton
        Me.btnm = New UFlatButton
        Me.btns = New UFlatButton
        Me.btnreac = New UFlatButton
        Me.btnsval = New UFlatButton
        Me.btneval = New UFlatButton
        Me.btnAddPL = New UFlatButton
        Me.gbInput.SuspendLayout()
        Me.gbShear.SuspendLayout()
        Me.gbR.SuspendLayout()
        Me.gbMoment.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.gpGetVal.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picSheet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gbInput
        '
        Me.gbInput.AutoSizeMode = System.Windows.Forms.AutoSizeMode.GrowAndShrink
        Me.gbInput.Controls.Add(Me.UFlatButton2)
        Me.gbInput.Controls.Add(Me.UFlatButton1)
        Me.gbInput.Controls.Add(Me.btnpts)
        Me.gbInput.Controls.Add(Me.btnm)
        Me.gbInput.Controls.Add(Me.btns)
        Me.gbInput.Controls.Add(Me.btnreac)
        Me.gbInput.Controls.Add(Me.btnsval)
        Me.gbInput.Controls.Add(Me.btneval)
        Me.gbInput.Controls.Add(Me.btnAddPL)
        Me.gbInput.Controls.Add(Me.txtL)
        Me.gbInput.Controls.Add(Me.Label2)
        Me.gbInput.Controls.Add(Me.Label1)
        Me.gbInput.Controls.Add(Me.cbno)
        Me.gbInput.Location = New System.Drawing.Point(12, 12)
        Me.gbInput.Name = "gbInput"
        Me.gbInput.Size = New System.Drawing.Size(547, 200)
        Me.gbInput.TabIndex = 7
        Me.gbInput.TabStop = False
        Me.gbInput.Text = "Input"
        Me.ToolTip1.SetToolTip(Me.gbInput, "Input")
        '
        'txtL
        '
        Me.HelpProvider1.SetHelpString(Me.txtL, "Enter the total length of the beam")
        Me.txtL.Location = New System.Drawing.Point(247, 20)
        Me.txtL.Name = "txtL"
        Me.HelpProvider1.SetShowHelp(Me.txtL, True)
        Me.txtL.Size = New System.Drawing.Size(100, 20)
        Me.txtL.TabIndex = 11
        Me.ToolTip1.SetToolTip(Me.txtL, "Length of the Beam")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(219, 24)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 13)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "L ="
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(22, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 8
        Me.Label1.Text = "no of Point Load(s) = "
        '
        'cbno
        '
        Me.cbno.DisplayMember = "item"
        Me.cbno.FormattingEnabled = True
        Me.HelpProvider1.SetHelpString(Me.cbno, "Select a value to have no. of point loads applied on the beam.")
        Me.cbno.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "6", "7", "8", "9", "10"})
        Me.cbno.Location = New System.Drawing.Point(136, 20)
        Me.cbno.Name = "cbno"
        Me.HelpProvider1.SetShowHelp(Me.cbno, True)
        Me.cbno.Size = New System.Drawing.Size(66, 21)
        Me.cbno.TabIndex = 7
        Me.cbno.Text = "1"
        Me.ToolTip1.SetToolTip(Me.cbno, "Number of Point Loads")
        '
        'gbShear
        '
        Me.gbShear.Controls.Add(Me.txtS)
        Me.gbShear.Location = New System.Drawing.Point(148, 214)
        Me.gbShear.Name = "gbShear"
        Me.gbShear.Size = New System.Drawing.Size(149, 113)
        Me.gbShear.TabIndex = 8
        Me.gbShear.TabStop = False
        Me.gbShear.Text = "Shear Force"
        Me.ToolTip1.SetToolTip(Me.gbShear, "Shear force")
        '
        'txtS
        '
        Me.txtS.Location = New System.Drawing.Point(8, 13)
        Me.txtS.Multiline = True
        Me.txtS.Name = "txtS"
        Me.txtS.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtS.Size = New System.Drawing.Size(134, 94)
        Me.txtS.TabIndex = 5
        Me.ToolTip1.SetToolTip(Me.txtS, "Displays the values of Shear Force")
        '
        'gbR
        '
        Me.gbR.Controls.Add(Me.lblRT2)
        Me.gbR.Controls.Add(Me.lblRT1)
        Me.gbR.Controls.Add(Me.Label4)
        Me.gbR.Controls.Add(Me.Label3)
        Me.gbR.Controls.Add(Me.Label6)
        Me.gbR.Location = New System.Drawing.Point(13, 214)
        Me.gbR.Name = "gbR"
        Me.gbR.Size = New System.Drawing.Size(129, 113)
        Me.gbR.TabIndex = 9
        Me.gbR.TabStop = False
        Me.gbR.Text = "Reactions"
        Me.ToolTip1.SetToolTip(Me.gbR, "Displays Reaction at the left and Right Supports")
        '
        'lblRT2
        '
        Me.lblRT2.AutoSize = True
        Me.lblRT2.Location = New System.Drawing.Point(9, 57)
        Me.lblRT2.Name = "lblRT2"
        Me.lblRT2.Size = New System.Drawing.Size(30, 13)
        Me.lblRT2.TabIndex = 4
        Me.lblRT2.Text = "R2 ="
        '
        'lblRT1
        '
        Me.lblRT1.AutoSize = True
        Me.lblRT1.Location = New System.Drawing.Point(9, 23)
        Me.lblRT1.Name = "lblRT1"
        Me.lblRT1.Size = New System.Drawing.Size(36, 13)
        Me.lblRT1.TabIndex = 3
        Me.lblRT1.Text = "R1 =  "
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label4.Location = New System.Drawing.Point(255, -210)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(476, 530)
        Me.Label4.TabIndex = 32
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label3.Location = New System.Drawing.Point(343, -210)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(476, 530)
        Me.Label3.TabIndex = 33
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Desktop
        Me.Label6.Location = New System.Drawing.Point(431, -213)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(476, 533)
        Me.Label6.TabIndex = 34
        '
        'gbMoment
        '
        Me.gbMoment.Controls.Add(Me.txtM)
        Me.gbMoment.Controls.Add(Me.lblMaxMoment)
        Me.gbMoment.Controls.Add(Me.lblZeroShear)
        Me.gbMoment.Location = New System.Drawing.Point(303, 214)
        Me.gbMoment.Name = "gbMoment"
        Me.gbMoment.Size = New System.Drawing.Size(256, 113)
        Me.gbMoment.TabIndex = 10
        Me.gbMoment.TabStop = False
        Me.gbMoment.Text = "Moment"
        Me.ToolTip1.SetToolTip(Me.gbMoment, "Moment and Max. Moment")
        '
        'txtM
        '
        Me.txtM.Location = New System.Drawing.Point(8, 13)
        Me.txtM.Multiline = True
        Me.txtM.Name = "txtM"
        Me.txtM.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtM.Size = New System.Drawing.Size(120, 94)
        Me.txtM.TabIndex = 8
        Me.ToolTip1.SetToolTip(Me.txtM, "Displays the values of Moments")
        '
        'lblMaxMoment
        '
        Me.lblMaxMoment.AutoSize = True
        Me.lblMaxMoment.Location = New System.Drawing.Point(133, 70)
        Me.lblMaxMoment.Name = "lblMaxMoment"
        Me.lblMaxMoment.Size = New System.Drawing.Size(81, 13)
        Me.lblMaxMoment.TabIndex = 7
        Me.lblMaxMoment.Text = "Max Moment is:"
        Me.ToolTip1.SetToolTip(Me.lblMaxMoment, "The maximum Moment along the beam")
        '
        'lblZeroShear
        '
        Me.lblZeroShear.AutoSize = True
        Me.lblZeroShear.Location = New System.Drawing.Point(133, 44)
        Me.lblZeroShear.Name = "lblZeroShear"
        Me.lblZeroShear.Size = New System.Drawing.Size(99, 13)
        Me.lblZeroShear.TabIndex = 6
        Me.lblZeroShear.Text = "Zero Shear is at x ="
        Me.ToolTip1.SetToolTip(Me.lblZeroShear, "Distance of point from left support where Shear is 0")
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtMPt)
        Me.GroupBox1.Controls.Add(Me.txtSPt)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 333)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(260, 141)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Coordinate Points"
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "Points for Shear and Moment")
        '
        'txtMPt
        '
        Me.txtMPt.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtMPt.Location = New System.Drawing.Point(129, 16)
        Me.txtMPt.Multiline = True
        Me.txtMPt.Name = "txtMPt"
        Me.txtMPt.ReadOnly = True
        Me.txtMPt.Size = New System.Drawing.Size(117, 115)
        Me.txtMPt.TabIndex = 4
        Me.ToolTip1.SetToolTip(Me.txtMPt, "Points for B.M.D")
        '
        'txtSPt
        '
        Me.txtSPt.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtSPt.Location = New System.Drawing.Point(6, 16)
        Me.txtSPt.Multiline = True
        Me.txtSPt.Name = "txtSPt"
        Me.txtSPt.ReadOnly = True
        Me.txtSPt.Size = New System.Drawing.Size(117, 115)
        Me.txtSPt.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.txtSPt, "Points for S.F.D")
        '
        'gpGetVal
        '
        Me.gpGetVal.Controls.Add(Me.Label5)
        Me.gpGetVal.Controls.Add(Me.lblMomentVal)
        Me.gpGetVal.Controls.Add(Me.lblShearVal)
        Me.gpGetVal.Controls.Add(Me.txtval)
        Me.gpGetVal.Location = New System.Drawing.Point(304, 333)
        Me.gpGetVal.Name = "gpGetVal"
        Me.gpGetVal.Size = New System.Drawing.Size(255, 82)
        Me.gpGetVal.TabIndex = 12
        Me.gpGetVal.TabStop = False
        Me.gpGetVal.Text = "Get Values at x"
        Me.ToolTip1.SetToolTip(Me.gpGetVal, "Shear and moment at any value of x along the beam")
        '
        'Label5
        '
        Me.Label5.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 19)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "x = "
        '
        'lblMomentVal
        '
        Me.lblMomentVal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblMomentVal.AutoSize = True
        Me.lblMomentVal.Location = New System.Drawing.Point(126, 50)
        Me.lblMomentVal.Name = "lblMomentVal"
        Me.lblMomentVal.Size = New System.Drawing.Size(58, 13)
        Me.lblMomentVal.TabIndex = 2
        Me.lblMomentVal.Text = "Moment is:"
        Me.ToolTip1.SetToolTip(Me.lblMomentVal, "Value of shear at any value of x along the beam")
        '
        'lblShearVal
        '
        Me.lblShearVal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblShearVal.AutoSize = True
        Me.lblShearVal.Location = New System.Drawing.Point(10, 50)
        Me.lblShearVal.Name = "lblShearVal"
        Me.lblShearVal.Size = New System.Drawing.Size(51, 13)
        Me.lblShearVal.TabIndex = 1
        Me.lblShearVal.Text = "Shear is: "
        Me.ToolTip1.SetToolTip(Me.lblShearVal, "Value of shear at any value of x along the beam")
        '
        'txtval
        '
        Me.txtval.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HelpProvider1.SetHelpString(Me.txtval, "Specify any distance along this beam to know the shear at this point")
        Me.txtval.Location = New System.Drawing.Point(42, 19)
        Me.txtval.Name = "txtval"
        Me.HelpProvider1.SetShowHelp(Me.txtval, True)
        Me.txtval.Size = New System.Drawing.Size(81, 20)
        Me.txtval.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.txtval, "Distance from left support")
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.Simply_supp
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(565, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(377, 154)
        Me.PictureBox1.TabIndex = 16
        Me.PictureBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PictureBox1, "Simply Supported Beam" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All distances are to be measured from the left support.")
        '
        'picSheet
        '
        Me.picSheet.BackColor = System.Drawing.Color.White
        Me.picSheet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picSheet.Location = New System.Drawing.Point(565, 326)
        Me.picSheet.Name = "picSheet"
        Me.picSheet.Size = New System.Drawing.Size(315, 191)
        Me.picSheet.TabIndex = 28
        Me.picSheet.TabStop = False
        '
        'UFlatButton4
        '
        Me.UFlatButton4.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UFlatButton4.Caption = "Open"
        Me.UFlatButton4.ContrastBlue = 100
        Me.UFlatButton4.ContrastGreen = 100
        Me.UFlatButton4.ContrastRed = 100
        Me.UFlatButton4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UFlatButton4.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.UFlatButton4, "Opens an earlier saved document")
        Me.UFlatButton4.Image = My.Resources.Resources.opene
        Me.UFlatButton4.ImageAlign = UFlatButton.ImagePosition.Left
        Me.UFlatButton4.ImageSize = New System.Drawing.Size(24, 24)
        Me.UFlatButton4.Location = New System.Drawing.Point(620, 237)
        Me.UFlatButton4.Name = "UFlatButton4"
        Me.HelpProvider1.SetShowHelp(Me.UFlatButton4, True)
        Me.UFlatButton4.Size = New System.Drawing.Size(122, 36)
        Me.UFlatButton4.Style = UFlatButton.ButtonStyle.Flat
        Me.UFlatButton4.TabIndex = 27
        Me.ToolTip1.SetToolTip(Me.UFlatButton4, "Open")
        '
        'UFlatButton3
        '
        Me.UFlatButton3.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UFlatButton3.Caption = "Save"
        Me.UFlatButton3.ContrastBlue = 100
        Me.UFlatButton3.ContrastGreen = 100
        Me.UFlatButton3.ContrastRed = 100
        Me.UFlatButton3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UFlatButton3.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.UFlatButton3, "Saves the document.")
        Me.UFlatButton3.Image = My.Resources.Resources.saveee
        Me.UFlatButton3.ImageAlign = UFlatButton.ImagePosition.Left
        Me.UFlatButton3.ImageSize = New System.Drawing.Size(24, 24)
        Me.UFlatButton3.Location = New System.Drawing.Point(620, 195)
        Me.UFlatButton3.Name = "UFlatButton3"
        Me.HelpProvider1.SetShowHelp(Me.UFlatButton3, True)
        Me.UFlatButton3.Size = New System.Drawing.Size(122, 36)
        Me.UFlatButton3.Style = UFlatButton.ButtonStyle.Flat
        Me.UFlatButton3.TabIndex = 26
        Me.ToolTip1.SetToolTip(Me.UFlatButton3, "Save")
        '
        'btnclose
        '
        Me.btnclose.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnclose.Caption = "Close"
        Me.btnclose.ContrastBlue = 100
        Me.btnclose.ContrastGreen = 100
        Me.btnclose.ContrastRed = 100
        Me.btnclose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnclose.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btnclose, "Closes this form")
        Me.btnclose.Image = My.Resources.Resources._error1
        Me.btnclose.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btnclose.ImageSize = New System.Drawing.Size(24, 24)
        Me.btnclose.Location = New System.Drawing.Point(620, 284)
        Me.btnclose.Name = "btnclose"
        Me.HelpProvider1.SetShowHelp(Me.btnclose, True)
        Me.btnclose.Size = New System.Drawing.Size(122, 36)
        Me.btnclose.Style = UFlatButton.ButtonStyle.Flat
        Me.btnclose.TabIndex = 25
        Me.ToolTip1.SetToolTip(Me.btnclose, "Close!")
        '
        'UFlatButton2
        '
        Me.UFlatButton2.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UFlatButton2.Caption = "Draw Line"
        Me.UFlatButton2.ContrastBlue = 100
        Me.UFlatButton2.ContrastGreen = 100
        Me.UFlatButton2.ContrastRed = 100
        Me.UFlatButton2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UFlatButton2.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.UFlatButton2, "Click to draw the S.F.D and B.M.D. (Not so accurate, just a sketch)")
        Me.UFlatButton2.Image = My.Resources.Resources.acrobat
        Me.UFlatButton2.ImageAlign = UFlatButton.ImagePosition.Left
        Me.UFlatButton2.ImageSize = New System.Drawing.Size(32, 32)
        Me.UFlatButton2.Location = New System.Drawing.Point(396, 157)
        Me.UFlatButton2.Name = "UFlatButton2"
        Me.HelpProvider1.SetShowHelp(Me.UFlatButton2, True)
        Me.UFlatButton2.Size = New System.Drawing.Size(124, 37)
        Me.UFlatButton2.Style = UFlatButton.ButtonStyle.Popup
        Me.UFlatButton2.TabIndex = 24
        Me.ToolTip1.SetToolTip(Me.UFlatButton2, "Draw S.F.D and B.M.D")
        '
        'UFlatButton1
        '
        Me.UFlatButton1.BackColor = System.Drawing.Color.AntiqueWhite
        Me.UFlatButton1.Caption = "Add New Load"
        Me.UFlatButton1.ContrastBlue = 100
        Me.UFlatButton1.ContrastGreen = 100
        Me.UFlatButton1.ContrastRed = 100
        Me.UFlatButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.UFlatButton1, "Click to reset the values and start analysing a new beam.")
        Me.UFlatButton1.Image = My.Resources.Resources.Connecting
        Me.UFlatButton1.ImageAlign = UFlatButton.ImagePosition.Left
        Me.UFlatButton1.ImageSize = New System.Drawing.Size(28, 28)
        Me.UFlatButton1.Location = New System.Drawing.Point(396, 16)
        Me.UFlatButton1.Name = "UFlatButton1"
        Me.HelpProvider1.SetShowHelp(Me.UFlatButton1, True)
        Me.UFlatButton1.Size = New System.Drawing.Size(124, 34)
        Me.UFlatButton1.Style = UFlatButton.ButtonStyle.Popup
        Me.UFlatButton1.TabIndex = 23
        Me.ToolTip1.SetToolTip(Me.UFlatButton1, "Analyse another Beam and resets the in-use values")
        '
        'btnpts
        '
        Me.btnpts.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnpts.Caption = "Points"
        Me.btnpts.ContrastBlue = 100
        Me.btnpts.ContrastGreen = 100
        Me.btnpts.ContrastRed = 100
        Me.btnpts.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnpts.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btnpts, "Click to see the co-ordintes of th points for the S.F.D and B.M.D")
        Me.btnpts.Image = My.Resources.Resources.flower
        Me.btnpts.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btnpts.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnpts.Location = New System.Drawing.Point(396, 117)
        Me.btnpts.Name = "btnpts"
        Me.HelpProvider1.SetShowHelp(Me.btnpts, True)
        Me.btnpts.Size = New System.Drawing.Size(124, 34)
        Me.btnpts.Style = UFlatButton.ButtonStyle.Popup
        Me.btnpts.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.btnpts, "Points for S.F.D and B.M.D")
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
        Me.HelpProvider1.SetHelpString(Me.btnm, "Click to see the shear force, on the right support, in the groupbox below.")
        Me.btnm.Image = CType(resources.GetObject("btnm.Image"), System.Drawing.Image)
        Me.btnm.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btnm.ImageSize = New System.Drawing.Size(28, 28)
        Me.btnm.Location = New System.Drawing.Point(266, 157)
        Me.btnm.Name = "btnm"
        Me.HelpProvider1.SetShowHelp(Me.btnm, True)
        Me.btnm.Size = New System.Drawing.Size(124, 37)
        Me.btnm.Style = UFlatButton.ButtonStyle.Popup
        Me.btnm.TabIndex = 22
        Me.ToolTip1.SetToolTip(Me.btnm, "Calculate Moments")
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
        Me.HelpProvider1.SetHelpString(Me.btns, "Click to see the shear force, in the groupbox below.")
        Me.btns.Image = My.Resources.Resources.arrowDOWN
        Me.btns.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btns.ImageSize = New System.Drawing.Size(20, 20)
        Me.btns.Location = New System.Drawing.Point(266, 117)
        Me.btns.Name = "btns"
        Me.HelpProvider1.SetShowHelp(Me.btns, True)
        Me.btns.Size = New System.Drawing.Size(124, 34)
        Me.btns.Style = UFlatButton.ButtonStyle.Popup
        Me.btns.TabIndex = 21
        Me.ToolTip1.SetToolTip(Me.btns, "Calculate shear Force")
        '
        'btnreac
        '
        Me.btnreac.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnreac.Caption = "Reactions"
        Me.btnreac.ContrastBlue = 100
        Me.btnreac.ContrastGreen = 100
        Me.btnreac.ContrastRed = 100
        Me.btnreac.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnreac.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btnreac, "Click to see the reactions at the support in the groupbox below.")
        Me.btnreac.Image = My.Resources.Resources.arrowDOWNs
        Me.btnreac.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btnreac.ImageSize = New System.Drawing.Size(22, 22)
        Me.btnreac.Location = New System.Drawing.Point(136, 160)
        Me.btnreac.Name = "btnreac"
        Me.HelpProvider1.SetShowHelp(Me.btnreac, True)
        Me.btnreac.Size = New System.Drawing.Size(124, 34)
        Me.btnreac.Style = UFlatButton.ButtonStyle.Popup
        Me.btnreac.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.btnreac, "Calculate Reactions")
        '
        'btnsval
        '
        Me.btnsval.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnsval.Caption = "Show Values"
        Me.btnsval.ContrastBlue = 100
        Me.btnsval.ContrastGreen = 100
        Me.btnsval.ContrastRed = 100
        Me.btnsval.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnsval.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btnsval, "Click to have a look at what you entered.")
        Me.btnsval.Image = My.Resources.Resources.display
        Me.btnsval.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btnsval.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnsval.Location = New System.Drawing.Point(136, 117)
        Me.btnsval.Name = "btnsval"
        Me.HelpProvider1.SetShowHelp(Me.btnsval, True)
        Me.btnsval.Size = New System.Drawing.Size(124, 34)
        Me.btnsval.Style = UFlatButton.ButtonStyle.Popup
        Me.btnsval.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.btnsval, "Show the Entered values")
        '
        'btneval
        '
        Me.btneval.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btneval.Caption = "Enter Values"
        Me.btneval.ContrastBlue = 100
        Me.btneval.ContrastGreen = 100
        Me.btneval.ContrastRed = 100
        Me.btneval.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btneval.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btneval, "Enter the values into application memory i.e instantiate the variables.")
        Me.btneval.Image = My.Resources.Resources.OK
        Me.btneval.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btneval.ImageSize = New System.Drawing.Size(24, 24)
        Me.btneval.Location = New System.Drawing.Point(6, 160)
        Me.btneval.Name = "btneval"
        Me.HelpProvider1.SetShowHelp(Me.btneval, True)
        Me.btneval.Size = New System.Drawing.Size(124, 34)
        Me.btneval.Style = UFlatButton.ButtonStyle.Popup
        Me.btneval.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.btneval, "Enter the Values into memory")
        '
        'btnAddPL
        '
        Me.btnAddPL.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnAddPL.Caption = "Add Point Load"
        Me.btnAddPL.ContrastBlue = 100
        Me.btnAddPL.ContrastGreen = 100
        Me.btnAddPL.ContrastRed = 100
        Me.btnAddPL.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnAddPL.DialogResult = System.Windows.Forms.DialogResult.None
        Me.HelpProvider1.SetHelpString(Me.btnAddPL, "Click to enter the no. of point loads you have specified.")
        Me.btnAddPL.Image = My.Resources.Resources.updater32
        Me.btnAddPL.ImageAlign = UFlatButton.ImagePosition.Left
        Me.btnAddPL.ImageSize = New System.Drawing.Size(32, 32)
        Me.btnAddPL.Location = New System.Drawing.Point(6, 117)
        Me.btnAddPL.Name = "btnAddPL"
        Me.HelpProvider1.SetShowHelp(Me.btnAddPL, True)
        Me.btnAddPL.Size = New System.Drawing.Size(124, 34)
        Me.btnAddPL.Style = UFlatButton.ButtonStyle.Popup
        Me.btnAddPL.TabIndex = 16
        Me.ToolTip1.SetToolTip(Me.btnAddPL, "Add Point Loads")
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ClientSize = New System.Drawing.Size(950, 534)
        Me.Controls.Add(Me.picSheet)
        Me.Controls.Add(Me.UFlatButton4)
        Me.Controls.Add(Me.UFlatButton3)
        Me.Controls.Add(Me.btnclose)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.gpGetVal)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbMoment)
        Me.Controls.Add(Me.gbR)
        Me.Controls.Add(Me.gbShear)
        Me.Controls.Add(Me.gbInput)
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.HelpProvider1.SetShowHelp(Me, True)
        Me.Text = "Simply Supported Beam"
        Me.ToolTip1.SetToolTip(Me, "Point Load Analyser")
        Me.gbInput.ResumeLayout(False)
        Me.gbInput.PerformLayout()
        Me.gbShear.ResumeLayout(False)
        Me.gbShear.PerformLayout()
        Me.gbR.ResumeLayout(False)
        Me.gbR.PerformLayout()
        Me.gbMoment.ResumeLayout(False)
        Me.gbMoment.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.gpGetVal.ResumeLayout(False)
        Me.gpGetVal.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picSheet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbInput As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbno As System.Windows.Forms.ComboBox
    Friend WithEvents gbShear As System.Windows.Forms.GroupBox
    Friend WithEvents gbR As System.Windows.Forms.GroupBox
    Friend WithEvents gbMoment As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents gpGetVal As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblMomentVal As System.Windows.Forms.Label
    Friend WithEvents lblShearVal As System.Windows.Forms.Label
    Friend WithEvents txtval As System.Windows.Forms.TextBox
    Friend WithEvents lblMaxMoment As System.Windows.Forms.Label
    Friend WithEvents lblZeroShear As System.Windows.Forms.Label
    Friend WithEvents txtS As System.Windows.Forms.TextBox
    Friend WithEvents lblRT2 As System.Windows.Forms.Label
    Friend WithEvents lblRT1 As System.Windows.Forms.Label
    Friend WithEvents txtM As System.Windows.Forms.TextBox
    Friend WithEvents txtMPt As System.Windows.Forms.TextBox
    Friend WithEvents txtSPt As System.Windows.Forms.TextBox
    Friend WithEvents btnAddPL As UFlatButton
    Friend WithEvents btneval As UFlatButton
    Friend WithEvents btnsval As UFlatButton
    Friend WithEvents btnm As UFlatButton
    Friend WithEvents btns As UFlatButton
    Friend WithEvents btnreac As UFlatButton
    Friend WithEvents btnpts As UFlatButton
    Friend WithEvents UFlatButton1 As UFlatButton
    Friend WithEvents UFlatButton2 As UFlatButton
    Friend WithEvents btnclose As UFlatButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents UFlatButton3 As UFlatButton
    Friend WithEvents UFlatButton4 As UFlatButton
    Friend WithEvents picSheet As System.Windows.Forms.PictureBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents txtL As System.Windows.Forms.TextBox
End Class
