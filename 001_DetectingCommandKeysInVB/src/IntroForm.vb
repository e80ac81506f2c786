''' <summary>
''' The first screen: says what the program shows, then moves on to method one.
''' </summary>
Public Class IntroForm

    ''' <summary>
    ''' Handle the form closing event to terminate this program
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub IntroForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End ' terminate this program
    End Sub

    Private Sub nextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextButton.Click
        ' Hide rather than Close, because closing runs End in FormClosing.
        Me.Hide()
        MethodOneForm.Show()
    End Sub
End Class
