<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'Form4 overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Private mainMenu1 As System.Windows.Forms.MainMenu

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.MenuItem1 = New System.Windows.Forms.MenuItem()
        Me.MenuItem2 = New System.Windows.Forms.MenuItem()
        Me.MenuItem3 = New System.Windows.Forms.MenuItem()
        Me.back2 = New System.Windows.Forms.Button()
        Me.dec2 = New System.Windows.Forms.Button()
        Me.zero2 = New System.Windows.Forms.Button()
        Me.nine2 = New System.Windows.Forms.Button()
        Me.eight2 = New System.Windows.Forms.Button()
        Me.seven2 = New System.Windows.Forms.Button()
        Me.six2 = New System.Windows.Forms.Button()
        Me.five2 = New System.Windows.Forms.Button()
        Me.four2 = New System.Windows.Forms.Button()
        Me.three2 = New System.Windows.Forms.Button()
        Me.two2 = New System.Windows.Forms.Button()
        Me.Dec = New System.Windows.Forms.Button()
        Me.Zero = New System.Windows.Forms.Button()
        Me.Nine = New System.Windows.Forms.Button()
        Me.Eight = New System.Windows.Forms.Button()
        Me.Five = New System.Windows.Forms.Button()
        Me.MainMenu2 = New System.Windows.Forms.MainMenu()
        Me.MenuSeries = New System.Windows.Forms.MenuItem()
        Me.MenuParallel = New System.Windows.Forms.MenuItem()
        Me.MenuReset = New System.Windows.Forms.MenuItem()
        Me.MenuHelp = New System.Windows.Forms.MenuItem()
        Me.MenuIns = New System.Windows.Forms.MenuItem()
        Me.MenuAbout = New System.Windows.Forms.MenuItem()
        Me.MenuExit = New System.Windows.Forms.MenuItem()
        Me.one2 = New System.Windows.Forms.Button()
        Me.Back = New System.Windows.Forms.Button()
        Me.Seven = New System.Windows.Forms.Button()
        Me.Six = New System.Windows.Forms.Button()
        Me.Four = New System.Windows.Forms.Button()
        Me.Three = New System.Windows.Forms.Button()
        Me.Two = New System.Windows.Forms.Button()
        Me.One = New System.Windows.Forms.Button()
        Me.Prefix3 = New System.Windows.Forms.ComboBox()
        Me.Prefix2 = New System.Windows.Forms.ComboBox()
        Me.Reset = New System.Windows.Forms.Button()
        Me.Prefix1 = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Parallel = New System.Windows.Forms.Button()
        Me.SeriesCalc = New System.Windows.Forms.Button()
        Me.Input3 = New System.Windows.Forms.TextBox()
        Me.Input2 = New System.Windows.Forms.TextBox()
        Me.Input1 = New System.Windows.Forms.TextBox()
        Me.Output = New System.Windows.Forms.Label()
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
        Me.MenuItem3.Text = "ResColor"
        '
        'back2
        '
        Me.back2.BackColor = System.Drawing.Color.Black
        Me.back2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.back2.ForeColor = System.Drawing.Color.White
        Me.back2.Location = New System.Drawing.Point(283, 158)
        Me.back2.Name = "back2"
        Me.back2.Size = New System.Drawing.Size(34, 25)
        Me.back2.TabIndex = 88
        Me.back2.Text = "<"
        '
        'dec2
        '
        Me.dec2.BackColor = System.Drawing.Color.Black
        Me.dec2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.dec2.ForeColor = System.Drawing.Color.White
        Me.dec2.Location = New System.Drawing.Point(243, 158)
        Me.dec2.Name = "dec2"
        Me.dec2.Size = New System.Drawing.Size(34, 25)
        Me.dec2.TabIndex = 87
        Me.dec2.Tag = "."
        Me.dec2.Text = "."
        '
        'zero2
        '
        Me.zero2.BackColor = System.Drawing.Color.Black
        Me.zero2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.zero2.ForeColor = System.Drawing.Color.White
        Me.zero2.Location = New System.Drawing.Point(283, 127)
        Me.zero2.Name = "zero2"
        Me.zero2.Size = New System.Drawing.Size(34, 25)
        Me.zero2.TabIndex = 86
        Me.zero2.Tag = "0"
        Me.zero2.Text = "0"
        '
        'nine2
        '
        Me.nine2.BackColor = System.Drawing.Color.Black
        Me.nine2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.nine2.ForeColor = System.Drawing.Color.White
        Me.nine2.Location = New System.Drawing.Point(243, 127)
        Me.nine2.Name = "nine2"
        Me.nine2.Size = New System.Drawing.Size(34, 25)
        Me.nine2.TabIndex = 85
        Me.nine2.Tag = "9"
        Me.nine2.Text = "9"
        '
        'eight2
        '
        Me.eight2.BackColor = System.Drawing.Color.Black
        Me.eight2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.eight2.ForeColor = System.Drawing.Color.White
        Me.eight2.Location = New System.Drawing.Point(283, 96)
        Me.eight2.Name = "eight2"
        Me.eight2.Size = New System.Drawing.Size(34, 25)
        Me.eight2.TabIndex = 84
        Me.eight2.Tag = "8"
        Me.eight2.Text = "8"
        '
        'seven2
        '
        Me.seven2.BackColor = System.Drawing.Color.Black
        Me.seven2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.seven2.ForeColor = System.Drawing.Color.White
        Me.seven2.Location = New System.Drawing.Point(243, 96)
        Me.seven2.Name = "seven2"
        Me.seven2.Size = New System.Drawing.Size(34, 25)
        Me.seven2.TabIndex = 83
        Me.seven2.Tag = "7"
        Me.seven2.Text = "7"
        '
        'six2
        '
        Me.six2.BackColor = System.Drawing.Color.Black
        Me.six2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.six2.ForeColor = System.Drawing.Color.White
        Me.six2.Location = New System.Drawing.Point(283, 65)
        Me.six2.Name = "six2"
        Me.six2.Size = New System.Drawing.Size(34, 25)
        Me.six2.TabIndex = 82
        Me.six2.Tag = "6"
        Me.six2.Text = "6"
        '
        'five2
        '
        Me.five2.BackColor = System.Drawing.Color.Black
        Me.five2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.five2.ForeColor = System.Drawing.Color.White
        Me.five2.Location = New System.Drawing.Point(243, 65)
        Me.five2.Name = "five2"
        Me.five2.Size = New System.Drawing.Size(34, 25)
        Me.five2.TabIndex = 81
        Me.five2.Tag = "5"
        Me.five2.Text = "5"
        '
        'four2
        '
        Me.four2.BackColor = System.Drawing.Color.Black
        Me.four2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.four2.ForeColor = System.Drawing.Color.White
        Me.four2.Location = New System.Drawing.Point(283, 34)
        Me.four2.Name = "four2"
        Me.four2.Size = New System.Drawing.Size(34, 25)
        Me.four2.TabIndex = 80
        Me.four2.Tag = "4"
        Me.four2.Text = "4"
        '
        'three2
        '
        Me.three2.BackColor = System.Drawing.Color.Black
        Me.three2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.three2.ForeColor = System.Drawing.Color.White
        Me.three2.Location = New System.Drawing.Point(243, 34)
        Me.three2.Name = "three2"
        Me.three2.Size = New System.Drawing.Size(34, 25)
        Me.three2.TabIndex = 79
        Me.three2.Tag = "3"
        Me.three2.Text = "3"
        '
        'two2
        '
        Me.two2.BackColor = System.Drawing.Color.Black
        Me.two2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.two2.ForeColor = System.Drawing.Color.White
        Me.two2.Location = New System.Drawing.Point(283, 3)
        Me.two2.Name = "two2"
        Me.two2.Size = New System.Drawing.Size(34, 25)
        Me.two2.TabIndex = 78
        Me.two2.Tag = "2"
        Me.two2.Text = "2"
        '
        'Dec
        '
        Me.Dec.BackColor = System.Drawing.Color.Black
        Me.Dec.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Dec.ForeColor = System.Drawing.Color.White
        Me.Dec.Location = New System.Drawing.Point(203, 225)
        Me.Dec.Name = "Dec"
        Me.Dec.Size = New System.Drawing.Size(34, 40)
        Me.Dec.TabIndex = 75
        Me.Dec.Tag = "."
        Me.Dec.Text = "."
        '
        'Zero
        '
        Me.Zero.BackColor = System.Drawing.Color.Black
        Me.Zero.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Zero.ForeColor = System.Drawing.Color.White
        Me.Zero.Location = New System.Drawing.Point(163, 225)
        Me.Zero.Name = "Zero"
        Me.Zero.Size = New System.Drawing.Size(34, 40)
        Me.Zero.TabIndex = 74
        Me.Zero.Tag = "0"
        Me.Zero.Text = "0"
        '
        'Nine
        '
        Me.Nine.BackColor = System.Drawing.Color.Black
        Me.Nine.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Nine.ForeColor = System.Drawing.Color.White
        Me.Nine.Location = New System.Drawing.Point(123, 225)
        Me.Nine.Name = "Nine"
        Me.Nine.Size = New System.Drawing.Size(34, 40)
        Me.Nine.TabIndex = 73
        Me.Nine.Tag = "9"
        Me.Nine.Text = "9"
        '
        'Eight
        '
        Me.Eight.BackColor = System.Drawing.Color.Black
        Me.Eight.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Eight.ForeColor = System.Drawing.Color.White
        Me.Eight.Location = New System.Drawing.Point(83, 225)
        Me.Eight.Name = "Eight"
        Me.Eight.Size = New System.Drawing.Size(34, 40)
        Me.Eight.TabIndex = 72
        Me.Eight.Tag = "8"
        Me.Eight.Text = "8"
        '
        'Five
        '
        Me.Five.BackColor = System.Drawing.Color.Black
        Me.Five.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Five.ForeColor = System.Drawing.Color.White
        Me.Five.Location = New System.Drawing.Point(163, 179)
        Me.Five.Name = "Five"
        Me.Five.Size = New System.Drawing.Size(34, 40)
        Me.Five.TabIndex = 69
        Me.Five.Tag = "5"
        Me.Five.Text = "5"
        '
        'MainMenu2
        '
        Me.MainMenu2.MenuItems.Add(Me.MenuSeries)
        Me.MainMenu2.MenuItems.Add(Me.MenuParallel)
        Me.MainMenu2.MenuItems.Add(Me.MenuReset)
        Me.mainMenu1.MenuItems.Add(Me.MenuHelp)
        '
        'MenuSeries
        '
        Me.MenuSeries.Text = "Series"
        '
        'MenuParallel
        '
        Me.MenuParallel.Text = "Parallel"
        '
        'MenuReset
        '
        Me.MenuReset.Text = "Reset"
        '
        'MenuHelp
        '
        Me.MenuHelp.MenuItems.Add(Me.MenuIns)
        Me.MenuHelp.MenuItems.Add(Me.MenuAbout)
        Me.MenuHelp.MenuItems.Add(Me.MenuExit)
        Me.MenuHelp.Text = "Help               "
        '
        'MenuIns
        '
        Me.MenuIns.Text = "How to use"
        '
        'MenuAbout
        '
        Me.MenuAbout.Text = "About"
        '
        'MenuExit
        '
        Me.MenuExit.Text = "Exit"
        '
        'one2
        '
        Me.one2.BackColor = System.Drawing.Color.Black
        Me.one2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.one2.ForeColor = System.Drawing.Color.White
        Me.one2.Location = New System.Drawing.Point(243, 3)
        Me.one2.Name = "one2"
        Me.one2.Size = New System.Drawing.Size(34, 25)
        Me.one2.TabIndex = 77
        Me.one2.Tag = "1"
        Me.one2.Text = "1"
        '
        'Back
        '
        Me.Back.BackColor = System.Drawing.Color.Black
        Me.Back.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Back.ForeColor = System.Drawing.Color.White
        Me.Back.Location = New System.Drawing.Point(203, 179)
        Me.Back.Name = "Back"
        Me.Back.Size = New System.Drawing.Size(34, 40)
        Me.Back.TabIndex = 76
        Me.Back.Text = "<"
        '
        'Seven
        '
        Me.Seven.BackColor = System.Drawing.Color.Black
        Me.Seven.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Seven.ForeColor = System.Drawing.Color.White
        Me.Seven.Location = New System.Drawing.Point(43, 225)
        Me.Seven.Name = "Seven"
        Me.Seven.Size = New System.Drawing.Size(34, 40)
        Me.Seven.TabIndex = 71
        Me.Seven.Tag = "7"
        Me.Seven.Text = "7"
        '
        'Six
        '
        Me.Six.BackColor = System.Drawing.Color.Black
        Me.Six.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Six.ForeColor = System.Drawing.Color.White
        Me.Six.Location = New System.Drawing.Point(3, 225)
        Me.Six.Name = "Six"
        Me.Six.Size = New System.Drawing.Size(34, 40)
        Me.Six.TabIndex = 70
        Me.Six.Tag = "6"
        Me.Six.Text = "6"
        '
        'Four
        '
        Me.Four.BackColor = System.Drawing.Color.Black
        Me.Four.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Four.ForeColor = System.Drawing.Color.White
        Me.Four.Location = New System.Drawing.Point(123, 179)
        Me.Four.Name = "Four"
        Me.Four.Size = New System.Drawing.Size(34, 40)
        Me.Four.TabIndex = 68
        Me.Four.Tag = "4"
        Me.Four.Text = "4"
        '
        'Three
        '
        Me.Three.BackColor = System.Drawing.Color.Black
        Me.Three.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Three.ForeColor = System.Drawing.Color.White
        Me.Three.Location = New System.Drawing.Point(83, 179)
        Me.Three.Name = "Three"
        Me.Three.Size = New System.Drawing.Size(34, 40)
        Me.Three.TabIndex = 67
        Me.Three.Tag = "3"
        Me.Three.Text = "3"
        '
        'Two
        '
        Me.Two.BackColor = System.Drawing.Color.Black
        Me.Two.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Two.ForeColor = System.Drawing.Color.White
        Me.Two.Location = New System.Drawing.Point(43, 179)
        Me.Two.Name = "Two"
        Me.Two.Size = New System.Drawing.Size(34, 40)
        Me.Two.TabIndex = 66
        Me.Two.Tag = "2"
        Me.Two.Text = "2"
        '
        'One
        '
        Me.One.BackColor = System.Drawing.Color.Black
        Me.One.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.One.ForeColor = System.Drawing.Color.White
        Me.One.Location = New System.Drawing.Point(3, 179)
        Me.One.Name = "One"
        Me.One.Size = New System.Drawing.Size(34, 40)
        Me.One.TabIndex = 65
        Me.One.Tag = "1"
        Me.One.Text = "1"
        '
        'Prefix3
        '
        Me.Prefix3.BackColor = System.Drawing.Color.DimGray
        Me.Prefix3.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Prefix3.Items.Add("Ω")
        Me.Prefix3.Items.Add("kΩ")
        Me.Prefix3.Items.Add("MΩ")
        Me.Prefix3.Location = New System.Drawing.Point(187, 36)
        Me.Prefix3.Name = "Prefix3"
        Me.Prefix3.Size = New System.Drawing.Size(50, 29)
        Me.Prefix3.TabIndex = 61
        '
        'Prefix2
        '
        Me.Prefix2.BackColor = System.Drawing.Color.DimGray
        Me.Prefix2.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Prefix2.Items.Add("Ω")
        Me.Prefix2.Items.Add("kΩ")
        Me.Prefix2.Items.Add("MΩ")
        Me.Prefix2.Location = New System.Drawing.Point(107, 36)
        Me.Prefix2.Name = "Prefix2"
        Me.Prefix2.Size = New System.Drawing.Size(50, 29)
        Me.Prefix2.TabIndex = 59
        '
        'Reset
        '
        Me.Reset.BackColor = System.Drawing.Color.Black
        Me.Reset.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Reset.ForeColor = System.Drawing.Color.White
        Me.Reset.Location = New System.Drawing.Point(83, 71)
        Me.Reset.Name = "Reset"
        Me.Reset.Size = New System.Drawing.Size(74, 24)
        Me.Reset.TabIndex = 64
        Me.Reset.Text = "Reset"
        '
        'Prefix1
        '
        Me.Prefix1.BackColor = System.Drawing.Color.DimGray
        Me.Prefix1.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Prefix1.Items.Add("Ω")
        Me.Prefix1.Items.Add("kΩ")
        Me.Prefix1.Items.Add("MΩ")
        Me.Prefix1.Location = New System.Drawing.Point(27, 36)
        Me.Prefix1.Name = "Prefix1"
        Me.Prefix1.Size = New System.Drawing.Size(50, 29)
        Me.Prefix1.TabIndex = 57
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(163, 36)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(23, 21)
        Me.Label3.Text = "3"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(83, 36)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(23, 21)
        Me.Label2.Text = "2"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(23, 21)
        Me.Label1.Text = "1"
        '
        'Parallel
        '
        Me.Parallel.BackColor = System.Drawing.Color.Black
        Me.Parallel.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Parallel.ForeColor = System.Drawing.Color.White
        Me.Parallel.Location = New System.Drawing.Point(163, 71)
        Me.Parallel.Name = "Parallel"
        Me.Parallel.Size = New System.Drawing.Size(74, 24)
        Me.Parallel.TabIndex = 63
        Me.Parallel.Text = "Parallel"
        '
        'SeriesCalc
        '
        Me.SeriesCalc.BackColor = System.Drawing.Color.Black
        Me.SeriesCalc.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.SeriesCalc.ForeColor = System.Drawing.Color.White
        Me.SeriesCalc.Location = New System.Drawing.Point(3, 71)
        Me.SeriesCalc.Name = "SeriesCalc"
        Me.SeriesCalc.Size = New System.Drawing.Size(75, 24)
        Me.SeriesCalc.TabIndex = 62
        Me.SeriesCalc.Text = "Series"
        '
        'Input3
        '
        Me.Input3.BackColor = System.Drawing.Color.DimGray
        Me.Input3.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Input3.Location = New System.Drawing.Point(162, 5)
        Me.Input3.Name = "Input3"
        Me.Input3.Size = New System.Drawing.Size(75, 28)
        Me.Input3.TabIndex = 60
        '
        'Input2
        '
        Me.Input2.BackColor = System.Drawing.Color.DimGray
        Me.Input2.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Input2.Location = New System.Drawing.Point(83, 5)
        Me.Input2.Name = "Input2"
        Me.Input2.Size = New System.Drawing.Size(75, 28)
        Me.Input2.TabIndex = 58
        '
        'Input1
        '
        Me.Input1.BackColor = System.Drawing.Color.DimGray
        Me.Input1.Font = New System.Drawing.Font("Kristen ITC", 12.0!, System.Drawing.FontStyle.Bold)
        Me.Input1.Location = New System.Drawing.Point(3, 5)
        Me.Input1.Name = "Input1"
        Me.Input1.Size = New System.Drawing.Size(75, 28)
        Me.Input1.TabIndex = 56
        '
        'Output
        '
        Me.Output.BackColor = System.Drawing.Color.Black
        Me.Output.Font = New System.Drawing.Font("Tahoma", 30.0!, System.Drawing.FontStyle.Bold)
        Me.Output.ForeColor = System.Drawing.Color.LavenderBlush
        Me.Output.Location = New System.Drawing.Point(3, 98)
        Me.Output.Name = "Output"
        Me.Output.Size = New System.Drawing.Size(234, 78)
        Me.Output.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.back2)
        Me.Controls.Add(Me.dec2)
        Me.Controls.Add(Me.zero2)
        Me.Controls.Add(Me.nine2)
        Me.Controls.Add(Me.eight2)
        Me.Controls.Add(Me.seven2)
        Me.Controls.Add(Me.six2)
        Me.Controls.Add(Me.five2)
        Me.Controls.Add(Me.four2)
        Me.Controls.Add(Me.three2)
        Me.Controls.Add(Me.two2)
        Me.Controls.Add(Me.Dec)
        Me.Controls.Add(Me.Zero)
        Me.Controls.Add(Me.Nine)
        Me.Controls.Add(Me.Eight)
        Me.Controls.Add(Me.Five)
        Me.Controls.Add(Me.one2)
        Me.Controls.Add(Me.Back)
        Me.Controls.Add(Me.Seven)
        Me.Controls.Add(Me.Six)
        Me.Controls.Add(Me.Four)
        Me.Controls.Add(Me.Three)
        Me.Controls.Add(Me.Two)
        Me.Controls.Add(Me.One)
        Me.Controls.Add(Me.Prefix3)
        Me.Controls.Add(Me.Prefix2)
        Me.Controls.Add(Me.Reset)
        Me.Controls.Add(Me.Prefix1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Parallel)
        Me.Controls.Add(Me.SeriesCalc)
        Me.Controls.Add(Me.Input3)
        Me.Controls.Add(Me.Input2)
        Me.Controls.Add(Me.Input1)
        Me.Controls.Add(Me.Output)
        Me.ForeColor = System.Drawing.Color.White
        Me.Menu = Me.mainMenu1
        Me.Name = "Form4"
        Me.Text = "ResCalc"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents back2 As System.Windows.Forms.Button
    Friend WithEvents dec2 As System.Windows.Forms.Button
    Friend WithEvents zero2 As System.Windows.Forms.Button
    Friend WithEvents nine2 As System.Windows.Forms.Button
    Friend WithEvents eight2 As System.Windows.Forms.Button
    Friend WithEvents seven2 As System.Windows.Forms.Button
    Friend WithEvents six2 As System.Windows.Forms.Button
    Friend WithEvents five2 As System.Windows.Forms.Button
    Friend WithEvents four2 As System.Windows.Forms.Button
    Friend WithEvents three2 As System.Windows.Forms.Button
    Friend WithEvents two2 As System.Windows.Forms.Button
    Friend WithEvents Dec As System.Windows.Forms.Button
    Friend WithEvents Zero As System.Windows.Forms.Button
    Friend WithEvents Nine As System.Windows.Forms.Button
    Friend WithEvents Eight As System.Windows.Forms.Button
    Friend WithEvents Five As System.Windows.Forms.Button
    Private WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents MenuSeries As System.Windows.Forms.MenuItem
    Friend WithEvents MenuParallel As System.Windows.Forms.MenuItem
    Friend WithEvents MenuReset As System.Windows.Forms.MenuItem
    Friend WithEvents MenuHelp As System.Windows.Forms.MenuItem
    Friend WithEvents MenuIns As System.Windows.Forms.MenuItem
    Friend WithEvents MenuAbout As System.Windows.Forms.MenuItem
    Friend WithEvents MenuExit As System.Windows.Forms.MenuItem
    Friend WithEvents one2 As System.Windows.Forms.Button
    Friend WithEvents Back As System.Windows.Forms.Button
    Friend WithEvents Seven As System.Windows.Forms.Button
    Friend WithEvents Six As System.Windows.Forms.Button
    Friend WithEvents Four As System.Windows.Forms.Button
    Friend WithEvents Three As System.Windows.Forms.Button
    Friend WithEvents Two As System.Windows.Forms.Button
    Friend WithEvents One As System.Windows.Forms.Button
    Friend WithEvents Prefix3 As System.Windows.Forms.ComboBox
    Friend WithEvents Prefix2 As System.Windows.Forms.ComboBox
    Friend WithEvents Reset As System.Windows.Forms.Button
    Friend WithEvents Prefix1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Parallel As System.Windows.Forms.Button
    Friend WithEvents SeriesCalc As System.Windows.Forms.Button
    Friend WithEvents Input3 As System.Windows.Forms.TextBox
    Friend WithEvents Input2 As System.Windows.Forms.TextBox
    Friend WithEvents Input1 As System.Windows.Forms.TextBox
    Friend WithEvents Output As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem


End Class
