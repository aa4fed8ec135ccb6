' Each test starts on a fresh copy of stubs/game in Application.StartupPath (the runner's folder)
' with the main window open, as the program runs from the game's folder.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public MustInherit Class PageTest
    Implements IDisposable

    Protected Shared ReadOnly Stubs As String = FindStubs()
    Protected ReadOnly Main As New FormMainMenu
    ''' <summary>The texts of the message boxes the test's clicks opened; each is closed at once, as
    ''' MessageBox.Show waits for a person.</summary>
    Protected ReadOnly Shown As New List(Of String)
    Private ReadOnly Closer As New Timer With {.Interval = 50}

    Private Shared Function FindStubs() As String
        Dim folder = Application.StartupPath
        Do Until Directory.Exists(Path.Combine(folder, "stubs", "game"))
            folder = Path.GetDirectoryName(folder)
        Loop
        Return Path.Combine(folder, "stubs")
    End Function

    Sub New()
        Dim log = GamePath("sider.log")
        If File.Exists(log) Then File.SetAttributes(log, FileAttributes.Normal)
        FileIO.FileSystem.CopyDirectory(Path.Combine(Stubs, "game"), Application.StartupPath, True)
        Environment.CurrentDirectory = Application.StartupPath
        Dim text = GetType(Form).Assembly.GetType("System.Windows.Forms.MessageBox+MessageBoxForm").GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        AddHandler Closer.Tick, Sub()
                                    For Each box In Application.OpenForms.OfType(Of Form)().Where(Function(f) text.DeclaringType.IsInstanceOfType(f)).ToList()
                                        Shown.Add(CStr(text.GetValue(box)))
                                        box.Close()
                                    Next
                                End Sub
        Closer.Start()
        Main.Show()
    End Sub

    Protected Shared Function GamePath(relative As String) As String
        Return Path.Combine(Application.StartupPath, relative)
    End Function

    Protected Shared Function GameText(relative As String) As String
        Return File.ReadAllText(GamePath(relative))
    End Function

    Protected Function Find(Of T As Control)(name As String) As T
        Return Main.Controls.Find(name, True).OfType(Of T)().First()
    End Function

    Protected Sub Click(ParamArray buttons As String())
        For Each name In buttons
            Find(Of Button)(name).PerformClick()
        Next
    End Sub

    ''' <summary>The one page a desktop panel shows.</summary>
    Protected Function Page(desktop As String) As Control
        Return Find(Of Panel)(desktop).Controls.Cast(Of Control)().Single()
    End Function

    ''' <summary>Chooses the second item of a page's list, checks that the preview shows that item's
    ''' file, and applies it.</summary>
    Protected Sub Switch(list As String, preview As String, previewFile As String, apply As String)
        Find(Of ComboBox)(list).SelectedIndex = 1
        Assert.Equal(GamePath(previewFile), Find(Of PictureBox)(preview).ImageLocation.Replace("\", "/"))
        Click(apply)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Closer.Dispose()
        Main.Close()
    End Sub
End Class
