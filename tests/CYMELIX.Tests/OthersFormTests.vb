''' <summary>
''' Checks the Others page against the sider.ini, sider.log and MatchConditions.lua files in the
''' game copy: debug on and off, weather presets, and the edit mode animation copies.
''' </summary>
Public Class OthersFormTests
    Inherits PageTest

    Private Sub AssertDebugLabels(debug As String, readOnlyLog As String)
        Assert.Equal(debug, Find(Of Label)("DebugStatus").Text)
        Assert.Equal(readOnlyLog, Find(Of Label)("READO").Text)
    End Sub

    <Fact>
    Sub DebugModeOnAndOffRewriteSiderIniAndLoadShowsThem()
        Click("OthersButton")
        ' The page reads these on load from the installed sider.ini and sider.log.
        AssertDebugLabels("OFF ,", "FALSE")
        Click("DebugButtonON")
        Assert.True(New FileInfo(GamePath("sider.log")).IsReadOnly)
        Assert.Contains("debug = 1", GameText("sider.ini"))
        ' Reopening the page runs its load again, so the labels show what debug ON wrote.
        Click("OthersButton")
        AssertDebugLabels("ON ,", "TRUE")
        Click("DebugButtonOFF")
        Assert.Contains("debug = 0", GameText("sider.ini"))
        ' OFF updates DebugStatus at once, without reopening the page.
        Assert.Equal("OFF ,", Find(Of Label)("DebugStatus").Text)
    End Sub

    <Fact>
    Sub MatchConditionsRewriteEveryValue()
        ' An unrelated line that each rewrite must keep.
        File.AppendAllText(GamePath("modules/MatchConditions.lua"), "m.minutes = 10" & vbLf)
        Click("OthersButton")
        ' Night comes again after Random, so a line Random left as nil, such as weather = nil,
        ' must go back to 1.
        For Each entry In {("Sunny", "0"), ("Night", "1"), ("Random", "nil"), ("Night", "1")}
            Click(entry.Item1)
            Assert.Contains($"{{ weather = {entry.Item2}, night = {entry.Item2}, season = {entry.Item2} }}", GameText("modules/MatchConditions.lua"))
            Assert.Contains("m.minutes = 10", GameText("modules/MatchConditions.lua"))
        Next
        ' These buttons show no message box.
        Assert.Empty(Shown)
    End Sub

    <Fact>
    Sub EditModeAnimationOnAndOffCopyTheirFolders()
        Dim animation = "CALROLIA Professionals Patch/common/demo/anime/FoxAnim/Interface/EDIT00000000"
        Click("OthersButton", "EDITANMION")
        Assert.EndsWith(": ON", GameText(animation).TrimEnd())
        Click("EDITANMIOFF")
        Assert.EndsWith(": OFF", GameText(animation).TrimEnd())
        Dim warning = Environment.NewLine & "Warning : Don't Close Sider.exe"
        ' Each of the two messages carries the Sider warning on a line of its own.
        Assert.Equal({"Successfully Enabled Edit Mode Player Animation" & warning, "Successfully Disabled Edit Mode Player Animation" & warning}, Shown)
    End Sub
End Class
