''' <summary>
''' Checks that the menu buttons swap one page at a time into the main window's desktop panel and
''' that ERRORFORM's button and link work.
''' </summary>
Public Class MainWindowTests
    Inherits PageTest

    <Fact>
    Sub MenuButtonsOpenTheirPagesOneAtATime()
        ' GFXButton comes last, so its check cannot pass on the GFX page that load opens; Page
        ' uses Single, so each step also proves the previous page left the panel.
        For Each entry In {("FootballLifeButton", GetType(Football_Life)), ("BodyStyleButton", GetType(BodyStyleForm)),
                           ("MenuStyleButton", GetType(MenuStyleForm)), ("GamePlayButton", GetType(GamePlayForm)),
                           ("OthersButton", GetType(OthersForm)), ("CustomCupButton", GetType(CustomCup)), ("GFXButton", GetType(GFX))}
            Click(entry.Item1)
            Assert.IsType(entry.Item2, Page("PanelDesktop"))
        Next
    End Sub

    <Fact>
    Sub ERRORFORMButtonClosesIt()
        Dim errorForm As New ERRORFORM
        errorForm.Show()
        errorForm.CloseButton.PerformClick()
        ' Closing a form shown without ShowDialog disposes it.
        Assert.True(errorForm.IsDisposed)
    End Sub

    <Fact>
    Sub ERRORFORMLinkStartsTheOpenerForItsAddress()
        ' Mono starts "PATH folder/address" for a web address, so this finds only stubs/opener's stand-in.
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' The opener folder goes first in PATH, with ':' as the Unix separator, so it is found
        ' ahead of any real opener.
        Environment.SetEnvironmentVariable("PATH", IO.Path.Combine(Stubs, "opener") & ":" & path)
        Try
            ' OnClick is protected, so it is called through reflection to raise the link's Click;
            ' the test passes if nothing throws.
            GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(New ERRORFORM().WebsiteLink, {EventArgs.Empty})
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub
End Class
