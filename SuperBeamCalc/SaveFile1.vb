''' <summary>
''' Builds input-file text from the values held in Input1 and lets the user write it to disk.
''' CreateInput must run first to refresh sInputFile, and save then writes whatever sInputFile
''' holds. The lines use the same "n = ", "P = ", "x = " and "L = " keys that Input1 searches for.
''' </summary>
Module SaveFile1

    Friend Sub CreateInput()
        Dim Input As String = "Input File for MPLBeam" & vbCrLf

        ' With No at 0, sInputFile is left as it was.
        If No <> 0 Then
            Input = Input & vbCrLf
            Input = Input & CType(Date.Today, String) & vbCrLf & vbCrLf
            Input = Input & "Load Data:" & vbCrLf & vbCrLf
            Input = Input & "    n = " & No.ToString & vbCrLf
            ' PrintArrayPX lists the first No-1 values, each followed by ", ", and the last value
            ' is added here, so No = 3 and PL {5, 10, 2.5} give "5, 10, 2.5".
            Input = Input & "    P = " & PrintArrayPX(PL, No - 1) & PL(No - 1).ToString & vbCrLf & vbCrLf
            Input = Input & "Location Data:" & vbCrLf & vbCrLf
            ' The beam length in XL(No) is left out of this line and written on its own L line,
            ' which GetVal appends to XL again on reading.
            Input = Input & "    x = " & PrintArrayPX(XL, No - 1) & XL(No - 1).ToString & vbCrLf
            Input = Input & "    L = " & Length.ToString & vbCrLf & vbCrLf & vbCrLf
            Input = Input & "End of File"

            sInputFile = Input
        End If
    End Sub

    Friend Function PrintArrayPX(ByVal A() As Double, ByVal n As Integer) As String
        Dim ret As String = ""
        For i As Integer = 0 To n - 1
            ret = ret & A(i) & ", "
        Next
        Return ret
    End Function

    Friend Sub save()
        Dim saveFileDialog1 As New System.Windows.Forms.SaveFileDialog()
        saveFileDialog1.Filter = "Text Files|*.txt"
        saveFileDialog1.Title = "Save a Text File"
        saveFileDialog1.ShowDialog()

        ' If the file name is not an empty string open it for saving.
        If saveFileDialog1.FileName <> "" Then
            Dim Path As String = ""
            Dim sWrite As String = ""
            Path = saveFileDialog1.FileName
            sWrite = sInputFile
            ' An existing file is replaced, so it holds this one input.
            My.Computer.FileSystem.WriteAllText(Path, sWrite, False)
        End If
        saveFileDialog1.Dispose()
    End Sub

End Module
