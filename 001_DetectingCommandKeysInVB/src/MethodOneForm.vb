''' <summary>
''' This works only because nothing here can take focus: a label cannot, and the picture box has
''' TabStop off, so the form itself gets the key events.
''' </summary>
Public Class MethodOneForm
    Private Const NumPixelsToMove As Integer = 10

    ''' <summary>
    ''' Move the PictureBox control to indicate whether something special happened when the
    ''' user pressed the key.
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub MethodOneForm_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Get the current position of the PictureBox. These are its x, y values (note that these
        ' locations define the position of the top-left corner of the PictureBox control). The
        ' center point of the control would be the point (x + width/2, y + height/2).
        Dim newX As Integer = demoPictureBox.Left
        Dim newY As Integer = demoPictureBox.Top
        ' If the user pressed a command key, then move the PictureBox control accordingly.
        If e.KeyCode = Keys.Right Then ' Use 'Keys.Right' not 'Keys.Right Or Keys.Alt'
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
            ' For example, with client width 794 and square width 53, newX 750 gives 803 > 794, so
            ' newX becomes 741.
            newX = Me.ClientRectangle.Right - demoPictureBox.Width
        End If
        If newY < Me.ClientRectangle.Top Then
            newY = Me.ClientRectangle.Top
        ElseIf newY + demoPictureBox.Height > Me.ClientRectangle.Bottom Then
            newY = Me.ClientRectangle.Bottom - demoPictureBox.Height
        End If
        ' Save the new values.
        demoPictureBox.Left = newX
        ' This runs for every key, so a non-arrow key can still pull the square back inside after
        ' the form has been shrunk.
        demoPictureBox.Top = newY
    End Sub

    ''' <summary>
    ''' End stops the program outright, so closing any form ends it even though the other forms are
    ''' only hidden.
    ''' </summary>
    Private Sub MethodOneForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End ' terminate this program
    End Sub

    ''' <summary>
    ''' This form has no buttons, so clicking the form background moves on to the next screen.
    ''' </summary>
    Private Sub MethodOneForm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Me.Hide()
        MethodOneFailsForm.Show()
    End Sub

    Private Sub MethodOneForm_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
        ' Keys.Escape is 27, the same code as the Escape character, so this comparison catches the
        ' Escape key.
        If (e.KeyChar = Convert.ToChar(Keys.Escape)) Then
            Me.Hide()
            IntroForm.Show()
        End If
    End Sub
End Class
