Imports ResPhone.My.MyProject

Public Class ResCalcTests
    Private Shared Function Shown() As ResPhone.Form4
        Dim calc As ResPhone.Form4 = Forms.Form4
        calc.Show()
        Return calc
    End Function

    <Fact>
    Sub KeypadInsertsAtTheCaretAndBackClears()
        Run(Sub()
                Dim calc = Shown()
                calc.Input2.Focus()
                ' Keypad buttons insert at the caret of the focused box: One and zero2 give "10",
                ' the caret is moved to 1, Five makes "150" with the caret after it, and Dec makes
                ' "15.0".
                calc.One.PerformClick()
                calc.zero2.PerformClick()
                calc.Input2.SelectionStart = 1
                calc.Five.PerformClick()
                calc.Dec.PerformClick()
                Assert.Equal("15.0", calc.Input2.Text)
                ' Input1 staying empty shows the keypad wrote only into the box that had focus.
                Assert.Equal("", calc.Input1.Text)
                ' Unlike back2 on the Ohm's law screen, back2 here empties the whole box rather
                ' than dropping one character.
                calc.back2.PerformClick()
                Assert.Equal("", calc.Input2.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Prefix indexes 0, 1 and 2 stand for Ω, kΩ and MΩ. Series adds, so 100 Ω + 2.2 kΩ = 2300 Ω is
    ''' shown as "2.3 kΩ"; 100 and 100 in parallel give 50 Ω; a lone 1 MΩ in parallel stands as
    ''' itself; non-numeric text gives "No Text", no entries give "Nothing", and a 0 Ω branch in
    ''' parallel reports "Short".
    ''' </summary>
    <Theory>
    <InlineData("100", 0, "2.2", 1, "", False, "2.3 kΩ")>
    <InlineData("100", 0, "100", 0, "", True, "50 Ω")>
    <InlineData("1", 2, "", 0, "", True, "1 MΩ")>
    <InlineData("12abc", 0, "", 0, "", False, "No Text")>
    <InlineData("", 0, "", 0, "", True, "Nothing")>
    <InlineData("100", 0, "0", 0, "", True, "Short")>
    Sub CalculatesSeriesAndParallel(ByVal first As String, ByVal firstUnit As Integer, ByVal second As String, ByVal secondUnit As Integer,
                                    ByVal third As String, ByVal parallel As Boolean, ByVal expected As String)
        Run(Sub()
                Dim calc = Shown()
                calc.Input1.Text = first
                calc.Prefix1.SelectedIndex = firstUnit
                calc.Input2.Text = second
                calc.Prefix2.SelectedIndex = secondUnit
                calc.Input3.Text = third
                If parallel Then calc.Parallel.PerformClick() Else calc.SeriesCalc.PerformClick()
                Assert.Equal(expected, calc.Output.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ParallelAfterSeriesUsesTheEnteredValues()
        Run(Sub()
                Dim calc = Shown()
                calc.Input1.Text = "100"
                calc.Input2.Text = "100"
                calc.SeriesCalc.PerformClick()
                Assert.Equal("200 Ω", calc.Output.Text)
                calc.Parallel.PerformClick()
                Assert.Equal("50 Ω", calc.Output.Text)
                ' Input3 staying empty shows the series result goes only to Output and is not fed
                ' back as a third resistor, so the 50 Ω parallel result comes from the two entered
                ' values alone.
                Assert.Equal("", calc.Input3.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ResetClearsTheBoxesAndUnits()
        Run(Sub()
                Dim calc = Shown()
                calc.Input1.Text = "2.2"
                calc.Prefix1.SelectedIndex = 1
                calc.SeriesCalc.PerformClick()
                calc.Reset.PerformClick()
                Assert.Equal({"", "", "", ""}, {calc.Input1.Text, calc.Input2.Text, calc.Input3.Text, calc.Output.Text})
                ' Reset has to return each unit list to the base Ω unit as well as empty the text
                ' boxes.
                Assert.Equal({"Ω", "Ω", "Ω"}, {calc.Prefix1.Text, calc.Prefix2.Text, calc.Prefix3.Text})
            End Sub)
    End Sub

    <Fact>
    Sub MenuOpensTheOtherScreens()
        Run(Sub()
                Dim calc = Shown()
                calc.MenuItem1.PerformClick()
                Assert.True(Forms.Form1.Visible)
                calc.MenuItem2.PerformClick()
                Assert.True(Forms.Form2.Visible)
                calc.MenuItem3.PerformClick()
                Assert.True(Forms.Form3.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub HelpMenuShowsHowToUseAboutAndExits()
        Run(Sub()
                Dim calc = Shown()
                ' The Help menu must sit fourth on the form's main menu bar.
                Assert.Same(calc.MenuHelp, calc.Menu.MenuItems(3))
                Assert.Equal("Email support@mail.example for help.", Message(AddressOf calc.MenuIns.PerformClick))
                Assert.StartsWith("Program: ResCalc", Message(AddressOf calc.MenuAbout.PerformClick))
                calc.MenuExit.PerformClick()
                Assert.True(calc.IsDisposed)
            End Sub)
    End Sub
End Class
