<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class SURE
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.btnyes = New UFlatButton
        Me.btnno = New UFlatButton
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(250, 36)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Are you sure you want to exit Beam Analysis Tool?"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnyes
        '
        Me.btnyes.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnyes.Caption = "Yes"
        Me.btnyes.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnyes.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnyes.Location = New System.Drawing.Point(45, 62)
        Me.btnyes.Name = "btnyes"
        Me.btnyes.Size = New System.Drawing.Size(80, 28)
        Me.btnyes.Style = UFlatButton.ButtonStyle.Normal
        Me.btnyes.TabIndex = 1
        '
        'btnno
        '
        Me.btnno.BackColor = System.Drawing.Color.AntiqueWhite
        Me.btnno.Caption = "No"
        Me.btnno.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnno.ImageAlign = UFlatButton.ImagePosition.Center
        Me.btnno.Location = New System.Drawing.Point(149, 62)
        Me.btnno.Name = "btnno"
        Me.btnno.Size = New System.Drawing.Size(80, 28)
        Me.btnno.Style = UFlatButton.ButtonStyle.Normal
        Me.btnno.TabIndex = 2
        '
        'SURE
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ClientSize = New System.Drawing.Size(274, 104)
        Me.Controls.Add(Me.btnno)
        Me.Controls.Add(Me.btnyes)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SURE"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Exit"
        Me.TopMost = True
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnyes As UFlatButton
    Friend WithEvents btnno As UFlatButton
End Class
