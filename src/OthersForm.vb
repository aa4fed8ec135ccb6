''' <summary>
''' This settings form switches options of an external setup by rewriting text files and copying
''' folder sets under the application's startup folder. On load it applies fonts held by the main
''' menu form, then shows the current debug state from the ini file and the log file's read-only
''' flag. The debug buttons edit the ini text by plain substring replacement and then reread it to
''' refresh the label. The weather buttons rewrite standalone tokens in a Lua module with regular
''' expressions. The animation buttons overwrite a folder with an ON or OFF copy. Handlers keep no
''' shared state and read each file fresh.
''' </summary>
Public Class OthersForm
    Private Sub OthersForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        GamePlanStuck.Font = FormMainMenu.PFBeauSansProSemiBoldL
        Sunny.Font = FormMainMenu.PFBeauSansProSemiBoldS
        Night.Font = FormMainMenu.PFBeauSansProSemiBoldS
        Random.Font = FormMainMenu.PFBeauSansProSemiBoldS
        MatchConditions.Font = FormMainMenu.PFBeauSansProSemiBoldL
        DBGMODE.Font = FormMainMenu.PFBeauSansProSemiBoldS
        EDITMODEPLAYERANIMATION.Font = FormMainMenu.PFBeauSansProSemiBoldL
        '---------------------------------------------------------------------
        Dim str As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\sider.ini")
        ' Matching is on exact text, spaces included, and "debug = 1" is tested first, so ON wins
        ' if both appear; with neither (for example "debug=1"), the label keeps its designer text.
        If str.Contains("debug = 1") Then
            DebugStatus.Text = "ON ,"
        ElseIf str.Contains("debug = 0") Then
            DebugStatus.Text = "OFF ,"
        End If
        ' GetAttr returns combined flags and the And keeps only the read-only bit, so ReadOnly
        ' plus Archive (1 + 32 = 33) And 1 gives 1 and the test passes.
        If FileAttribute.ReadOnly = (GetAttr(Application.StartupPath & "\sider.log") And FileAttribute.ReadOnly) Then
            READO.Text = "TRUE"
        Else
            READO.Text = "FALSE"
        End If
    End Sub

    Private Sub DebugButtonON_Click(sender As Object, e As EventArgs) Handles DebugButtonON.Click
        Dim oFile As System.IO.FileInfo
        oFile = My.Computer.FileSystem.GetFileInfo(Application.StartupPath & "\sider.log")
        ' Only this handler sets the log file read-only, and READO is refreshed only on load, so
        ' the label shows this change only after the form loads again.
        oFile.IsReadOnly = True
        '---------------------------------------------------------------------
        Dim contents As String = System.IO.File.ReadAllText(Application.StartupPath & "\sider.ini")
        ' Replace changes every occurrence in the file, not just the first, and leaves the text
        ' unchanged when the spacing differs.
        contents = contents.Replace("debug = 0", "debug = 1")
        System.IO.File.WriteAllText(Application.StartupPath & "\sider.ini", contents)
        '---------------------------------------------------------------------
        Dim str As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\sider.ini")
        If str.Contains("debug = 1") Then
            DebugStatus.Text = "ON ,"
        ElseIf str.Contains("debug = 0") Then
            DebugStatus.Text = "OFF ,"
        End If
    End Sub

    Private Sub DebugButtonOFF_Click(sender As Object, e As EventArgs) Handles DebugButtonOFF.Click
        Dim contents As String = System.IO.File.ReadAllText(Application.StartupPath & "\sider.ini")
        ' Mirrors the ON handler without touching the log file's attributes.
        contents = contents.Replace("debug = 1", "debug = 0")
        System.IO.File.WriteAllText(Application.StartupPath & "\sider.ini", contents)
        '---------------------------------------------------------------------
        Dim str As String = My.Computer.FileSystem.ReadAllText(Application.StartupPath & "\sider.ini")
        If str.Contains("debug = 1") Then
            DebugStatus.Text = "ON ,"
        ElseIf str.Contains("debug = 0") Then
            DebugStatus.Text = "OFF ,"
        End If
    End Sub

    Private Sub Sunny_Click(sender As Object, e As EventArgs) Handles Sunny.Click
        Dim contents As String = System.IO.File.ReadAllText(Application.StartupPath & "\modules\MatchConditions.lua")
        ' Only values standing alone as 1 or nil become 0; digits inside numbers such as 10 stay.
        contents = System.Text.RegularExpressions.Regex.Replace(contents, "(?<![\w.])1(?![\w.])", "0")
        ' The 1 pass runs first, so afterwards every standalone 0, 1 or nil reads 0; a value such
        ' as 1.5 is kept because the lookahead rejects the following dot.
        contents = System.Text.RegularExpressions.Regex.Replace(contents, "(?<![\w.])nil(?![\w.])", "0")
        System.IO.File.WriteAllText(Application.StartupPath & "\modules\MatchConditions.lua", contents)
    End Sub

    Private Sub Night_Click(sender As Object, e As EventArgs) Handles Night.Click
        Dim contents As String = System.IO.File.ReadAllText(Application.StartupPath & "\modules\MatchConditions.lua")
        ' Only the values that stand alone as 0 or nil become 1.
        contents = System.Text.RegularExpressions.Regex.Replace(contents, "(?<![\w.])0(?![\w.])", "1")
        contents = System.Text.RegularExpressions.Regex.Replace(contents, "(?<![\w.])nil(?![\w.])", "1")
        System.IO.File.WriteAllText(Application.StartupPath & "\modules\MatchConditions.lua", contents)
    End Sub

    Private Sub Random_Click(sender As Object, e As EventArgs) Handles Random.Click
        Dim contents As String = System.IO.File.ReadAllText(Application.StartupPath & "\modules\MatchConditions.lua")
        ' After these two passes no value stands alone as 0 or 1, so Sunny and Night map nil back.
        contents = System.Text.RegularExpressions.Regex.Replace(contents, "(?<![\w.])0(?![\w.])", "nil")
        contents = System.Text.RegularExpressions.Regex.Replace(contents, "(?<![\w.])1(?![\w.])", "nil")
        System.IO.File.WriteAllText(Application.StartupPath & "\modules\MatchConditions.lua", contents)
    End Sub

    Private Sub EDITANMION_Click(sender As Object, e As EventArgs) Handles EDITANMION.Click
        ' With overwrite set to True, same-named files in the target are replaced, but files that
        ' exist only in the target remain; the message appears only if the copy finishes without
        ' throwing.
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\CALROLIA Professionals Patch Selector\MISC\EDITAnmi\ON", Application.StartupPath & "\CALROLIA Professionals Patch\common\demo\anime\FoxAnim\Interface", True)
        MessageBox.Show("Successfully Enabled Edit Mode Player Animation" & Environment.NewLine &
                        "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2023",
MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub EDITANMIOFF_Click(sender As Object, e As EventArgs) Handles EDITANMIOFF.Click
        ' Restores the OFF file set over the same target folder in the same way.
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\CALROLIA Professionals Patch Selector\MISC\EDITAnmi\OFF", Application.StartupPath & "\CALROLIA Professionals Patch\common\demo\anime\FoxAnim\Interface", True)
        MessageBox.Show("Successfully Disabled Edit Mode Player Animation" & Environment.NewLine &
                        "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2023",
MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub WC32MODON_Click(sender As Object, e As EventArgs)
        ' Same overwrite behaviour as the animation copies, aimed at the database folder.
        My.Computer.FileSystem.CopyDirectory(Application.StartupPath & "\CALROLIA Professionals Patch Selector\MISC\WC32MOD\ON", Application.StartupPath & "\CALROLIA Professionals Patch\common\etc\pesdb\", True)
        MessageBox.Show("Successfully Enabled World Cup 32 Nations Mod" & Environment.NewLine &
                        "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2023",
MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub WC32MODOFF_Click(sender As Object, e As EventArgs)
        MessageBox.Show("Successfully Disabled World Cup 32 Nations Mod" & Environment.NewLine &
                        "Warning : Don't Close Sider.exe", "CALROLIA 2017 Professionals Patch Selector 2023",
MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub
End Class
