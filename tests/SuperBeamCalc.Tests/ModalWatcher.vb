Imports System.Reflection

''' <summary>
''' Answers the message boxes and file dialogs a form opens while a test drives it: each box's
''' text is kept in Messages and the box is closed with the chosen answer; a file dialog gets
''' FileAnswer typed in as its file name, or is cancelled when that is Nothing.
''' </summary>
Public Class ModalWatcher
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Public FileAnswer As String
    Private WithEvents Poll As New Timer With {.Interval = 50}
    Private ReadOnly Answered As New HashSet(Of Form)

    Public Sub New()
        Poll.Start()
    End Sub

    Private Sub Poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Poll.Tick
        Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name = "DialogForm" AndAlso f.Visible AndAlso Answered.Add(f) Then
                Dim dialog As Object = f.GetType().GetField("owner", flags).GetValue(f)
                Dim field As Func(Of String, Object) = Function(name) GetType(FileDialog).GetField(name, flags).GetValue(dialog)
                If FileAnswer IsNot Nothing Then CType(field("fileNameComboBox"), ComboBox).Text = FileAnswer
                ' Pressed once this tick is over, so that the next tick answers a box it opens.
                f.BeginInvoke(New MethodInvoker(AddressOf CType(field(If(FileAnswer Is Nothing, "cancelButton", "openSaveButton")), Button).PerformClick))
                Continue For
            End If
            If f.GetType().Name <> "MessageBoxForm" Then Continue For
            Messages.Add(CStr(f.GetType().GetField("msgbox_text", flags).GetValue(f)))
            Dim buttons() As Button = CType(f.GetType().GetField("buttons", flags).GetValue(f), Button())
            Dim chosen As Button = buttons.FirstOrDefault(Function(b) b IsNot Nothing AndAlso b.DialogResult = Answer)
            If chosen Is Nothing Then chosen = buttons.First(Function(b) b IsNot Nothing)
            chosen.PerformClick()
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Poll.Dispose()
    End Sub
End Class
