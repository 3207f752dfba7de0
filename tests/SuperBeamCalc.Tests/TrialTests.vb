<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class TrialTests

    Private Shared Function Render(ByVal c As Control) As Bitmap
        Dim bmp As New Bitmap(c.Width, c.Height)
        c.DrawToBitmap(bmp, New Rectangle(0, 0, c.Width, c.Height))
        Return bmp
    End Function

    <Fact>
    Public Sub Form1ShowsEachControlInItsSchemeAndTheDisabledButtonFaded()
        Using f As New Trial.Form1
            f.Show()
            Application.DoEvents()
            ' The middle of a button's left end lies on its gradient, between its top and bottom colours.
            Dim enabled As Color = Render(f.Button1).GetPixel(12, 8)
            Dim disabled As Color = Render(f.Button3).GetPixel(12, 8)
            Assert.InRange(CInt(disabled.R), 216, 241)
            Assert.NotEqual(enabled, disabled)
            ' Inside a group box the colour is its interior gradient's: green, then purple.
            Dim green As Color = Render(f.GroupBox1).GetPixel(20, 50)
            Dim purple As Color = Render(f.GroupBoxWithChamfer1).GetPixel(20, 50)
            Assert.True(green.G > green.B AndAlso purple.B > purple.G, green.ToString & purple.ToString)
            Assert.Equal(2, f.ImageList1.Images.Count)
        End Using
    End Sub

    <Fact>
    Public Sub ClickingTheYellowButtonSaysForm1Clicked()
        Using f As New Trial.Form1, boxes As New ModalWatcher
            f.Show()
            f.IxrolorOvalButton1.PerformClick()
            Assert.Equal({"Form1 Clicked"}, boxes.Messages)
        End Using
    End Sub
End Class
