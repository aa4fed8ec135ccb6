''' <summary>The program as its start runs it, through My.Application.</summary>
Public Class ProgramTests

    ''' <summary>Runs the program through My.Application, as its start does, handing the main window
    ''' to onTick on each tick until onTick closes it.</summary>
    Private Shared Sub RunProgram(onTick As Action(Of FormMainMenu))
        ' Each run has a thread of its own, as each start of the program has a process of its own.
        Dim run As New Threading.Thread(
            Sub()
                Using driver As New Timer With {.Interval = 100}
                    AddHandler driver.Tick, Sub()
                                                Dim main = Application.OpenForms.OfType(Of FormMainMenu)().FirstOrDefault(Function(f) f.Visible)
                                                If main IsNot Nothing Then onTick(main)
                                            End Sub
                    driver.Start()
                    Dim program As New Global.CYMELIX.My.MyApplication()
                    program.Run(New String() {})
                End Using
            End Sub)
        run.IsBackground = True
        run.Start()
        Assert.True(run.Join(30000), "The program did not close.")
        ' The program's exit leaves Mono a quit for this thread, which would end the next modal loop
        ' here at once: a dialog that waits for it takes it.
        Using drain As New Form, closer As New Timer With {.Interval = 500}
            AddHandler closer.Tick, Sub() drain.Close()
            closer.Start()
            drain.ShowDialog()
        End Using
    End Sub

    <Fact>
    Sub StartOpensFormMainMenuWithItsFontsAndGFX()
        Dim opened As Control = Nothing
        Dim fonts As Font() = Nothing
        RunProgram(Sub(main)
                       opened = main.PanelDesktop.Controls.Cast(Of Control)().Single()
                       fonts = {main.ConthraxSemiBold, main.PFBeauSansProRegular, main.PFBeauSansProSemiBold, main.PFBeauSansProSemiBoldL, main.PFBeauSansProSemiBoldS}
                       main.Close()
                   End Sub)
        Assert.IsType(Of GFX)(opened)
        Assert.DoesNotContain(Nothing, fonts)
    End Sub

    <Fact>
    Sub AFailingApplyEndsOnERRORFORMAndTheProgramKeepsRunning()
        Dim applied = False
        Dim errorShown = False
        Dim keptRunning = False
        RunProgram(Sub(main)
                       Dim errorForm = Application.OpenForms.OfType(Of ERRORFORM)().FirstOrDefault(Function(f) f.Visible)
                       If errorForm IsNot Nothing Then
                           errorShown = errorForm.Modal
                           errorForm.CloseButton.PerformClick()
                       ElseIf Not applied Then
                           applied = True
                           ' The stand-in game has no folder for the third pitch.
                           DirectCast(main.Controls.Find("PitchItems", True).Single(), ComboBox).SelectedIndex = 2
                           ' Clicked from a timer of its own: under Mono a tick that throws stops its timer.
                           Dim clicker As New Timer With {.Interval = 1}
                           AddHandler clicker.Tick, Sub()
                                                        clicker.Stop()
                                                        DirectCast(main.Controls.Find("ApplyPitch", True).Single(), Button).PerformClick()
                                                    End Sub
                           clicker.Start()
                       Else
                           keptRunning = errorShown
                           main.Close()
                       End If
                   End Sub)
        Assert.True(errorShown)
        Assert.True(keptRunning)
    End Sub

End Class
