<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Drives the real forms as a user would, and keeps each test's settings from reaching another.
''' </summary>
Public MustInherit Class FormTest
    Implements IDisposable

    Friend ReadOnly Settings As My.MySettings = DrasaTra.SettingsProvider.Current

    ''' <summary>
    ''' Starts each test from settings never saved, as on a new machine.
    ''' </summary>
    Protected Sub New()
        Dim appData As IO.DirectoryInfo = IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData))
        For Each folder As IO.DirectoryInfo In appData.GetDirectories().SelectMany(Function(company) company.GetDirectories("App.Tests_*"))
            folder.Delete(True)
        Next
        Settings.Reload()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
            frm.Dispose()
        Next
    End Sub

    Protected Shared Function Open(Of T As {Form, New})() As T
        Dim frm As New T()
        frm.Show()
        Application.DoEvents()
        Return frm
    End Function

    ''' <summary>
    ''' Runs the action, reading and closing each message box it shows; returns their texts.
    ''' </summary>
    Protected Shared Function MessageBoxTexts(ByVal action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim timer As New Timer With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                For Each frm As Form In Application.OpenForms.Cast(Of Form)().ToList()
                    Dim field As Reflection.FieldInfo = frm.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    If field IsNot Nothing AndAlso frm.Visible Then
                        texts.Add(CStr(field.GetValue(frm)))
                        frm.Close()
                    End If
                Next
            End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        Return texts
    End Function
End Class
