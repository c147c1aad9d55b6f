''' <summary>
''' Main menu form: Main runs its default instance as the application's startup form, and each
''' button handler opens another form's default instance modelessly, so the menu stays usable.
''' </summary>
Public Class Form1
    Shared Sub Main()
        ' Application.Run returns when this form closes, which ends the program.
        Application.Run(My.Forms.Form1)
    End Sub

    Private Sub ResCalc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResCalc.Click
        ' Show is modeless, so several forms can be open at once.
        Form4.Show()
    End Sub

    Private Sub ResLaw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResLaw.Click
        Form2.Show()
    End Sub

    Private Sub ResColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResColor.Click
        Form3.Show()
    End Sub

    Private Sub ExitButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExitButton.Click
        ' Closing this form ends the Run loop started in Main.
        Me.Close()
    End Sub

    Private Sub About_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles About.Click
        MessageBox.Show("Created by: Jane Doe" + ControlChars.NewLine + _
                        "For questions or comments email: jane.doe@mail.example")
    End Sub
End Class
