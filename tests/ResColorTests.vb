Imports ResPhone.My.MyProject

Public Class ResColorTests
    Private Shared Function Shown() As ResPhone.Form3
        Dim color As ResPhone.Form3 = Forms.Form3
        color.Show()
        Return color
    End Function

    <Fact>
    Sub ReadsFourBandsFromTheLists()
        Run(Sub()
                Dim color = Shown()
                ' In four-band mode Input3 is skipped: Input1 and Input2 are the digits, Input4
                ' the multiplier and Input5 the tolerance, so yellow, violet, red and gold read 47
                ' × 10² = 4700 Ω, shown as 4.7 kΩ with ± 5%. Output updates from the selections
                ' alone, with no calculate button.
                color.Input1.SelectedItem = "Yellow"
                color.Input2.SelectedItem = "Violet"
                color.Input4.SelectedItem = "Red"
                color.Input5.SelectedItem = "Gold"
                Assert.Equal("4.7 kΩ" & vbCrLf & "± 5%", color.Output.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ColourButtonsFillEachBandAndMoveOn()
        Run(Sub()
                Dim color = Shown()
                color.Input1.Focus()
                color.Byellow.PerformClick()
                ' Each colour button fills the focused band and moves focus on, passing over the
                ' hidden Input3, and after the last band focus returns to Input1.
                Assert.True(color.Input2.Focused)
                color.Bviolet.PerformClick()
                Assert.True(color.Input4.Focused)
                color.Bred.PerformClick()
                color.Bgold.PerformClick()
                Assert.True(color.Input1.Focused)
                Assert.Equal("4.7 kΩ" & vbCrLf & "± 5%", color.Output.Text)
            End Sub)
    End Sub

    <Fact>
    Sub RefusesAColourItsBandCannotTake()
        Run(Sub()
                Dim color = Shown()
                color.Input1.Focus()
                Assert.Equal("Band number 1 cannot be Black.", Message(AddressOf color.Bblack.PerformClick))
                ' A refused colour leaves the band at its "Enter" placeholder.
                Assert.Equal("Enter", color.Input1.Text)
            End Sub)
    End Sub

    <Fact>
    Sub ReadsFiveBandsAndResetsToFour()
        Run(Sub()
                Dim color = Shown()
                color.FiveBand.Checked = True
                Assert.True(color.Input3.Visible)
                color.Input1.Focus()
                ' Five bands read three digits: brown, black, black, red, brown give 100 × 10² =
                ' 10 kΩ at ± 1%.
                For Each band As Button In {color.Bbrown, color.Bblack, color.Bblack, color.Bred, color.Bbrown}
                    band.PerformClick()
                Next
                Assert.Equal("10 kΩ" & vbCrLf & "± 1%", color.Output.Text)
                color.Reset.PerformClick()
                Assert.True(color.FourBand.Checked)
                Assert.False(color.Input3.Visible)
                Assert.Equal("Enter" & vbCrLf & "New Colors", color.Output.Text)
                Assert.Equal({"Enter", "Enter", "Enter", "Enter"}, {color.Input1.Text, color.Input2.Text, color.Input4.Text, color.Input5.Text})
            End Sub)
    End Sub

    <Fact>
    Sub PaintLeavesTheGivenGraphicsUsable()
        Run(Sub()
                Dim color = Shown()
                Using picture As New Drawing.Bitmap(color.Width, color.Height), g = Drawing.Graphics.FromImage(picture)
                    ' OnPaint is protected, so reflection calls it with a Graphics drawn over a
                    ' bitmap instead of the screen.
                    Dim paint = GetType(ResPhone.Form3).GetMethod("OnPaint", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                    paint.Invoke(color, {New PaintEventArgs(g, color.ClientRectangle)})
                    ' Drawing on g after OnPaint returns fails the test if OnPaint disposed or
                    ' otherwise broke the Graphics it was handed.
                    g.FillRectangle(Drawing.Brushes.Black, 0, 0, 1, 1)
                End Using
            End Sub)
    End Sub

    <Fact>
    Sub MenuOpensTheOtherScreens()
        Run(Sub()
                Dim color = Shown()
                ' MenuItem numbering differs per screen; here MenuItem3 leads to Form4.
                color.MenuItem1.PerformClick()
                Assert.True(Forms.Form1.Visible)
                color.MenuItem2.PerformClick()
                Assert.True(Forms.Form2.Visible)
                color.MenuItem3.PerformClick()
                Assert.True(Forms.Form4.Visible)
            End Sub)
    End Sub
End Class
