''' <summary>
''' An end-of-game dialog for the three typing games. On load it disables Background and shows the
''' shared miss count typed_gm in Label1 for the game that formwork names. Clicking OK re-enables
''' Background and disposes the dialog. It then clears that game's score labels through enablegame
''' and sets typed_gm back to 0.
''' </summary>
Public Class MsgFinishGame

    Private Sub MsgFinishGame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Background.Enabled = False
        reportgame(formwork)
    End Sub

    '==== print in lable =====
    Sub reportgame(ByVal gme As String)
        ' All three cases show the same text. Any other formwork value leaves Label1 unchanged.
        Select Case gme
            Case "game_kob"
                Label1.Text = "ຈົບເກມແລ້ວ! (ພິມຜິດ " & typed_gm & " ຄັ້ງ)"
            Case "game_sea"
                Label1.Text = "ຈົບເກມແລ້ວ! (ພິມຜິດ " & typed_gm & " ຄັ້ງ)"
            Case "game_car"
                Label1.Text = "ຈົບເກມແລ້ວ! (ພິມຜິດ " & typed_gm & " ຄັ້ງ)"
        End Select
    End Sub

    '====== enable for reset game =====
    Sub enablegame(ByVal en As String)
        Select Case en
            Case "game_kob"
                game_kob.lbscore.Text = ""
                game_kob.lbkobtai.Text = ""
            Case "game_sea"
                ' Shrinking lbdistance to a width of 1 resets the distance bar.
                game_sea.lbdistance.Size = New System.Drawing.Size(1, 20)
                game_sea.labelscore.Text = ""
            Case "game_car"
                ' game_car also reloads stopcar.dll through loadflash and shows Panel3 again.
                game_car.loadflash("stopcar.dll")
                game_car.Panel3.Show()
                game_car.lbtime.Text = ""
                game_car.lbscore.Text = ""
        End Select
    End Sub

    Private Sub bttok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttok.Click
        Background.Enabled = True
        Me.Dispose()
        enablegame(formwork)
        ' typed_gm is reset last, after the label has already shown it, so the next round counts
        ' misses from 0.
        typed_gm = 0
    End Sub

#Region "button backcolor"
    Private Sub bttok_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttok.MouseHover
        bttok.BackColor = Color.Orange
    End Sub

    Private Sub bttok_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles bttok.MouseLeave
        bttok.BackColor = Color.LimeGreen
    End Sub
#End Region
End Class
