<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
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
        Me.tmrAnimation = New System.Windows.Forms.Timer(Me.components)
        Me.tmranimation2 = New System.Windows.Forms.Timer(Me.components)
        Me.UFlatButton1 = New UFlatButton
        Me.SuspendLayout()
        '
        'tmrAnimation
        '
        Me.tmrAnimation.Enabled = True
        '
        'tmranimation2
        '
        Me.tmranimation2.Enabled = True
        '
        'UFlatButton1
        '
        Me.UFlatButton1.Caption = "OK"
        Me.UFlatButton1.ContrastBlue = 100
        Me.UFlatButton1.ContrastGreen = 100
        Me.UFlatButton1.ContrastRed = 100
        Me.UFlatButton1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.UFlatButton1.DialogResult = System.Windows.Forms.DialogResult.None
        Me.UFlatButton1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UFlatButton1.ForeColor = System.Drawing.Color.Black
        Me.UFlatButton1.Image = Nothing
        Me.UFlatButton1.ImageAlign = UFlatButton.ImagePosition.Center
        Me.UFlatButton1.ImageSize = New System.Drawing.Size(32, 32)
        Me.UFlatButton1.Location = New System.Drawing.Point(349, 235)
        Me.UFlatButton1.Name = "UFlatButton1"
        Me.UFlatButton1.Size = New System.Drawing.Size(89, 31)
        Me.UFlatButton1.Style = UFlatButton.ButtonStyle.Normal
        Me.UFlatButton1.TabIndex = 0
        '
        'About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(473, 278)
        Me.Controls.Add(Me.UFlatButton1)
        Me.ForeColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "About the Programmers..."
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents tmrAnimation As System.Windows.Forms.Timer
    Friend WithEvents tmranimation2 As System.Windows.Forms.Timer
    Friend WithEvents UFlatButton1 As UFlatButton

End Class
