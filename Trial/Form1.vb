Public Class Form1

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

    Private Sub IxrolorOvalButton1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IxrolorOvalButton1.Click
        ' Me is the form here, so the message names the window, not the button.
        MsgBox(Me.Name + " Clicked")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        MsgBox(sender.name)
    End Sub
End Class
