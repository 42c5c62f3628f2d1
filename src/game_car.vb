Public Class game_car
    ''' <summary>
    ''' Character pool that randomstring samples from; after each call it instead holds the target
    ''' text, which shrinks from the front as keys are matched.
    ''' </summary>
    Dim cartext As String = "ກແຂຶຄືງ$ຈ)ສ(ຊັຍເດ້ຕ່ຖ!ທ?ນ%ບົປໄຜຳຝະພາຟິມີຢຽລ-ວ/ຫຼ1ກູ2ຂຸ3ໂ4ຄ5ງ6ອໍ7ຮ8ຣໜ9ໝໆ"
    ''' <summary>
    ''' Pool for the opening part of the target text; its length fixes how many characters that part
    ''' gets.
    ''' </summary>
    Dim strbegin As String = "ກຂຄງຈສຊຍດຕຖທນບປຜຝພຟມຢລວຫອຮຣໜໝ"
    ''' <summary>
    ''' Countdown state for Timer1: 60 seconds with 4 minutes gives 5 × 60 = 300 ticks before time
    ''' runs out.
    ''' </summary>
    Dim second As Integer = 60
    Dim minute As Integer = 4
    Dim score As Integer
    ''' <summary>
    ''' Count of wrong keys; it also selects the image shown by body.
    ''' </summary>
    Dim blood As Integer
    Private Sub game_car_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formwork = "game_car"
        ' Keeps TextBox1_KeyPress inactive until btstart_Click sets the flag.
        car_boolean = False
        loadflash("accidentcar.dll")
        btstart.Focus()
        TextBox1.Enabled = False
        randomstring()
        clearlabel()
        defaultbody()
    End Sub
    Public Sub randomstring()
        cartext = "ກແຂຶຄືງ$ຈ)ສ(ຊັຍເດ້ຕ່ຖ!ທ?ນ%ບົປໄຜຳຝະພາຟິມີຢຽລ-ວ/ຫຼ1ກູ2ຂຸ3ໂ4ຄ5ງ6ອໍ7ຮ8ຣໜ9ໝໆ"
        Dim rd As New Random
        ' Characters are drawn with replacement, so repeats are expected and the result length is
        ' strbegin.Length + pool length, however the draws fall.
        Dim begin As String = strbegin(rd.Next(0, strbegin.Length))
        Dim txtstr As String = cartext(rd.Next(0, cartext.Length))
        For x As Integer = 0 To strbegin.Length - 2
            begin += strbegin(rd.Next(0, strbegin.Length))
        Next
        For i As Integer = 0 To cartext.Length - 2
            txtstr += cartext(rd.Next(0, cartext.Length))
        Next
        cartext = ""
        cartext = begin + txtstr
    End Sub
    Public Sub getchartolb1()
        ' Each getchartolbN shows the character at index N-1 and leaves its label unchanged once
        ' the text is shorter than N.
        If cartext.Length > 0 Then
            Label1.Text = cartext(0)
        End If
    End Sub
    Public Sub getchartolb2()
        If cartext.Length > 1 Then
            Label2.Text = cartext(1)
        End If
    End Sub
    Public Sub getchartolb3()
        If cartext.Length > 2 Then
            Label3.Text = cartext(2)
        End If
    End Sub
    Public Sub getchartolb4()
        If cartext.Length > 3 Then
            Label4.Text = cartext(3)
        End If
    End Sub
    Public Sub getchartolb5()
        If cartext.Length > 4 Then
            Label5.Text = cartext(4)
        End If
    End Sub
    Public Sub initial_game()
        lbtime.Text = ""
        lbscore.Text = ""
        randomstring()
        getchartolb1()
        getchartolb2()
        getchartolb3()
        getchartolb4()
        getchartolb5()
    End Sub

    Public Sub clearlabel()
        Label1.Text = ""
        Label2.Text = ""
        Label3.Text = ""
        Label4.Text = ""
        Label5.Text = ""
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If car_boolean Then
            converttolao(Asc(e.KeyChar))
            ' Only the first remaining character counts; a match removes it, so the next key is
            ' checked against the old second character.
            If phasalao = cartext(0) Then
                cartext = cartext.Remove(0, 1)
                ' Clearing the labels fires their TextChanged handlers, which refill them from the
                ' shortened cartext; this is how the five visible characters advance.
                clearlabel()
                score = score + 1
                lbscore.Text = score
            Else
                playsound("phimphit.wav")
                typed_gm += 1
                blood = blood + 1
                ' Shows image blood.jpg, so misses 1 to 19 show 1.jpg to 19.jpg before the game
                ' ends.
                body(blood)
                If blood = 19 Then
                    blood = 0
                    game_over()
                    ' game_over empties cartext, so without this Return the empty check below
                    ' would also call gamefinish.
                    Return
                End If
            End If
            If cartext = "" Then
                gamefinish()
            End If
        End If
    End Sub
    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.TextChanged
        getchartolb1()
    End Sub
    Private Sub Label2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.TextChanged
        getchartolb2()
    End Sub
    Private Sub Label3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.TextChanged
        getchartolb3()
    End Sub
    Private Sub Label4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label4.TextChanged
        getchartolb4()
    End Sub
    Private Sub Label5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.TextChanged
        getchartolb5()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Seconds drop before display, so the first tick shows 4:59; values are not zero-padded,
        ' for example 3:5.
        second = second - 1
        lbtime.Text = minute & ":" & second & " ນາທີ"
        If second = 0 Then
            If minute = 0 And second = 0 Then
                Timer1.Enabled = False
                If cartext.Length() = 0 Then
                    gamefinish()
                ElseIf cartext.Length() > 0 Then
                    game_over()
                End If
            Else
                ' Resetting to 60 means a minute's zero is never shown, for example 4:1 is
                ' followed by 3:59.
                minute = minute - 1
                second = 60
            End If
        End If
    End Sub
    Public Sub game_over()
        car_boolean = False
        btstart.Enabled = True
        Timer1.Enabled = False
        typed_gm = 0
        ' An empty cartext makes the next btstart_Click build a new string through initial_game.
        cartext = ""
        score = 0
        blood = 0
        minute = 4
        second = 60
        loadflash("stopcar.dll")
        GameOver.Show()
    End Sub
    Public Sub body(ByVal b As Integer)
        ' The previous image is disposed before loading the next file, which needs an image
        ' already set, as defaultbody does at load.
        Panelbody.BackgroundImage.Dispose()
        Panelbody.BackgroundImage = Image.FromFile(IO.Path.Combine("gamecar", b & ".jpg"))
    End Sub
    Public Sub defaultbody()
        Panelbody.BackgroundImage = Image.FromFile(IO.Path.Combine("gamecar", "0.jpg"))
        picturebody.BackgroundImage = Image.FromFile(IO.Path.Combine("gamecar", "body.gif"))
    End Sub

    Public Sub gamefinish()
        ' cartext is not reset here, but both callers only reach this method once cartext is
        ' empty.
        kob_boolean = False
        car_boolean = False
        Timer1.Enabled = False
        btstart.Enabled = True
        score = 0
        blood = 0
        second = 60
        minute = 4
        Panel3.Hide()
        loadflash("hospitalcar.dll")
        MsgFinishGame.Show()
    End Sub
    Public Sub playsound(ByVal sound As String)
        If locksound.Checked = False Then
            ' The relative path resolves against the current directory, unlike loadflash, which
            ' builds its path from Application.StartupPath.
            If My.Computer.FileSystem.FileExists("sound\" & sound) Then
                My.Computer.Audio.Play("sound\" & sound)
            End If
        End If
    End Sub
    Private Sub locksound_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles locksound.Click
        ' Returns focus to the typing box so clicking the sound checkbox does not interrupt input.
        TextBox1.Focus()
    End Sub

    Private Sub locksound_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles locksound.CheckedChanged
        TextBox1.Focus()
    End Sub

    Private Sub btstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btstart.Click
        car_boolean = True
        loadflash("drivingcar.dll")
        TextBox1.Enabled = True
        ' On the first start after load, the string made in game_car_Load is used as it is,
        ' without calling initial_game.
        If cartext = "" Then
            initial_game()
        End If
        btstart.Enabled = False
        Timer1.Enabled = True
        TextBox1.Focus()
    End Sub
    Public Sub loadflash(ByVal fls As String)
        With AxShockwaveFlash1
            ' Stopping before changing Movie switches to the new animation file from the gamecar
            ' folder and plays it from its start.
            .Stop()
            .Movie = Application.StartupPath & "\gamecar\" & fls
            .Play()
        End With
    End Sub
    Private Sub btexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btexit.Click
        ' The form is disposed before menugame is shown as an MDI child of Background.
        Me.Dispose()
        menugame.MdiParent = Background
        menugame.Show()
    End Sub
    Private Sub btintroduce_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btintroduce.Click
        Me.Dispose()
        gethelp = "game_car"
        introduction.MdiParent = Background
        introduction.Show()
    End Sub
End Class
