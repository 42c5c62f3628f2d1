''' <summary>
''' A confirmation dialog that sits over the Background form. On load it disables Background, plays
''' an exit sound if one exists, and puts focus on Button1. Button1 re-enables the calling form and
''' then ends the whole program. Button2 re-enables Background and the calling form, then disposes
''' the dialog. Both buttons use enableform, which reads the shared formwork string to decide which
''' form to re-enable.
''' </summary>
Public Class MessageExit

    '   ====== for play sound windows =========
    Sub soundwindows()
        ' The rename happens only when this file exists, and it stays in C:\WINDOWS\Media under
        ' the new name.
        If My.Computer.FileSystem.FileExists("C:\WINDOWS\Media\setnewname.wav") Then
            My.Computer.FileSystem.RenameFile("C:\WINDOWS\Media\setnewname.wav", "Windows XP Ding.wav")
        End If
    End Sub

    '   ====== enable from after ok or cancel ======
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The rename and the re-enable run before the End statement below, because End stops the
        ' program at once.
        soundwindows()
        enableform()
        End

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Background.Enabled = True
        enableform()
        Me.Dispose()
    End Sub

    Sub enableform() ' enable form
        ' A formwork value that matches none of these cases leaves every form disabled.
        Select Case formwork
            Case "form1"
                Form1.Enabled = True
            Case "introduction"
                introduction.Enabled = True
            Case "lesson"
                lesson.Enabled = True
            Case "lessonstep"
                lessonstep.Enabled = True
            Case "menugame"
                menugame.Enabled = True
            Case "menutyping"
                Menutyping.Enabled = True
            Case "menutypingtext"
                MenuTypingText.Enabled = True
            Case "typingtext"
                typingtext.Enabled = True
                ' typingtext also needs Timer1 switched back on, because enabling the form alone
                ' does not restart its timer.
                typingtext.Timer1.Enabled = True
            Case "game_kob"
                ' The three game cases call helpers that are not defined in this class.
                enable_gamekob()
            Case "game_sea"
                enable_gamesea()
            Case "game_car"
                enable_gamecar()
        End Select
    End Sub

    Private Sub MessageExit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Background.Enabled = False
        If My.Computer.FileSystem.FileExists("sound\exitsound.wav") Then
            My.Computer.Audio.Play("sound\exitsound.wav")
        End If
        ' Focus goes to Button1 so that pressing Enter picks that choice by default.
        Button1.Focus()
    End Sub

#Region "button backcolor"
    Sub default_bttcolor()
        Button1.BackColor = Color.LimeGreen
        Button2.BackColor = Color.LimeGreen
    End Sub

    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        ' Both buttons are reset to LimeGreen first, so only the hovered button shows Gold.
        default_bttcolor()
        Button1.BackColor = Color.Gold
    End Sub

    Private Sub Button2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseHover
        default_bttcolor()
        Button2.BackColor = Color.Gold
    End Sub

    Private Sub Button2_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.MouseLeave
        default_bttcolor()
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        default_bttcolor()
    End Sub
#End Region

End Class
