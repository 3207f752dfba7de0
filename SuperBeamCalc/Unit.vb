<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Unit
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Every control is declared Friend WithEvents, so methods of this partial class can attach to
    ''' its events with Handles clauses. Other types in the same assembly can also reach these
    ''' fields.
    ''' </summary>
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents btnv As UFlatButton
    Friend WithEvents txtresv As System.Windows.Forms.TextBox
    Friend WithEvents txtinv As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TabPage11 As System.Windows.Forms.TabPage
    Friend WithEvents gp11 As Trial.RoundedRectangularGroupboxWithToolBar
    Friend WithEvents Button37 As System.Windows.Forms.Button
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents btnsp As UFlatButton
    Friend WithEvents txtressp As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents txtinsp As System.Windows.Forms.TextBox
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents gp12 As Trial.RoundedRectangularGroupboxWithToolBar
    Friend WithEvents Button38 As System.Windows.Forms.Button
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents UFlatButton3 As UFlatButton
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents txtinnew As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents txtfac As System.Windows.Forms.TextBox
    Friend WithEvents txtnewto As System.Windows.Forms.TextBox
    Friend WithEvents txtnew As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents conmenustrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents EnableSpeechToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents grdPeople As System.Windows.Forms.DataGrid
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ExportToExcelToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HideLogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' The combo boxes come in pairs that share a suffix, cbfromX and cbtoX. Code that reads one
    ''' side of a conversion needs the partner with the same suffix.
    ''' </summary>
    Friend WithEvents cbfrommf As PowerComboBox.PowerComboBox
    Friend WithEvents cbtomf As PowerComboBox.PowerComboBox
    Friend WithEvents cbfromma As PowerComboBox.PowerComboBox
    Friend WithEvents cbtoma As PowerComboBox.PowerComboBox
    Friend WithEvents cbfromd As PowerComboBox.PowerComboBox
    Friend WithEvents cbtod As PowerComboBox.PowerComboBox
    Friend WithEvents btnex As System.Windows.Forms.Button
    Friend WithEvents cbfromp As PowerComboBox.PowerComboBox
    Friend WithEvents cbtop As PowerComboBox.PowerComboBox
    Friend WithEvents cbfroma As PowerComboBox.PowerComboBox
    Friend WithEvents cbtoa As PowerComboBox.PowerComboBox
    Friend WithEvents cbfromt As PowerComboBox.PowerComboBox
    Friend WithEvents cbtot As PowerComboBox.PowerComboBox
    Friend WithEvents cbtov As PowerComboBox.PowerComboBox
    Friend WithEvents cbfromv As PowerComboBox.PowerComboBox
    Friend WithEvents cbfromsp As PowerComboBox.PowerComboBox
    Friend WithEvents cbtosp As PowerComboBox.PowerComboBox

    ''' <summary>
    ''' CurrX has no As clause, so as a class field it is typed Object, while CurrY is a Single.
    ''' </summary>
    Dim CurrX
    Dim CurrY As Single
    ''' <summary>
    ''' These three flags start False on every new instance, and any method that depends on them
    ''' sees that state until something sets them.
    ''' </summary>
    Dim styleAlreadyExists As Boolean = False
    Dim passbool As Boolean = False
    Dim mblnoktoclose As Boolean = False
    ''' <summary>
    ''' ReleaseCapture is imported from user32 and returns an Integer status.
    ''' </summary>
    Private Declare Function ReleaseCapture Lib "user32" () As Integer
    ''' <summary>
    ''' SendMessage binds to the ANSI entry point through its alias, and it passes lParam ByRef, so
    ''' the native side gets the address of an Integer.
    ''' </summary>
    Private Declare Function SendMessage Lib "user32" Alias "SendMessageA" (ByVal hWnd As Integer, ByVal wMsg As Integer, ByVal wParam As Integer, ByRef lParam As Integer) As Integer
    ''' <summary>
    ''' The numeric input and result start at zero. All conversions share these fields, so each one
    ''' overwrites the value the previous conversion left.
    ''' </summary>
    Dim nvalue As Double = 0, sFromLength As String = "", sToLength As String = "", result As Double = 0, sR As String = ""
    ''' <summary>
    ''' Each quantity has its own from/to string pair, such as sfrommass and stomass. The chosen
    ''' units for one quantity are kept apart from the others and are not reset when another
    ''' quantity is converted.
    ''' </summary>
    Dim sfrommass As String = "", stomass As String = "", sfromstress As String = "", stostress As String = "", sfromforce As String = "", stoforce As String = "", sfromtime As String = "", stotime As String = "", sfrommomentarea As String = "", stomomentarea As String = "", sfrommomentforce As String = "", stomomentforce As String = "", sfromarea As String = "", stoarea As String = "", sfromdensity As String = "", stodensity As String = "", sfromspeed As String = "", stospeed As String = "", sfromvolume As String = "", stovolume As String = "", sfrompower As String = "", stopower As String = ""
    ''' <summary>
    ''' The DataTable is created with the table name "Names" when the form is built, so it exists
    ''' before any row is added.
    ''' </summary>
    Dim dt As New System.Data.DataTable("Names")
    Dim ArrowUp As Boolean = False
    ''' <summary>
    ''' Both balloon tooltips are created as part of field initialization, which runs before
    ''' InitializeComponent in the constructor.
    ''' </summary>
    Private TT1 As New CBalloonToolTip()
    Private TT2 As New CBalloonToolTip()

    ''' <summary>
    ''' The agent fields have no New, so they stay Nothing until assigned, and any use before that
    ''' raises a NullReferenceException.
    ''' </summary>
    Private agentController As AgentObjects.Agent
    Private agentCharacter As AgentObjects.IAgentCtlCharacter

    ''' <summary>
    ''' InitializeComponent must run first, because until it has run every WithEvents control field
    ''' is still Nothing.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call, not during finalization, and
        ' only if it was created.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Form is always disposed, whether or not the container existed.
        MyBase.Dispose(disposing)
    End Sub
End Class
