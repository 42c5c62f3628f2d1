Imports System.Reflection

''' <summary>
''' Drives the program's shared default screens the way a user does: raises the protected event
''' methods (click, key press, timer tick) and closes every screen between tests.
''' </summary>
Module Screens
    Public ReadOnly Property Forms As Global.ProjectTyping.My.MyProject.MyForms
        Get
            Return Global.ProjectTyping.My.MyProject.Forms
        End Get
    End Property

    Public Sub Raise(ByVal target As Object, ByVal method As String, ByVal ParamArray args As Object())
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, args)
    End Sub

    Public Sub Click(ByVal target As Control)
        Raise(target, "OnClick", EventArgs.Empty)
    End Sub

    Public Sub Tick(ByVal timer As Timer)
        Raise(timer, "OnTick", EventArgs.Empty)
    End Sub

    ''' <summary>Types each character of keys into target as key presses.</summary>
    Public Sub Type(ByVal target As Control, ByVal keys As String)
        For Each c As Char In keys
            Raise(target, "OnKeyPress", New KeyPressEventArgs(c))
        Next
    End Sub

    ''' <summary>Handles window events until done says so, for at most five seconds.</summary>
    Public Sub Pump(ByVal done As Func(Of Boolean))
        Dim until As Date = Now.AddSeconds(5)
        Do Until done() Or Now > until
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    ''' <summary>Minimises the main window and waits until done says so.</summary>
    Public Sub Minimise(ByVal done As Func(Of Boolean))
        Forms.Background.WindowState = FormWindowState.Minimized
        Pump(done)
    End Sub

    ''' <summary>Brings the main window back. Mono raises no Resize for it here, so this raises it.</summary>
    Public Sub Restore()
        Forms.Background.WindowState = FormWindowState.Maximized
        Pump(Function() Forms.Background.WindowState <> FormWindowState.Minimized)
        Raise(Forms.Background, "OnResize", EventArgs.Empty)
    End Sub

    Public Function ColorAt(ByVal box As RichTextBox, ByVal index As Integer) As Color
        box.Select(index, 1)
        Return box.SelectionColor
    End Function

    ''' <summary>The keys that give text through converttolao, one key a character.</summary>
    Public Function KeysFor(ByVal text As String) As String
        Dim keys As String = ""
        For Each c As Char In text
            Dim code As Integer = 32
            Do
                converttolao(code)
                code += 1
            Loop Until phasalao = c Or code > 126
            If phasalao <> c Then Throw New ArgumentException("No key gives " & c)
            keys &= ChrW(code - 1)
        Next
        Return keys
    End Function

    ''' <summary>Disposes every default screen, so the next test starts from new instances.</summary>
    Public Sub CloseAll()
        For Each field As FieldInfo In Forms.GetType().GetFields(BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
            Dim screen As Form = TryCast(field.GetValue(Forms), Form)
            If screen IsNot Nothing AndAlso Not screen.IsDisposed Then screen.Dispose()
        Next
    End Sub
End Module

''' <summary>Each test starts with the main window open and the main menu inside it.</summary>
Public MustInherit Class ScreenTest
    Protected Sub New()
        StartAgain()
    End Sub

    ''' <summary>Closes every screen and opens the main window with the main menu again.</summary>
    Protected Sub StartAgain()
        CloseAll()
        formwork = Nothing
        Forms.Background.Show()
    End Sub
End Class
