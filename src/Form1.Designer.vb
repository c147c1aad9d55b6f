<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.mainMenu1 = New System.Windows.Forms.MainMenu()
        Me.ResCalc = New System.Windows.Forms.Button()
        Me.ResColor = New System.Windows.Forms.Button()
        Me.ResLaw = New System.Windows.Forms.Button()
        Me.ExitButton = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.About = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'ResCalc
        '
        Me.ResCalc.BackColor = System.Drawing.Color.Black
        Me.ResCalc.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.ResCalc.ForeColor = System.Drawing.Color.DarkGray
        Me.ResCalc.Location = New System.Drawing.Point(3, 3)
        Me.ResCalc.Name = "ResCalc"
        Me.ResCalc.Size = New System.Drawing.Size(110, 35)
        Me.ResCalc.TabIndex = 0
        Me.ResCalc.Text = "ResCalc"
        '
        'ResColor
        '
        Me.ResColor.BackColor = System.Drawing.Color.Black
        Me.ResColor.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.ResColor.ForeColor = System.Drawing.Color.DarkGray
        Me.ResColor.Location = New System.Drawing.Point(3, 79)
        Me.ResColor.Name = "ResColor"
        Me.ResColor.Size = New System.Drawing.Size(110, 35)
        Me.ResColor.TabIndex = 2
        Me.ResColor.Text = "ResColor"
        '
        'ResLaw
        '
        Me.ResLaw.BackColor = System.Drawing.Color.Black
        Me.ResLaw.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.ResLaw.ForeColor = System.Drawing.Color.DarkGray
        Me.ResLaw.Location = New System.Drawing.Point(127, 3)
        Me.ResLaw.Name = "ResLaw"
        Me.ResLaw.Size = New System.Drawing.Size(110, 35)
        Me.ResLaw.TabIndex = 1
        Me.ResLaw.Text = "ResLaw"
        '
        'ExitButton
        '
        Me.ExitButton.BackColor = System.Drawing.Color.Black
        Me.ExitButton.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.ExitButton.ForeColor = System.Drawing.Color.DarkGray
        Me.ExitButton.Location = New System.Drawing.Point(127, 132)
        Me.ExitButton.Name = "ExitButton"
        Me.ExitButton.Size = New System.Drawing.Size(110, 35)
        Me.ExitButton.TabIndex = 4
        Me.ExitButton.Text = "EXIT"
        '
        'Label1
        '
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(3, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(110, 35)
        Me.Label1.Text = "Find resistance in series and parallel."
        '
        'Label2
        '
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(3, 117)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(110, 50)
        Me.Label2.Text = "Find resistor values based on the color bands."
        '
        'Label3
        '
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(127, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(110, 35)
        Me.Label3.Text = "Find V, I, R, or P with 2 knowns."
        '
        'About
        '
        Me.About.BackColor = System.Drawing.Color.Black
        Me.About.Font = New System.Drawing.Font("Tahoma", 16.0!, System.Drawing.FontStyle.Bold)
        Me.About.ForeColor = System.Drawing.Color.DarkGray
        Me.About.Location = New System.Drawing.Point(127, 79)
        Me.About.Name = "About"
        Me.About.Size = New System.Drawing.Size(110, 35)
        Me.About.TabIndex = 3
        Me.About.Text = "About"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoValidate = System.Windows.Forms.AutoValidate.Disable
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(240, 268)
        Me.Controls.Add(Me.About)
        Me.Controls.Add(Me.ResColor)
        Me.Controls.Add(Me.ResLaw)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ExitButton)
        Me.Controls.Add(Me.ResCalc)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Menu = Me.mainMenu1
        Me.Name = "Form1"
        Me.Text = "ResPhone"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ResCalc As System.Windows.Forms.Button
    Friend WithEvents ResColor As System.Windows.Forms.Button
    Friend WithEvents ResLaw As System.Windows.Forms.Button
    Friend WithEvents ExitButton As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents About As System.Windows.Forms.Button
End Class
