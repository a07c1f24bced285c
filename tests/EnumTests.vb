''' <summary>
''' Pins three enums' member names and numbers by passing each enum's expected names to Check, so
''' renaming, reordering, inserting or renumbering a member fails a test.
''' </summary>
Public Class EnumTests
    ' Names in value order, and each numbered by its place from zero.
    Private Shared Sub Check(t As Type, ParamArray names As String())
        ' GetNames sorts names by underlying value, so this checks value order.
        Assert.Equal(names, [Enum].GetNames(t))
        ' Each parsed name must equal its index, so in Status, Queued must be 8.
        Assert.Equal(Enumerable.Range(0, names.Length), names.Select(Function(n) CInt([Enum].Parse(t, n))))
    End Sub

    <Fact>
    Sub ItemStatus()
        Check(GetType(OLV_ItemEnums.Status), "Running", "Stopped", "Waiting", "Complete", "CompleteHashValid",
              "CompleteHashInvalid", "FileValdilation", "Failure", "Queued", "Retry")
    End Sub

    <Fact>
    Sub SessionState()
        Check(GetType(SFDLSessionEnums.SFDLSessionState), "DownloadRunning", "DonwloadStopped", "DownloadComplete", "Queued")
    End Sub

    <Fact>
    Sub SpeedreportViewMembers()
        ' Hide must be 2, after ShowGUI and Write2File.
        Check(GetType(SpeedreportView), "ShowGUI", "Write2File", "Hide")
    End Sub
End Class
