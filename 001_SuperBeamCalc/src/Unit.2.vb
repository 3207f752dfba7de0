Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.Compatibility
Imports System.Media
Partial Public Class Unit
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
