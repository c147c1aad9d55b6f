Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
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
        Me.mainMenu1 = New System.Windows.Forms.MainMenu
        Me.MenuItem1 = New System.Windows.Forms.MenuItem
        Me.MenuItem2 = New System.Windows.Forms.MenuItem
        Me.MenuItem3 = New System.Windows.Forms.MenuItem
        Me.back2 = New System.Windows.Forms.Button
        Me.dec2 = New System.Windows.Forms.Button
        Me.zero2 = New System.Windows.Forms.Button
        Me.MainMenu2 = New System.Windows.Forms.MainMenu
        Me.nine2 = New System.Windows.Forms.Button
        Me.eight2 = New System.Windows.Forms.Button
        Me.seven2 = New System.Windows.Forms.Button
        Me.six2 = New System.Windows.Forms.Button
        Me.five2 = New System.Windows.Forms.Button
        Me.four2 = New System.Windows.Forms.Button
        Me.three2 = New System.Windows.Forms.Button
        Me.two2 = New System.Windows.Forms.Button
        Me.one2 = New System.Windows.Forms.Button
        Me.Back = New System.Windows.Forms.Button
        Me.Dec = New System.Windows.Forms.Button
        Me.Zero = New System.Windows.Forms.Button
        Me.Nine = New System.Windows.Forms.Button
        Me.Eight = New System.Windows.Forms.Button
        Me.Seven = New System.Windows.Forms.Button
        Me.Six = New System.Windows.Forms.Button
        Me.Five = New System.Windows.Forms.Button
        Me.Four = New System.Windows.Forms.Button
        Me.Three = New System.Windows.Forms.Button
        Me.Two = New System.Windows.Forms.Button
        Me.One = New System.Windows.Forms.Button
        Me.ResetButton = New System.Windows.Forms.Button
        Me.CalcButton = New System.Windows.Forms.Button
        Me.AmpLabel = New System.Windows.Forms.Label
        Me.WattLabel = New System.Windows.Forms.Label
        Me.OhmLabel = New System.Windows.Forms.Label
        Me.VoltLabel = New System.Windows.Forms.Label
        Me.PreWatt = New System.Windows.Forms.ComboBox
        Me.PreAmp = New System.Windows.Forms.ComboBox
        Me.PreOhm = New System.Windows.Forms.ComboBox
        Me.PreVolt = New System.Windows.Forms.ComboBox
        Me.InWatts = New System.Windows.Forms.TextBox
        Me.InAmps = New System.Windows.Forms.TextBox
        Me.InOhms = New System.Windows.Forms.TextBox
        Me.InVolts = New System.Windows.Forms.TextBox
        Me.OutWatts = New System.Windows.Forms.Label
        Me.OutAmps = New System.Windows.Forms.Label
        Me.OutOhms = New System.Windows.Forms.Label
        Me.OutVolts = New System.Windows.Forms.Label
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
        Me.MenuItem2.Text = "ResColor"
        '
        'MenuItem3
        '
        Me.MenuItem3.Text = "ResCalc"
        '
        'back2
        '
        Me.back2.BackColor = System.Drawing.Color.Black
        Me.back2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.back2.ForeColor = System.Drawing.Color.White
        Me.back2.Location = New System.Drawing.Point(283, 158)
        Me.back2.Name = "back2"
        Me.back2.Size = New System.Drawing.Size(34, 25)
        Me.back2.TabIndex = 101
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
        Me.dec2.TabIndex = 100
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
        Me.zero2.TabIndex = 99
        Me.zero2.Tag = "0"
        Me.zero2.Text = "0"
        '
        'MainMenu2
        '
        '
        'nine2
        '
        Me.nine2.BackColor = System.Drawing.Color.Black
        Me.nine2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.nine2.ForeColor = System.Drawing.Color.White
        Me.nine2.Location = New System.Drawing.Point(243, 127)
        Me.nine2.Name = "nine2"
        Me.nine2.Size = New System.Drawing.Size(34, 25)
        Me.nine2.TabIndex = 98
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
        Me.eight2.TabIndex = 97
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
        Me.seven2.TabIndex = 96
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
        Me.six2.TabIndex = 95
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
        Me.five2.TabIndex = 94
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
        Me.four2.TabIndex = 93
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
        Me.three2.TabIndex = 92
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
        Me.two2.TabIndex = 91
        Me.two2.Tag = "2"
        Me.two2.Text = "2"
        '
        'one2
        '
        Me.one2.BackColor = System.Drawing.Color.Black
        Me.one2.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.one2.ForeColor = System.Drawing.Color.White
        Me.one2.Location = New System.Drawing.Point(243, 3)
        Me.one2.Name = "one2"
        Me.one2.Size = New System.Drawing.Size(34, 25)
        Me.one2.TabIndex = 90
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
        Me.Back.TabIndex = 89
        Me.Back.Text = "<"
        '
        'Dec
        '
        Me.Dec.BackColor = System.Drawing.Color.Black
        Me.Dec.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Dec.ForeColor = System.Drawing.Color.White
        Me.Dec.Location = New System.Drawing.Point(203, 225)
        Me.Dec.Name = "Dec"
        Me.Dec.Size = New System.Drawing.Size(34, 40)
        Me.Dec.TabIndex = 88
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
        Me.Zero.TabIndex = 87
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
        Me.Nine.TabIndex = 86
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
        Me.Eight.TabIndex = 85
        Me.Eight.Tag = "8"
        Me.Eight.Text = "8"
        '
        'Seven
        '
        Me.Seven.BackColor = System.Drawing.Color.Black
        Me.Seven.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Seven.ForeColor = System.Drawing.Color.White
        Me.Seven.Location = New System.Drawing.Point(43, 225)
        Me.Seven.Name = "Seven"
        Me.Seven.Size = New System.Drawing.Size(34, 40)
        Me.Seven.TabIndex = 84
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
        Me.Six.TabIndex = 83
        Me.Six.Tag = "6"
        Me.Six.Text = "6"
        '
        'Five
        '
        Me.Five.BackColor = System.Drawing.Color.Black
        Me.Five.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Five.ForeColor = System.Drawing.Color.White
        Me.Five.Location = New System.Drawing.Point(163, 179)
        Me.Five.Name = "Five"
        Me.Five.Size = New System.Drawing.Size(34, 40)
        Me.Five.TabIndex = 82
        Me.Five.Tag = "5"
        Me.Five.Text = "5"
        '
        'Four
        '
        Me.Four.BackColor = System.Drawing.Color.Black
        Me.Four.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.Four.ForeColor = System.Drawing.Color.White
        Me.Four.Location = New System.Drawing.Point(123, 179)
        Me.Four.Name = "Four"
        Me.Four.Size = New System.Drawing.Size(34, 40)
        Me.Four.TabIndex = 81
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
        Me.Three.TabIndex = 80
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
        Me.Two.TabIndex = 79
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
        Me.One.TabIndex = 78
        Me.One.Tag = "1"
        Me.One.Text = "1"
        '
        'ResetButton
        '
        Me.ResetButton.BackColor = System.Drawing.Color.Black
        Me.ResetButton.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.ResetButton.ForeColor = System.Drawing.Color.White
        Me.ResetButton.Location = New System.Drawing.Point(123, 143)
        Me.ResetButton.Name = "ResetButton"
        Me.ResetButton.Size = New System.Drawing.Size(100, 30)
        Me.ResetButton.TabIndex = 77
        Me.ResetButton.Text = "Reset"
        '
        'CalcButton
        '
        Me.CalcButton.BackColor = System.Drawing.Color.Black
        Me.CalcButton.Font = New System.Drawing.Font("Tahoma", 14.0!, System.Drawing.FontStyle.Bold)
        Me.CalcButton.ForeColor = System.Drawing.Color.White
        Me.CalcButton.Location = New System.Drawing.Point(17, 143)
        Me.CalcButton.Name = "CalcButton"
        Me.CalcButton.Size = New System.Drawing.Size(100, 30)
        Me.CalcButton.TabIndex = 76
        Me.CalcButton.Text = "Calculate"
        '
        'AmpLabel
        '
        Me.AmpLabel.ForeColor = System.Drawing.Color.White
        Me.AmpLabel.Location = New System.Drawing.Point(3, 76)
        Me.AmpLabel.Name = "AmpLabel"
        Me.AmpLabel.Size = New System.Drawing.Size(40, 20)
        Me.AmpLabel.Text = "Amps"
        '
        'WattLabel
        '
        Me.WattLabel.ForeColor = System.Drawing.Color.White
        Me.WattLabel.Location = New System.Drawing.Point(3, 104)
        Me.WattLabel.Name = "WattLabel"
        Me.WattLabel.Size = New System.Drawing.Size(40, 20)
        Me.WattLabel.Text = "Watts"
        '
        'OhmLabel
        '
        Me.OhmLabel.ForeColor = System.Drawing.Color.White
        Me.OhmLabel.Location = New System.Drawing.Point(3, 48)
        Me.OhmLabel.Name = "OhmLabel"
        Me.OhmLabel.Size = New System.Drawing.Size(40, 20)
        Me.OhmLabel.Text = "Ohms"
        '
        'VoltLabel
        '
        Me.VoltLabel.ForeColor = System.Drawing.Color.White
        Me.VoltLabel.Location = New System.Drawing.Point(3, 17)
        Me.VoltLabel.Name = "VoltLabel"
        Me.VoltLabel.Size = New System.Drawing.Size(40, 20)
        Me.VoltLabel.Text = "Volts"
        '
        'PreWatt
        '
        Me.PreWatt.BackColor = System.Drawing.Color.DimGray
        Me.PreWatt.Items.Add("µW")
        Me.PreWatt.Items.Add("mW")
        Me.PreWatt.Items.Add("W")
        Me.PreWatt.Items.Add("kW")
        Me.PreWatt.Items.Add("MW")
        Me.PreWatt.Location = New System.Drawing.Point(159, 102)
        Me.PreWatt.Name = "PreWatt"
        Me.PreWatt.Size = New System.Drawing.Size(48, 22)
        Me.PreWatt.TabIndex = 113
        '
        'PreAmp
        '
        Me.PreAmp.BackColor = System.Drawing.Color.DimGray
        Me.PreAmp.Items.Add("µA")
        Me.PreAmp.Items.Add("mA")
        Me.PreAmp.Items.Add("A")
        Me.PreAmp.Location = New System.Drawing.Point(159, 74)
        Me.PreAmp.Name = "PreAmp"
        Me.PreAmp.Size = New System.Drawing.Size(48, 22)
        Me.PreAmp.TabIndex = 112
        '
        'PreOhm
        '
        Me.PreOhm.BackColor = System.Drawing.Color.DimGray
        Me.PreOhm.Items.Add("Ω")
        Me.PreOhm.Items.Add("kΩ")
        Me.PreOhm.Items.Add("MΩ")
        Me.PreOhm.Location = New System.Drawing.Point(159, 46)
        Me.PreOhm.Name = "PreOhm"
        Me.PreOhm.Size = New System.Drawing.Size(48, 22)
        Me.PreOhm.TabIndex = 111
        '
        'PreVolt
        '
        Me.PreVolt.BackColor = System.Drawing.Color.DimGray
        Me.PreVolt.Items.Add("mV")
        Me.PreVolt.Items.Add("V")
        Me.PreVolt.Items.Add("kV")
        Me.PreVolt.Location = New System.Drawing.Point(159, 17)
        Me.PreVolt.Name = "PreVolt"
        Me.PreVolt.Size = New System.Drawing.Size(48, 22)
        Me.PreVolt.TabIndex = 110
        '
        'InWatts
        '
        Me.InWatts.BackColor = System.Drawing.Color.DimGray
        Me.InWatts.Location = New System.Drawing.Point(52, 102)
        Me.InWatts.Name = "InWatts"
        Me.InWatts.Size = New System.Drawing.Size(100, 21)
        Me.InWatts.TabIndex = 108
        '
        'InAmps
        '
        Me.InAmps.BackColor = System.Drawing.Color.DimGray
        Me.InAmps.Location = New System.Drawing.Point(52, 74)
        Me.InAmps.Name = "InAmps"
        Me.InAmps.Size = New System.Drawing.Size(100, 21)
        Me.InAmps.TabIndex = 106
        '
        'InOhms
        '
        Me.InOhms.BackColor = System.Drawing.Color.DimGray
        Me.InOhms.Location = New System.Drawing.Point(52, 46)
        Me.InOhms.Name = "InOhms"
        Me.InOhms.Size = New System.Drawing.Size(100, 21)
        Me.InOhms.TabIndex = 104
        '
        'InVolts
        '
        Me.InVolts.BackColor = System.Drawing.Color.DimGray
        Me.InVolts.Location = New System.Drawing.Point(52, 16)
        Me.InVolts.Name = "InVolts"
        Me.InVolts.Size = New System.Drawing.Size(100, 21)
        Me.InVolts.TabIndex = 102
        '
        'OutWatts
        '
        Me.OutWatts.BackColor = System.Drawing.Color.Black
        Me.OutWatts.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.OutWatts.ForeColor = System.Drawing.Color.White
        Me.OutWatts.Location = New System.Drawing.Point(52, 102)
        Me.OutWatts.Name = "OutWatts"
        Me.OutWatts.Size = New System.Drawing.Size(154, 20)
        '
        'OutAmps
        '
        Me.OutAmps.BackColor = System.Drawing.Color.Black
        Me.OutAmps.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.OutAmps.ForeColor = System.Drawing.Color.White
        Me.OutAmps.Location = New System.Drawing.Point(52, 74)
        Me.OutAmps.Name = "OutAmps"
        Me.OutAmps.Size = New System.Drawing.Size(154, 20)
        '
        'OutOhms
        '
        Me.OutOhms.BackColor = System.Drawing.Color.Black
        Me.OutOhms.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.OutOhms.ForeColor = System.Drawing.Color.White
        Me.OutOhms.Location = New System.Drawing.Point(52, 46)
        Me.OutOhms.Name = "OutOhms"
        Me.OutOhms.Size = New System.Drawing.Size(154, 20)
        '
        'OutVolts
        '
        Me.OutVolts.BackColor = System.Drawing.Color.Black
        Me.OutVolts.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular)
        Me.OutVolts.ForeColor = System.Drawing.Color.White
        Me.OutVolts.Location = New System.Drawing.Point(53, 16)
        Me.OutVolts.Name = "OutVolts"
        Me.OutVolts.Size = New System.Drawing.Size(154, 20)
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(320, 188)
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
        Me.Controls.Add(Me.one2)
        Me.Controls.Add(Me.Back)
        Me.Controls.Add(Me.Dec)
        Me.Controls.Add(Me.Zero)
        Me.Controls.Add(Me.Nine)
        Me.Controls.Add(Me.Eight)
        Me.Controls.Add(Me.Seven)
        Me.Controls.Add(Me.Six)
        Me.Controls.Add(Me.Five)
        Me.Controls.Add(Me.Four)
        Me.Controls.Add(Me.Three)
        Me.Controls.Add(Me.Two)
        Me.Controls.Add(Me.One)
        Me.Controls.Add(Me.ResetButton)
        Me.Controls.Add(Me.CalcButton)
        Me.Controls.Add(Me.AmpLabel)
        Me.Controls.Add(Me.WattLabel)
        Me.Controls.Add(Me.OhmLabel)
        Me.Controls.Add(Me.VoltLabel)
        Me.Controls.Add(Me.PreWatt)
        Me.Controls.Add(Me.PreAmp)
        Me.Controls.Add(Me.PreOhm)
        Me.Controls.Add(Me.PreVolt)
        Me.Controls.Add(Me.InWatts)
        Me.Controls.Add(Me.InAmps)
        Me.Controls.Add(Me.InOhms)
        Me.Controls.Add(Me.InVolts)
        Me.Controls.Add(Me.OutWatts)
        Me.Controls.Add(Me.OutAmps)
        Me.Controls.Add(Me.OutOhms)
        Me.Controls.Add(Me.OutVolts)
        Me.ForeColor = System.Drawing.Color.White
        Me.Menu = Me.mainMenu1
        Me.Name = "Form2"
        Me.Text = "ResLaw"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents back2 As System.Windows.Forms.Button
    Friend WithEvents dec2 As System.Windows.Forms.Button
    Friend WithEvents zero2 As System.Windows.Forms.Button
    Private WithEvents MainMenu2 As System.Windows.Forms.MainMenu
    Friend WithEvents nine2 As System.Windows.Forms.Button
    Friend WithEvents eight2 As System.Windows.Forms.Button
    Friend WithEvents seven2 As System.Windows.Forms.Button
    Friend WithEvents six2 As System.Windows.Forms.Button
    Friend WithEvents five2 As System.Windows.Forms.Button
    Friend WithEvents four2 As System.Windows.Forms.Button
    Friend WithEvents three2 As System.Windows.Forms.Button
    Friend WithEvents two2 As System.Windows.Forms.Button
    Friend WithEvents one2 As System.Windows.Forms.Button
    Friend WithEvents Back As System.Windows.Forms.Button
    Friend WithEvents Dec As System.Windows.Forms.Button
    Friend WithEvents Zero As System.Windows.Forms.Button
    Friend WithEvents Nine As System.Windows.Forms.Button
    Friend WithEvents Eight As System.Windows.Forms.Button
    Friend WithEvents Seven As System.Windows.Forms.Button
    Friend WithEvents Six As System.Windows.Forms.Button
    Friend WithEvents Five As System.Windows.Forms.Button
    Friend WithEvents Four As System.Windows.Forms.Button
    Friend WithEvents Three As System.Windows.Forms.Button
    Friend WithEvents Two As System.Windows.Forms.Button
    Friend WithEvents One As System.Windows.Forms.Button
    Friend WithEvents ResetButton As System.Windows.Forms.Button
    Friend WithEvents CalcButton As System.Windows.Forms.Button
    Friend WithEvents AmpLabel As System.Windows.Forms.Label
    Friend WithEvents WattLabel As System.Windows.Forms.Label
    Friend WithEvents OhmLabel As System.Windows.Forms.Label
    Friend WithEvents VoltLabel As System.Windows.Forms.Label
    Friend WithEvents PreWatt As System.Windows.Forms.ComboBox
    Friend WithEvents PreAmp As System.Windows.Forms.ComboBox
    Friend WithEvents PreOhm As System.Windows.Forms.ComboBox
    Friend WithEvents PreVolt As System.Windows.Forms.ComboBox
    Friend WithEvents InWatts As System.Windows.Forms.TextBox
    Friend WithEvents InAmps As System.Windows.Forms.TextBox
    Friend WithEvents InOhms As System.Windows.Forms.TextBox
    Friend WithEvents InVolts As System.Windows.Forms.TextBox
    Friend WithEvents OutWatts As System.Windows.Forms.Label
    Friend WithEvents OutAmps As System.Windows.Forms.Label
    Friend WithEvents OutOhms As System.Windows.Forms.Label
    Friend WithEvents OutVolts As System.Windows.Forms.Label
    Friend WithEvents MenuItem1 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem2 As System.Windows.Forms.MenuItem
    Friend WithEvents MenuItem3 As System.Windows.Forms.MenuItem

End Class
