''' <summary>
''' Checks the GFX page that the main window opens at start: its Graphics, Net and Pitch buttons
''' swap the page inside GFX's own desktop panel, and each Apply copies the second item of a list
''' into the game folder and shows one success message. Each test runs on a fresh copy of stubs/game
''' made by PageTest and reads the chosen item's name back from the copied files. A missing item
''' folder must make Apply throw before any message and leave the current files as installed.
''' </summary>
Public Class GFXTests
    Inherits PageTest

    <Fact>
    Sub ItsButtonsOpenPitchGraphicsAndNetInsideGFX()
        For Each entry In {("Graphics", GetType(ColorsGFX)), ("Net", GetType(NetStyle)), ("Pitch", GetType(PitchModule2))}
            Click(entry.Item1)
            Assert.IsType(entry.Item2, Page("GFX_PanelDesktop"))
        Next
    End Sub

    <Fact>
    Sub PitchSwitchCopiesTheChosenPitchIntoCurrent()
        ' A file that no item has; it must be gone after the switch, which shows Apply clears
        ' current before copying.
        File.WriteAllText(GamePath("content/superLoader/RESOURCES/pitches/current/grass.dds"), "an earlier pitch's file")
        Click("Pitch")
        Switch("PitchItems", "PitchPreview", "CALROLIA Professionals Patch Launcher/GFX/Pitch/Famous Dogg bright/Preview.jpg", "ApplyPitch")
        Assert.Equal({"Successfully Changed Pitch"}, Shown)
        Assert.Contains("Famous Dogg bright", GameText("content/superLoader/RESOURCES/pitches/current/pitch.txt"))
        Assert.False(File.Exists(GamePath("content/superLoader/RESOURCES/pitches/current/grass.dds")))
    End Sub

    <Fact>
    Sub ColoursSwitchCopiesTheChosenColoursIntoCurrent()
        Click("Graphics")
        Switch("GFXItems", "GFXPreview", "CALROLIA Professionals Patch Launcher/GFX/GFX/FIFA Colors/Preview.jpg", "ApplyGFX")
        Assert.Equal({"Successfully Changed Graphics and Colors"}, Shown)
        Assert.Contains("FIFA Colors", GameText("content/superLoader/RESOURCES/gfx/current/colors.txt"))
    End Sub

    <Fact>
    Sub NetPhysicsSwitchCopiesBothGoalNets()
        Click("Net")
        Switch("NetPhysicsitems", "NetPhysicsPreview", "LantaTo Patch Launcher/GFX/GoalNetPhysics/3 Joints/Preview.jpg", "ApplyNetPhysics")
        Assert.Equal({"Successfully Changed Net Physics"}, Shown)
        ' One apply writes both goal nets, the left and the right.
        For Each side In {"L", "R"}
            Assert.Contains("3 Joints", GameText($"LantaTo Patch/common/bg/model/bg/goal/goalnet_{side}.xml"))
        Next
    End Sub

    <Fact>
    Sub NetWeaveSwitchCopiesTheThreeTextures()
        Click("Net")
        Switch("NetWeaveItems", "NetWeavePreview", "LantaTo Patch Launcher/GFX/GoalNetWeave/Square/Preview.jpg", "ApplyNetWeave")
        Assert.Equal({"Successfully Changed Net Weaves Style"}, Shown)
        For Each texture In {"x_net00", "x_net01", "x_net02"}
            Assert.Contains("Square", GameText($"LantaTo Patch/common/bg/model/bg/goal/texture/{texture}.dds"))
        Next
    End Sub

    <Fact>
    Sub ApplyOnAnItemWithoutItsFolderThrowsBeforeTheMessage()
        ' ApplyPitch is clicked without opening Pitch first, so the test needs the pitch page to
        ' be inside GFX already; the apply reaches this folder and throws out of PerformClick.
        Directory.Delete(GamePath("content/superLoader/RESOURCES/pitches/options/eFootball"), True)
        Assert.Throws(Of DirectoryNotFoundException)(Sub() Click("ApplyPitch"))
        Assert.Empty(Shown)
        ' The failure must come before current is touched, so its pitch.txt keeps the installed
        ' text.
        Assert.Contains("as installed", GameText("content/superLoader/RESOURCES/pitches/current/pitch.txt"))
    End Sub
End Class
