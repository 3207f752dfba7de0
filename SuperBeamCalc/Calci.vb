' Defines the Calci window and its per-window state, deriving from the Windows Forms Form class.
' Construction runs the base Form constructor first, then the field initializers (which create the
' clsCalculator instance), then InitializeComponent to build the controls. Dispose tears down the
' designer's component container before handing off to the base class. The control fields are
' declared WithEvents so that Handles clauses in the class can bind to their events.
Partial Public Class Calci
    Inherits System.Windows.Forms.Form
#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Order matters: field initializers such as calc run right after MyBase.New(), so calc already
    ''' exists when InitializeComponent builds the controls, and any code that touches the controls
    ''' must go after that call.
    ''' </summary>
    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        ' disposing is True only for an explicit Dispose call; managed objects are released just
        ' then, because during finalization they may already have been collected.
        If disposing Then
            ' components stays Nothing when no container-owned components were added, so this
            ' check avoids a NullReferenceException.
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        ' Runs on both paths so the base Form releases its window handle and child controls;
        ' skipping it would leak them.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These two text boxes are Private, unlike the Friend controls below, so code elsewhere in the
    ''' same assembly cannot reach them.
    ''' </summary>
    Private WithEvents txtOutput As System.Windows.Forms.TextBox
    Private WithEvents txtInput As System.Windows.Forms.TextBox
    ''' <summary>
    ''' WithEvents lets Handles clauses bind to these controls' events; assigning a different
    ''' control to such a field moves the bound handlers to the new instance.
    ''' </summary>
    Friend WithEvents txtLog As System.Windows.Forms.TextBox
    Friend WithEvents groupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents cbo_key1 As System.Windows.Forms.ComboBox
    Friend WithEvents btn_key3 As System.Windows.Forms.Button
    Friend WithEvents btn_key23 As System.Windows.Forms.Button
    Friend WithEvents btn_key22 As System.Windows.Forms.Button
    Friend WithEvents btn_key21 As System.Windows.Forms.Button
    Friend WithEvents btn_key20 As System.Windows.Forms.Button
    Friend WithEvents btn_key19 As System.Windows.Forms.Button
    Friend WithEvents btn_key18 As System.Windows.Forms.Button
    Friend WithEvents btn_key17 As System.Windows.Forms.Button
    Friend WithEvents btn_key16 As System.Windows.Forms.Button
    Friend WithEvents btn_key13 As System.Windows.Forms.Button
    Friend WithEvents btn_key10 As System.Windows.Forms.Button
    Friend WithEvents btn_key7 As System.Windows.Forms.Button
    Friend WithEvents btn_key11 As System.Windows.Forms.Button
    Friend WithEvents btn_key12 As System.Windows.Forms.Button
    Friend WithEvents btn_key14 As System.Windows.Forms.Button
    Friend WithEvents btn_key15 As System.Windows.Forms.Button
    Friend WithEvents btn_key9 As System.Windows.Forms.Button
    Friend WithEvents btn_key8 As System.Windows.Forms.Button
    Friend WithEvents btn_key6 As System.Windows.Forms.Button
    Friend WithEvents btn_key5 As System.Windows.Forms.Button
    Friend WithEvents log_btnClear As System.Windows.Forms.Button
    Friend WithEvents log_btnAdd As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents testL1 As System.Windows.Forms.Label
    Friend WithEvents btn_key1 As System.Windows.Forms.Button
    Friend WithEvents btn_key2 As System.Windows.Forms.Button
    Friend WithEvents txtOutput2 As System.Windows.Forms.TextBox
    Friend WithEvents cboEQ_UnitSystem As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents btn_key27 As System.Windows.Forms.Button
    Friend WithEvents btn_key26 As System.Windows.Forms.Button
    Friend WithEvents btn_key25 As System.Windows.Forms.Button
    Friend WithEvents btn_key24 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents EQtxt2 As System.Windows.Forms.TextBox
    Friend WithEvents EQtxt3 As System.Windows.Forms.TextBox
    Friend WithEvents EQtxt4 As System.Windows.Forms.TextBox
    Friend WithEvents EQtxt10 As System.Windows.Forms.TextBox
    Friend WithEvents EQtxt5 As System.Windows.Forms.TextBox
    Friend WithEvents EQtxt9 As System.Windows.Forms.TextBox
    Friend WithEvents EQtxt1 As System.Windows.Forms.TextBox
    Friend WithEvents EQtxt6 As System.Windows.Forms.TextBox
    Friend WithEvents EQtxt8 As System.Windows.Forms.TextBox
    Friend WithEvents EQtxt7 As System.Windows.Forms.TextBox
    Friend WithEvents EQlabel1 As System.Windows.Forms.Label
    Friend WithEvents EQlabel10 As System.Windows.Forms.Label
    Friend WithEvents EQlabel9 As System.Windows.Forms.Label
    Friend WithEvents EQlabel5 As System.Windows.Forms.Label
    Friend WithEvents EQlabel6 As System.Windows.Forms.Label
    Friend WithEvents EQlabel7 As System.Windows.Forms.Label
    Friend WithEvents EQlabel8 As System.Windows.Forms.Label
    Friend WithEvents EQlabel3 As System.Windows.Forms.Label
    Friend WithEvents EQlabel4 As System.Windows.Forms.Label
    Friend WithEvents EQlabel2 As System.Windows.Forms.Label
    Friend WithEvents c_listbox As System.Windows.Forms.ListBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents c_txtName As System.Windows.Forms.TextBox
    Friend WithEvents testL2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents parse_txt3 As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents HelpProvider1 As System.Windows.Forms.HelpProvider
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents c_txtValue As System.Windows.Forms.TextBox
#End Region
    ''' <summary>
    ''' A class-level Dim is Private and starts as Nothing, so any use must follow an assignment or
    ''' first test for Nothing.
    ''' </summary>
    Dim myDataSet As DataSet

    ''' <summary>
    ''' Starts False for each new instance of the form.
    ''' </summary>
    Dim ArrowUp As Boolean = False

    ''' <summary>
    ''' Created once per form instance during construction, before the controls exist, and reachable
    ''' from every member of this form for its lifetime.
    ''' </summary>
    Dim calc As New clsCalculator

End Class
