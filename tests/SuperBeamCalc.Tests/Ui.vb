Imports System.Reflection
Imports System.Threading

''' <summary>
''' What a test needs to act as a user: pump the message loop, raise a control's event as a click
''' or a key would, and look at a form's private state.
''' </summary>
Public Module Ui
    ''' <summary>Where the README starts the program: Help reads ..\..\help.htm from it.</summary>
    Public ReadOnly StartFolder As String = IO.Path.GetFullPath(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "..", "..", "..", "SuperBeamCalc", "bin", "Debug"))

    Private Const Hidden As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance

    ''' <summary>Runs the message loop until done says so, or fails after timeoutMs.</summary>
    Public Sub PumpUntil(ByVal done As Func(Of Boolean), Optional ByVal timeoutMs As Integer = 15000)
        Dim clock As Stopwatch = Stopwatch.StartNew()
        While Not done()
            If clock.ElapsedMilliseconds > timeoutMs Then Throw New TimeoutException("Condition not met in " & timeoutMs & " ms")
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    Public Sub Pump(ByVal ms As Integer)
        Dim clock As Stopwatch = Stopwatch.StartNew()
        While clock.ElapsedMilliseconds < ms
            Application.DoEvents()
            Thread.Sleep(10)
        End While
    End Sub

    ''' <summary>Calls target's On-method for an event, e.g. Raise(button, "OnClick", EventArgs.Empty).</summary>
    Public Sub Raise(ByVal target As Object, ByVal onMethod As String, ByVal e As EventArgs)
        Dim t As Type = target.GetType()
        While t.GetMethod(onMethod, Hidden Or BindingFlags.DeclaredOnly) Is Nothing
            t = t.BaseType
        End While
        t.GetMethod(onMethod, Hidden Or BindingFlags.DeclaredOnly).Invoke(target, {e})
    End Sub

    Public Sub Click(ByVal target As Object)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub MouseDown(ByVal target As Control)
        Raise(target, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0))
    End Sub

    ''' <summary>A private field of target, or a WithEvents one (which VB makes a property).</summary>
    Public Function Field(ByVal target As Object, ByVal name As String) As Object
        Dim t As Type = target.GetType()
        While t.GetField(name, Hidden) Is Nothing AndAlso t.GetProperty(name, Hidden) Is Nothing
            t = t.BaseType
        End While
        If t.GetField(name, Hidden) Is Nothing Then Return t.GetProperty(name, Hidden).GetValue(target)
        Return t.GetField(name, Hidden).GetValue(target)
    End Function

    ''' <summary>The WinForms ToolTip behind a form's balloon field, Nothing while none shows.</summary>
    Public Function Balloon(ByVal form As Object, Optional ByVal name As String = "TT1") As ToolTip
        Return CType(Field(Field(form, name), "mTip"), ToolTip)
    End Function

    ''' <summary>Closes every open form, as at the end of a test, so the next starts clean.</summary>
    Public Sub CloseAll()
        For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
            f.Dispose()
        Next
        Application.DoEvents()
    End Sub
End Module
