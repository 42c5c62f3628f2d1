''' <summary>
''' Plays a Flash movie that is loaded from a file beside the executable, and offers labels that
''' open other forms inside the Background MDI parent. The lesson, typing-text and introduction
''' links dispose this form before showing their target. The lesson link also sets
''' MainFunction.numlesson to "1.1". The exit and index links leave this form open.
''' </summary>
Public Class myteam

    Private Sub myteam_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        With AxShockwaveFlash1
            .Stop()
            ' The path is built from Application.StartupPath, so myteam.dll must sit in the
            ' executable's folder.
            .Movie = Application.StartupPath & "\myteam.dll"
            .Play()
        End With
    End Sub

    Private Sub lblesson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblesson.Click
        Me.Dispose()
        ' The value is set before Show, so it is already in place when Menutyping appears.
        MainFunction.numlesson = "1.1"
        Menutyping.MdiParent = Background
        Menutyping.Show()
    End Sub
    Private Sub Lbtypingtext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbtypingtext.Click
        Me.Dispose()
        MenuTypingText.MdiParent = Background
        MenuTypingText.Show()
    End Sub

    Private Sub lbintro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbintro.Click
        Me.Dispose()
        introduction.MdiParent = Background
        introduction.Show()
    End Sub
    Private Sub lbexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbexit.Click
        MessageExit.Show()
    End Sub

    Private Sub lbindex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbindex.Click
        ' Unlike the lesson, typing-text and introduction links, this one does not dispose the
        ' current form.
        Form1.MdiParent = Background
        Form1.Show()
    End Sub
End Class
