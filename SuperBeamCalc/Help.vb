''' <summary>
''' Shows a local HTML help page in the form's WebBrowser when the form loads, and shows a message
''' box instead if that file is absent.
''' </summary>
Public Class Help

    Private Sub setupBrowser1()
        Me.WebBrowser1.AllowWebBrowserDrop = False
        ' The relative path resolves against the process's current directory, so it points two
        ' folders above wherever the program is run from.
        Dim aFileInfo As New System.IO.FileInfo("..\..\help.htm")
        DisplayHTMLDoc(aFileInfo.FullName)
    End Sub
    Private Sub DisplayHTMLDoc(ByVal path As String)
        ' An empty path is skipped silently, with no message.
        If Not path = String.Empty Then
            Try
                If System.IO.File.Exists(path) Then
                    ' Read into memory, so the file is not left open.
                    Me.WebBrowser1.DocumentStream = New System.IO.MemoryStream(System.IO.File.ReadAllBytes(path))
                    Me.WebBrowser1.Url = New System.Uri(path)
                Else
                    MessageBox.Show("The browser could not navigate to " + path + ".", Me.Text)
                End If

            Catch aException As ApplicationException
                MessageBox.Show("The following error occurred:" + aException.Message)
            End Try
        End If
    End Sub

    Private Sub Help_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim aFileInfo As New System.IO.FileInfo("..\..\help.htm")
        DisplayHTMLDoc(aFileInfo.FullName)
    End Sub
End Class
