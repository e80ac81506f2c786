''' <summary>
''' Moves the square from ProcessCmdKey, which runs before the focused control handles the key, so
''' the text box and check box cannot swallow the arrows.
''' </summary>
Public Class MethodTwoForm
    Private Const NumPixelsToMove As Integer = 10

    ''' <summary>
    ''' Alternative method to the classic ProcessDialogKey.
    ''' </summary>
    ''' <param name="msg"></param>
    ''' <param name="keyData"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, _
            ByVal keyData As System.Windows.Forms.Keys) As Boolean
        ' If the user pressed a command key, then move the PictureBox control accordingly.
        Dim processedACommandKey As Boolean = False
        ' Get the current position of the PictureBox. These are its x, y values (note that these
        ' locations define the position of the top-left corner of the PictureBox control). The
        ' center point of the control would be the point (x + width/2, y + height/2).
        Dim newX As Integer = demoPictureBox.Left
        Dim newY As Integer = demoPictureBox.Top
        ' keyData carries modifier bits, so only a bare arrow matches here, and Shift+Right or
        ' similar falls through to the base.
        If keyData = Keys.Right Then ' Use 'Keys.Right' not 'Keys.Right Or Keys.Alt'
            newX += NumPixelsToMove
            processedACommandKey = True
        ElseIf keyData = Keys.Left Then ' Use 'Keys.Left' not 'Keys.Left Or Keys.Alt'
            newX -= NumPixelsToMove
            processedACommandKey = True
        ElseIf keyData = Keys.Up Then ' Use 'Keys.Up' not 'Keys.Up Or Keys.Alt'
            newY -= NumPixelsToMove
            processedACommandKey = True
        ElseIf keyData = Keys.Down Then ' Use 'Keys.Down' not 'Keys.Down Or Keys.Alt'
            newY += NumPixelsToMove
            processedACommandKey = True
        End If
        ' Make sure the PictureBox does not move outside the form. If it does,
        ' relocate it to the edge of the form in the appropriate direction.
        If newX < Me.ClientRectangle.Left Then
            newX = Me.ClientRectangle.Left
        ElseIf newX + demoPictureBox.Width > Me.ClientRectangle.Right Then
            newX = Me.ClientRectangle.Right - demoPictureBox.Width
        End If
        If newY < Me.ClientRectangle.Top Then
            newY = Me.ClientRectangle.Top
        ElseIf newY + demoPictureBox.Height > Me.ClientRectangle.Bottom Then
            newY = Me.ClientRectangle.Bottom - demoPictureBox.Height
        End If

        If processedACommandKey Then
            ' Move the PictureBox.
            demoPictureBox.Left = newX
            demoPictureBox.Top = newY
            ' True marks the key as handled, so the focused control never gets it: no caret
            ' movement in the text box and no focus change.
            Return True
        End If

        ' All other keys, including typing and Tab, get normal processing.
        Return MyBase.ProcessCmdKey(msg, keyData)

    End Function

    Private Sub MethodTwoForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End ' terminate this program
    End Sub

    Private Sub backButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles backButton.Click
        ' Hide rather than Close, because closing runs End in FormClosing.
        Me.Hide()
        MethodOneFailsForm.Show()
    End Sub
End Class
