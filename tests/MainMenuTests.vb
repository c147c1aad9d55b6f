Imports ResPhone.My.MyProject

Public Class MainMenuTests
    <Fact>
    Sub IsMadeWithItsIconAndOpensEachCalculator()
        Run(Sub()
                Dim menu As ResPhone.Form1 = Forms.Form1
                menu.Show()
                ' A 16-pixel-wide icon is what the form carries once built, so a menu constructed
                ' without its icon fails here before any button is tried.
                Assert.Equal(16, menu.Icon.Width)
                menu.ResCalc.PerformClick()
                Assert.True(Forms.Form4.Visible)
                menu.ResLaw.PerformClick()
                Assert.True(Forms.Form2.Visible)
                menu.ResColor.PerformClick()
                Assert.True(Forms.Form3.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub AboutShowsItsMessageAndExitCloses()
        Run(Sub()
                Dim menu As ResPhone.Form1 = Forms.Form1
                menu.Show()
                ' Message clicks About and returns the text of the box it raised; Exit then has to
                ' close the menu form itself, which leaves it disposed.
                Assert.StartsWith("Created by:", Message(AddressOf menu.About.PerformClick))
                menu.ExitButton.PerformClick()
                Assert.True(menu.IsDisposed)
            End Sub)
    End Sub
End Class
