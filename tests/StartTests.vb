''' <summary>
''' Checks start-up, the main menu entries and the exit prompt. StartTests builds the application
''' object itself and reads its main form by reflection. The other classes start from ScreenTest's
''' menu, click a label, and check which screen opened, its MDI parent and formwork.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub StartOpensTheMainMenuInsideBackground()
        CloseAll()
        Dim app As New Global.ProjectTyping.My.MyApplication()
        Raise(app, "OnCreateMainForm")
        ' MainForm is not public, so it is read by reflection.
        Dim main As Form = CType(app.GetType().GetProperty("MainForm", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(app), Form)
        Assert.Same(Forms.Background, main)
        main.Show()
        Assert.True(Forms.Form1.Visible)
        Assert.Same(Forms.Background, Forms.Form1.MdiParent)
        Assert.Equal("form1", formwork)
    End Sub
End Class

Public Class MainMenuTests
    Inherits ScreenTest

    ''' <summary>
    ''' The screen is a function so that it is read after the click.
    ''' </summary>
    Private Sub AssertOpens(ByVal label As Label, ByVal screen As Func(Of Form), ByVal work As String)
        Click(label)
        Assert.True(screen().Visible)
        Assert.Same(Forms.Background, screen().MdiParent)
        Assert.Equal(work, formwork)
    End Sub

    <Fact>
    Public Sub EachEntryOpensItsScreenInsideBackground()
        AssertOpens(Forms.Form1.lblesson, Function() Forms.Menutyping, "menutyping")
        StartAgain()
        AssertOpens(Forms.Form1.lbgame, Function() Forms.menugame, "menugame")
        StartAgain()
        ' The team entry leaves formwork at "form1".
        AssertOpens(Forms.Form1.lbteamwork, Function() Forms.myteam, "form1")
        Assert.EndsWith("myteam.dll", Forms.myteam.AxShockwaveFlash1.Movie)
    End Sub

    ''' <summary>
    ''' Hovering one entry returns the previously hovered one to black.
    ''' </summary>
    <Fact>
    Public Sub HoverHighlightsOneEntryAtATime()
        Raise(Forms.Form1.lbgame, "OnMouseHover", EventArgs.Empty)
        Raise(Forms.Form1.lbintro, "OnMouseHover", EventArgs.Empty)
        Assert.Equal(Color.Orange, Forms.Form1.lbintro.ForeColor)
        Assert.Equal(Color.Black, Forms.Form1.lbgame.ForeColor)
        Raise(Forms.Form1.lbintro, "OnMouseLeave", EventArgs.Empty)
        Assert.Equal(Color.Black, Forms.Form1.lbintro.ForeColor)
    End Sub
End Class

Public Class ExitTests
    Inherits ScreenTest

    <Fact>
    Public Sub ExitLabelAsksAndCancelEnablesTheMenuAgain()
        Click(Forms.Form1.lbexit)
        ' The prompt is kept because Forms.MessageExit would give a new form once this one is
        ' disposed.
        Dim prompt As Form = Forms.MessageExit
        Assert.False(Forms.Form1.Enabled)
        Assert.True(prompt.Visible)
        Assert.False(Forms.Background.Enabled)
        Click(Forms.MessageExit.Button2)
        Assert.True(Forms.Form1.Enabled)
        Assert.True(Forms.Background.Enabled)
        Assert.True(prompt.IsDisposed)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowIsCancelledAndAsks()
        Forms.Background.Close()
        Assert.False(Forms.Background.IsDisposed)
        Assert.False(Forms.Form1.Enabled)
        Assert.True(Forms.MessageExit.Visible)
    End Sub
End Class
