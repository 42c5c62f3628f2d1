''' <summary>
''' Runs a typing drill: a random string is built, its first five characters are shown in Label1 to
''' Label5, and each key the player presses goes through converttolao and is compared with the front
''' character. A match removes that character, adds a point and plays the pass movie. Two wrong keys
''' in a row, or five Timer1 ticks with no key, count one miss. The key handler and both timers
''' share the counters score, miss, akkin and snakekin. Ten misses call game_over, which empties
''' kobtext so the next Button1 click rebuilds the string; typing the whole string calls gamefinish.
''' </summary>
Public Class game_kob
    ''' <summary>
    ''' Characters still to be typed, front first. randomstring resets it to this literal and uses
    ''' it as one of its two sampling pools.
    ''' </summary>
    Dim kobtext As String = "ກແຂຶຄືງ$ຈ)ສ(ຊັຍເດ້ຕ່ຖ!ທ?ນ%ບົປໄຜຳຝະພາຟິມີຢຽລ-ວ/ຫຼ1ກູ2ຂຸ3ໂ4ຄ5ງ6ອໍ7ຮ8ຣໜ9ໝໆ"
    Dim strbegin As String = "ກຂຄງຈສຊຍດຕຖທນບປຜຝພຟມຢລວຫອຮຣໜໝ"
    ''' <summary>
    ''' snakekin counts idle Timer1 ticks, akkin counts consecutive wrong keys, miss counts misses,
    ''' and snktime counts snake_time ticks.
    ''' </summary>
    Dim snakekin, akkin, miss, score, snktime As Integer
    Private Sub game_kob_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        typed_gm = 0
        formwork = "game_kob"
        kob_boolean = False
        randomstring()
        With AxShockwaveFlash1
            .Stop()
            .Movie = Application.StartupPath & "\gamekob\aik_kinkob.dll"
        End With
        ' Clearing raises TextChanged on each label, and those handlers refill the labels from the
        ' start of the string just built.
        clearlabel()
    End Sub

    Sub randomstring()
        ' The reset keeps the pool and the loop length the same on every call; otherwise later
        ' calls would sample the previous shuffled result.
        kobtext = "ກແຂຶຄືງ$ຈ)ສ(ຊັຍເດ້ຕ່ຖ!ທ?ນ%ບົປໄຜຳຝະພາຟິມີຢຽລ-ວ/ຫຼ1ກູ2ຂຸ3ໂ4ຄ5ງ6ອໍ7ຮ8ຣໜ9ໝໆ"
        Dim strfirst, txtstr As String
        Dim i, j As Integer
        Dim rndx As New Random
        strfirst = strbegin(rndx.Next(0, strbegin.Length))
        txtstr = kobtext(rndx.Next(0, kobtext.Length))
        ' The first draw plus Length-1 more gives strfirst exactly strbegin.Length characters,
        ' drawn with replacement. For example, a 30-character pool yields 30 picks.
        For i = 0 To strbegin.Length - 2
            strfirst = strfirst & strbegin(rndx.Next(0, strbegin.Length))
        Next
        For j = 0 To kobtext.Length - 2
            txtstr = txtstr & kobtext(rndx.Next(0, kobtext.Length))
        Next
        kobtext = ""
        ' The result always starts with the strbegin picks, followed by kobtext.Length picks from
        ' the full pool.
        kobtext = strfirst & txtstr

    End Sub
    Sub getchartolb1()
        ' Each getter checks the length first, so an almost empty string leaves the later labels
        ' blank instead of throwing.
        If kobtext.Length > 0 Then
            Label1.Text = kobtext(0)
        End If
    End Sub
    Sub getchartolb2()
        If kobtext.Length > 1 Then
            Label2.Text = kobtext(1)
        End If
    End Sub
    Sub getchartolb3()
        If kobtext.Length > 2 Then
            Label3.Text = kobtext(2)
        End If
    End Sub
    Sub getchartolb4()
        If kobtext.Length > 3 Then
            Label4.Text = kobtext(3)
        End If
    End Sub
    Sub getchartolb5()
        If kobtext.Length > 4 Then
            Label5.Text = kobtext(4)
        End If
    End Sub
    Sub aik_kinkob()
        With AxShockwaveFlash1
            .Stop()
            .Movie = Application.StartupPath & "\gamekob\aik_kinkob.dll"
            .Play()
        End With
    End Sub
    Sub snake_kinkob()
        With AxShockwaveFlash1
            .Stop()
            .Movie = Application.StartupPath & "\gamekob\snake_kinkob.dll"
            .Play()
        End With
    End Sub
    Sub kob_pass()
        With AxShockwaveFlash1
            .Stop()
            .Movie = Application.StartupPath & "\gamekob\kob_pass.dll"
            .Play()
        End With
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        TextBox1.Focus()
        Timer1.Enabled = True
        ' kobtext is empty only after game_over or a finished game, so a resume keeps the current
        ' string.
        If kobtext = "" Then
            initial_game()
        End If
        Button1.Enabled = False
        kob_boolean = True
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dispose()
        menugame.MdiParent = Background
        menugame.Show()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Dispose()
        gethelp = "game_kob"
        introduction.MdiParent = Background
        introduction.Show()
    End Sub
    Sub initial_game()
        lbkobtai.Text = ""
        lbscore.Text = ""
        randomstring()
        getchartolb1()
        getchartolb2()
        getchartolb3()
        getchartolb4()
        getchartolb5()
    End Sub
    Sub clearlabel()
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
        Label5.Text = ""
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If kob_boolean Then
            converttolao(Asc(e.KeyChar))
            ' A match always tests index 0. This is reached only while kob_boolean is set, and the
            ' game stops as soon as the string is empty.
            If phasalao = kobtext(0) Then
                kob_pass()
                kobtext = kobtext.Remove(0, 1)
                ' Blanking the labels fires their TextChanged handlers, which shift the display
                ' left by one character.
                clearlabel()
                score += 1
                lbscore.Text = score
                ' Any key press, right or wrong, restarts the idle count that Timer1 uses.
                snakekin = 0
                akkin = 0
                playsound("kob.wav")
            Else
                playsound("phimphit.wav")
                akkin += 1
                typed_gm += 1
                ' A miss is counted on every second consecutive wrong key. Three wrong keys
                ' followed by a right one count one miss.
                If akkin = 2 Then
                    playsound("akkin.wav")
                    aik_kinkob()
                    akkin = 0
                    miss += 1
                    lbkobtai.Text = miss
                    If miss = 10 Then
                        game_over()
                        ' The exit skips the empty-string check, so game_over and gamefinish never
                        ' both run.
                        Exit Sub
                    End If
                End If
                snakekin = 0
            End If
            If kobtext = "" Then
                gamefinish()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The label handlers undo any outside change to the text by rewriting the label from kobtext.
    ''' </summary>
    Private Sub Label1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.TextChanged
        getchartolb1()
    End Sub

    Private Sub Label2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.TextChanged
        getchartolb2()
    End Sub

    Private Sub Label3_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.TextChanged
        getchartolb3()
    End Sub

    Private Sub Label4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label4.TextChanged
        getchartolb4()
    End Sub

    Private Sub Label5_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.TextChanged
        getchartolb5()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        snakekin += 1
        ' On the fifth idle tick, typing is locked and snake_time runs the pause shown in its own
        ' handler.
        If snakekin = 5 Then
            Timer1.Enabled = False
            TextBox1.Enabled = False
            snake_kinkob()
            snake_time.Enabled = True
            snakekin = 0
            miss += 1
            lbkobtai.Text = miss
            If miss = 10 Then
                game_over()
            End If
        End If
    End Sub
    Sub game_over()
        kob_boolean = False
        Timer1.Enabled = False
        Button1.Enabled = True
        typed_gm = 0
        ' Emptying kobtext is what makes the next Button1 click call initial_game.
        kobtext = ""
        score = 0
        miss = 0
        GameOver.Show()
    End Sub
    Sub gamefinish()
        kob_boolean = False
        Timer1.Enabled = False
        Button1.Enabled = True
        score = 0
        miss = 0
        MsgFinishGame.Show()
    End Sub
    Sub playsound(ByVal sound As String)
        If Not locksound.Checked Then
            ' The path is relative, so the file is looked up from the process's current directory.
            ' A missing file is skipped silently.
            If My.Computer.FileSystem.FileExists("sound\" & sound) Then
                My.Computer.Audio.Play("sound\" & sound)
            End If

        End If
    End Sub

    Private Sub locksound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles locksound.Click
        TextBox1.Focus()
    End Sub

    Private Sub locksound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles locksound.CheckedChanged
        TextBox1.Focus()
    End Sub

    Private Sub snake_time_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles snake_time.Tick
        snktime += 1
        ' snktime reaches 1 on the first tick, so the pause lasts one 1000 ms interval. The game
        ' timer comes back only if the timeout did not end the game.
        If snktime = 1 Then
            snktime = 0
            Timer1.Enabled = kob_boolean
            TextBox1.Enabled = True
            TextBox1.Focus()
            snake_time.Enabled = False
        End If
    End Sub
End Class
