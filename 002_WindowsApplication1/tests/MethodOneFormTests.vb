''' <summary>
''' Checks the second program's startup form. Each bare arrow offered to the focused Button1 is
''' consumed, sets its own BackColor and leaves focus on the button.
''' </summary>
Public Class MethodOneFormTests

    <Fact>
    Public Sub ArrowsColourTheFormAndLeaveFocusOnTheButton()
        Dim form = DefaultForm(GetType(MethodOneForm))
        Assert.Same(form, StartupForm(GetType(MethodOneForm)))
        form.Show()
        Dim button = form.Controls("Button1")
        Assert.Same(button, form.ActiveControl)
        Dim arrows = {Keys.Up, Keys.Right, Keys.Down, Keys.Left}
        Dim colours = {Color.PapayaWhip, Color.Red, Color.DeepPink, Color.Lavender}
        For i = 0 To arrows.Length - 1
            Assert.True(PreProcessKey(button, arrows(i)))
            Assert.Equal(colours(i), form.BackColor)
            Assert.Same(button, form.ActiveControl)
        Next
        Dim msg As New Message()
        ' Shift+Up and A return False and keep the colour from the last arrow, Lavender.
        Assert.False(CallProtected(form, "ProcessCmdKey", msg, Keys.Up Or Keys.Shift))
        Assert.False(CallProtected(form, "ProcessCmdKey", msg, Keys.A))
        Assert.Equal(Color.Lavender, form.BackColor)
    End Sub
End Class
