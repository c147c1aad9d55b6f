<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Reset = New System.Windows.Forms.Button
        Me.Output = New System.Windows.Forms.Label
        Me.six = New System.Windows.Forms.Label
        Me.five = New System.Windows.Forms.Label
        Me.four = New System.Windows.Forms.Label
        Me.MainMenu2 = New System.Windows.Forms.MainMenu
        Me.Bcalc = New System.Windows.Forms.Button
        Me.three = New System.Windows.Forms.Label
        Me.two = New System.Windows.Forms.Label
        Me.one = New System.Windows.Forms.Label
        Me.FourBand = New System.Windows.Forms.RadioButton
        Me.Input5 = New System.Windows.Forms.ComboBox
        Me.Input4 = New System.Windows.Forms.ComboBox
        Me.Input2 = New System.Windows.Forms.ComboBox
        Me.Input1 = New System.Windows.Forms.ComboBox
        Me.Bgold = New System.Windows.Forms.Button
        Me.Bviolet = New System.Windows.Forms.Button
        Me.Borange = New System.Windows.Forms.Button
        Me.Bsilver = New System.Windows.Forms.Button
        Me.Bblue = New System.Windows.Forms.Button
        Me.Bred = New System.Windows.Forms.Button
        Me.Bwhite = New System.Windows.Forms.Button
        Me.Bgreen = New System.Windows.Forms.Button
        Me.Bbrown = New System.Windows.Forms.Button
        Me.Bgray = New System.Windows.Forms.Button
        Me.Byellow = New System.Windows.Forms.Button
        Me.Bblack = New System.Windows.Forms.Button
        Me.FiveBand = New System.Windows.Forms.RadioButton
        Me.Input3 = New System.Windows.Forms.ComboBox
        Me.SuspendLayout()
        '
        'mainMenu1
        '
        Me.mainMenu1.MenuItems.Add(Me.MenuItem1)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem2)
        Me.mainMenu1.MenuItems.Add(Me.MenuItem3)
        '
        'MenuItem1
        '
        Me.MenuItem1.Text = "Main Menu"
        '
        'MenuItem2
        '
        Me.MenuItem2.Text = "ResLaw"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "ResCalc"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Gold
        Me.Button1.Location = New System.Drawing.Point(280, 158)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(40, 25)
        Me.Button1.TabIndex = 92
        Me.Button1.TabStop = False
        Me.Button1.Tag = "Gold"
        Me.Button1.Text = "Gld 5"
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.Violet
        Me.Button2.Location = New System.Drawing.Point(280, 96)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(40, 25)
        Me.Button2.TabIndex = 91
        Me.Button2.TabStop = False
        Me.Button2.Tag = "Violet"
        Me.Button2.Text = "Vlt 7"
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.Orange
        Me.Button3.Location = New System.Drawing.Point(280, 34)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 25)
        Me.Button3.TabIndex = 90
        Me.Button3.TabStop = False
        Me.Button3.Tag = "Orange"
        Me.Button3.Text = "Org 3"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.Silver
        Me.Button4.Location = New System.Drawing.Point(241, 158)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(40, 25)
        Me.Button4.TabIndex = 89
        Me.Button4.TabStop = False
        Me.Button4.Tag = "Silver"
        Me.Button4.Text = "Slv 10"
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.Blue
        Me.Button5.Location = New System.Drawing.Point(241, 96)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(40, 25)
        Me.Button5.TabIndex = 88
        Me.Button5.TabStop = False
        Me.Button5.Tag = "Blue"
        Me.Button5.Text = "Blu 6"
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(241, 34)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(40, 25)
        Me.Button6.TabIndex = 87
        Me.Button6.TabStop = False
        Me.Button6.Tag = "Red"
        Me.Button6.Text = "Red 2"
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Location = New System.Drawing.Point(280, 127)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(40, 25)
        Me.Button7.TabIndex = 86
        Me.Button7.TabStop = False
        Me.Button7.Tag = "White"
        Me.Button7.Text = "Wht 9"
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.Green
        Me.Button8.Location = New System.Drawing.Point(280, 65)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(40, 25)
        Me.Button8.TabIndex = 85
        Me.Button8.TabStop = False
        Me.Button8.Tag = "Green"
        Me.Button8.Text = "Grn 5"
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.Brown
        Me.Button9.Location = New System.Drawing.Point(280, 3)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(40, 25)
        Me.Button9.TabIndex = 84
        Me.Button9.TabStop = False
        Me.Button9.Tag = "Brown"
        Me.Button9.Text = "Brn 1"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.Gray
        Me.Button10.Location = New System.Drawing.Point(241, 127)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(40, 25)
        Me.Button10.TabIndex = 83
        Me.Button10.TabStop = False
        Me.Button10.Tag = "Gray"
        Me.Button10.Text = "Gry 8"
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.Yellow
        Me.Button11.Location = New System.Drawing.Point(241, 65)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(40, 25)
        Me.Button11.TabIndex = 82
        Me.Button11.TabStop = False
        Me.Button11.Tag = "Yellow"
        Me.Button11.Text = "Ylw 4"
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.Black
        Me.Button12.ForeColor = System.Drawing.Color.DimGray
        Me.Button12.Location = New System.Drawing.Point(241, 3)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(40, 25)
        Me.Button12.TabIndex = 81
        Me.Button12.TabStop = False
        Me.Button12.Tag = "Black"
        Me.Button12.Text = "Blk 0"
        '
        'Reset
        '
        Me.Reset.BackColor = System.Drawing.Color.Black
        Me.Reset.Font = New System.Drawing.Font("Tahoma", 10.0!, System.Drawing.FontStyle.Bold)
        Me.Reset.ForeColor = System.Drawing.Color.White
        Me.Reset.Location = New System.Drawing.Point(168, 88)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(60, 22)
        Me.Reset.TabIndex = 80
        Me.Reset.Text = "Reset"
        '
        'Output
        '
        Me.Output.Font = New System.Drawing.Font("Tahoma", 22.0!, System.Drawing.FontStyle.Regular)
        Me.Output.ForeColor = System.Drawing.Color.White
        Me.Output.Location = New System.Drawing.Point(5, 113)
        Me.Output.Name = "Output"
        Me.Output.Size = New System.Drawing.Size(223, 74)
        Me.Output.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'six
        '
        Me.six.ForeColor = System.Drawing.Color.White
        Me.six.Location = New System.Drawing.Point(147, 59)
        Me.six.Name = "six"
        Me.six.Size = New System.Drawing.Size(15, 20)
        Me.six.Text = "="
        '
        'five
        '
        Me.five.ForeColor = System.Drawing.Color.White
        Me.five.Location = New System.Drawing.Point(147, 31)
        Me.five.Name = "five"
        Me.five.Size = New System.Drawing.Size(15, 20)
        Me.five.Text = "%"
        '
        'four
        '
        Me.four.ForeColor = System.Drawing.Color.White
        Me.four.Location = New System.Drawing.Point(147, 3)
        Me.four.Name = "four"
        Me.four.Size = New System.Drawing.Size(15, 20)
        Me.four.Text = "X"
        '
        'Bcalc
        '
        Me.Bcalc.BackColor = System.Drawing.Color.Black
        Me.Bcalc.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Bcalc.ForeColor = System.Drawing.Color.DarkGray
        Me.Bcalc.Location = New System.Drawing.Point(168, 59)
        Me.Bcalc.Name = "Bcalc"
        Me.Bcalc.Size = New System.Drawing.Size(60, 22)
        Me.Bcalc.TabIndex = 79
        Me.Bcalc.Text = "Calc"
        '
        'three
        '
        Me.three.ForeColor = System.Drawing.Color.White
        Me.three.Location = New System.Drawing.Point(61, 59)
        Me.three.Name = "three"
        Me.three.Size = New System.Drawing.Size(15, 20)
        Me.three.Text = "3"
        '
        'two
        '
        Me.two.ForeColor = System.Drawing.Color.White
        Me.two.Location = New System.Drawing.Point(61, 31)
        Me.two.Name = "two"
        Me.two.Size = New System.Drawing.Size(15, 20)
        Me.two.Text = "2"
        '
        'one
        '
        Me.one.ForeColor = System.Drawing.Color.White
        Me.one.Location = New System.Drawing.Point(61, 3)
        Me.one.Name = "one"
        Me.one.Size = New System.Drawing.Size(15, 20)
        Me.one.Text = "1"
        '
        'FourBand
        '
        Me.FourBand.ForeColor = System.Drawing.Color.White
        Me.FourBand.Location = New System.Drawing.Point(82, 90)
        Me.FourBand.Name = "FourBand"
        Me.FourBand.Size = New System.Drawing.Size(80, 20)
        Me.FourBand.TabIndex = 71
        Me.FourBand.Text = "4 Band"
        '
        'Input5
        '
        Me.Input5.BackColor = System.Drawing.Color.LightGray
        Me.Input5.Items.Add("Silver")
        Me.Input5.Items.Add("Gold")
        Me.Input5.Items.Add("Brown")
        Me.Input5.Items.Add("Red")
        Me.Input5.Items.Add("Green")
        Me.Input5.Items.Add("Blue")
        Me.Input5.Items.Add("Violet")
        Me.Input5.Items.Add("Enter")
        Me.Input5.Location = New System.Drawing.Point(168, 31)
        Me.Input5.Name = "Input5"
        Me.Input5.Size = New System.Drawing.Size(60, 22)
        Me.Input5.TabIndex = 69
        Me.Input5.Tag = "5"
        '
        'Input4
        '
        Me.Input4.BackColor = System.Drawing.Color.LightGray
        Me.Input4.Items.Add("Silver")
        Me.Input4.Items.Add("Gold")
        Me.Input4.Items.Add("Black")
        Me.Input4.Items.Add("Brown")
        Me.Input4.Items.Add("Red")
        Me.Input4.Items.Add("Orange")
        Me.Input4.Items.Add("Yellow")
        Me.Input4.Items.Add("Green")
        Me.Input4.Items.Add("Blue")
        Me.Input4.Items.Add("Violet")
        Me.Input4.Items.Add("Enter")
        Me.Input4.Location = New System.Drawing.Point(168, 3)
        Me.Input4.Name = "Input4"
        Me.Input4.Size = New System.Drawing.Size(60, 22)
        Me.Input4.TabIndex = 66
        Me.Input4.Tag = "4"
        '
        'Input2
        '
        Me.Input2.BackColor = System.Drawing.Color.LightGray
        Me.Input2.Items.Add("Black")
        Me.Input2.Items.Add("Brown")
        Me.Input2.Items.Add("Red")
        Me.Input2.Items.Add("Orange")
        Me.Input2.Items.Add("Yellow")
        Me.Input2.Items.Add("Green")
        Me.Input2.Items.Add("Blue")
        Me.Input2.Items.Add("Violet")
        Me.Input2.Items.Add("Gray")
        Me.Input2.Items.Add("White")
        Me.Input2.Items.Add("Enter")
        Me.Input2.Location = New System.Drawing.Point(82, 31)
        Me.Input2.Name = "Input2"
        Me.Input2.Size = New System.Drawing.Size(60, 22)
        Me.Input2.TabIndex = 63
        Me.Input2.Tag = "2"
        '
        'Input1
        '
        Me.Input1.BackColor = System.Drawing.Color.LightGray
        Me.Input1.Items.Add("Enter")
        Me.Input1.Items.Add("Brown")
        Me.Input1.Items.Add("Red")
        Me.Input1.Items.Add("Orange")
        Me.Input1.Items.Add("Yellow")
        Me.Input1.Items.Add("Green")
        Me.Input1.Items.Add("Blue")
        Me.Input1.Items.Add("Violet")
        Me.Input1.Items.Add("Gray")
        Me.Input1.Items.Add("White")
        Me.Input1.Location = New System.Drawing.Point(82, 3)
        Me.Input1.Name = "Input1"
        Me.Input1.Size = New System.Drawing.Size(60, 22)
        Me.Input1.TabIndex = 61
        Me.Input1.Tag = "1"
        '
        'Bgold
        '
        Me.Bgold.BackColor = System.Drawing.Color.Gold
        Me.Bgold.Location = New System.Drawing.Point(173, 245)
        Me.Bgold.Name = "Bgold"
        Me.Bgold.Size = New System.Drawing.Size(55, 20)
        Me.Bgold.TabIndex = 78
        Me.Bgold.TabStop = False
        Me.Bgold.Tag = "Gold"
        Me.Bgold.Text = "Gld 5"
        '
        'Bviolet
        '
        Me.Bviolet.BackColor = System.Drawing.Color.Violet
        Me.Bviolet.Location = New System.Drawing.Point(173, 219)
        Me.Bviolet.Name = "Bviolet"
        Me.Bviolet.Size = New System.Drawing.Size(55, 20)
        Me.Bviolet.TabIndex = 77
        Me.Bviolet.TabStop = False
        Me.Bviolet.Tag = "Violet"
        Me.Bviolet.Text = "Vlt 7"
        '
        'Borange
        '
        Me.Borange.BackColor = System.Drawing.Color.Orange
        Me.Borange.Location = New System.Drawing.Point(173, 193)
        Me.Borange.Name = "Borange"
        Me.Borange.Size = New System.Drawing.Size(55, 20)
        Me.Borange.TabIndex = 76
        Me.Borange.TabStop = False
        Me.Borange.Tag = "Orange"
        Me.Borange.Text = "Org 3"
        '
        'Bsilver
        '
        Me.Bsilver.BackColor = System.Drawing.Color.Silver
        Me.Bsilver.Location = New System.Drawing.Point(117, 245)
        Me.Bsilver.Name = "Bsilver"
        Me.Bsilver.Size = New System.Drawing.Size(55, 20)
        Me.Bsilver.TabIndex = 75
        Me.Bsilver.TabStop = False
        Me.Bsilver.Tag = "Silver"
        Me.Bsilver.Text = "Slv 10"
        '
        'Bblue
        '
        Me.Bblue.BackColor = System.Drawing.Color.Blue
        Me.Bblue.Location = New System.Drawing.Point(117, 219)
        Me.Bblue.Name = "Bblue"
        Me.Bblue.Size = New System.Drawing.Size(55, 20)
        Me.Bblue.TabIndex = 74
        Me.Bblue.TabStop = False
        Me.Bblue.Tag = "Blue"
        Me.Bblue.Text = "Blu 6"
        '
        'Bred
        '
        Me.Bred.BackColor = System.Drawing.Color.Red
        Me.Bred.Location = New System.Drawing.Point(117, 193)
        Me.Bred.Name = "Bred"
        Me.Bred.Size = New System.Drawing.Size(55, 20)
        Me.Bred.TabIndex = 72
        Me.Bred.TabStop = False
        Me.Bred.Tag = "Red"
        Me.Bred.Text = "Red 2"
        '
        'Bwhite
        '
        Me.Bwhite.BackColor = System.Drawing.Color.White
        Me.Bwhite.Location = New System.Drawing.Point(61, 245)
        Me.Bwhite.Name = "Bwhite"
        Me.Bwhite.Size = New System.Drawing.Size(55, 20)
        Me.Bwhite.TabIndex = 70
        Me.Bwhite.TabStop = False
        Me.Bwhite.Tag = "White"
        Me.Bwhite.Text = "Wht 9"
        '
        'Bgreen
        '
        Me.Bgreen.BackColor = System.Drawing.Color.Green
        Me.Bgreen.Location = New System.Drawing.Point(61, 219)
        Me.Bgreen.Name = "Bgreen"
        Me.Bgreen.Size = New System.Drawing.Size(55, 20)
        Me.Bgreen.TabIndex = 68
        Me.Bgreen.TabStop = False
        Me.Bgreen.Tag = "Green"
        Me.Bgreen.Text = "Grn 5"
        '
        'Bbrown
        '
        Me.Bbrown.BackColor = System.Drawing.Color.Brown
        Me.Bbrown.Location = New System.Drawing.Point(61, 193)
        Me.Bbrown.Name = "Bbrown"
        Me.Bbrown.Size = New System.Drawing.Size(55, 20)
        Me.Bbrown.TabIndex = 67
        Me.Bbrown.TabStop = False
        Me.Bbrown.Tag = "Brown"
        Me.Bbrown.Text = "Brn 1"
        '
        'Bgray
        '
        Me.Bgray.BackColor = System.Drawing.Color.Gray
        Me.Bgray.Location = New System.Drawing.Point(5, 245)
        Me.Bgray.Name = "Bgray"
        Me.Bgray.Size = New System.Drawing.Size(55, 20)
        Me.Bgray.TabIndex = 64
        Me.Bgray.TabStop = False
        Me.Bgray.Tag = "Gray"
        Me.Bgray.Text = "Gry 8"
        '
        'Byellow
        '
        Me.Byellow.BackColor = System.Drawing.Color.Yellow
        Me.Byellow.Location = New System.Drawing.Point(5, 219)
        Me.Byellow.Name = "Byellow"
        Me.Byellow.Size = New System.Drawing.Size(55, 20)
        Me.Byellow.TabIndex = 62
        Me.Byellow.TabStop = False
        Me.Byellow.Tag = "Yellow"
        Me.Byellow.Text = "Ylw 4"
        '
        'Bblack
        '
        Me.Bblack.BackColor = System.Drawing.Color.Black
        Me.Bblack.ForeColor = System.Drawing.Color.DimGray
        Me.Bblack.Location = New System.Drawing.Point(5, 193)
        Me.Bblack.Name = "Bblack"
        Me.Bblack.Size = New System.Drawing.Size(55, 20)
        Me.Bblack.TabIndex = 60
        Me.Bblack.TabStop = False
        Me.Bblack.Tag = "Black"
        Me.Bblack.Text = "Blk 0"
        '
        'FiveBand
        '
        Me.FiveBand.ForeColor = System.Drawing.Color.White
        Me.FiveBand.Location = New System.Drawing.Point(82, 61)
        Me.FiveBand.Name = "FiveBand"
        Me.FiveBand.Size = New System.Drawing.Size(80, 20)
        Me.FiveBand.TabIndex = 73
        Me.FiveBand.Text = "5 Band"
        '
        'Input3
        '
        Me.Input3.BackColor = System.Drawing.Color.LightGray
        Me.Input3.Items.Add("Black")
        Me.Input3.Items.Add("Brown")
        Me.Input3.Items.Add("Red")
        Me.Input3.Items.Add("Orange")
        Me.Input3.Items.Add("Yellow")
        Me.Input3.Items.Add("Green")
        Me.Input3.Items.Add("Blue")
        Me.Input3.Items.Add("Violet")
        Me.Input3.Items.Add("Gray")
        Me.Input3.Items.Add("White")
        Me.Input3.Items.Add("Enter")
        Me.Input3.Location = New System.Drawing.Point(82, 59)
        Me.Input3.Name = "Input3"
        Me.Input3.Size = New System.Drawing.Size(60, 22)
        Me.Input3.TabIndex = 65
        Me.Input3.Tag = "3"
        Me.Input3.Visible = False
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Output)
        Me.Controls.Add(Me.six)
        Me.Controls.Add(Me.five)
        Me.Controls.Add(Me.four)
        Me.Controls.Add(Me.Bcalc)
        Me.Controls.Add(Me.three)
        Me.Controls.Add(Me.two)
        Me.Controls.Add(Me.one)
        Me.Controls.Add(Me.FourBand)
        Me.Controls.Add(Me.Input5)
        Me.Controls.Add(Me.Input4)
        Me.Controls.Add(Me.Input2)
        Me.Controls.Add(Me.Input1)
        Me.Controls.Add(Me.Bgold)
        Me.Controls.Add(Me.Bviolet)
        Me.Controls.Add(Me.Borange)
        Me.Controls.Add(Me.Bsilver)
        Me.Controls.Add(Me.Bblue)
        Me.Controls.Add(Me.Bred)
        Me.Controls.Add(Me.Bwhite)
        Me.Controls.Add(Me.Bgreen)
        Me.Controls.Add(Me.Bbrown)
        Me.Controls.Add(Me.Bgray)
        Me.Controls.Add(Me.Byellow)
        Me.Controls.Add(Me.Bblack)
        Me.Controls.Add(Me.FiveBand)
        Me.Controls.Add(Me.Input3)
        Me.ForeColor = System.Drawing.Color.White
        Me.Menu = Me.mainMenu1
        Me.Name = "Form3"
        Me.Text = "ResColor"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Output As System.Windows.Forms.Label
    Friend WithEvents six As System.Windows.Forms.Label
    Friend WithEvents five As System.Windows.Forms.Label
    Friend WithEvents four As System.Windows.Forms.Label
    Private WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents Bcalc As System.Windows.Forms.Button
    Friend WithEvents three As System.Windows.Forms.Label
    Friend WithEvents two As System.Windows.Forms.Label
    Friend WithEvents one As System.Windows.Forms.Label
    Friend WithEvents FourBand As System.Windows.Forms.RadioButton
    Friend WithEvents Input5 As System.Windows.Forms.ComboBox
    Friend WithEvents Input4 As System.Windows.Forms.ComboBox
    Friend WithEvents Input2 As System.Windows.Forms.ComboBox
    Friend WithEvents Input1 As System.Windows.Forms.ComboBox
    Friend WithEvents Bgold As System.Windows.Forms.Button
    Friend WithEvents Bviolet As System.Windows.Forms.Button
    Friend WithEvents Borange As System.Windows.Forms.Button
    Friend WithEvents Bsilver As System.Windows.Forms.Button
    Friend WithEvents Bblue As System.Windows.Forms.Button
    Friend WithEvents Bred As System.Windows.Forms.Button
    Friend WithEvents Bwhite As System.Windows.Forms.Button
    Friend WithEvents Bgreen As System.Windows.Forms.Button
    Friend WithEvents Bbrown As System.Windows.Forms.Button
    Friend WithEvents Bgray As System.Windows.Forms.Button
    Friend WithEvents Byellow As System.Windows.Forms.Button
    Friend WithEvents Bblack As System.Windows.Forms.Button
    Friend WithEvents FiveBand As System.Windows.Forms.RadioButton
    Friend WithEvents Input3 As System.Windows.Forms.ComboBox
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem
End Class
