''' <summary>
''' Drives the program's forms through their My.Forms default instances, so each test reaches the
''' same objects that the program's own navigation shows and hides. Keys go in through protected
''' members called by reflection, or through PreProcessKey, which offers a key to the focused
''' control as the message loop would. A default instance can keep state from an earlier test, so
''' tests set the square's position before checking moves.
''' </summary>
Public Class FormTests

    <Fact>
    Public Sub StartOpensIntroFormAndNextShowsMethodOne()
        Dim intro = DefaultForm(GetType(IntroForm))
        Assert.Same(intro, StartupForm(GetType(IntroForm)))
        intro.Show()
        CType(intro.Controls("nextButton"), Button).PerformClick()
        Assert.False(intro.Visible)
        Assert.True(DefaultForm(GetType(MethodOneForm)).Visible)
    End Sub

    <Fact>
    Public Sub MethodOneFormArrowsMoveTheSquare()
        Dim form = DefaultForm(GetType(MethodOneForm))
        form.Show()
        Dim square = form.Controls("demoPictureBox")
        square.Location = New Point(100, 100)
        Dim moves = {Keys.Right, Keys.Down, Keys.Left, Keys.Up}
        ' Each arrow moves the square 10 pixels: Right takes (100,100) to (110,100), Down to
        ' (110,110), Left to (100,110), Up back to (100,100), and then A changes nothing.
        Dim expected = {New Point(110, 100), New Point(110, 110), New Point(100, 110), New Point(100, 100)}
        For i = 0 To moves.Length - 1
            CallProtected(form, "OnKeyDown", New KeyEventArgs(moves(i)))
            Assert.Equal(expected(i), square.Location)
        Next
        CallProtected(form, "OnKeyDown", New KeyEventArgs(Keys.A))
        Assert.Equal(New Point(100, 100), square.Location)
    End Sub

    <Fact>
    Public Sub MethodOneFormKeepsTheSquareInsideTheClientArea()
        Dim form = DefaultForm(GetType(MethodOneForm))
        form.Show()
        Dim square = form.Controls("demoPictureBox")
        ' A 10-pixel step from 5 pixels off the left and bottom edges would overshoot, so the
        ' square must stop at the edge: with client height 300 and square height 50, (5,245)
        ' becomes (0,250), not (-5,255).
        square.Location = New Point(5, form.ClientSize.Height - square.Height - 5)
        CallProtected(form, "OnKeyDown", New KeyEventArgs(Keys.Left))
        CallProtected(form, "OnKeyDown", New KeyEventArgs(Keys.Down))
        Assert.Equal(New Point(0, form.ClientSize.Height - square.Height), square.Location)
        square.Location = New Point(form.ClientSize.Width - square.Width - 5, 5)
        CallProtected(form, "OnKeyDown", New KeyEventArgs(Keys.Right))
        CallProtected(form, "OnKeyDown", New KeyEventArgs(Keys.Up))
        Assert.Equal(New Point(form.ClientSize.Width - square.Width, 0), square.Location)
    End Sub

    <Fact>
    Public Sub MethodOneFormClickShowsTheFailingFormAndEscapeTheIntro()
        Dim form = DefaultForm(GetType(MethodOneForm))
        form.Show()
        CallProtected(form, "OnClick", EventArgs.Empty)
        Assert.False(form.Visible)
        Assert.True(DefaultForm(GetType(MethodOneFailsForm)).Visible)
        form.Show()
        ' KeyPress carries a character rather than a key code, so Escape is passed as its
        ' character.
        CallProtected(form, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Escape)))
        Assert.False(form.Visible)
        Assert.True(DefaultForm(GetType(IntroForm)).Visible)
    End Sub

    <Fact>
    Public Sub MethodOneFailsFormArrowsMoveFocusNotTheSquare()
        Dim form = DefaultForm(GetType(MethodOneFailsForm))
        form.Show()
        Dim square = form.Controls("demoPictureBox")
        Dim before = square.Location
        Dim backButton = CType(form.Controls("backButton"), Button)
        backButton.Focus()
        ' True means the arrow was used for focus navigation: focus moves from backButton to
        ' nextButton, and the square stays put.
        Assert.True(PreProcessKey(backButton, Keys.Right))
        Assert.Same(form.Controls("nextButton"), form.ActiveControl)
        Assert.Equal(before, square.Location)
        backButton.PerformClick()
        Assert.True(DefaultForm(GetType(MethodOneForm)).Visible)
        form.Show()
        CType(form.Controls("nextButton"), Button).PerformClick()
        Assert.False(form.Visible)
        Assert.True(DefaultForm(GetType(MethodTwoForm)).Visible)
    End Sub

    <Fact>
    Public Sub MethodTwoFormTakesBareArrowsEvenFromTheTextBox()
        Dim form = DefaultForm(GetType(MethodTwoForm))
        form.Show()
        Dim square = form.Controls("demoPictureBox")
        square.Location = New Point(100, 100)
        Dim msg As New Message()
        Assert.True(CallProtected(form, "ProcessCmdKey", msg, Keys.Right))
        Assert.Equal(New Point(110, 100), square.Location)
        Dim textBox = form.Controls("TextBox1")
        textBox.Focus()
        ' Even with the TextBox focused, the bare arrow is taken before it reaches the box, so the
        ' square moves and focus stays on the box.
        Assert.True(PreProcessKey(textBox, Keys.Down))
        Assert.Equal(New Point(110, 110), square.Location)
        Assert.Same(textBox, form.ActiveControl)
        ' Shift+Left and a letter return False, so they fall through to normal handling and leave
        ' the square in place.
        Assert.False(CallProtected(form, "ProcessCmdKey", msg, Keys.Left Or Keys.Shift))
        Assert.False(CallProtected(form, "ProcessCmdKey", msg, Keys.A))
        Assert.Equal(New Point(110, 110), square.Location)
        square.Location = New Point(0, 100)
        ' At x = 0, Left is still reported as handled, although the square cannot move further.
        Assert.True(CallProtected(form, "ProcessCmdKey", msg, Keys.Left))
        Assert.Equal(New Point(0, 100), square.Location)
        CType(form.Controls("backButton"), Button).PerformClick()
        Assert.False(form.Visible)
        Assert.True(DefaultForm(GetType(MethodOneFailsForm)).Visible)
    End Sub
End Class

Public Class ClosingTests

    <Theory>
    <InlineData("IntroForm")>
    <InlineData("MethodOneForm")>
    <InlineData("MethodOneFailsForm")>
    <InlineData("MethodTwoForm")>
    Public Sub ClosingAnyFormEndsTheProgram(ByVal name As String)
        ' End stops the whole process, so each form closes in a child run of ClosingProgram under
        ' mono. LocalPath turns the CodeBase URI into a file path, and the quotes keep a path with
        ' spaces as one argument.
        Dim start As New ProcessStartInfo("mono", """" & New Uri(GetType(ClosingProgram).Assembly.CodeBase).LocalPath & """ " & name) With {.UseShellExecute = False}
        Using child = Process.Start(start)
            Assert.True(child.WaitForExit(60000))
            ' Exit code 0 means End stopped the child, because reaching ClosingProgram's return
            ' would give 3.
            Assert.Equal(0, child.ExitCode)
        End Using
    End Sub
End Class
