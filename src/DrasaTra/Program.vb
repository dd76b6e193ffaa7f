Namespace DrasaTra
''' <summary>
''' Runs the dialog named by the first argument; a missing or unknown name prints the names.
''' </summary>
Module Program
    Sub Main(ByVal args As String())
        Dim dialogs As New Dictionary(Of String, Func(Of Form)) From {
            {"buynow", Function() New frmBuyNow()},
            {"filters", Function() New frmFilters()},
            {"proxy", Function() New frmProxy()},
            {"schedule", Function() New frmSchedule()}}

        If args.Length = 0 OrElse Not dialogs.ContainsKey(args(0)) Then
            Console.WriteLine("App.exe " & String.Join(" | ", dialogs.Keys))
            Return
        End If
        Application.Run(dialogs(args(0))())
    End Sub
End Module
End Namespace
