Imports System.IO
Imports Xunit

Public Class MissingUpdatesTests

    ' No host answers here: the ping fails, the warning is printed and the search still starts,
    ' up to the activation of the Windows Update Agent by class ID, which has no COM to reach.
    <Fact>
    Public Sub FailedPingWarnsAndStillSearches()
        Dim out As New StringWriter()
        Dim saved = Console.Out
        Console.SetOut(out)
        Try
            Assert.ThrowsAny(Of Exception)(Sub() MissingUpdates.Module1.Main())
        Finally
            Console.SetOut(saved)
        End Try
        Assert.Equal("WARNING: can not connect to microsoft.com." & vbLf &
                     "Searching for missing WU updates..." & vbLf, out.ToString().Replace(vbCr, ""))
    End Sub

End Class
