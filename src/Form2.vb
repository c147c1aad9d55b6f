''' <summary>
''' Works as an Ohm's-law calculator: the user types or keypads exactly two of voltage, resistance,
''' current and power, each with a unit prefix chosen from a combo box, and gets all four back.
''' Input boxes and on-screen digit buttons share the ActiveBox field, which the focus handler keeps
''' pointing at the last focused input box. Calculate runs ValueCalc, which reads the inputs into
''' base units in the four Double fields, fills in the two missing quantities, then has the display
''' routines rescale each value and write it with an SI prefix. Reset clears everything and swaps
''' the output labels back to the input controls.
''' </summary>
Public Class Form2
    ''' <summary>
    ''' Scratch strings: the last keypad Tag, and the prefix and formatted text reused by every
    ''' display routine.
    ''' </summary>
    Dim Number, sunit, unit As String
    ''' <summary>
    ''' Quantities in base units (V, Ω, A, W) until a display routine rescales them. Zero, which
    ''' equals Nothing for a Double, marks a quantity as not given.
    ''' </summary>
    Dim Voltage, Resistance, Amperage, Wattage As Double
    Private Sub Form2_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ActiveBox = InVolts
        Reset()

    End Sub

    ''' <summary>
    ''' Returns the form to input mode. Inputs are emptied, each prefix combo gets its default
    ''' index, inputs are shown, outputs hidden, and focus goes to the voltage box.
    ''' </summary>
    Private Sub Reset()
        InVolts.Text = Nothing
        InOhms.Text = Nothing
        InAmps.Text = Nothing
        InWatts.Text = Nothing
        PreVolt.SelectedIndex = 1
        PreOhm.SelectedIndex = 0
        PreAmp.SelectedIndex = 2
        PreWatt.SelectedIndex = 2
        OutVolts.Text = Nothing
        OutOhms.Text = Nothing
        OutAmps.Text = Nothing
        OutWatts.Text = Nothing
        InVolts.Show()
        InOhms.Show()
        InAmps.Show()
        InWatts.Show()
        PreVolt.Show()
        PreOhm.Show()
        PreAmp.Show()
        PreWatt.Show()
        OutVolts.Hide()
        OutOhms.Hide()
        OutAmps.Hide()
        OutWatts.Hide()
        InVolts.Focus()
    End Sub
    Dim ActiveBox As TextBox = InVolts
    ''' <summary>
    ''' Handles both sets of digit and decimal buttons. The clicked button's Tag text is appended to
    ''' whichever input box last had focus.
    ''' </summary>
    Private Sub One_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles zero2.Click, one2.Click, two2.Click, three2.Click, four2.Click, five2.Click, six2.Click, seven2.Click, eight2.Click, nine2.Click, Dec.Click, Zero.Click, Three.Click, Two.Click, Six.Click, Seven.Click, Eight.Click, Nine.Click, One.Click, Five.Click, Four.Click, dec2.Click
        Dim b As Button = CType(sender, Button)
        Number = b.Tag
        ActiveBox.Text = ActiveBox.Text.Insert(ActiveBox.TextLength, Number)
    End Sub
    Private Sub Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Back.Click, back2.Click
        ' TextLength compared with Nothing is a test for zero, so an empty box is left as it is
        ' rather than calling Remove at index -1.
        If ActiveBox.TextLength = Nothing Then
            ActiveBox.Text = ActiveBox.Text
        Else
            ActiveBox.Text = ActiveBox.Text.Remove((ActiveBox.TextLength - 1), 1)
        End If


    End Sub

    ''' <summary>
    ''' Greys all four inputs first, then whitens the one that took focus, so exactly one is
    ''' highlighted. Each prefix combo copies its box's colour so the pair reads as one field.
    ''' </summary>
    Private Sub TextboxGotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles InVolts.GotFocus, InOhms.GotFocus, InAmps.GotFocus, InWatts.GotFocus
        ActiveBox = CType(sender, TextBox)
        InVolts.BackColor = Color.DimGray
        InOhms.BackColor = Color.DimGray
        InAmps.BackColor = Color.DimGray
        InWatts.BackColor = Color.DimGray
        ActiveBox.BackColor = Color.White
        PreVolt.BackColor = InVolts.BackColor
        PreOhm.BackColor = InOhms.BackColor
        PreAmp.BackColor = InAmps.BackColor
        PreWatt.BackColor = InWatts.BackColor
    End Sub
    ''' <summary>
    ''' An empty box gives 0. Otherwise Val reads the leading number, which is 0 for non-numeric
    ''' text, and the prefix scales it: "mV" by 0.001, "V" by 1, any other text by 1000. For
    ''' example, "2.5" with "kV" gives 2500.
    ''' </summary>
    Private Sub VValue()
        If InVolts.Text = Nothing Then
            Voltage = 0
        Else
            Voltage = Val(InVolts.Text) * IIf(PreVolt.Text = "mV", 0.001, IIf(PreVolt.Text = "V", 1, 1000))
        End If
        If Voltage = 0 Then Voltage = Nothing
        Math.Round(Voltage, 4)
    End Sub
    ''' <summary>
    ''' Same pattern as the voltage reader. "Ω" scales by 1, "kΩ" by 1000, and any other prefix by
    ''' 1,000,000.
    ''' </summary>
    Private Sub RValue()
        If InOhms.Text = Nothing Then
            Resistance = 0
        Else
            Resistance = Val(InOhms.Text) * IIf(PreOhm.Text = "Ω", 1, IIf(PreOhm.Text = "kΩ", 1000, 1000000))
        End If
        If Resistance = 0 Then Resistance = Nothing
        Math.Round(Resistance, 4)
    End Sub
    ''' <summary>
    ''' "µA" scales by 1e-6, "mA" by 1e-3, and any other prefix by 1.
    ''' </summary>
    Private Sub AValue()
        If InAmps.Text = Nothing Then
            Amperage = 0
        Else
            Amperage = Val(InAmps.Text) * IIf(PreAmp.Text = "µA", 1 / 1000000, IIf(PreAmp.Text = "mA", 1 / 1000, 1))
        End If
        If Amperage = 0 Then Amperage = Nothing
        Math.Round(Amperage, 4)
    End Sub
    ''' <summary>
    ''' Five-way prefix chain: µW, mW, W, kW, and any other text by 1,000,000.
    ''' </summary>
    Private Sub WValue()
        If InWatts.Text = Nothing Then
            Wattage = 0
        Else
            Wattage = Val(InWatts.Text) * IIf(PreWatt.Text = "µW", 1 / 1000000, IIf(PreWatt.Text = "mW", 1 / 1000, IIf(PreWatt.Text = "W", 1, IIf(PreWatt.Text = "kW", 1000, 1000000))))
        End If
        If Wattage = 0 Then Wattage = Nothing
        Math.Round(Wattage, 4)
    End Sub
    ''' <summary>
    ''' Re-reads every input on each calculation, so the fields never keep values rescaled by an
    ''' earlier display.
    ''' </summary>
    Private Sub Values()
        VValue()
        RValue()
        AValue()
        WValue()
    End Sub
    ''' <summary>
    ''' Picks the formula pair from which two quantities are non-zero. Example: 12 V and 4 Ω match
    ''' the first branch, giving I = 12/4 = 3 A and P = 12²/4 = 36 W. Any other count of inputs,
    ''' including a zero typed as a value, falls through to the message.
    ''' </summary>
    Private Sub ValueCalc()
        Values()
        If Voltage <> Nothing And Resistance <> Nothing And Amperage = Nothing And Wattage = Nothing Then
            Voltage = Voltage
            Resistance = Resistance
            Amperage = Voltage / Resistance
            Wattage = (Voltage ^ 2) / Resistance
        ElseIf Voltage <> Nothing And Amperage <> Nothing And Resistance = Nothing And Wattage = Nothing Then
            Voltage = Voltage
            Resistance = Voltage / Amperage
            Amperage = Amperage
            Wattage = Voltage * Amperage
        ElseIf Voltage <> Nothing And Wattage <> Nothing And Resistance = Nothing And Amperage = Nothing Then
            Voltage = Voltage
            Resistance = (Voltage ^ 2) / Wattage
            Amperage = Wattage / Voltage
            Wattage = Wattage
        ElseIf Resistance <> Nothing And Amperage <> Nothing And Voltage = Nothing And Wattage = Nothing Then
            Voltage = Amperage * Resistance
            Resistance = Resistance
            Amperage = Amperage
            Wattage = (Amperage ^ 2) * Resistance
        ElseIf Resistance <> Nothing And Wattage <> Nothing And Voltage = Nothing And Amperage = Nothing Then
            ' Power and resistance give V = √(R·P) and I = √(P/R). For 100 Ω and 1 W that is 10 V
            ' and 0.1 A.
            Voltage = Math.Sqrt(Resistance * Wattage)
            Resistance = Resistance
            Amperage = Math.Sqrt(Wattage / Resistance)
            Wattage = Wattage
        ElseIf Amperage <> Nothing And Wattage <> Nothing And Voltage = Nothing And Resistance = Nothing Then
            Voltage = Wattage / Amperage
            Resistance = Wattage / (Amperage ^ 2)
            Amperage = Amperage
            Wattage = Wattage
        Else
            ' Reset runs before Exit Sub, so the user starts again with empty boxes.
            MsgBox("Input 2 (and only 2) of the 4 variables, then calculate.")
            Reset()
            Exit Sub
        End If
        ' Each display routine divides its field in place. After this the fields hold the shown
        ' prefixed numbers, not base units.
        VDisplay()
        RDisplay()
        ADisplay()
        WDisplay()
        InVolts.Hide()
        InOhms.Hide()
        InAmps.Hide()
        InWatts.Hide()
        PreVolt.Hide()
        PreOhm.Hide()
        PreAmp.Hide()
        PreWatt.Hide()
        OutVolts.Show()
        OutOhms.Show()
        OutAmps.Show()
        OutWatts.Show()
    End Sub
    ''' <summary>
    ''' Chooses the largest prefix whose threshold the value reaches, divides by it, and rounds to
    ''' four decimals. Thresholds just below each power of 1000, such as 999.5 and 0.95, make values
    ''' near a boundary take the larger prefix. For example, 2500 gives "2.5 kV" and 0.036 gives "36
    ''' mV".
    ''' </summary>
    Private Sub VDisplay()
        If Voltage >= 999500000000 Then
            sunit = "TV"
            Voltage = Voltage / 1000000000000
        ElseIf Voltage >= 999500000 Then
            sunit = "GV"
            Voltage = Voltage / 1000000000
        ElseIf Voltage >= 999500 Then
            sunit = "MV"
            Voltage = Voltage / 1000000
        ElseIf Voltage >= 999.5 Then
            sunit = "kV"
            Voltage = Voltage / 1000
        ElseIf Voltage >= 0.95 Then
            sunit = "V"
            Voltage = Voltage / 1
        ElseIf Voltage >= 0.00095 Then
            sunit = "mV"
            Voltage = Voltage / 0.001
        ElseIf Voltage < 0.00095 Then
            sunit = "µV"
            Voltage = Voltage / 0.000001
        End If
        unit = Math.Round(Voltage, 4) & " " & sunit
        OutVolts.Text = unit
    End Sub
    ''' <summary>
    ''' Same prefix ladder and thresholds as the voltage display, with Ω units.
    ''' </summary>
    Private Sub RDisplay()
        If Resistance >= 999500000000 Then
            sunit = "TΩ"
            Resistance = Resistance / 1000000000000
        ElseIf Resistance >= 999500000 Then
            sunit = "GΩ"
            Resistance = Resistance / 1000000000
        ElseIf Resistance >= 999500 Then
            sunit = "MΩ"
            Resistance = Resistance / 1000000
        ElseIf Resistance >= 999.5 Then
            sunit = "kΩ"
            Resistance = Resistance / 1000
        ElseIf Resistance >= 0.95 Then
            sunit = "Ω"
            Resistance = Resistance / 1
        ElseIf Resistance >= 0.00095 Then
            sunit = "mΩ"
            Resistance = Resistance / 0.001
        ElseIf Resistance < 0.00095 Then
            sunit = "µΩ"
            Resistance = Resistance / 0.000001
        End If
        unit = Math.Round(Resistance, 4) & " " & sunit
        OutOhms.Text = unit
    End Sub
    ''' <summary>
    ''' Same prefix ladder as the voltage display, with A units. In the 12 V / 4 Ω example, 3
    ''' reaches the 0.95 threshold and shows as "3 A".
    ''' </summary>
    Private Sub ADisplay()
        If Amperage >= 999500000000 Then
            sunit = "TA"
            Amperage = Amperage / 1000000000000
        ElseIf Amperage >= 999500000 Then
            sunit = "GA"
            Amperage = Amperage / 1000000000
        ElseIf Amperage >= 999500 Then
            sunit = "MA"
            Amperage = Amperage / 1000000
        ElseIf Amperage >= 999.5 Then
            sunit = "kA"
            Amperage = Amperage / 1000
        ElseIf Amperage >= 0.95 Then
            sunit = "A"
            Amperage = Amperage / 1
        ElseIf Amperage >= 0.00095 Then
            sunit = "mA"
            Amperage = Amperage / 0.001
        ElseIf Amperage < 0.00095 Then
            sunit = "µA"
            Amperage = Amperage / 0.000001
        End If
        unit = Math.Round(Amperage, 4) & " " & sunit
        OutAmps.Text = unit
    End Sub
    ''' <summary>
    ''' Same prefix ladder as the voltage display, with W units. In the 12 V / 4 Ω example, 36 shows
    ''' as "36 W".
    ''' </summary>
    Private Sub WDisplay()
        If Wattage >= 999500000000 Then
            sunit = "TW"
            Wattage = Wattage / 1000000000000
        ElseIf Wattage >= 999500000 Then
            sunit = "GW"
            Wattage = Wattage / 1000000000
        ElseIf Wattage >= 999500 Then
            sunit = "MW"
            Wattage = Wattage / 1000000
        ElseIf Wattage >= 999.5 Then
            sunit = "kW"
            Wattage = Wattage / 1000
        ElseIf Wattage >= 0.95 Then
            sunit = "W"
            Wattage = Wattage / 1
        ElseIf Wattage >= 0.00095 Then
            sunit = "mW"
            Wattage = Wattage / 0.001
        ElseIf Wattage < 0.00095 Then
            sunit = "µW"
            Wattage = Wattage / 0.000001
        End If
        unit = Math.Round(Wattage, 4) & " " & sunit
        OutWatts.Text = unit
    End Sub

    Private Sub CalcButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CalcButton.Click
        ValueCalc()
    End Sub

    Private Sub ResetButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetButton.Click
        Reset()
    End Sub

    ''' <summary>
    ''' The menu items open other forms through their default instances. This form stays open.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Form1.Show()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Form3.Show()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Form4.Show()
    End Sub
End Class
