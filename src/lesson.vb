''' <summary>
''' A Windows form for typing lessons. Load reads the lesson text into RichTextBox1 and copies it to
''' str. On each key press, converttolao produces phasalao, which is compared with str at the index
''' i. Typed characters turn blue or red, and i moves forward. The keys for the next expected
''' character are then lit orange, and the leftpoint and rightpoint markers are placed on the
''' keyboard drawing. FinishLesson is shown at the end of the text, and the navigation labels
''' dispose this form before showing another child of Background.
''' </summary>
Public Class lesson
    ''' <summary>
    ''' Index in str of the next character to check. It starts at 0. textcolor moves it forward by 1
    ''' and spacialtestchar by 2, whether the input was right or wrong, so a mistake is never
    ''' retyped. It also serves as the caret position.
    ''' </summary>
    Dim i As Integer = 0
    ''' <summary>
    ''' The lesson text is copied once, after loadtext fills the box. Every check and highlight
    ''' reads this copy, so colour and underline changes made in the box never affect what counts as
    ''' correct.
    ''' </summary>
    Dim str As String
    Private Sub lesson_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formwork = "lesson"
        ' loadtext must run before the next line copies the box into str. In the other order, str
        ' would hold the old or empty text and the first highlight would be wrong.
        loadtext(numlesson)
        str = RichTextBox1.Text
        ' Both markers start hidden so that only the ones kbsaracolor shows for the first
        ' character are visible.
        rightpoint.Hide()
        leftpoint.Hide()
        ' If str is empty, kbsaracolor takes neither branch, so nothing is lit and both markers
        ' stay hidden.
        kbsaracolor()
        ' This gives the box focus so that keystrokes reach RichTextBox1_KeyPress straight away.
        RichTextBox1.Select()
    End Sub
    ''' <summary>
    ''' Maps a lesson code to a text file under lessonstep2, relative to the working directory. It
    ''' reads the whole file and shows only the part before the first null character. For example,
    ''' "2.3" opens lessonstep2\lesson2.3.txt. The last code of each group (1.2, 2.7, 3.6, 4.7)
    ''' opens that group's shift file instead of a numbered one.
    ''' </summary>
    Public Sub loadtext(ByVal nt As String)         'ຟັງຊັ່ນ ໃສ່ຂໍ້ຄວາມ ຂອງບົດຮຽນທັງຫມົດ'
        ' Clearing first means a code matched by no Case leaves the box empty, not showing the
        ' previous lesson.
        RichTextBox1.Clear()
        Dim text As String
        Dim reader As System.IO.StreamReader
        Dim strArray() As String
        Select Case nt
            Case "1.1"
                reader = New System.IO.StreamReader("lessonstep2\lesson1.1.txt")
                text = reader.ReadToEnd()
                ' A file without a null character gives a one-element array, so strArray(0) is the
                ' whole file. Anything after the first null character is dropped.
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "1.2"
                reader = New System.IO.StreamReader("lessonstep2\lesson1shift.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)

            Case "2.1"
                reader = New System.IO.StreamReader("lessonstep2\lesson2.1.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "2.2"
                reader = New System.IO.StreamReader("lessonstep2\lesson2.2.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "2.3"
                reader = New System.IO.StreamReader("lessonstep2\lesson2.3.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)

            Case "2.4"
                reader = New System.IO.StreamReader("lessonstep2\lesson2.4.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "2.5"
                reader = New System.IO.StreamReader("lessonstep2\lesson2.5.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "2.6"
                reader = New System.IO.StreamReader("lessonstep2\lesson2.6.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)

            Case "2.7"
                ' The codes ending a group all use the shift file, so they are the only lessons
                ' whose files differ in name pattern.
                reader = New System.IO.StreamReader("lessonstep2\lesson2shift.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "3.1"
                reader = New System.IO.StreamReader("lessonstep2\lesson3.1.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "3.2"
                reader = New System.IO.StreamReader("lessonstep2\lesson3.2.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "3.3"
                reader = New System.IO.StreamReader("lessonstep2\lesson3.3.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "3.4"
                reader = New System.IO.StreamReader("lessonstep2\lesson3.4.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "3.5"
                reader = New System.IO.StreamReader("lessonstep2\lesson3.5.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "3.6"
                reader = New System.IO.StreamReader("lessonstep2\lesson3shift.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "4.1"
                reader = New System.IO.StreamReader("lessonstep2\lesson4.1.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "4.2"
                reader = New System.IO.StreamReader("lessonstep2\lesson4.2.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "4.3"
                reader = New System.IO.StreamReader("lessonstep2\lesson4.3.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)

            Case "4.4"
                reader = New System.IO.StreamReader("lessonstep2\lesson4.4.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "4.5"
                reader = New System.IO.StreamReader("lessonstep2\lesson4.5.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "4.6"
                reader = New System.IO.StreamReader("lessonstep2\lesson4.6.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
            Case "4.7"
                reader = New System.IO.StreamReader("lessonstep2\lesson4shift.txt")
                text = reader.ReadToEnd()
                strArray = text.Split(vbNullChar)
                RichTextBox1.Text = strArray(0)
        End Select
        ' reader is still Nothing when no Case matched, so the null-conditional call closes only a
        ' reader that was actually opened.
        reader?.Close()
    End Sub
    ''' <summary>
    ''' Checks a single input character against str(i). A match is coloured blue. A mismatch plays
    ''' the error sound and is coloured red, and a missed space is also underlined. Either way i
    ''' moves on by one, then the caret follows i and the key highlight is refreshed. When i is
    ''' already past the last index, only the caret and highlight are updated.
    ''' </summary>
    Public Sub textcolor() 'ຟັງຊັ່ນ ທີ່ເປັນໃຊ້ໃນການ ແຂວງສີຂອງຄາຣັກຕ້ອງ ແລະ ຜິດ'

        ' This keeps str(i) in range. RichTextBox1_KeyPress normally handles the last index
        ' itself, so this guard mainly covers presses after the text is exhausted.
        If i <= str.Length() - 1 Then
            If phasalao = str(i) Then
                ' Find returns the index of the matching character. Because str was copied from
                ' this box and the search starts at i, the index is i itself. Selecting one
                ' character there (Mono's Find selects nothing) makes SelectionColor colour only
                ' str(i).
                RichTextBox1.Select(RichTextBox1.Find(str(i), i, str.Length, RichTextBoxFinds.MatchCase), 1)
                RichTextBox1.SelectionColor = Color.Blue 'ຖາ້ຕອບຖກຸ'
                i = i + 1
                RichTextBox1.DeselectAll()
            Else
                playsound("phimphit.wav")
                ' A space has no glyph, so a red colour alone would not show the mistake.
                ' spacefail runs before i moves, so it underlines this same space.
                If str(i) = " " Then
                    spacefail()
                End If
                ' The mismatch is coloured the same way as a match, only red, so every position
                ' ends up either blue or red.
                RichTextBox1.Select(RichTextBox1.Find(str(i), i, str.Length, RichTextBoxFinds.MatchCase), 1)
                RichTextBox1.SelectionColor = Color.Red 'ຖາ້ຕອບຜິດ'
                ' i advances on a wrong key too. With str of length 5 and a miss at i=2, the next
                ' key is checked against str(3).
                i = i + 1
                RichTextBox1.DeselectAll()
            End If
        End If
        ' Placing the caret at i keeps the box's visible insertion point on the next expected
        ' character.
        RichTextBox1.SelectionStart = i
        kbsaracolor()
    End Sub
    ''' <summary>
    ''' Underlines the character at i using the box's current font with the Underline style. It
    ''' relies on i not yet having been advanced by its caller.
    ''' </summary>
    Public Sub spacefail()
        RichTextBox1.Select(RichTextBox1.Find(str(i), i, str.Length, RichTextBoxFinds.MatchCase), 1)
        RichTextBox1.SelectionFont = New Font(RichTextBox1.Font, FontStyle.Underline)
    End Sub
    ''' <summary>
    ''' Lights the on-screen keys for one character and places the finger markers. It only ever
    ''' paints orange, so defaultkbcolor must run first or keys from the previous character stay
    ''' lit. A character with no Case changes nothing, which leaves the keyboard grey and both
    ''' markers hidden after a reset.
    ''' </summary>
    Public Sub kbcolor(ByVal findkblao As Char) 'ທີ່ເປັນໃຊ້ໃນການໄຮໄລຕຄີຂອງຄາຣັກ'

        Select Case findkblao
            ' The only case that calls newpoleft. It is paired with btspacebar and lights no other
            ' key.
            Case ChrW(32)
                btspacebar.BackColor = Color.Orange
                newpoleft()
            ' In every case that lights btrightsift, newkoyright is also called, and every case
            ' that lights btleftsift also calls newkoyleft. The one exception is the case lighting
            ' btz with btrightsift, which moves no marker.
            Case ChrW(49)
                btrightsift.BackColor = Color.Orange
                bt1.BackColor = Color.Orange
                ' The two calls move different controls, rightpoint and leftpoint, so both stay
                ' visible. Two calls for the same side would keep only the later position.
                newkoyright()
                newkoyleft()
            Case ChrW(61)
                btleftsift.BackColor = Color.Orange
                btgor.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            Case ChrW(51)
                btrightsift.BackColor = Color.Orange
                bt3.BackColor = Color.Orange
                newkoyright()
                newnangleft()
            Case ChrW(52)
                btrightsift.BackColor = Color.Orange
                bt4.BackColor = Color.Orange
                newkoyright()
                newkangleft()
            Case ChrW(3788)
                btrightsift.BackColor = Color.Orange
                bt5.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            Case ChrW(53)
                btleftsift.BackColor = Color.Orange
                bt7.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case ChrW(3719)
                btgor.BackColor = Color.Orange
                newkoyright()
            Case ChrW(55)
                btleftsift.BackColor = Color.Orange
                bt9.BackColor = Color.Orange
                newkoyleft()
                newkangright()
            Case ChrW(56)
                btleftsift.BackColor = Color.Orange
                btzero.BackColor = Color.Orange
                newkoyleft()
                newnangright()
            Case ChrW(54)
                btleftsift.BackColor = Color.Orange
                bt8.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case ChrW(3745)
                btsmall.BackColor = Color.Orange
                newxyright()
            Case ChrW(3722)
                btunderscore.BackColor = Color.Orange
                newkoyright()
            Case ChrW(3779)
                btbig.BackColor = Color.Orange
                newkangright()
            Case ChrW(3741)
                btslash.BackColor = Color.Orange
                newnangright()
            Case ChrW(3714)
                btzero.BackColor = Color.Orange
                newnangright()
            Case ChrW(3746)
                bt1.BackColor = Color.Orange
                newkoyleft()
            Case ChrW(3743)
                bt2.BackColor = Color.Orange
                newkoyleft()
            Case ChrW(3778)
                bt3.BackColor = Color.Orange
                newnangleft()
            Case ChrW(3734)
                bt4.BackColor = Color.Orange
                newkangleft()
            Case ChrW(3768)
                bt5.BackColor = Color.Orange
                newxyleft()
            Case ChrW(3769)
                bt6.BackColor = Color.Orange
                newxyleft()
            Case ChrW(3716)
                bt7.BackColor = Color.Orange
                newxyright()
            Case ChrW(3733)
                bt8.BackColor = Color.Orange
                newxyright()
            Case ChrW(3720)
                bt9.BackColor = Color.Orange
                newkangright()
            Case ChrW(37)
                btleftsift.BackColor = Color.Orange
                btvor.BackColor = Color.Orange
                newkoyleft()
                newnangright()
            Case ChrW(3751)
                btvor.BackColor = Color.Orange
                newnangright()
            Case ChrW(3805)
                btleftsift.BackColor = Color.Orange
                btsmall.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case ChrW(3789)
                btequal.BackColor = Color.Orange
                newkoyright()
            Case ChrW(36)
                btleftsift.BackColor = Color.Orange
                btbig.BackColor = Color.Orange
                newkoyleft()
                newkangright()
            Case ChrW(41)
                btleftsift.BackColor = Color.Orange
                btslash.BackColor = Color.Orange
                newkoyleft()
                newnangright()
            Case ChrW(50)
                btrightsift.BackColor = Color.Orange
                bt2.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            Case ChrW(3759)
                btrightsift.BackColor = Color.Orange
                btc.BackColor = Color.Orange
                newkoyright()
                newnangleft()
            Case ChrW(46)
                btrightsift.BackColor = Color.Orange
                btd.BackColor = Color.Orange
                newkoyright()
                newnangleft()
            Case ChrW(44)
                btrightsift.BackColor = Color.Orange
                btf.BackColor = Color.Orange
                newkoyright()
                newkangleft()
            Case ChrW(58)
                btrightsift.BackColor = Color.Orange
                btg.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            Case ChrW(3786)
                btrightsift.BackColor = Color.Orange
                bth.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            Case ChrW(3758)
                btleftsift.BackColor = Color.Orange
                bti.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case ChrW(3787)
                btleftsift.BackColor = Color.Orange
                btj.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case ChrW(33)
                btleftsift.BackColor = Color.Orange
                btk.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case ChrW(63)
                btleftsift.BackColor = Color.Orange
                btl.BackColor = Color.Orange
                newkoyleft()
                newkangright()
            Case ChrW(3782)
                btleftsift.BackColor = Color.Orange
                btm.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case ChrW(3804)
                btleftsift.BackColor = Color.Orange
                bto.BackColor = Color.Orange
                newkoyleft()
                newkangright()
            Case ChrW(3773)
                btleftsift.BackColor = Color.Orange
                btp.BackColor = Color.Orange
                newkoyleft()
                newnangright()
            Case ChrW(95)
                btrightsift.BackColor = Color.Orange
                btr.BackColor = Color.Orange
                newkoyright()
                newkangleft()
            Case ChrW(59)
                btrightsift.BackColor = Color.Orange
                bts.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            Case ChrW(43)
                btrightsift.BackColor = Color.Orange
                btt.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            Case ChrW(120)
                btrightsift.BackColor = Color.Orange
                btv.BackColor = Color.Orange
                newkoyright()
                newkangleft()
            Case ChrW(48)
                btrightsift.BackColor = Color.Orange
                btw.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            Case ChrW(40)
                btrightsift.BackColor = Color.Orange
                btx.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            ' This case lights two keys but moves no marker, so after a reset both markers stay
            ' hidden for this character.
            Case ChrW(34)
                btrightsift.BackColor = Color.Orange
                btz.BackColor = Color.Orange
            Case ChrW(3738)
                btbor.BackColor = Color.Orange
                newkoyright()
            Case ChrW(92)
                btbackslash.BackColor = Color.Orange
                newkoyright()
            Case ChrW(3749)
                btlor.BackColor = Color.Orange
                newkoyright()
            Case ChrW(3772)
                btrightsift.BackColor = Color.Orange
                bt6.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            Case ChrW(57)
                btleftsift.BackColor = Color.Orange
                btunderscore.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            Case ChrW(42)
                btstar.BackColor = Color.Orange
                newkoyleft()
            Case ChrW(3761)
                bta.BackColor = Color.Orange
                newkoyleft()
            Case ChrW(3766)
                btb.BackColor = Color.Orange
                newxyleft()
            Case ChrW(3777)
                btc.BackColor = Color.Orange
                newnangleft()
            Case ChrW(3713)
                btd.BackColor = Color.Orange
                newnangleft()
            Case ChrW(3763)
                bte.BackColor = Color.Orange
                newnangleft()
            Case ChrW(3732)
                btf.BackColor = Color.Orange
                newkangleft()
            Case ChrW(3776)
                btg.BackColor = Color.Orange
                newxyleft()
            Case ChrW(3785)
                bth.BackColor = Color.Orange
                newxyleft()
            Case ChrW(3747)
                bti.BackColor = Color.Orange
                newxyright()
            Case ChrW(3784)
                btj.BackColor = Color.Orange
                newxyright()
            Case ChrW(3762)
                btk.BackColor = Color.Orange
                newxyright()
            Case ChrW(3754)
                btl.BackColor = Color.Orange
                newkangright()
            Case ChrW(3735)
                btm.BackColor = Color.Orange
                newxyright()
            Case ChrW(3767)
                btn.BackColor = Color.Orange
                newxyleft()
            Case ChrW(3737)
                bto.BackColor = Color.Orange
                newkangright()
            Case ChrW(3725)
                btp.BackColor = Color.Orange
                newnangright()
            Case ChrW(3771)
                btq.BackColor = Color.Orange
                newkoyleft()
            Case ChrW(3742)
                btr.BackColor = Color.Orange
                newkangleft()
            Case ChrW(3755)
                bts.BackColor = Color.Orange
                newkoyleft()
            Case ChrW(3760)
                btt.BackColor = Color.Orange
                newxyleft()
            Case ChrW(3765)
                btu.BackColor = Color.Orange
                newxyright()
            Case ChrW(3757)
                btv.BackColor = Color.Orange
                newkangleft()
            Case ChrW(3780)
                btw.BackColor = Color.Orange
                newkoyleft()
            Case ChrW(3739)
                btx.BackColor = Color.Orange
                newkoyleft()
            Case ChrW(3764)
                bty.BackColor = Color.Orange
                newxyleft()
            Case ChrW(3740)
                btz.BackColor = Color.Orange
                newkoyleft()
            Case ChrW(45)
                btleftsift.BackColor = Color.Orange
                btbor.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            Case ChrW(124)
                btleftsift.BackColor = Color.Orange
                btbackslash.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            Case ChrW(47)
                btlor.BackColor = Color.Orange
                btleftsift.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
        End Select
    End Sub
    ''' <summary>
    ''' Returns every key that kbcolor or kbsaracolor can paint to LightSlateGray and hides both
    ''' markers. Keys such as btback, bttab, btcapslock and btenter are never painted, so they are
    ''' not reset. The key press handler calls this before kbsaracolor so that only the next
    ''' character's keys are lit.
    ''' </summary>
    Public Sub defaultkbcolor() 'ທີ່ເປັນໃຊ້ໃນການຄືນສີ່ຂອງຄີບອດ ໃຫ້ເປັນສີເທົາ'
        bt1.BackColor = Color.LightSlateGray
        bt2.BackColor = Color.LightSlateGray
        bt3.BackColor = Color.LightSlateGray
        bt4.BackColor = Color.LightSlateGray
        bt5.BackColor = Color.LightSlateGray
        bt6.BackColor = Color.LightSlateGray
        bt7.BackColor = Color.LightSlateGray
        bt8.BackColor = Color.LightSlateGray
        bt9.BackColor = Color.LightSlateGray
        btzero.BackColor = Color.LightSlateGray
        btunderscore.BackColor = Color.LightSlateGray
        btequal.BackColor = Color.LightSlateGray
        btbackslash.BackColor = Color.LightSlateGray
        btstar.BackColor = Color.LightSlateGray
        btq.BackColor = Color.LightSlateGray
        btw.BackColor = Color.LightSlateGray
        bte.BackColor = Color.LightSlateGray
        btr.BackColor = Color.LightSlateGray
        btt.BackColor = Color.LightSlateGray
        bty.BackColor = Color.LightSlateGray
        btu.BackColor = Color.LightSlateGray
        bti.BackColor = Color.LightSlateGray
        bto.BackColor = Color.LightSlateGray
        btp.BackColor = Color.LightSlateGray
        btbor.BackColor = Color.LightSlateGray
        btlor.BackColor = Color.LightSlateGray
        bta.BackColor = Color.LightSlateGray
        bts.BackColor = Color.LightSlateGray
        btd.BackColor = Color.LightSlateGray
        btf.BackColor = Color.LightSlateGray
        btg.BackColor = Color.LightSlateGray
        bth.BackColor = Color.LightSlateGray
        btj.BackColor = Color.LightSlateGray
        btk.BackColor = Color.LightSlateGray
        btl.BackColor = Color.LightSlateGray
        btvor.BackColor = Color.LightSlateGray
        btgor.BackColor = Color.LightSlateGray
        btleftsift.BackColor = Color.LightSlateGray
        btz.BackColor = Color.LightSlateGray
        btx.BackColor = Color.LightSlateGray
        btc.BackColor = Color.LightSlateGray
        btv.BackColor = Color.LightSlateGray
        btb.BackColor = Color.LightSlateGray
        btn.BackColor = Color.LightSlateGray
        btm.BackColor = Color.LightSlateGray
        btsmall.BackColor = Color.LightSlateGray
        btbig.BackColor = Color.LightSlateGray
        btslash.BackColor = Color.LightSlateGray
        btrightsift.BackColor = Color.LightSlateGray
        btspacebar.BackColor = Color.LightSlateGray
        rightpoint.Hide()
        leftpoint.Hide()
    End Sub
    ''' <summary>
    ''' Chooses the highlight for position i. At the last index it lights kbcolor(str(i)). With at
    ''' least two characters left, it first checks whether str(i) and str(i+1) form one of the
    ''' listed pairs, which get their own key set; otherwise it falls back to kbcolor(str(i)). For
    ''' str of length 5: i=4 uses kbcolor, i=3 checks the pair str(3),str(4), and i=5 matches
    ''' neither branch and lights nothing.
    ''' </summary>
    Public Sub kbsaracolor() 'ທີ່ເປັນໃຊ້ໃນການຫາໄຮໄລຕ໌ ຄີ ຂອງ ສະຫະຣະ'
        If i = str.Length() - 1 Then
            kbcolor(str(i))
        ElseIf i <= str.Length() - 2 Then
            ' Both characters are read only after the ElseIf has confirmed that i+1 is within str.
            Dim stri As Char = str(i)
            Dim strk As Char = str(i + 1)
            ' These pairs are the ones the key press handler sends to spacialtestchar as
            ' two-character input. They are lit as one combined key set rather than from str(i)
            ' alone.
            If stri = "ິ" And strk = "້" Then
                btrightsift.BackColor = Color.Orange
                bty.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            ElseIf stri = "ີ" And strk = "້" Then
                btleftsift.BackColor = Color.Orange
                btu.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            ElseIf stri = "ຶ" And strk = "້" Then
                btrightsift.BackColor = Color.Orange
                btb.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            ElseIf stri = "ື" And strk = "້" Then
                btrightsift.BackColor = Color.Orange
                btn.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            ElseIf stri = "ຳ" And strk = "້" Then
                btrightsift.BackColor = Color.Orange
                bte.BackColor = Color.Orange
                newnangleft()
                newkoyright()
            ElseIf stri = "ໍ" And strk = "່" Then
                btleftsift.BackColor = Color.Orange
                btequal.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            ElseIf stri = "ັ" And strk = "້" Then
                btrightsift.BackColor = Color.Orange
                bta.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            ElseIf stri = "ົ" And strk = "້" Then
                btrightsift.BackColor = Color.Orange
                btq.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            ElseIf stri = "ຫ" And strk = "ຼ" Then
                btstar.BackColor = Color.Orange
                btrightsift.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            Else
                kbcolor(str(i))
            End If
        End If
    End Sub
    ''' <summary>
    ''' Returns the first two characters of um in swapped order, so "ab" gives "ba". Any characters
    ''' after the second are dropped, and um must have at least two characters.
    ''' </summary>
    Public Function saraummaitoo(ByVal um As String) As String 'ທີ່ເປັນໃຊ້ໃນການກອງວ່າ ຄາຣັກຖກືຖ້ໄມ ເຊັ່ນ ຜົວ'
        Return um(1) + um(0)
    End Function
    ''' <summary>
    ''' Checks a two-character input against str(i) and str(i+1) together. Both positions turn blue
    ''' on a match, or red with the error sound on a mismatch, and i moves on by 2 either way. The
    ''' caller must make sure i+1 is a valid index, which the key press handler does with its length
    ''' test.
    ''' </summary>
    Public Sub spacialtestchar(ByVal getstring As String, ByVal positionchar As Integer)
        ' Only this one literal pair is reordered, through saraummaitoo, before comparing. The
        ' same two characters then match str when they are stored in the opposite order to the one
        ' the input produced.
        If getstring = "້ຳ" Then
            getstring = saraummaitoo(getstring)
        End If
        ' Concatenating the two Chars builds a two-character string, so the whole pair must match.
        ' Getting one character right still colours both red.
        If getstring = str(i) + str(i + 1) Then
            RichTextBox1.Select(RichTextBox1.Find(str(i), i, str.Length, RichTextBoxFinds.MatchCase), 1)
            RichTextBox1.SelectionColor = Color.Blue
            RichTextBox1.Select(RichTextBox1.Find(str(i + 1), i + 1, str.Length, RichTextBoxFinds.MatchCase), 1)
            RichTextBox1.SelectionColor = Color.Blue
            ' Advancing by 2 keeps i aligned with the start of the next unit, so a pair is never
            ' checked again half-way through.
            i = i + 2
            RichTextBox1.DeselectAll()
        Else
            playsound("phimphit.wav")
            RichTextBox1.Select(RichTextBox1.Find(str(i), i, str.Length, RichTextBoxFinds.MatchCase), 1)
            RichTextBox1.SelectionColor = Color.Red
            RichTextBox1.Select(RichTextBox1.Find(str(i + 1), i + 1, str.Length, RichTextBoxFinds.MatchCase), 1)
            RichTextBox1.SelectionColor = Color.Red
            i = i + 2
            RichTextBox1.DeselectAll()
        End If
        ' The key press handler resets the keyboard and calls kbsaracolor again right after this
        ' returns, so the final highlight comes from that later call.
        kbsaracolor()
    End Sub
    ''' <summary>
    ''' Each new...left method moves the single leftpoint control and each new...right method moves
    ''' rightpoint, always to fixed form coordinates. These positions are tied to where the keyboard
    ''' buttons sit on the form, so moving the buttons means updating these points.
    ''' </summary>
    Public Sub newpoleft()
        leftpoint.Show()
        ' The marker is shown before it is moved, but both happen in the same call, so only the
        ' final position is painted.
        leftpoint.Location = New Point(299, 404)
    End Sub
    Public Sub newxyleft()
        leftpoint.Show()
        leftpoint.Location = New Point(257, 329)
    End Sub
    Public Sub newkangleft()
        leftpoint.Show()
        leftpoint.Location = New Point(229, 317)
    End Sub
    Public Sub newnangleft()
        leftpoint.Show()
        leftpoint.Location = New Point(210, 334)
    End Sub
    Public Sub newkoyleft()
        leftpoint.Show()
        leftpoint.Location = New Point(191, 366)
    End Sub
    ''' <summary>
    ''' Places rightpoint at the lower right position, the mirror of newpoleft.
    ''' </summary>
    Public Sub newporight()
        rightpoint.Show()
        rightpoint.Location = New Point(346, 400)
    End Sub
    Public Sub newxyright()
        rightpoint.Show()
        rightpoint.Location = New Point(391, 330)
    End Sub
    Public Sub newkangright()
        rightpoint.Show()
        rightpoint.Location = New Point(421, 319)
    End Sub
    Public Sub newnangright()
        rightpoint.Show()
        rightpoint.Location = New Point(441, 333)
    End Sub
    ''' <summary>
    ''' This is the right-side partner of newkoyleft. kbcolor calls both for several shifted
    ''' characters so that one marker appears on each hand.
    ''' </summary>
    Public Sub newkoyright()
        rightpoint.Show()
        rightpoint.Location = New Point(462, 366)
    End Sub

    ''' <summary>
    ''' Asc turns the typed key into a character code, and converttolao leaves the matching text in
    ''' phasalao, which the checks below compare with str. The last index is handled here directly:
    ''' i is not advanced and the lesson ends. Every other position is passed to textcolor or
    ''' spacialtestchar, and the keyboard highlight is rebuilt.
    ''' </summary>
    Private Sub RichTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress
        converttolao(Asc(e.KeyChar))
        ' For str of length 10, this branch runs when i=9. A two-character input here is compared
        ' with the single character str(9) and so always counts as wrong.
        If i = str.Length() - 1 Then
            If phasalao = str(i) Then
                RichTextBox1.Select(RichTextBox1.Find(str(i), i, str.Length, RichTextBoxFinds.MatchCase), 1)
                RichTextBox1.SelectionColor = Color.Blue 'ຖາ້ຕອບຖກຸ'
                RichTextBox1.DeselectAll()
            Else
                RichTextBox1.Select(RichTextBox1.Find(str(i), i, str.Length, RichTextBoxFinds.MatchCase), 1)
                RichTextBox1.SelectionColor = Color.Red 'ຖາ້ຕອບຜິດ'
                RichTextBox1.DeselectAll()
                playsound("phimphit.wav")
            End If
            ' The lesson ends on this key whether it was right or wrong. defaultkbcolor clears the
            ' keyboard, and kbsaracolor is not called, so nothing stays lit.
            FinishLesson.Show()
            defaultkbcolor()
        Else
            ' Input of one character is checked with textcolor, two characters with
            ' spacialtestchar while two are still to come. Any other input checks nothing, leaves
            ' i where it is and only refreshes the highlight.
            If phasalao.Length() = 1 Then
                textcolor()
            ElseIf phasalao.Length() = 2 And i <= str.Length() - 2 Then
                spacialtestchar(phasalao, i)
                ' A pair that ends the text finishes the lesson, as the last character does.
                If i = str.Length() Then
                    FinishLesson.Show()
                End If
            End If
            ' The reset must come before kbsaracolor. In the other order, the new highlight would
            ' be painted grey straight away.
            defaultkbcolor()
            kbsaracolor()
        End If
    End Sub
    ''' <summary>
    ''' Every on-screen key handler only returns focus to RichTextBox1. Clicking a drawn key types
    ''' nothing and does not take keyboard input away from the lesson.
    ''' </summary>
    Private Sub btstar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btstar.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bt1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt1.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bt2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt2.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bt3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt3.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bt4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt4.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bt5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt5.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bt6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt6.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bt7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt7.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bt8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt8.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bt9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt9.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btzero_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btzero.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btunderscore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btunderscore.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btequal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btequal.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btbackslash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btbackslash.Click
        RichTextBox1.Focus()
    End Sub
    ''' <summary>
    ''' btback and bttab are never lit by the highlight methods. They only take part in returning
    ''' focus.
    ''' </summary>
    Private Sub btback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btback.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bttab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttab.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btq_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btq.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btw.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bte_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bte.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btr.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btt.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bty_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bty.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btu.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bti_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bti.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bto_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bto.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btp.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btbor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btbor.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btlor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btlor.Click
        RichTextBox1.Focus()
    End Sub
    ''' <summary>
    ''' btcapslock follows the same rule: a click only gives focus back to the box.
    ''' </summary>
    Private Sub btcapslock_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btcapslock.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bta_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bta.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bts.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btd.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btf_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btf.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btg.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub bth_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bth.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btj.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btk.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btl.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btvor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btvor.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btgor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btgor.Click
        RichTextBox1.Focus()
    End Sub
    ''' <summary>
    ''' btenter is a focus handler only. The lesson text is checked character by character, and
    ''' Enter is not among the characters kbcolor lights.
    ''' </summary>
    Private Sub btenter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btenter.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btleftsift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btleftsift.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btz_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btz.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btx.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btc.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btv.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btb.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btm_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btm.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btsmall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btsmall.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btbig_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btbig.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btslash_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btslash.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btrightsift_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btrightsift.Click
        RichTextBox1.Focus()
    End Sub
    ''' <summary>
    ''' The modifier and system keys below are drawn but never lit. They exist so that a click
    ''' anywhere on the keyboard returns focus to the box.
    ''' </summary>
    Private Sub btleftcontrol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btleftcontrol.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btwindowsleft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btwindowsleft.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btleftAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btleftAlt.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btspacebar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btspacebar.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btrightAlt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btrightAlt.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btRightclick_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btRightclick.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btwindowsRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btwindowsRight.Click
        RichTextBox1.Focus()
    End Sub
    Private Sub btrightcontrol_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btrightcontrol.Click
        RichTextBox1.Focus()
    End Sub
    ''' <summary>
    ''' Each navigation label disposes this form before showing its target as an MDI child of
    ''' Background. The lesson's progress in i and its colouring are discarded.
    ''' </summary>
    Private Sub Lbindex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbindex.Click
        Me.Dispose()
        Form1.MdiParent = Background
        Form1.Show()
    End Sub
    Private Sub lbbacklesson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbbacklesson.Click
        Me.Dispose()
        lessonstep.MdiParent = Background
        lessonstep.Show()
    End Sub
    Private Sub lbgame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbgame.Click
        Me.Dispose()
        menugame.MdiParent = Background
        menugame.Show()
    End Sub
    Private Sub lbintro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbintro.Click
        Me.Dispose()
        ' gethelp is set before introduction is shown, so any code introduction runs while loading
        ' sees this value.
        gethelp = "typing"
        introduction.MdiParent = Background
        introduction.Show()
    End Sub
    Private Sub lbexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbexit.Click
        ' This form is only disabled, not disposed, while MessageExit is shown, so the lesson and
        ' its progress stay in place behind the message.
        Me.Enabled = False
        MessageExit.Show()
    End Sub
    Private Sub Lbtypingtext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbtypingtext.Click
        Me.Dispose()
        MenuTypingText.MdiParent = Background
        MenuTypingText.Show()
    End Sub
    ''' <summary>
    ''' Plays a file from the sound folder, relative to the working directory. Nothing plays when
    ''' locksound is checked or the file does not exist, so a missing sound never stops the lesson.
    ''' </summary>
    Public Sub playsound(ByVal s As String)
        If locksound.Checked = False Then
            If My.Computer.FileSystem.FileExists("sound\" + s) Then
                ' My.Computer.Audio.Play plays in the background by default, so typing continues
                ' while the error sound plays.
                My.Computer.Audio.Play("sound\" + s)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Clicking or toggling the sound checkbox would otherwise take focus away, and key presses
    ''' would no longer reach RichTextBox1_KeyPress.
    ''' </summary>
    Private Sub locksound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles locksound.Click
        RichTextBox1.Focus()
    End Sub
    ''' <summary>
    ''' CheckedChanged also returns focus, so changing the checkbox by any means sends typing back
    ''' to the box.
    ''' </summary>
    Private Sub locksound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles locksound.CheckedChanged
        RichTextBox1.Focus()
    End Sub
End Class
