''' <summary>
''' Checks the pages that hold one list and an Apply: Football Life with its press room, body style,
''' menu style, gameplay and custom cup. Each Switch picks the list's second item, checks its
''' preview path and applies it; the test then reads the item's name from the file the apply copied
''' into the game copy and checks the one success message.
''' </summary>
Public Class SwitcherTests
    Inherits PageTest

    <Fact>
    Sub FootballLifeButtonsOpenMasterLeagueAndPressRoomInsideIt()
        Click("FootballLifeButton")
        ' Football Life opens the master league page in its own panel at start.
        Assert.IsType(Of MasterLeagueCoachForm)(Page("Football_Life_PanelDesktop"))
        Click("PressRoom")
        Assert.IsType(Of PressRoom)(Page("Football_Life_PanelDesktop"))
        ' Going back replaces the press room page with a new master league page.
        Click("MasterLeague")
        Assert.IsType(Of MasterLeagueCoachForm)(Page("Football_Life_PanelDesktop"))
    End Sub

    <Fact>
    Sub PressRoomSwitchCopiesTheChosenManagerOverTheGame()
        Click("FootballLifeButton", "PressRoom")
        Switch("PressRoomItems", "PressRoomPreview", "CALROLIA Professionals Patch Selector/Press Room/Mikel Arteta/Preview.jpg", "ApplyPressRoom")
        Assert.Equal({"Successfully Changed Press Room"}, Shown)
        Assert.Contains("Mikel Arteta", GameText("pressroom.txt"))
    End Sub

    <Fact>
    Sub BodyStyleSwitchCopiesItsPackageIntoDownload()
        Click("BodyStyleButton")
        Switch("BodyStyleItems", "BodyStylePreview", "CALROLIA Professionals Patch Selector/Body Style Mod/MOD 2 - GWT/Preview.png", "ApplyBodyStyle")
        Assert.Equal({"Successfully Changed Body Style MOD"}, Shown)
        Assert.Contains("MOD 2 - GWT", GameText("download/09LantaTo_BodyStyle.cpk"))
    End Sub

    <Fact>
    Sub MenuStyleSwitchCopiesItsPackageIntoDownload()
        Click("MenuStyleButton")
        Switch("MenuStyleItems", "MenuStylePreview", "LantaTo Patch Selector/Menu Style/DARK MENU/Preview.jpg", "ApplyMenuStyle")
        Assert.Equal({"Successfully Changed Menu Style"}, Shown)
        Assert.Contains("DARK MENU", GameText("download/11LantaTo_Menus.cpk"))
    End Sub

    <Fact>
    Sub GameplaySwitchCopiesTheChosenGameplayOverTheGame()
        Click("GamePlayButton")
        Switch("GameplayItems", "GameplayPreview", "CALROLIA Professionals Patch Launcher/Gameplay/Professionals Gameplay 2/Preview.jpg", "ApplyGameplay")
        Assert.Equal({"Successfully Changed Gameplay"}, Shown)
        Assert.Contains("Professionals Gameplay 2", GameText("gameplay.txt"))
    End Sub

    <Fact>
    Sub CustomCupSelectAndDefaultCopyTheirSetsOverTheGame()
        ' The cup buttons copy a fixed set with no list to choose from.
        Click("CustomCupButton", "ApplyFWCW")
        Assert.Equal({"Successfully Changed KONAMI CUP TO FIFA CLUB WORLD CUP"}, Shown)
        Assert.Contains("FWCW", GameText("cup.txt"))
        Click("ApplyDefault")
        Assert.Contains("Default", GameText("cup.txt"))
        ' Only FWCW shows a message; ApplyDefault adds none.
        Assert.Single(Shown)
    End Sub
End Class
