' Stand-in for the PowerComboBox control library (not to be had here): a combo box that draws its
' own items, where an item starting with DividerFormat is a group heading that can't be picked.
' Only the members that Super Beam Calc uses.
Namespace PowerComboBox

    Public Class PowerComboBox
        Inherits ComboBox

        Public Property DividerFormat As String = "---"
        Public Property GroupColor As Color = SystemColors.WindowText
        Public Property GridColor As Color = SystemColors.Window
        Public Property CheckBoxes As Boolean
        Public Property Checked As CheckState
        Public Property ItemSeparator1 As Char = ","c
        Public Property ItemSeparator2 As Char = "&"c

        Public Sub New()
            DrawMode = DrawMode.OwnerDrawFixed
            DropDownStyle = ComboBoxStyle.DropDownList
        End Sub

        Private Function IsHeading(ByVal index As Integer) As Boolean
            Return index >= 0 AndAlso index < Items.Count AndAlso DividerFormat <> "" AndAlso CStr(Items(index)).StartsWith(DividerFormat)
        End Function

        Protected Overrides Sub OnDrawItem(ByVal e As DrawItemEventArgs)
            If e.Index < 0 Then Return
            Dim text As String = CStr(Items(e.Index))
            If IsHeading(e.Index) Then
                ' A heading: bold in GroupColor on GridColor, without its divider.
                Using back As New SolidBrush(GridColor), bold As New Font(Font, FontStyle.Bold)
                    e.Graphics.FillRectangle(back, e.Bounds)
                    TextRenderer.DrawText(e.Graphics, text.Substring(DividerFormat.Length), bold, e.Bounds, GroupColor, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
                End Using
            Else
                e.DrawBackground()
                Dim r As Rectangle = e.Bounds
                r.X += 8
                Dim fore As Color = If((e.State And DrawItemState.Selected) <> 0, SystemColors.HighlightText, ForeColor)
                TextRenderer.DrawText(e.Graphics, text, Font, r, fore, TextFormatFlags.Left Or TextFormatFlags.VerticalCenter)
            End If
        End Sub

        ''' <summary>
        ''' Choosing a heading moves the choice to the first item below it.
        ''' </summary>
        Protected Overrides Sub OnSelectedIndexChanged(ByVal e As EventArgs)
            If IsHeading(SelectedIndex) Then
                Dim nextIndex As Integer = SelectedIndex + 1
                While IsHeading(nextIndex)
                    nextIndex += 1
                End While
                SelectedIndex = If(nextIndex < Items.Count, nextIndex, -1)
                Return
            End If
            MyBase.OnSelectedIndexChanged(e)
        End Sub
    End Class
End Namespace
