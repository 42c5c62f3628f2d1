' Main menu form whose five labels act as links. Hovering a label turns it orange and leaving
' turns all labels black again. Clicking a label disposes this menu, sets any shared value the
' next screen needs, then shows that screen as an MDI child of Background. The exit label disables
' the menu and shows MessageExit instead.
Imports System.Drawing.Text
Public Class Form1

    Private Sub lbexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbexit.Click
        ' The menu is disabled while MessageExit is shown. Nothing in this form enables it again.
        Me.Enabled = False
        MessageExit.Show()
    End Sub

    Private Sub lbintro_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbintro.MouseHover
        ' All labels are reset before this one is highlighted, so only one label stays orange even
        ' if a MouseLeave was missed.
        defaulttextcolor()
        lbintro.ForeColor = Color.Orange
    End Sub
    Private Sub lblesson_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblesson.MouseHover
        defaulttextcolor()

        lblesson.ForeColor = Color.Orange
    End Sub
    Private Sub lbtypetext_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbtypetext.MouseHover
        defaulttextcolor()

        lbtypetext.ForeColor = Color.Orange
    End Sub
    Private Sub lbgame_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbgame.MouseHover
        defaulttextcolor()

        lbgame.ForeColor = Color.Orange
    End Sub
    Private Sub lbteamwork_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbteamwork.MouseHover
        defaulttextcolor()

        lbteamwork.ForeColor = Color.Orange
    End Sub
    ''' <summary>
    ''' Sets all five menu labels back to black. Every hover and leave handler calls it, which keeps
    ''' at most one label highlighted.
    ''' </summary>
    Public Sub defaulttextcolor()
        lbintro.ForeColor = Color.Black
        lblesson.ForeColor = Color.Black
        lbtypetext.ForeColor = Color.Black
        lbgame.ForeColor = Color.Black
        lbteamwork.ForeColor = Color.Black
    End Sub
    Private Sub lbintro_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbintro.MouseLeave
        defaulttextcolor()
    End Sub
    Private Sub lblesson_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblesson.MouseLeave
        defaulttextcolor()
    End Sub
    Private Sub lbtypetext_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbtypetext.MouseLeave
        defaulttextcolor()
    End Sub
    Private Sub lbgame_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbgame.MouseLeave
        defaulttextcolor()
    End Sub
    Private Sub lbteamwork_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbteamwork.MouseLeave
        defaulttextcolor()
    End Sub
    Private Sub lbintro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbintro.Click
        ' The handler keeps running after Dispose. The shared gethelp value is set before
        ' introduction is shown, so that form already sees "typing" when it loads.
        Me.Dispose()
        gethelp = "typing"
        introduction.MdiParent = Background
        introduction.Show()
    End Sub

    Private Sub lblesson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblesson.Click
        Me.Dispose()
        ' numlesson is set to "1.1" before Menutyping is shown, so the lesson menu starts from
        ' that value.
        numlesson = "1.1"
        Menutyping.MdiParent = Background
        Menutyping.Show()
    End Sub

    Private Sub lbtypetext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbtypetext.Click
        Me.Dispose()
        ' MdiParent is assigned before Show so the form opens inside Background rather than as a
        ' separate window.
        MenuTypingText.MdiParent = Background
        MenuTypingText.Show()
    End Sub

    Private Sub lbgame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbgame.Click
        Me.Dispose()
        menugame.MdiParent = Background
        menugame.Show()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Stores "form1" in the shared formwork value each time this form loads.
        formwork = "form1"
    End Sub

    Private Sub lbteamwork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbteamwork.Click
        Me.Dispose()
        myteam.MdiParent = Background
        myteam.Show()
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        ' Opens the address with the system's default handler for web links.
        System.Diagnostics.Process.Start("http://www.software-house.example/")
    End Sub
End Class
