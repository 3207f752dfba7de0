''' <summary>
''' Declares the public class problem3apic; its body defines no members or logic.
''' </summary>
Public Class problem3apic

End Class
