Imports System.Reflection

''' <summary>
''' Answers the message boxes a form opens while a test drives it: each one's text is kept in
''' Messages and the box is closed with the chosen answer, so the modal loop returns.
''' </summary>
Public Class ModalWatcher
    Implements IDisposable

    Public ReadOnly Messages As New List(Of String)
    Public Answer As DialogResult = DialogResult.OK
    Private WithEvents Poll As New Timer With {.Interval = 50}

    Public Sub New()
        Poll.Start()
    End Sub

    Private Sub Poll_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Poll.Tick
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            If f.GetType().Name <> "MessageBoxForm" Then Continue For
            Dim flags As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Instance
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
