''' <summary>
''' Shows a game-over message chosen by the shared formwork value, plays an exit sound if its file
''' exists, and disables Background while this form is open. Clicking the button enables Background
''' again, disposes this form and clears labels on the game form that formwork names.
''' </summary>
Public Class GameOver

    Private Sub GameOver_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The path is relative, so playback is skipped when no file exists at that location.
        If My.Computer.FileSystem.FileExists("sound\exitsound.wav") Then
            My.Computer.Audio.Play("sound\exitsound.wav")
        End If
        ' If formwork matches none of the three names, Label1 keeps its designer text.
        Select Case formwork
            Case "game_kob"
                Label1.Text = "ພິມບໍ່ສຳເລັດ,ບໍ່ໃຫ້ກົບຕາຍເຖິງ10ໂຕ"
            Case "game_sea"
                Label1.Text = "ພິມບໍ່ສຳເລັດ,ບໍ່ໃຫ້ກ້ອນຫີນຕຳເຮືອເຖິງ3ຄັ້ງ"
            Case "game_car"
                Label1.Text = "ພິມບໍ່ສຳເລັດ,ຕ້ອງພິມໃຫ້ໝົດພາຍໃນ 5 ນາທີ ແລະ ບໍ່ໃຫ້ຂີດເລືອດໝົດ"
        End Select
        Background.Enabled = False
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Background.Enabled = True
        ' Each case disposes this form before it resets the game's labels. If formwork matches no
        ' case, this form stays open and only Background is enabled again.
        Select Case formwork
            Case "game_kob"
                Me.Dispose()
                game_kob.lbscore.Text = ""
                game_kob.lbkobtai.Text = ""
                game_kob.clearlabel()
            Case "game_sea"
                Me.Dispose()
                game_sea.labelscore.Text = ""
            Case "game_car"
                Me.Dispose()
                game_car.clearlabel()
                game_car.lbscore.Text = ""
                game_car.lbtime.Text = ""
                game_car.defaultbody()
        End Select
    End Sub
    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        ' Hover and leave switch the button between orange and lime green.
        Button1.BackColor = Color.Orange
    End Sub
    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.LimeGreen
    End Sub
End Class
