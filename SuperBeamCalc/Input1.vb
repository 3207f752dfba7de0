' Reads a beam input file the user picks and turns its keyed lines into shared values.
' mainOpenInput first fills sInputFile with the file's text. It then cuts out the raw lines that
' begin with "n = ", "P = ", "x = " and "L = ", and converts them into No, Length and the load and
' location arrays. Each step reads what the step before it left, and SaveFile1 and savefile2 later
' rebuild sInputFile from these fields.
Option Strict On
Option Explicit On 
Imports system.math
Imports System.IO

Module Input1
    'Stores the Data about one Input File

    Friend sP As String = ""

    ''' <summary>
    ''' Raw lines as cut from the text, each still holding its key and its trailing carriage return.
    ''' </summary>
    Friend sX As String = ""
    Friend sNo As String = ""
    Friend sL As String = ""

    ''' <summary>
    ''' Set by GetVal; CreateInput and CreateInput2 build nothing while it is 0.
    ''' </summary>
    Friend No As Integer = 0
    Friend Length As Double = 0
    ''' <summary>
    ''' Either the whole text of the last opened file or the text that CreateInput or CreateInput2
    ''' built; save and save1 write this text out.
    ''' </summary>
    Friend sInputFile As String = ""

    Friend PL() As Double 'Load Array
    Friend XL() As Double 'Location Array

    Friend Sub mainOpenInput()
        open()
        getString()
        GetVal(sP, sX, sNo, sL)
    End Sub

    Private Sub getString()
        sP = StringP(sInputFile)
        sX = StringX(sInputFile)
        sNo = StringNo(sInputFile)
        sL = StringLength(sInputFile)
    End Sub

    Private Sub GetVal(ByVal sPData As String, ByVal sXdata As String, ByVal sNData As String, ByVal sLData As String)
        No = extractN(sNData)
        Length = extractL(sLData)

        PL = extractData(sPData)
        XL = extractData(sXdata)
        ' XL is cut or padded with zeros to No+1 entries, and its last slot holds the beam length,
        ' so n = 2, x = 3, 7, L = 10 gives {3, 7, 10}.
        ReDim Preserve XL(No)
        XL(No) = Length

    End Sub

    Function StringNo(ByVal sR As String) As String
        Dim iStart As Integer = 0
        Dim iEnd As Integer
        Dim sRead As String = ""
        Dim sExt As String
        iEnd = 0
        sExt = ""
        iStart = InStr(sR, "n = ")
        If iStart <> 0 Then
            sRead = Mid(sR, iStart, Len(sR) - iStart + 1)
            ' The search runs again inside the remainder, so iStart becomes 1 and the slice begins
            ' at the key itself.
            iStart = InStr(sRead, "n = ")
            iEnd = InStr(sRead, vbCrLf)
            ' A length of iEnd reaches the carriage return, so the line keeps it; with no line
            ' break the whole rest of the text is taken.
            If iEnd = 0 Then sExt = Mid(sRead, iStart, Math.Abs(Len(sRead) - iEnd)) _
            Else sExt = Mid(sRead, iStart, iEnd)
            ' A message box shows each extracted line, so one open raises four boxes before any
            ' value is parsed.
            MsgBox("Extracted No is:" & sExt)
            StringNo = sExt
        Else
            StringNo = ""
        End If
    End Function

    Function StringP(ByVal sR As String) As String

        Dim iStart As Integer = 0
        Dim iEnd As Integer
        Dim sRead As String = ""
        Dim sExt As String
        iEnd = 0
        sExt = ""
        iStart = InStr(sR, "P = ")
        If iStart <> 0 Then
            sRead = Mid(sR, iStart, Len(sR) - iStart + 1)
            iStart = InStr(sRead, "P = ")
            iEnd = InStr(sRead, vbCrLf)
            If iEnd = 0 Then sExt = Mid(sRead, iStart, Math.Abs(Len(sRead) - iEnd)) _
            Else sExt = Mid(sRead, iStart, iEnd)
            MsgBox("Extracted P is:" & sExt)
            StringP = sExt
        Else
            StringP = ""
        End If
    End Function

    Function StringX(ByVal sR As String) As String
        'Used to return the String x Value from the input text
        Dim iStart As Integer = 0
        Dim iEnd As Integer = 0
        Dim sRead As String = ""
        Dim sExt As String = ""
        ' Only the first match counts, so a later "x = " line in the text is ignored.
        iStart = InStr(sR, "x = ")
        If (iStart <> 0) Then
            sRead = Mid(sR, iStart, Len(sR) - iStart + 1)
            iStart = InStr(sRead, "x = ")
            iEnd = InStr(sRead, vbCrLf)
            If iEnd = 0 Then sExt = Mid(sRead, iStart, Math.Abs(Len(sRead) - iEnd)) _
            Else sExt = Mid(sRead, iStart, iEnd)
            MsgBox("Extracted x is:" & sExt)
            StringX = sExt
        Else
            StringX = ""
        End If
    End Function

    Function StringLength(ByVal sR As String) As String
        Dim iStart As Integer = 0
        Dim iEnd As Integer
        Dim sRead As String = ""
        Dim sExt As String
        iEnd = 0
        sExt = ""
        iStart = InStr(sR, "L = ")
        If iStart <> 0 Then
            sRead = Mid(sR, iStart, Len(sR) - iStart + 1)
            iStart = InStr(sRead, "L = ")
            iEnd = InStr(sRead, vbCrLf)
            If iEnd = 0 Then sExt = Mid(sRead, iStart, Math.Abs(Len(sRead) - iEnd)) _
            Else sExt = Mid(sRead, iStart, iEnd)
            MsgBox("Extracted Length is:" & sExt)
            StringLength = sExt
        Else
            StringLength = ""
        End If
    End Function

    Function extractData(ByVal txt As String) As Double()
        Dim word As String
        Dim UserV() As Double
        Dim index As Integer

        ReDim UserV(0)
        index = 1

        ' Skipping three characters drops the key, such as "P =", so word starts at the space
        ' before the first number.
        word = Mid(txt, 4, (Len(txt)))
        While (InStr(word, ",") <> 0)
            ReDim Preserve UserV(index - 1)
            ' The slice keeps its comma, but Val skips spaces and stops at the first character it
            ' cannot read, so " 10," gives 10.
            Dim sub_word As String = Mid(word, 1, InStr(word, ","))
            UserV(index - 1) = Val(sub_word)
            word = Mid(word, InStr(word, ",") + 1, Len(word))
            index += 1
        End While
        ' The text after the last comma is the final value: "P = 5, 10, 2.5" gives {5, 10, 2.5},
        ' and an empty string gives the single value {0}.
        ReDim Preserve UserV(index - 1)
        UserV(index - 1) = Val(word)

        Return UserV
    End Function

    Function extractN(ByVal txt As String) As Integer
        Dim word As String
        Dim num As Double

        word = Mid(txt, 4, (Len(txt)))
        num = Val(word)
        ' CType rounds to the nearest integer, with halves going to the even one, so "n = 2.5"
        ' gives 2.
        Return CType(num, Integer)
    End Function

    ''' <summary>
    ''' Unlike extractN it returns a Double, so "L = 10.6" yields 10.6.
    ''' </summary>
    Function extractL(ByVal txt As String) As Double
        Dim word As String
        Dim num As Double

        word = Mid(txt, 4, (Len(txt)))
        num = Val(word)
        Return num
    End Function

    Private Sub open()
        Dim file As System.IO.Stream
        Dim openFileDialog1 As New OpenFileDialog()

        openFileDialog1.InitialDirectory = "c:\"
        openFileDialog1.Filter = "MPL Input Files|*.txt"
        openFileDialog1.FilterIndex = 2
        openFileDialog1.RestoreDirectory = True
        If (openFileDialog1.ShowDialog() = DialogResult.OK) Then

            file = openFileDialog1.OpenFile()
            If (file IsNot Nothing) Then
                Dim Path As String = ""
                Dim sRead As String = ""
                Path = openFileDialog1.FileName
                ' The text is read again through the file's path, and the stream from OpenFile is
                ' only closed; if the dialog is cancelled, sInputFile keeps its old text.
                sRead = My.Computer.FileSystem.ReadAllText(Path)
                sInputFile = sRead
                file.Close()
            End If
        End If
    End Sub
End Module
