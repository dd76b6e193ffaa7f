''' <summary>
''' Shows each subscription form and checks how it handles the licence stub's refusal. The trace
''' gets cun followed by the reply, the expiry label shows byo, the reset button is hidden and the
''' key box is empty.
''' </summary>
Public Class SubscriptionTests
    <Theory>
    <InlineData(GetType(Licensing.SubscriptionForm))>
    <InlineData(GetType(Licensing.Ui.SubscriptionForm))>
    Public Sub OpeningShowsTheRefusedSubscription(ByVal formType As Type)
        Dim log As New IO.StringWriter()
        Dim listener As New TextWriterTraceListener(log)
        Trace.Listeners.Add(listener)
        Dim frm As Form = CType(Activator.CreateInstance(formType), Form)
        Try
            frm.Show()
        Finally
            ' Removed in the Finally so that a failing Show leaves no listener behind, and flushed
            ' so the log holds the text before it is read.
            Trace.Listeners.Remove(listener)
            listener.Flush()
        End Try

        Assert.Contains("cunRequest refused by the licence server; no expiry date given.", log.ToString())
        Assert.Equal("byo", frm.Controls("lblSubscriptionExpiry").Text)
        Assert.False(frm.Controls("btnReset").Visible)
        Assert.Equal("", frm.Controls("txtLicenceKey").Text)
        frm.Dispose()
    End Sub
End Class
