''' <summary>
''' Reaches the program's forms the way its own code does, and the protected members that Windows
''' Forms calls when it delivers keys and clicks.
''' </summary>
Friend Module Driver
    Private Const WM_KEYDOWN As Integer = &H100

    Private Function MyNamespaceType(ByVal formType As Type, ByVal name As String) As Type
        Return formType.Assembly.GetType(formType.Namespace & ".My." & name)
    End Function

    ''' <summary>
    ''' The default instance that My.Forms hands to the program's code on this thread.
    ''' </summary>
    Function DefaultForm(ByVal formType As Type) As Form
        Dim forms = MyNamespaceType(formType, "MyProject").GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(formType.Name).GetValue(forms), Form)
    End Function

    ''' <summary>
    ''' The form that the program's My.Application opens at start.
    ''' </summary>
    Function StartupForm(ByVal formType As Type) As Form
        Dim app = Activator.CreateInstance(MyNamespaceType(formType, "MyApplication"), True)
        CallProtected(app, "OnCreateMainForm")
        Return CType(app.GetType().GetProperty("MainForm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(app), Form)
    End Function

    Function CallProtected(ByVal target As Object, ByVal name As String, ByVal ParamArray args() As Object) As Object
        Return target.GetType().GetMethod(name, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
    End Function

    ''' <summary>
    ''' A key press as the message loop hands it to the focused control before dispatching it;
    ''' True means a form or control took it, so no KeyDown follows.
    ''' </summary>
    Function PreProcessKey(ByVal focused As Control, ByVal key As Keys) As Boolean
        Dim msg = Message.Create(focused.Handle, WM_KEYDOWN, New IntPtr(key), IntPtr.Zero)
        Return focused.PreProcessMessage(msg)
    End Function
End Module
