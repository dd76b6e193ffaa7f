Namespace Licensing
''' <summary>
''' A hidden string table: each method yields its own name.
''' </summary>
Friend NotInheritable Class StringTable
    ''' <summary>
    ''' The subscription test expects the text cun written to the trace log directly before the
    ''' licence server's reply, so this name prefixes that trace line.
    ''' </summary>
    Friend Shared Function cun() As String
        Return NameOf(cun)
    End Function

    Friend Shared Function cuo() As String
        Return NameOf(cuo)
    End Function

    Friend Shared Function cup() As String
        Return NameOf(cup)
    End Function

    Friend Shared Function cuq() As String
        Return NameOf(cuq)
    End Function

    Friend Shared Function cur() As String
        Return NameOf(cur)
    End Function

    Friend Shared Function cus() As String
        Return NameOf(cus)
    End Function

    Friend Shared Function cut() As String
        Return NameOf(cut)
    End Function
End Class
End Namespace
