''' <summary>
''' Builds input-file text from the n value in Input1 and the text boxes of the Problem1 form, then
''' lets the user save it. CreateInput2 must run before save1 so that sInputFile holds the new text.
''' </summary>
Module savefile2
    Friend Sub CreateInput2()
        Dim Input As String = "Input File for Problem1" & vbCrLf

        If No <> 0 Then
            Input = Input & vbCrLf
            Input = Input & CType(Date.Today, String) & vbCrLf & vbCrLf
            Input = Input & "Load Data:" & vbCrLf & vbCrLf
            Input = Input & "    n = " & No.ToString & vbCrLf
            ' P1 and P2 share one line, so the text has no "P = " or "L = " key, and StringP and
            ' StringLength return "" when it is read back.
            Input = Input & "    P1 = " & Problem1.txtp1.Text & "    P2 = " & Problem1.txtp2.Text & vbCrLf & vbCrLf
            Input = Input & "Location Data:" & vbCrLf & vbCrLf
            ' Apart from No, every value here comes from the form's box texts as they stand.
            Input = Input & "    x = " & Problem1.txtx.Text & "    y = " & Problem1.txty.Text & "    z = " & Problem1.txtz.Text & vbCrLf
            Input = Input & "End of File"

            sInputFile = Input
        End If

    End Sub

    ''' <summary>
    ''' Writes sInputFile as it is, so it saves the last text that was opened or built.
    ''' </summary>
    Friend Sub save1()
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
            ' The file is created if missing and otherwise replaced.
            My.Computer.FileSystem.WriteAllText(Path, sWrite, False)
        End If
        saveFileDialog1.Dispose()
    End Sub
End Module
