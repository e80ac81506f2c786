''' <summary>
''' Uses the same KeyDown handler as MethodOneForm, but these buttons can take focus. Arrow keys
''' then go to the focused button for navigation, and the form's KeyDown never sees them because
''' KeyPreview stays at its default.
''' </summary>
Public Class MethodOneFailsForm
    Private Const NumPixelsToMove As Integer = 10

    ''' <summary>
    ''' Handle the form closing event to terminate this program
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub MethodOneFailsForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End ' terminate this program
    End Sub

    ''' <summary>
    ''' Back button clicked. Move to the method one form.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    Private Sub backButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backButton.Click
        ' Hide, not Close: closing raises FormClosing, whose End stops the whole program. A hidden
        ' form also keeps its square where it was left.
        Me.Hide()
        MethodOneForm.Show()
    End Sub


    Private Sub nextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles nextButton.Click
        Me.Hide()
        MethodTwoForm.Show()
    End Sub

    ''' <summary>
    ''' Move the PictureBox control to indicate whether something special happened when the
    ''' user pressed the key.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MethodOneFailsForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Get the current position of the PictureBox. These are its x, y values (note that these
        ' locations define the position of the top-left corner of the PictureBox control). The
        ' center point of the control would be the point (x + width/2, y + height/2).
        Dim newX As Integer = demoPictureBox.Left
        Dim newY As Integer = demoPictureBox.Top
        ' If the user pressed a command key, then move the PictureBox control accordingly.
        If e.KeyCode = Keys.Right Then ' Use 'Keys.Right' not 'Keys.Right Or Keys.Alt'
            ' KeyCode drops the modifier bits, so Shift or Ctrl plus an arrow also moves the
            ' square.
            newX += NumPixelsToMove
        ElseIf e.KeyCode = Keys.Left Then ' Use 'Keys.Left' not 'Keys.Left Or Keys.Alt'
            newX -= NumPixelsToMove
        ElseIf e.KeyCode = Keys.Up Then ' Use 'Keys.Up' not 'Keys.Up Or Keys.Alt'
            newY -= NumPixelsToMove
        ElseIf e.KeyCode = Keys.Down Then ' Use 'Keys.Down' not 'Keys.Down Or Keys.Alt'
            newY += NumPixelsToMove
        End If
        ' Make sure the PictureBox does not move outside the form. If it does,
        ' relocate it to the edge of the form in the appropriate direction.
        If newX < Me.ClientRectangle.Left Then
            newX = Me.ClientRectangle.Left
        ElseIf newX + demoPictureBox.Width > Me.ClientRectangle.Right Then
            ' For example, with client width 855 and square width 53, newX 810 gives 863 > 855, so
            ' newX becomes 802.
            newX = Me.ClientRectangle.Right - demoPictureBox.Width
        End If
        If newY < Me.ClientRectangle.Top Then
            newY = Me.ClientRectangle.Top
        ElseIf newY + demoPictureBox.Height > Me.ClientRectangle.Bottom Then
            newY = Me.ClientRectangle.Bottom - demoPictureBox.Height
        End If
        ' Save the new values.
        demoPictureBox.Left = newX
        demoPictureBox.Top = newY
    End Sub

End Class
