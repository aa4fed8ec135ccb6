Public Class MainWindowTests
    Inherits PageTest

    <Fact>
    Sub MenuButtonsOpenTheirPagesOneAtATime()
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
        errorForm.GunaButton1.PerformClick()
        Assert.True(errorForm.IsDisposed)
    End Sub
End Class
