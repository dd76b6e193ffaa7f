Namespace DrasaTra
''' <summary>
''' A hidden string table: each key yields its own name.
''' </summary>
Friend NotInheritable Class Strings
    Friend Shared ReadOnly ssa1 As String = NameOf(ssa1)
    Friend Shared ReadOnly ssa3 As String = NameOf(ssa3)
    Friend Shared ReadOnly ssa4 As String = NameOf(ssa4)
    Friend Shared ReadOnly msg10 As String = NameOf(msg10)
End Class
End Namespace
