''' <summary>
''' Computes the combined resistance of up to three resistors, in series or in parallel, from three
''' text boxes that are each scaled by the unit picked in a paired combo box. SerFunction or
''' ParFunction validates the inputs, converts them to ohms in the fields i, j and k, and combines
''' them into res. UnitFunction then rescales res into a readable unit and writes the text into
''' unit, which SCalc or PCalc copies to Output. The on-screen keypad and Back buttons act on
''' ActiveBox, which the focus handler keeps set to the input box most recently focused and also
''' highlights.
''' </summary>
Public Class Form4
    ''' <summary>
    ''' i, j and k hold each input converted to ohms, and they are overwritten on each calculation.
    ''' </summary>
    Dim i As Double
    Dim j As Double
    Dim k As Double
    ''' <summary>
    ''' res starts as the total in ohms, and UnitFunction divides it in place into the display unit.
    ''' </summary>
    Dim res As Double
    Dim sunit As String
    Dim unit As String
    ''' <summary>
    ''' Number holds the single character that Tabs inserts. The digit handlers assign integers,
    ''' which VB converts implicitly to strings such as "1".
    ''' </summary>
    Dim Number As String


    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ResetForm()
    End Sub

    Private Sub UnitFunction()
        ' Each threshold sits at 999.5 of the next smaller unit, so a value that would round up to
        ' 1000 moves to the larger unit instead. For example, 999500 becomes 0.9995, which rounds
        ' to "1 MΩ", and 4700 becomes "4.7 kΩ".
        If res >= 999500000000 Then 'TΩ
            sunit = "TΩ"
            res = res / 1000000000000
        ElseIf res >= 999500000 Then 'GΩ
            sunit = "GΩ"
            res = res / 1000000000
        ElseIf res >= 999500 Then 'MΩ
            sunit = "MΩ"
            res = res / 1000000
        ElseIf res >= 999.5 Then 'kΩ
            sunit = "kΩ"
            res = res / 1000
        ElseIf res >= 0.995 Then 'Ω
            sunit = "Ω"
            res = res / 1
        Else
            sunit = "Ω"
        End If

        ' unit is the shared result string read by SCalc and PCalc. CStr formats the number with
        ' the current culture.
        unit = CStr(Math.Round(res, 2)) + " " + sunit

    End Sub

#Region " Series "


    Private Sub SCalc()
        SerFunction()
        Output.Text = unit

    End Sub

    Private Sub SerFunction()
        ' A box is rejected only when it is non-empty and not numeric. Empty boxes pass here and
        ' later count as 0 through Val.
        If (Not IsNumeric(Input1.Text) And Input1.Text <> Nothing) Or _
        (Not IsNumeric(Input2.Text) And Input2.Text <> Nothing) Or _
        (Not IsNumeric(Input3.Text) And Input3.Text <> Nothing) Then
            unit = "No Text"


        ElseIf Input1.Text = Nothing And Input2.Text = Nothing And _
        Input3.Text = Nothing Then

            unit = "Nothing"


        Else


            ' The multiplier is 1 for "Ω", 1000 for "kΩ", and 1000000 for any other prefix text.
            ' For example, "4.7" with kΩ gives 4700.
            i = Val(Input1.Text) * IIf(Prefix1.Text = "Ω", 1, _
            IIf(Prefix1.Text = "kΩ", 1000, 1000000))
            j = Val(Input2.Text) * IIf(Prefix2.Text = "Ω", 1, _
            IIf(Prefix2.Text = "kΩ", 1000, 1000000))
            k = Val(Input3.Text) * IIf(Prefix3.Text = "Ω", 1, _
            IIf(Prefix3.Text = "kΩ", 1000, 1000000))


            ' The sum is rounded to three decimals before UnitFunction applies its own rounding to
            ' two decimals.
            res = Math.Round(i + j + k, 3)

            UnitFunction()

        End If

    End Sub
#End Region


    Private Sub MenuSeries_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuSeries.Click
        SCalc()

    End Sub
    Private Sub SeriesCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SeriesCalc.Click
        SCalc()
    End Sub


#Region " Parallel "

    Private Sub PCalc()
        ParFunction()
        Output.Text = unit
    End Sub

    Private Sub ParFunction()
        If (Not IsNumeric(Input1.Text) And Input1.Text <> Nothing) Or _
        (Not IsNumeric(Input2.Text) And Input2.Text <> Nothing) Or _
        (Not IsNumeric(Input3.Text) And Input3.Text <> Nothing) Then
            unit = "No Text"


        ElseIf (Val(Input1.Text) = 0 And Input1.Text <> Nothing) Or _
        (Val(Input2.Text) = 0 And Input2.Text <> Nothing) Or _
        (Val(Input3.Text) = 0 And Input3.Text <> Nothing) Then

            unit = "Short"


        ElseIf Input1.Text = Nothing And Input2.Text = Nothing And _
        Input3.Text = Nothing Then

            unit = "Nothing"


        Else

            i = Val(Input1.Text) * IIf(Prefix1.Text = "Ω", 1, _
            IIf(Prefix1.Text = "kΩ", 1000, 1000000))
            j = Val(Input2.Text) * IIf(Prefix2.Text = "Ω", 1, _
            IIf(Prefix2.Text = "kΩ", 1000, 1000000))
            k = Val(Input3.Text) * IIf(Prefix3.Text = "Ω", 1, _
            IIf(Prefix3.Text = "kΩ", 1000, 1000000))

            ' Each zero (empty) resistor contributes 0 instead of 1/0, so only the filled boxes
            ' are combined. For example, i = j = 100 with k empty gives 1/(0.01 + 0.01) = 50.
            res = Math.Round(1 / CDbl((IIf(i = 0, 0, 1 / i)) + _
            (IIf(j = 0, 0, 1 / j)) + _
            (IIf(k = 0, 0, 1 / k))), 2)

            UnitFunction()

        End If
    End Sub

    Private Sub MenuParallel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuParallel.Click
        PCalc()
    End Sub

    Private Sub ParCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Parallel.Click
        PCalc()
    End Sub
#End Region

#Region " Reset "
    ''' <summary>
    ''' ResetForm leaves Output untouched. The reset handlers clear it themselves, while Load only
    ''' needs the inputs and unit choices initialised.
    ''' </summary>
    Private Sub ResetForm()
        Input1.Text = String.Empty
        Input2.Text = String.Empty
        Input3.Text = String.Empty
        Prefix1.SelectedIndex = 0
        Prefix2.SelectedIndex = 0
        Prefix3.SelectedIndex = 0
        Input1.Focus()

    End Sub

    Private Sub MenuReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuReset.Click
        ResetForm()
        Output.Text = String.Empty

    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        ResetForm()
        Output.Text = String.Empty
    End Sub
#End Region

#Region " &Help & "

    Private Sub MenuAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuAbout.Click
        MessageBox.Show("Program: ResCalc" + vbCrLf _
        + "Version: 1" + vbCrLf + "Year: 2008" + vbCrLf _
        + "Made by: Jordan Fielding")
    End Sub

    Private Sub MenuIns_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuIns.Click
        MessageBox.Show("Email support@mail.example for help.")

    End Sub

    Private Sub MenuExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuExit.Click
        Me.Close()

    End Sub
#End Region

#Region " Input Tabs "

    ''' <summary>
    ''' The character is inserted at the caret of the active box, and the caret is moved one place
    ''' past it. This works because every keypad value is a single character.
    ''' </summary>
    Private Sub Tabs()
        Dim n As Integer = ActiveBox.SelectionStart
        ActiveBox.Text = ActiveBox.Text.Insert(n, Number)
        ActiveBox.SelectionStart = n + 1
    End Sub

#Region " Number Buttons "
    Private Sub One_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles One.Click, one2.Click

        Number = 1
        Tabs()
    End Sub

    Private Sub Two_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Two.Click, two2.Click
        Number = 2
        Tabs()
    End Sub

    Private Sub Three_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Three.Click, three2.Click
        Number = 3
        Tabs()
    End Sub

    Private Sub Four_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Four.Click, four2.Click
        Number = 4
        Tabs()
    End Sub

    Private Sub Five_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Five.Click, five2.Click
        Number = 5
        Tabs()
    End Sub

    Private Sub Six_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Six.Click, six2.Click
        Number = 6
        Tabs()
    End Sub

    Private Sub Seven_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Seven.Click, seven2.Click
        Number = 7
        Tabs()
    End Sub

    Private Sub Eight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Eight.Click, eight2.Click
        Number = 8
        Tabs()
    End Sub

    Private Sub Nine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Nine.Click, nine2.Click
        Number = 9
        Tabs()
    End Sub

    Private Sub Zero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Zero.Click, zero2.Click
        Number = 0
        Tabs()
    End Sub

    Private Sub Dec_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dec.Click, dec2.Click
        Number = "."
        Tabs()

    End Sub
#End Region

#Region " Back Button "
    Private Sub Back_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles Back.Click, back2.Click


        ' Back empties the whole active box rather than removing one character. When the box is
        ' already empty, the else branch just reassigns the same text.
        If ActiveBox.Text <> Nothing Then
            ActiveBox.Text = Nothing

        Else
            ActiveBox.Text = ActiveBox.Text
        End If
    End Sub

#End Region
#Region " Background Color "
    ''' <summary>
    ''' One shared handler serves all three inputs. The sender becomes the keypad target, every box
    ''' is dimmed, and only the active box is made white.
    ''' </summary>
    Private Sub TextboxGotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Input1.GotFocus, Input2.GotFocus, Input3.GotFocus
        ActiveBox = CType(sender, TextBox)

        Input1.BackColor = Color.DimGray
        Input2.BackColor = Color.DimGray
        Input3.BackColor = Color.DimGray
        ActiveBox.BackColor = Color.White
        BackGround()
    End Sub
    ''' <summary>
    ''' Each combo box copies the background of its paired input, so the highlighted row stands out
    ''' as a unit.
    ''' </summary>
    Private Sub BackGround()

        Prefix1.BackColor = Input1.BackColor
        Prefix2.BackColor = Input2.BackColor
        Prefix3.BackColor = Input3.BackColor
    End Sub

#End Region

#End Region
    ''' <summary>
    ''' These menu items show the other forms through their default instances.
    ''' </summary>
    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
Handles MenuItem1.Click
        Form1.Show()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MenuItem2.Click
        Form2.Show()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles MenuItem3.Click
        Form3.Show()
    End Sub

    ''' <summary>
    ''' ActiveBox is replaced on every GotFocus of an input box, and Tabs and Back both read it.
    ''' </summary>
    Dim ActiveBox As TextBox = Input1
End Class
