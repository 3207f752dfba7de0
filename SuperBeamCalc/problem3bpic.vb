''' <summary>
''' Declares the public class problem3bpic; its body defines no members or logic.
''' </summary>
Public Class problem3bpic

End Class
