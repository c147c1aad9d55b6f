Imports System.Math

''' <summary>
''' This screen converts four- or five-band resistor colours into a resistance and tolerance. Input
''' is taken from the lists or from the colour buttons.
''' </summary>
Public Class Form3

#Region "Variables"

    'band variables
    Private B1Val As Double
    Private B2Val As Double
    Private B3Val As Double
    Private B4Val As Double
    Private B5Val As Double
    Private res As Double
    Private Preout As String
    Private sunit As String
    Private unit As String
    ''' <summary>
    ''' This is the list that the colour buttons write to. It is set when any of the five lists
    ''' gains focus.
    ''' </summary>
    Private ActiveBox As ComboBox

#End Region

#Region "Form Load"

    ''' <summary>
    ''' Every SelectedIndex assignment recalculates through its change handler. The prompt text is
    ''' therefore set after them, or it would be overwritten.
    ''' </summary>
    Private Sub Start()
        ' Index 0 of Input1 is "Enter". Index 10 of Input2 to Input4 and index 7 of Input5 are
        ' also "Enter".
        Input1.SelectedIndex = 0
        Input2.SelectedIndex = 10
        Input3.SelectedIndex = 10
        Input4.SelectedIndex = 10
        Input5.SelectedIndex = 7
        Output.Text = "Enter" & vbCrLf & "New Colors"
        ' When five-band mode was active, this unchecks it and hides band 3 through the
        ' CheckedChanged handlers.
        FourBand.Checked = True
        Input1.Focus()
    End Sub

    ''' <summary>
    ''' Runs on this form's own Load event, so the first screen matches what Reset shows.
    ''' </summary>
    Private Sub Form3_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Start()
    End Sub

    Private Sub Reset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset.Click
        Start()
    End Sub

#End Region

#Region "Input Selection"

    Private Sub InputBox_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles Input1.GotFocus, Input2.GotFocus, Input3.GotFocus, Input4.GotFocus, Input5.GotFocus
        ' The colour buttons write into whichever list last had focus.
        ActiveBox = CType(sender, ComboBox)
    End Sub


    Private Sub Input1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Input1.SelectedIndexChanged
        ' Input1 starts with "Enter" and has no Black, so the index is the digit itself and
        ' "Enter" counts as 0.
        B1Val = Input1.SelectedIndex
        Calculate()
    End Sub

    Private Sub Input2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Input2.SelectedIndexChanged
        ' Black to White sit at indices 0 to 9, so the index is the digit. "Enter" at 10 counts as
        ' 0.
        B2Val = Input2.SelectedIndex
        If B2Val = 10 Then B2Val = 0
        Calculate()
    End Sub

    Private Sub Input3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Input3.SelectedIndexChanged
        B3Val = Input3.SelectedIndex
        If B3Val = 10 Then B3Val = 0
        Calculate()
    End Sub

    Private Sub Input4_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Input4.SelectedIndexChanged
        ' Input4 lists Silver and Gold before Black, so index minus 2 is the power of ten. Silver
        ' (0) gives 0.01, Gold 0.1, Black 1, Red (4) 100 and Violet (9) 10^7. "Enter" at index 10
        ' would give 10^8, so the next line turns it into a zero multiplier.
        B4Val = (10 ^ (Input4.SelectedIndex - 2)) 'B4Val = Total Multiplier
        If B4Val = 10 ^ 8 Then B4Val = 0
        Calculate()
    End Sub

    Private Sub Input5_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Input5.SelectedIndexChanged
        If Input5.Text = "Silver" Then
            ' These strings are converted to the Double tolerance percentage. "Enter", or anything
            ' unlisted, becomes 0.
            B5Val = "10"
        ElseIf Input5.Text = "Gold" Then
            B5Val = "5"
        ElseIf Input5.Text = "Brown" Then
            B5Val = "1"
        ElseIf Input5.Text = "Red" Then
            B5Val = "2"
        ElseIf Input5.Text = "Green" Then
            B5Val = "0.5"
        ElseIf Input5.Text = "Blue" Then
            B5Val = "0.25"
        ElseIf Input5.Text = "Violet" Then
            B5Val = "0.1"
        Else
            B5Val = "0"
        End If
        Calculate()
    End Sub

#End Region

#Region "Band Number Checks"

    Private Sub FourBand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FourBand.CheckedChanged
        If FourBand.Checked = True Then
            ' Band 3 is reset to "Enter" before it is hidden, so B3Val is 0 and its stripe is
            ' painted in the body colour.
            Input3.SelectedIndex = 10
            Input3.Hide()
            three.Hide()
            FiveBand.Show()
        End If
    End Sub
    Private Sub FiveBand_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FiveBand.CheckedChanged
        If FiveBand.Checked = True Then
            Input3.Show()
            three.Show()
            ' The five-band option hides itself once chosen, so the four-band option is the only
            ' way back.
            FiveBand.Hide()
        End If
    End Sub

#End Region

#Region "Output Unit Function"

    Private Sub UnitFunction()
        'Exponential Resistance Distributor

        If res >= 999500000000 Then
            'over 999.5 G
            sunit = "TΩ"
            ' The 1000.0 makes this product a Double, since 10^12 does not fit in an Integer. The
            ' three-factor products below stay within Integer range.
            res = res / (1000.0 * 1000 * 1000 * 1000)
        ElseIf res >= 999500000 Then
            'over 999.5 M
            sunit = "GΩ"
            res = res / (1000 * 1000 * 1000)
        ElseIf res >= 999500 Then
            'over 999.5 k
            sunit = "MΩ"
            res = res / (1000 * 1000)
        ElseIf res >= 999.5 Then
            'over 999.5 Ω
            sunit = "kΩ"
            res = res / 1000
        ElseIf res >= 0.001 Then
            sunit = "Ω"
            res = res / 1
        End If
        ' Math.Round with no mode rounds midpoints to even.
        unit = Round(res, 2) & " " & sunit
    End Sub

    Private Sub Bcalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bcalc.Click
        Calculate()
    End Sub
#End Region

#Region "Resistance Calculate"

    Private Sub Calculate()
        'concat ones and tens digits with thondsands onlt if fiveband checked
        Preout = B1Val & B2Val & IIf(FiveBand.Checked, B3Val, vbNullChar)
        res = (Convert.ToDouble(Preout) * B4Val)
        'Preout is "till" the highest digit for base multiplition
        'B4Val is the multiplier "untill" the highest digit by
        'Gets answer from preout*B4Val
        UnitFunction()
        Output.Text = unit & vbCrLf & "± " & B5Val & "%"
        ' The repaint redraws the resistor so its stripes follow the new selection.
        Refresh()
    End Sub

#End Region

#Region "Buttons Setup"

    Private Sub Bblack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bgold.Click, Bviolet.Click, Borange.Click, Bsilver.Click, _
    Bblue.Click, Bred.Click, Bwhite.Click, Bgreen.Click, Bbrown.Click, Bgray.Click, _
    Byellow.Click, Bblack.Click, Button1.Click, Button2.Click, Button3.Click, Button4.Click, _
    Button5.Click, Button6.Click, Button7.Click, Button8.Click, Button9.Click, Button10.Click, Button11.Click, _
    Button12.Click
        Dim CurButton As Button
        CurButton = CType(sender, Button)
        ' Each list holds only the colours allowed for its band, so a disallowed button leads to
        ' the message instead. Setting SelectedItem raises SelectedIndexChanged, which
        ' recalculates.
        If ActiveBox.Items.Contains(CurButton.Tag) = True Then
            ActiveBox.SelectedItem = CurButton.Tag
            ' The Tag strings "1" to "5" are coerced to numbers here, and the result is the next
            ' band to focus. Tag 5 wraps to 5+1-5 = 1. In four-band mode Tag 2 skips the hidden
            ' third box: 2+1+1 = 4.
            Dim CurBox As Double = ActiveBox.Tag + 1 + IIf(ActiveBox.Tag = 5, -5, 0) + _
            IIf(ActiveBox.Tag = 2 And Not Input3.Visible, 1, 0)
            If CurBox = 1 Then
                Input1.Focus()
            ElseIf CurBox = 2 Then
                Input2.Focus()
            ElseIf CurBox = 3 Then
                Input3.Focus()
            ElseIf CurBox = 4 Then
                Input4.Focus()
            ElseIf CurBox = 5 Then
                Input5.Focus()
            End If
        Else
            MsgBox("Band number " & ActiveBox.Tag & " cannot be " & CurButton.Tag & ".")
        End If
    End Sub
#End Region

#Region "Calculate Box Paint"

    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        Dim g As Graphics = e.Graphics
        'Sets Variables: name, "value"
        Dim Black As New SolidBrush(Color.Black)
        Dim Blue As New SolidBrush(Color.Blue)
        Dim Brown As New SolidBrush(Color.Brown)
        Dim Gray As New SolidBrush(Color.Gray)
        Dim Green As New SolidBrush(Color.Green)
        Dim Orange As New SolidBrush(Color.Orange)
        Dim Peachpuff As New SolidBrush(Color.PeachPuff)
        Dim Red As New SolidBrush(Color.Red)
        Dim Violet As New SolidBrush(Color.Violet)
        Dim White As New SolidBrush(Color.White)
        Dim Yellow As New SolidBrush(Color.Yellow)

        Dim Silver As New SolidBrush(Color.Silver)
        Dim Gold As New SolidBrush(Color.Gold)

        Dim p2 As New Pen(Color.Silver, 5)
        Dim p3 As New Pen(Color.Peru, 1)

        g = Me.CreateGraphics

        '--------- Clear and Draw New Image -------------
        e.Graphics.Clear(Me.BackColor)

        e.Graphics.DrawLine(p2, 35, 5, 35, 100)
        e.Graphics.FillRectangle(Peachpuff, 15, 15, 40, 75)
        e.Graphics.DrawRectangle(p3, 14, 14, 41, 76)

        ' The stripes are 7 pixels tall, start at y 21 and are spaced 14 apart, one for each band
        ' from Input1 to Input5. An unknown colour or "Enter" falls back to the body colour.
        If Input1.Text = "Black" Then 'if input1 = value, black _v
            e.Graphics.FillRectangle(Black, 15, 21, 40, 7)
        ElseIf Input1.Text = "Brown" Then 'if input1 = value, black _v
            g.FillRectangle(Brown, 15, 21, 40, 7)
        ElseIf Input1.Text = "Red" Then 'if input1 = value, black _v
            g.FillRectangle(Red, 15, 21, 40, 7)
        ElseIf Input1.Text = "Orange" Then 'if input1 = value, black _v
            g.FillRectangle(Orange, 15, 21, 40, 7)
        ElseIf Input1.Text = "Yellow" Then 'if input1 = value, black _v
            g.FillRectangle(Yellow, 15, 21, 40, 7)
        ElseIf Input1.Text = "Green" Then 'if input1 = value, black _v
            g.FillRectangle(Green, 15, 21, 40, 7)
        ElseIf Input1.Text = "Blue" Then 'if input1 = value, black _v
            g.FillRectangle(Blue, 15, 21, 40, 7)
        ElseIf Input1.Text = "Violet" Then 'if input1 = value, black _v
            g.FillRectangle(Violet, 15, 21, 40, 7)
        ElseIf Input1.Text = "Gray" Then 'if input1 = value, black _v
            g.FillRectangle(Gray, 15, 21, 40, 7)
        ElseIf Input1.Text = "White" Then 'if input1 = value, black _v
            g.FillRectangle(White, 15, 21, 40, 7)
        ElseIf Input1.Text = "Silver" Then 'if input1 = value, black _v
            g.FillRectangle(Silver, 15, 21, 40, 7)
        ElseIf Input1.Text = "Gold" Then 'if input1 = value, black _v
            g.FillRectangle(Gold, 15, 21, 40, 7)
        Else
            g.FillRectangle(Peachpuff, 15, 21, 40, 7)
        End If
        If Input2.Text = "Black" Then 'if input1 = value, black _v
            g.FillRectangle(Black, 15, 35, 40, 7)
        ElseIf Input2.Text = "Brown" Then 'if input1 = value, black _v
            g.FillRectangle(Brown, 15, 35, 40, 7)
        ElseIf Input2.Text = "Red" Then 'if input1 = value, black _v
            g.FillRectangle(Red, 15, 35, 40, 7)
        ElseIf Input2.Text = "Orange" Then 'if input1 = value, black _v
            g.FillRectangle(Orange, 15, 35, 40, 7)
        ElseIf Input2.Text = "Yellow" Then 'if input1 = value, black _v
            g.FillRectangle(Yellow, 15, 35, 40, 7)
        ElseIf Input2.Text = "Green" Then 'if input1 = value, black _v
            g.FillRectangle(Green, 15, 35, 40, 7)
        ElseIf Input2.Text = "Blue" Then 'if input1 = value, black _v
            g.FillRectangle(Blue, 15, 35, 40, 7)
        ElseIf Input2.Text = "Violet" Then 'if input1 = value, black _v
            g.FillRectangle(Violet, 15, 35, 40, 7)
        ElseIf Input2.Text = "Gray" Then 'if input1 = value, black _v
            g.FillRectangle(Gray, 15, 35, 40, 7)
        ElseIf Input2.Text = "White" Then 'if input1 = value, black _v
            g.FillRectangle(White, 15, 35, 40, 7)
        ElseIf Input2.Text = "Silver" Then 'if input1 = value, black _v
            g.FillRectangle(Silver, 15, 35, 40, 7)
        ElseIf Input2.Text = "Gold" Then 'if input1 = value, black _v
            g.FillRectangle(Gold, 15, 35, 40, 7)
        Else
            g.FillRectangle(Peachpuff, 15, 35, 40, 7)
        End If
        If Input3.Text = "Black" Then 'if input1 = value, black _v
            g.FillRectangle(Black, 15, 49, 40, 7)
        ElseIf Input3.Text = "Brown" Then 'if input1 = value, black _v
            g.FillRectangle(Brown, 15, 49, 40, 7)
        ElseIf Input3.Text = "Red" Then 'if input1 = value, black _v
            g.FillRectangle(Red, 15, 49, 40, 7)
        ElseIf Input3.Text = "Orange" Then 'if input1 = value, black _v
            g.FillRectangle(Orange, 15, 49, 40, 7)
        ElseIf Input3.Text = "Yellow" Then 'if input1 = value, black _v
            g.FillRectangle(Yellow, 15, 49, 40, 7)
        ElseIf Input3.Text = "Green" Then 'if input1 = value, black _v
            g.FillRectangle(Green, 15, 49, 40, 7)
        ElseIf Input3.Text = "Blue" Then 'if input1 = value, black _v
            g.FillRectangle(Blue, 15, 49, 40, 7)
        ElseIf Input3.Text = "Violet" Then 'if input1 = value, black _v
            g.FillRectangle(Violet, 15, 49, 40, 7)
        ElseIf Input3.Text = "Gray" Then 'if input1 = value, black _v
            g.FillRectangle(Gray, 15, 49, 40, 7)
        ElseIf Input3.Text = "White" Then 'if input1 = value, black _v
            g.FillRectangle(White, 15, 49, 40, 7)
        ElseIf Input3.Text = "Silver" Then 'if input1 = value, black _v
            g.FillRectangle(Silver, 15, 49, 40, 7)
        ElseIf Input3.Text = "Gold" Then 'if input1 = value, black _v
            g.FillRectangle(Gold, 15, 49, 40, 7)
        Else
            g.FillRectangle(Peachpuff, 15, 49, 40, 7)
        End If
        If Input4.Text = "Black" Then 'if input1 = value, black _v
            g.FillRectangle(Black, 15, 63, 40, 7)
        ElseIf Input4.Text = "Brown" Then 'if input1 = value, black _v
            g.FillRectangle(Brown, 15, 63, 40, 7)
        ElseIf Input4.Text = "Red" Then 'if input1 = value, black _v
            g.FillRectangle(Red, 15, 63, 40, 7)
        ElseIf Input4.Text = "Orange" Then 'if input1 = value, black _v
            g.FillRectangle(Orange, 15, 63, 40, 7)
        ElseIf Input4.Text = "Yellow" Then 'if input1 = value, black _v
            g.FillRectangle(Yellow, 15, 63, 40, 7)
        ElseIf Input4.Text = "Green" Then 'if input1 = value, black _v
            g.FillRectangle(Green, 15, 63, 40, 7)
        ElseIf Input4.Text = "Blue" Then 'if input1 = value, black _v
            g.FillRectangle(Blue, 15, 63, 40, 7)
        ElseIf Input4.Text = "Violet" Then 'if input1 = value, black _v
            g.FillRectangle(Violet, 15, 63, 40, 7)
        ElseIf Input4.Text = "Gray" Then 'if input1 = value, black _v
            g.FillRectangle(Gray, 15, 63, 40, 7)
        ElseIf Input4.Text = "White" Then 'if input1 = value, black _v
            g.FillRectangle(White, 15, 63, 40, 7)
        ElseIf Input4.Text = "Silver" Then 'if input1 = value, black _v
            g.FillRectangle(Silver, 15, 63, 40, 7)
        ElseIf Input4.Text = "Gold" Then 'if input1 = value, black _v
            g.FillRectangle(Gold, 15, 63, 40, 7)
        Else
            g.FillRectangle(Peachpuff, 15, 63, 40, 7)
        End If
        If Input5.Text = "Black" Then 'if input1 = value, black _v
            g.FillRectangle(Black, 15, 77, 40, 7)
        ElseIf Input5.Text = "Brown" Then 'if input1 = value, black _v
            g.FillRectangle(Brown, 15, 77, 40, 7)
        ElseIf Input5.Text = "Red" Then 'if input1 = value, black _v
            g.FillRectangle(Red, 15, 77, 40, 7)
        ElseIf Input5.Text = "Orange" Then 'if input1 = value, black _v
            g.FillRectangle(Orange, 15, 77, 40, 7)
        ElseIf Input5.Text = "Yellow" Then 'if input1 = value, black _v
            g.FillRectangle(Yellow, 15, 77, 40, 7)
        ElseIf Input5.Text = "Green" Then 'if input1 = value, black _v
            g.FillRectangle(Green, 15, 77, 40, 7)
        ElseIf Input5.Text = "Blue" Then 'if input1 = value, black _v
            g.FillRectangle(Blue, 15, 77, 40, 7)
        ElseIf Input5.Text = "Violet" Then 'if input1 = value, black _v
            g.FillRectangle(Violet, 15, 77, 40, 7)
        ElseIf Input5.Text = "Gray" Then 'if input1 = value, black _v
            e.Graphics.FillRectangle(Gray, 15, 77, 40, 7)
        ElseIf Input5.Text = "White" Then 'if input1 = value, black _v
            e.Graphics.FillRectangle(White, 15, 77, 40, 7)
        ElseIf Input5.Text = "Silver" Then 'if input1 = value, black _v
            e.Graphics.FillRectangle(Silver, 15, 77, 40, 7)
        ElseIf Input5.Text = "Gold" Then 'if input1 = value, black _v
            e.Graphics.FillRectangle(Gold, 15, 77, 40, 7)
        Else
            e.Graphics.FillRectangle(Peachpuff, 15, 77, 40, 7)
        End If
        g.Dispose()
        p2.Dispose()
        p3.Dispose()
        For Each Fill As SolidBrush In New SolidBrush() {Black, Blue, Brown, Gray, Green, Orange, Peachpuff, Red, Violet, White, Yellow, Silver, Gold}
            Fill.Dispose()
        Next
    End Sub
#End Region

#Region "Menu Items"

    Private Sub MenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem1.Click
        Form1.Show()
    End Sub

    Private Sub MenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem2.Click
        Form2.Show()
    End Sub

    Private Sub MenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuItem3.Click
        Form4.Show()
    End Sub

#End Region

End Class
