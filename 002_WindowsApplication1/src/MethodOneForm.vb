''' <summary>
''' Changes the form's background colour when an arrow key is pressed, catching the key before any
''' control handles it and passing every other key on to the base handling.
''' </summary>
Public Class MethodOneForm
    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keyData As System.Windows.Forms.Keys) As Boolean
        Select Case keyData
            Case Keys.Up
                Me.BackColor = Color.PapayaWhip
                Return True
            Case Keys.Right
                Me.BackColor = Color.Red
                Return True
            Case Keys.Down
                Me.BackColor = Color.DeepPink
                Return True
            Case Keys.Left
                Me.BackColor = Color.Lavender
                Return True
        End Select
        ' Arrows held with Shift, Ctrl or Alt carry modifier bits, so they don't match above and
        ' arrive here.
        Return MyBase.ProcessCmdKey(msg, keyData)
    End Function
End Class
