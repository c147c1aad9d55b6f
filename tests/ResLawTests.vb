Imports ResPhone.My.MyProject

Public Class ResLawTests
    Private Shared Function Shown() As ResPhone.Form2
        Dim law As ResPhone.Form2 = Forms.Form2
        law.Show()
        Return law
    End Function

    <Fact>
    Sub KeypadWritesIntoTheFocusedBox()
        Run(Sub()
                Dim law = Shown()
                law.InOhms.Focus()
                ' One, dec2 and five2 append to the focused InOhms box; back2 then drops just the
                ' last character, and Back on an empty box leaves it empty.
                law.One.PerformClick()
                law.dec2.PerformClick()
                law.five2.PerformClick()
                Assert.Equal("1.5", law.InOhms.Text)
                law.back2.PerformClick()
                Assert.Equal("1.", law.InOhms.Text)
                ' InVolts staying empty shows the keypad writes only into the focused box.
                Assert.Equal("", law.InVolts.Text)
                law.InWatts.Focus()
                law.Back.PerformClick()
                Assert.Equal("", law.InWatts.Text)
            End Sub)
    End Sub

    ''' <summary>
    ''' Each pair of knowns takes its own branch; together the outputs cover every prefix from µ
    ''' to T. Unit indexes: V (mV, V, kV), Ω (Ω, kΩ, MΩ), A (µA, mA, A), W (µW, mW, W, kW, MW).
    ''' </summary>
    <Theory>
    <InlineData("12", 1, "4.7", 1, "", 2, "", 2, "12 V", "4.7 kΩ", "2.5532 mA", "30.6383 mW")>
    <InlineData("2", 0, "", 0, "4", 0, "", 2, "2 mV", "500 Ω", "4 µA", "0.008 µW")>
    <InlineData("1000", 2, "", 0, "", 2, "1", 4, "1 MV", "1 MΩ", "1 A", "1 MW")>
    <InlineData("", 1, "1000", 2, "1000", 2, "", 2, "1 TV", "1 GΩ", "1 kA", "1000 TW")>
    <InlineData("", 1, "100", 0, "", 2, "4", 2, "20 V", "100 Ω", "200 mA", "4 W")>
    <InlineData("", 1, "", 0, "5", 1, "250", 1, "50 V", "10 kΩ", "5 mA", "250 mW")>
    Sub CalculatesFromEachPairOfKnowns(ByVal volts As String, ByVal voltUnit As Integer, ByVal ohms As String, ByVal ohmUnit As Integer,
                                       ByVal amps As String, ByVal ampUnit As Integer, ByVal watts As String, ByVal wattUnit As Integer,
                                       ByVal outVolts As String, ByVal outOhms As String, ByVal outAmps As String, ByVal outWatts As String)
        ' In the fourth row 1000 MΩ is 1 GΩ and 1000 A is 1 kA, so V = 10⁹ × 10³ = 1 TV and P =
        ' 10¹⁵ W, which stays as 1000 TW because T is the top prefix. In the first row 12 V over
        ' 4.7 kΩ gives 2.5532 mA and 12²/4700 ≈ 30.6383 mW, rounded to four decimals.
        Run(Sub()
                Dim law = Shown()
                law.InVolts.Text = volts
                law.PreVolt.SelectedIndex = voltUnit
                law.InOhms.Text = ohms
                law.PreOhm.SelectedIndex = ohmUnit
                law.InAmps.Text = amps
                law.PreAmp.SelectedIndex = ampUnit
                law.InWatts.Text = watts
                law.PreWatt.SelectedIndex = wattUnit
                law.CalcButton.PerformClick()
                Assert.Equal({outVolts, outOhms, outAmps, outWatts}, {law.OutVolts.Text, law.OutOhms.Text, law.OutAmps.Text, law.OutWatts.Text})
                ' After a calculation the output labels take the place of the input boxes, so the
                ' inputs stay hidden until a reset.
                Assert.True(law.OutVolts.Visible)
                Assert.False(law.InVolts.Visible)
            End Sub)
    End Sub

    ''' <summary>
    ''' Each row breaks the two-known rule: one value, three values, or a lone "." that does not
    ''' count as a number beside 4.7. The warning clears the entries and no results are shown.
    ''' </summary>
    <Theory>
    <InlineData("12", "", "")>
    <InlineData("12", "4.7", "3")>
    <InlineData(".", "4.7", "")>
    Sub AsksForTwoKnownsAndResets(ByVal volts As String, ByVal ohms As String, ByVal amps As String)
        Run(Sub()
                Dim law = Shown()
                law.InVolts.Text = volts
                law.InOhms.Text = ohms
                law.InAmps.Text = amps
                Assert.Equal("Input 2 (and only 2) of the 4 variables, then calculate.", Message(AddressOf law.CalcButton.PerformClick))
                Assert.Equal({"", "", ""}, {law.InVolts.Text, law.InOhms.Text, law.InAmps.Text})
                Assert.False(law.OutVolts.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub ResetClearsTheResultAndUnits()
        Run(Sub()
                Dim law = Shown()
                law.InVolts.Text = "12"
                law.InOhms.Text = "4.7"
                law.PreOhm.SelectedIndex = 1
                law.CalcButton.PerformClick()
                law.ResetButton.PerformClick()
                Assert.Equal({"", "", "", ""}, {law.InVolts.Text, law.InOhms.Text, law.OutVolts.Text, law.OutWatts.Text})
                ' Reset also returns every unit list to its base unit and swaps the input boxes
                ' back in for the outputs.
                Assert.Equal({"V", "Ω", "A", "W"}, {law.PreVolt.Text, law.PreOhm.Text, law.PreAmp.Text, law.PreWatt.Text})
                Assert.True(law.InVolts.Visible)
                Assert.False(law.OutVolts.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub MenuOpensTheOtherScreens()
        Run(Sub()
                Dim law = Shown()
                ' MenuItem2 here leads to Form3 and MenuItem3 to Form4, a different order from the
                ' other screens.
                law.MenuItem1.PerformClick()
                Assert.True(Forms.Form1.Visible)
                law.MenuItem2.PerformClick()
                Assert.True(Forms.Form3.Visible)
                law.MenuItem3.PerformClick()
                Assert.True(Forms.Form4.Visible)
            End Sub)
    End Sub
End Class
