''' <summary>
''' The form is an MDI parent that shows Form1 inside itself on load and pauses or resumes whichever
''' child screen the shared string formwork names. A close request never proceeds here: it is
''' cancelled, the active screen is disabled and MessageExit is shown. Minimizing clears
''' mybooleantime and stops typing and game timers. Restoring or maximizing sets mybooleantime,
''' starts typingtext.Timer2 and passes formwork to enable_game.
''' </summary>
Public Class Background
    Private Sub Background_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Disabling first keeps the active screen and its timer from running while MessageExit is
        ' open.
        disableform()
        MessageExit.Show()
        ' Cancel is set on every close, so the window stays open once this handler returns.
        e.Cancel = True
    End Sub
    Public Sub disableform()
        ' formwork must match one of these keys exactly; any other value disables nothing.
        Select Case formwork
            Case "form1" : Form1.Enabled = False
            Case "introduction" : introduction.Enabled = False
            Case "lesson" : lesson.Enabled = False
            Case "lessonstep" : lessonstep.Enabled = False
            Case "menugame" : menugame.Enabled = False
            Case "menutyping" : Menutyping.Enabled = False
            Case "menutypingtext" : MenuTypingText.Enabled = False
            Case "typingtext"
                typingtext.Enabled = False
                typingtext.Timer1.Enabled = False
            Case "game_kob"
                game_kob.Enabled = False
                game_kob.Timer1.Enabled = False
            Case "game_sea"
                game_sea.Enabled = False
                game_sea.Timer1.Enabled = False
            Case "game_car"
                game_car.Enabled = False
                game_car.Timer1.Enabled = False
                ' Besides stopping its timer, the car game also loads the stopcar.swf animation.
                game_car.loadflash("stopcar.swf")
        End Select
    End Sub
    Private Sub Background_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form1.MdiParent = Me
        Form1.Show()

        ' The existence check means a later launch, after the rename has been done, does nothing.
        If My.Computer.FileSystem.FileExists("C:\WINDOWS\Media\Windows XP Ding.wav") Then
            My.Computer.FileSystem.RenameFile("C:\WINDOWS\Media\Windows XP Ding.wav", "setnewname.wav")
        End If
    End Sub
    Private Sub Background_Resize(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Resize fires on every size change, so this resume branch also runs each time a normal
        ' window is resized.
        If WindowState = FormWindowState.Maximized Or WindowState = FormWindowState.Normal Then
            mybooleantime = True
            typingtext.Timer2.Enabled = True
            enable_game(formwork)
        ElseIf WindowState = FormWindowState.Minimized Then
            mybooleantime = False
            typingtext.Timer1.Enabled = False
            disable_game(formwork)
        End If
    End Sub
    ''' <summary>
    ''' Only the three game keys are handled; any other value leaves its screen running when
    ''' minimized.
    ''' </summary>
    Public Sub disable_game(ByVal g As String)
        Select Case g
            Case "game_kob"
                game_kob.Enabled = False
                game_kob.Timer1.Enabled = False
            Case "game_sea"
                game_sea.Enabled = False
                game_sea.Timer1.Enabled = False
            Case "game_car"
                game_car.Enabled = False
                game_car.Timer1.Enabled = False
        End Select
    End Sub
    ''' <summary>
    ''' Each game key goes to its own resume routine; other values do nothing.
    ''' </summary>
    Public Sub enable_game(ByVal eg As String)
        Select Case eg
            Case "game_kob"
                enable_gamekob()
            Case "game_sea"
                enable_gamesea()
            Case "game_car"
                enable_gamecar()
        End Select
    End Sub
End Class
