''' <summary>
''' Declares the public class problem3cpic; its body defines no members or logic.
''' </summary>
Public Class problem3cpic

End Class
