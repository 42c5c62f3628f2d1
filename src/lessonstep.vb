''' <summary>
''' Runs one typing drill. The lesson key in numlesson picks a text file, each line of that file is
''' shown one character per label, and the on-screen keyboard lights the key and finger position for
''' the character expected next. Each key press is converted with converttolao and compared with
''' strlao. A match moves k on, while a miss turns the current label red and plays a sound. After a
''' line has been typed through twice, the next line is read from stread, and at end of file the
''' form disposes itself and shows the lesson form. The label links dispose the form and open
''' another form under the Background MDI parent.
''' </summary>
Public Class lessonstep

    ''' <summary>
    ''' The one reader for the lesson file; loadtext assigns it, and the key handler's Peek and
    ''' ReadLine calls advance it.
    ''' </summary>
    Dim stread As System.IO.StreamReader
    Dim getpath As String
    ''' <summary>
    ''' The line being typed. Its characters fill Label1 to Label5, and its length decides when a
    ''' pass through the line ends.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' Text expected at the current position. Each converted key press is compared with it, and
    ''' kbsaracolor uses it to choose which keys to light.
    ''' </summary>
    Dim strlao As String
    ''' <summary>
    ''' Only read in Load, where it is still 0, so the first label starts out highlighted.
    ''' </summary>
    Dim i As Integer
    ''' <summary>
    ''' Counts completed passes through the current line. At 2 the next line is read and the count
    ''' returns to 0, so each line is typed twice.
    ''' </summary>
    Dim hop As Integer
    ''' <summary>
    ''' Zero-based position within str of the character to type next; it also picks which label is
    ''' highlighted or marked red.
    ''' </summary>
    Dim k As Integer

    Private Sub lessonstep_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formwork = "lessonstep"
        ' A lesson key with no Case in getlesson gives Nothing here, and the StreamReader in
        ' loadtext then throws.
        getpath = getlesson(numlesson)
        loadtext(getpath)
        ' An empty file has already closed this form.
        If IsDisposed Then
            Exit Sub
        End If
        ' Position 0 is expected first, so the expected text comes from Label1, which loadtext has
        ' just filled.
        strlao = Label1.Text
        setcolorlb(i)
        getchartolb(str)
        ' Keys are reset before kbsaracolor so that only the first character's highlight is
        ' showing.
        defaultkbcolor()
        kbsaracolor(strlao)
        ' Focus goes to TextBox1 because its KeyPress handler drives the whole drill.
        TextBox1.Focus()

    End Sub
    Private Sub lessonstep_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Disposed
        ' The null-conditional call covers disposal when no reader was ever assigned.
        stread?.Close()
    End Sub
    ''' <summary>
    ''' Maps a lesson key such as "2.3" to a relative file path, resolved against the process's
    ''' current directory. The last key of each chapter maps to its shift file rather than a
    ''' numbered one. A key with no Case returns Nothing.
    ''' </summary>
    Public Function getlesson(ByVal nl As String) As String
        Select Case nl
            Case "1.1"
                getlesson = "lessonstep1\lesson1\ls1.1.txt"
            Case "1.2"
                getlesson = "lessonstep1\lesson1\ls1shift.txt"
            Case "2.1"
                getlesson = "lessonstep1\lesson2\ls2.1.txt"
            Case "2.2"
                getlesson = "lessonstep1\lesson2\ls2.2.txt"
            Case "2.3"
                getlesson = "lessonstep1\lesson2\ls2.3.txt"
            Case "2.4"
                getlesson = "lessonstep1\lesson2\ls2.4.txt"
            Case "2.5"
                getlesson = "lessonstep1\lesson2\ls2.5.txt"
            Case "2.6"
                getlesson = "lessonstep1\lesson2\ls2.6.txt"
            Case "2.7"
                getlesson = "lessonstep1\lesson2\ls2shift.txt"
            Case "3.1"
                getlesson = "lessonstep1\lesson3\ls3.1.txt"
            Case "3.2"
                getlesson = "lessonstep1\lesson3\ls3.2.txt"
            Case "3.3"
                getlesson = "lessonstep1\lesson3\ls3.3.txt"
            Case "3.4"
                getlesson = "lessonstep1\lesson3\ls3.4.txt"
            Case "3.5"
                getlesson = "lessonstep1\lesson3\ls3.5.txt"
            Case "3.6"
                getlesson = "lessonstep1\lesson3\ls3shift.txt"
            Case "4.1"
                getlesson = "lessonstep1\lesson4\ls4.1.txt"
            Case "4.2"
                getlesson = "lessonstep1\lesson4\ls4.2.txt"
            Case "4.3"
                getlesson = "lessonstep1\lesson4\ls4.3.txt"
            Case "4.4"
                getlesson = "lessonstep1\lesson4\ls4.4.txt"
            Case "4.5"
                getlesson = "lessonstep1\lesson4\ls4.5.txt"
            Case "4.6"
                getlesson = "lessonstep1\lesson4\ls4.6.txt"
            Case "4.7"
                getlesson = "lessonstep1\lesson4\ls4shift.txt"
        End Select
    End Function
    ''' <summary>
    ''' Sets strlao from the label at position sets, where 0 to 3 read Label1 to Label4. Position 4
    ''' yields a single space instead of Label5's text, so the fifth character typed must convert to
    ''' a space. Any other value leaves strlao as it was.
    ''' </summary>
    Sub setstrlao(ByVal sets As Integer)
        Select Case sets
            Case 0
                strlao = Label1.Text
            Case 1
                strlao = Label2.Text
            Case 2
                strlao = Label3.Text
            Case 3
                strlao = Label4.Text
            Case 4
                strlao = " "
        End Select
    End Sub
    ''' <summary>
    ''' Opens the file and shows its first line. The reader stays open in stread until the form is
    ''' disposed, because the key handler reads the later lines from it. An empty file sends the
    ''' user straight back to the lesson menu.
    ''' </summary>
    Public Sub loadtext(ByVal textname As String)
        ' The path is relative, so the file is looked up from the current directory; a missing
        ' file makes this constructor throw.
        stread = New System.IO.StreamReader(textname)
        ' Peek returns -1 when nothing is left to read, which right after opening means the file
        ' is empty.
        If (stread.Peek < 0) Then
            ' Disposing runs the Disposed handler, which closes the reader just opened. Load then
            ' sees IsDisposed and stops.
            Dispose()
            lesson.MdiParent = Background
            lesson.Show()
        Else
            ' Only the first line is read now; later lines come only after the current one has
            ' been typed twice.
            str = stread.ReadLine
            getchartolb(str)
        End If
    End Sub
    ''' <summary>
    ''' Converts each character of sl with converttolao and writes the resulting phasalao to the
    ''' label for its position. Only positions 0 to 4 have labels, so characters past the fifth are
    ''' converted but not shown. Labels past the end of a shorter line keep their old text: after a
    ''' five-character line, a three-character line overwrites Label1 to Label3 and leaves Label4
    ''' and Label5 unchanged.
    ''' </summary>
    Public Sub getchartolb(ByVal sl As String)

        For j As Integer = 0 To sl.Length - 1 Step 1
            ' Asc gives the character's code, and converttolao leaves its result in phasalao,
            ' which is read straight after the call.
            converttolao(Asc(sl(j)))
            Dim chartolao = phasalao
            Select Case j
                Case 0
                    Label1.Text = chartolao
                Case 1
                    Label2.Text = chartolao
                Case 2
                    Label3.Text = chartolao
                Case 3
                    Label4.Text = chartolao
                Case 4
                    Label5.Text = chartolao
            End Select
        Next
    End Sub
    ''' <summary>
    ''' Lights the on-screen key or keys for one expected character and moves the finger markers.
    ''' Plain characters light one key and move one marker. Characters that need shift also light a
    ''' shift button, and most of those cases move a marker for each hand. A character with no Case
    ''' changes nothing. The caller must reset colors first, because this method only turns keys
    ''' orange and never back.
    ''' </summary>
    Public Sub kbcolor(ByVal findkblao As Char)

        Select Case findkblao

            ' The space bar case moves only the left marker.
            Case " "
                btspacebar.BackColor = Color.Orange
                newpoleft()
            ' In a shifted case, a shift button is lit alongside the key, and two marker helpers
            ' are called, one per hand.
            Case "1"
                btrightsift.BackColor = Color.Orange
                bt1.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            Case "="
                btleftsift.BackColor = Color.Orange
                btgor.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            Case "3"
                btrightsift.BackColor = Color.Orange
                bt3.BackColor = Color.Orange
                newkoyright()
                newnangleft()
            Case "4"
                btrightsift.BackColor = Color.Orange
                bt4.BackColor = Color.Orange
                newkoyright()
                newkangleft()
            Case "໌"
                btrightsift.BackColor = Color.Orange
                bt5.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            Case "5"
                btleftsift.BackColor = Color.Orange
                bt7.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case "ງ"
                btgor.BackColor = Color.Orange
                newkoyright()
            Case "7"
                btleftsift.BackColor = Color.Orange
                bt9.BackColor = Color.Orange
                newkoyleft()
                newkangright()
            Case "8"
                btleftsift.BackColor = Color.Orange
                btzero.BackColor = Color.Orange
                newkoyleft()
                newnangright()
            Case "6"
                btleftsift.BackColor = Color.Orange
                bt8.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case "ມ"
                btsmall.BackColor = Color.Orange
                newxyright()
            Case "ຊ"
                btunderscore.BackColor = Color.Orange
                newkoyright()
            Case "ໃ"
                btbig.BackColor = Color.Orange
                newkangright()
            Case "ຝ"
                btslash.BackColor = Color.Orange
                newnangright()
            Case "ຂ"
                btzero.BackColor = Color.Orange
                newnangright()
            Case "ຢ"
                bt1.BackColor = Color.Orange
                newkoyleft()
            Case "ຟ"
                bt2.BackColor = Color.Orange
                newkoyleft()
            Case "ໂ"
                bt3.BackColor = Color.Orange
                newnangleft()
            Case "ຖ"
                bt4.BackColor = Color.Orange
                newkangleft()
            Case "ຸ"
                bt5.BackColor = Color.Orange
                newxyleft()
            Case "ູ"
                bt6.BackColor = Color.Orange
                newxyleft()
            Case "ຄ"
                bt7.BackColor = Color.Orange
                newxyright()
            Case "ຕ"
                bt8.BackColor = Color.Orange
                newxyright()
            Case "ຈ"
                bt9.BackColor = Color.Orange
                newkangright()
            Case "%"
                btleftsift.BackColor = Color.Orange
                btvor.BackColor = Color.Orange
                newkoyleft()
                newnangright()
            Case "ວ"
                btvor.BackColor = Color.Orange
                newnangright()
            Case "ໝ"
                btleftsift.BackColor = Color.Orange
                btsmall.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case "ໍ"
                btequal.BackColor = Color.Orange
                newkoyright()
            Case "$"
                btleftsift.BackColor = Color.Orange
                btbig.BackColor = Color.Orange
                newkoyleft()
                newkangright()
            Case ")"
                btleftsift.BackColor = Color.Orange
                btslash.BackColor = Color.Orange
                newkoyleft()
                newnangright()
            Case "2"
                btrightsift.BackColor = Color.Orange
                bt2.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            Case "ຯ"
                btrightsift.BackColor = Color.Orange
                btc.BackColor = Color.Orange
                newkoyright()
                newnangleft()
            Case "."
                btrightsift.BackColor = Color.Orange
                btd.BackColor = Color.Orange
                newkoyright()
                newnangleft()
            Case ","
                btrightsift.BackColor = Color.Orange
                btf.BackColor = Color.Orange
                newkoyright()
                newkangleft()
            Case ":"
                btrightsift.BackColor = Color.Orange
                btg.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            Case "໊"
                btrightsift.BackColor = Color.Orange
                bth.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            Case "ຮ"
                btleftsift.BackColor = Color.Orange
                bti.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case "໋"
                btleftsift.BackColor = Color.Orange
                btj.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case "!"
                btleftsift.BackColor = Color.Orange
                btk.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case "?"
                btleftsift.BackColor = Color.Orange
                btl.BackColor = Color.Orange
                newkoyleft()
                newkangright()
            Case "ໆ"
                btleftsift.BackColor = Color.Orange
                btm.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            Case "ໜ"
                btleftsift.BackColor = Color.Orange
                bto.BackColor = Color.Orange
                newkoyleft()
                newkangright()
            Case "ຽ"
                btleftsift.BackColor = Color.Orange
                btp.BackColor = Color.Orange
                newkoyleft()
                newnangright()
            Case "_"
                btrightsift.BackColor = Color.Orange
                btr.BackColor = Color.Orange
                newkoyright()
                newkangleft()
            Case ";"
                btrightsift.BackColor = Color.Orange
                bts.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            Case "+"
                btrightsift.BackColor = Color.Orange
                btt.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            Case "x"
                btrightsift.BackColor = Color.Orange
                btv.BackColor = Color.Orange
                newkoyright()
                newkangleft()
            Case "0"
                btrightsift.BackColor = Color.Orange
                btw.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            Case "("
                btrightsift.BackColor = Color.Orange
                btx.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            ' This shifted case lights two buttons but moves no marker, so both markers stay
            ' hidden after defaultkbcolor.
            Case """"
                btrightsift.BackColor = Color.Orange
                btz.BackColor = Color.Orange
            Case "ບ"
                btbor.BackColor = Color.Orange
                newkoyright()
            Case "\"
                btbackslash.BackColor = Color.Orange
                newkoyright()
            Case "ລ"
                btlor.BackColor = Color.Orange
                newkoyright()
            Case "ຼ"
                btrightsift.BackColor = Color.Orange
                bt6.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            Case "9"
                btleftsift.BackColor = Color.Orange
                btunderscore.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            Case "*"
                btstar.BackColor = Color.Orange
                newkoyleft()
            Case "ັ"
                bta.BackColor = Color.Orange
                newkoyleft()
            Case "ຶ"
                btb.BackColor = Color.Orange
                newxyleft()
            Case "ແ"
                btc.BackColor = Color.Orange
                newnangleft()
            Case "ກ"
                btd.BackColor = Color.Orange
                newnangleft()
            Case "ຳ"
                bte.BackColor = Color.Orange
                newnangleft()
            Case "ດ"
                btf.BackColor = Color.Orange
                newkangleft()
            Case "ເ"
                btg.BackColor = Color.Orange
                newxyleft()
            Case "້"
                bth.BackColor = Color.Orange
                newxyleft()
            Case "ຣ"
                bti.BackColor = Color.Orange
                newxyright()
            Case "່"
                btj.BackColor = Color.Orange
                newxyright()
            Case "າ"
                btk.BackColor = Color.Orange
                newxyright()
            Case "ສ"
                btl.BackColor = Color.Orange
                newkangright()
            Case "ທ"
                btm.BackColor = Color.Orange
                newxyright()
            Case "ື"
                btn.BackColor = Color.Orange
                newxyleft()
            Case "ນ"
                bto.BackColor = Color.Orange
                newkangright()
            Case "ຍ"
                btp.BackColor = Color.Orange
                newnangright()
            Case "ົ"
                btq.BackColor = Color.Orange
                newkoyleft()
            Case "ພ"
                btr.BackColor = Color.Orange
                newkangleft()
            Case "ຫ"
                bts.BackColor = Color.Orange
                newkoyleft()
            Case "ະ"
                btt.BackColor = Color.Orange
                newxyleft()
            Case "ີ"
                btu.BackColor = Color.Orange
                newxyright()
            Case "ອ"
                btv.BackColor = Color.Orange
                newkangleft()
            Case "ໄ"
                btw.BackColor = Color.Orange
                newkoyleft()
            Case "ປ"
                btx.BackColor = Color.Orange
                newkoyleft()
            Case "ິ"
                bty.BackColor = Color.Orange
                newxyleft()
            Case "ຜ"
                btz.BackColor = Color.Orange
                newkoyleft()
            Case "-"
                btleftsift.BackColor = Color.Orange
                btbor.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            Case "|"
                btleftsift.BackColor = Color.Orange
                btbackslash.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            Case "/"
                btlor.BackColor = Color.Orange
                btleftsift.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
        End Select

    End Sub
    ''' <summary>
    ''' Returns every keyboard button to the idle color and hides both finger markers. Callers run
    ''' it before kbsaracolor so that only the new character's keys stay lit. It does not touch the
    ''' labels.
    ''' </summary>
    Sub defaultkbcolor()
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
        ' Hiding the markers here means that a case which calls no marker helper leaves no marker
        ' behind from the previous character.
        rightpoint.Hide()
        leftpoint.Hide()
    End Sub
    ''' <summary>
    ''' Chooses highlights for the expected text. A single character goes through kbcolor, and
    ''' two-character text is matched here as a whole pair. Text of any other length, or a pair that
    ''' is not listed, lights nothing and leaves the keyboard as defaultkbcolor left it.
    ''' </summary>
    Public Sub kbsaracolor(ByVal sing As String)
        If sing.Length = 1 Then
            ' The one-character string converts implicitly to kbcolor's Char parameter.
            kbcolor(sing)
        ElseIf sing.Length = 2 Then
            Dim item1 As Char = sing(0)
            Dim item2 As Char = sing(1)
            ' Each listed pair lights its own combination of shift and key buttons, instead of the
            ' two separate highlights that kbcolor would give for its characters.
            If item1 = "ິ" And item2 = "້" Then
                btrightsift.BackColor = Color.Orange
                bty.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            ElseIf item1 = "ີ" And item2 = "້" Then
                btleftsift.BackColor = Color.Orange
                btu.BackColor = Color.Orange
                newkoyleft()
                newxyright()
            ElseIf item1 = "ຶ" And item2 = "້" Then
                btrightsift.BackColor = Color.Orange
                btb.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            ElseIf item1 = "ື" And item2 = "້" Then
                btrightsift.BackColor = Color.Orange
                btn.BackColor = Color.Orange
                newkoyright()
                newxyleft()
            ElseIf item1 = "້" And item2 = "ຳ" Then
                btrightsift.BackColor = Color.Orange
                bte.BackColor = Color.Orange
                newnangleft()
                newkoyright()
            ElseIf item1 = "ໍ" And item2 = "່" Then
                btleftsift.BackColor = Color.Orange
                btequal.BackColor = Color.Orange
                newkoyleft()
                newkoyright()
            ElseIf item1 = "ັ" And item2 = "້" Then
                btrightsift.BackColor = Color.Orange
                bta.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            ElseIf item1 = "ົ" And item2 = "້" Then
                btrightsift.BackColor = Color.Orange
                btq.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            ElseIf item1 = "ຫ" And item2 = "ຼ" Then
                btstar.BackColor = Color.Orange
                btrightsift.BackColor = Color.Orange
                newkoyright()
                newkoyleft()
            End If
        End If

    End Sub
    ''' <summary>
    ''' Each marker helper shows one marker and moves it to a fixed pixel position on the form, so
    ''' moving the keyboard picture means updating these points. Left helpers move leftpoint and
    ''' right helpers move rightpoint.
    ''' </summary>
    Sub newpoleft()
        leftpoint.Show()
        leftpoint.Location = New Point(299, 404)
    End Sub
    Sub newxyleft()
        leftpoint.Show()
        leftpoint.Location = New Point(257, 329)
    End Sub
    Sub newkangleft()
        leftpoint.Show()
        leftpoint.Location = New Point(229, 317)
    End Sub
    Sub newnangleft()
        leftpoint.Show()
        leftpoint.Location = New Point(210, 334)
    End Sub
    Sub newkoyleft()
        leftpoint.Show()
        leftpoint.Location = New Point(191, 366)
    End Sub
    Sub newporight()
        rightpoint.Show()
        rightpoint.Location = New Point(346, 400)
    End Sub
    Sub newxyright()
        rightpoint.Show()
        rightpoint.Location = New Point(391, 330)
    End Sub
    Sub newkangright()
        rightpoint.Show()
        rightpoint.Location = New Point(421, 319)
    End Sub
    Sub newnangright()
        rightpoint.Show()
        rightpoint.Location = New Point(441, 333)
    End Sub
    Sub newkoyright()
        rightpoint.Show()
        rightpoint.Location = New Point(462, 366)
    End Sub
    ''' <summary>
    ''' Marks a miss: it plays the error sound unless sound is muted, then turns the label at
    ''' position f red. The red stays until defaultlbcolor runs, which happens only when the
    ''' position advances or a pass ends, so repeated misses on one character keep it red.
    ''' </summary>
    Public Sub lbcolorfalse(ByVal f As Integer)
        playsound("phimphit.wav")
        Select Case f
            Case 0
                Label1.ForeColor = Color.Red
            Case 1
                Label2.ForeColor = Color.Red
            Case 2
                Label3.ForeColor = Color.Red
            Case 3
                Label4.ForeColor = Color.Red
            Case 4
                Label5.ForeColor = Color.Red
        End Select
    End Sub
    ''' <summary>
    ''' Clears every label's colors first, then puts the orange background on the label at position
    ''' b; a value outside 0 to 4 leaves all labels plain.
    ''' </summary>
    Public Sub setcolorlb(ByVal b As Integer)
        defaultlbcolor()
        Select Case b
            Case 0
                Label1.BackColor = Color.Orange
            Case 1
                Label2.BackColor = Color.Orange
            Case 2
                Label3.BackColor = Color.Orange
            Case 3
                Label4.BackColor = Color.Orange
            Case 4
                Label5.BackColor = Color.Orange
        End Select
    End Sub
    ''' <summary>
    ''' Resets both background and text color, so it also clears any red left by lbcolorfalse.
    ''' </summary>
    Sub defaultlbcolor()
        Label1.BackColor = Color.LightSlateGray
        Label2.BackColor = Color.LightSlateGray
        Label3.BackColor = Color.LightSlateGray
        Label4.BackColor = Color.LightSlateGray
        Label5.BackColor = Color.LightSlateGray
        Label5.BackColor = Color.LightSlateGray

        Label1.ForeColor = Color.Black
        Label2.ForeColor = Color.Black
        Label3.ForeColor = Color.Black
        Label4.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
        Label5.ForeColor = Color.Black
    End Sub
    ''' <summary>
    ''' Converts a whole string through converttolao and joins the phasalao results. The loop
    ''' variable is local and does not touch the field i. An empty input skips the loop, so the
    ''' function returns Nothing.
    ''' </summary>
    Public Function sentenceinlao(ByVal strl As String) As String
        For i As Integer = 0 To strl.Length - 1 Step 1
            converttolao(Asc(strl(i)))
            ' The return value starts as Nothing, and the String + operator treats Nothing as
            ' empty, so the first step simply yields phasalao.
            sentenceinlao += phasalao
        Next

    End Function
    Private Sub lbexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbexit.Click
        ' The form is disabled so that it takes no key presses or clicks while MessageExit is
        ' shown.
        Me.Enabled = False
        MessageExit.Show()

    End Sub

    Private Sub Lbindex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbindex.Click
        ' Each navigation link disposes this form first, which closes the lesson reader through
        ' the Disposed handler. It then shows the target form as a child of Background.
        Dispose()
        Form1.MdiParent = Background
        Form1.Show()

    End Sub

    Private Sub lbnextlesson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbnextlesson.Click
        Dispose()
        lesson.MdiParent = Background
        lesson.Show()
    End Sub
    ''' <summary>
    ''' Clears Menutyping's list, then fills it with the lesson titles for chapter i. Entries follow
    ''' the same order as the keys in getlesson, so a lesson's list index is its minor number minus
    ''' 1. Chapters 1 to 4 give 2, 7, 6 and 7 entries; any other value leaves the list as it was.
    ''' </summary>
    Public Sub createitem(ByVal i As Integer)
        Select Case i
            Case 1
                Menutyping.ListBox1.Items.Clear()
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່1.1 ພິມແຖວຫຼັກ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່1.2 ພິມແຖວຫຼັກ + Shift")
            Case 2
                Menutyping.ListBox1.Items.Clear()
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່2.1 ພິມ ພ + ນ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່2.2 ພິມ xະ + ຣ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່2.3 ພິມ xິ + xີ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່2.4 ພິມ xຳ + ຍ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່2.5 ພິມ ໄx + ບ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່2.6 ພິມ xົ + ລ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່2.7 ພິມແຖວທີ່ສອງ+Shift")
            Case 3
                Menutyping.ListBox1.Items.Clear()
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່3.1 ພິມ xຶ + ມ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່3.2 ພິມ ອ + ໃx")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່3.3 ພິມ ແx + ຝ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່3.4 ພິມ ຜ + ປ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່3.5 ພິມ xື + ທ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່3.6 ພິມແຖວທີ່ສາມ+Shift")
            Case 4
                Menutyping.ListBox1.Items.Clear()
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່4.1 ພິມ ຖ +ຈ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່4.2 ພິມ ໂ + ຂ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່4.3 ພິມ xຸ +ຕ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່4.4 ພິມ xູ + ຄ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່4.5 ພິມ ຟ + ຊ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່4.6 ພິມ ຢ + xໍ")
                Menutyping.ListBox1.Items.Add("ບົດຮຽນທີ່4.7 ພິມແຖວທີ່ສີ່ + Shift")
        End Select
    End Sub
    ''' <summary>
    ''' Returns the number before the dot for each known lesson key. An unknown key returns 0, which
    ''' matches no Case in createitem.
    ''' </summary>
    Public Function findchapter(ByVal getchap As String) As Integer
        Select Case getchap
            Case "1.1"
                findchapter = 1
            Case "1.2"
                findchapter = 1
            Case "2.1"
                findchapter = 2
            Case "2.2"
                findchapter = 2
            Case "2.3"
                findchapter = 2
            Case "2.4"
                findchapter = 2
            Case "2.5"
                findchapter = 2
            Case "2.6"
                findchapter = 2
            Case "2.7"
                findchapter = 2
            Case "3.1"
                findchapter = 3
            Case "3.2"
                findchapter = 3
            Case "3.3"
                findchapter = 3
            Case "3.4"
                findchapter = 3
            Case "3.5"
                findchapter = 3
            Case "3.6"
                findchapter = 3
            Case "4.1"
                findchapter = 4
            Case "4.2"
                findchapter = 4
            Case "4.3"
                findchapter = 4
            Case "4.4"
                findchapter = 4
            Case "4.5"
                findchapter = 4
            Case "4.6"
                findchapter = 4
            Case "4.7"
                findchapter = 4
        End Select
    End Function
    ''' <summary>
    ''' Selects the list entry for lesson nx, using the minor number minus 1 as the index; for
    ''' example, "3.4" selects index 3. It must run after createitem has filled the list for that
    ''' chapter, because setting SelectedIndex past the last item throws.
    ''' </summary>
    Sub selectlesson(ByVal nx As String)
        Select Case nx
            Case "1.1"
                Menutyping.ListBox1.SelectedIndex = 0
            Case "2.1"
                Menutyping.ListBox1.SelectedIndex = 0
            Case "3.1"
                Menutyping.ListBox1.SelectedIndex = 0
            Case "4.1"
                Menutyping.ListBox1.SelectedIndex = 0
            Case "1.2"
                Menutyping.ListBox1.SelectedIndex = 1
            Case "2.2"
                Menutyping.ListBox1.SelectedIndex = 1
            Case "3.2"
                Menutyping.ListBox1.SelectedIndex = 1
            Case "4.2"
                Menutyping.ListBox1.SelectedIndex = 1
            Case "2.3"
                Menutyping.ListBox1.SelectedIndex = 2
            Case "3.3"
                Menutyping.ListBox1.SelectedIndex = 2
            Case "4.3"
                Menutyping.ListBox1.SelectedIndex = 2
            Case "2.4"
                Menutyping.ListBox1.SelectedIndex = 3
            Case "3.4"
                Menutyping.ListBox1.SelectedIndex = 3
            Case "4.4"
                Menutyping.ListBox1.SelectedIndex = 3
            Case "2.5"
                Menutyping.ListBox1.SelectedIndex = 4
            Case "3.5"
                Menutyping.ListBox1.SelectedIndex = 4
            Case "4.5"
                Menutyping.ListBox1.SelectedIndex = 4
            Case "2.6"
                Menutyping.ListBox1.SelectedIndex = 5
            Case "3.6"
                Menutyping.ListBox1.SelectedIndex = 5
            Case "4.6"
                Menutyping.ListBox1.SelectedIndex = 5
            Case "2.7"
                Menutyping.ListBox1.SelectedIndex = 6
            Case "4.7"
                Menutyping.ListBox1.SelectedIndex = 6
        End Select
    End Sub

    Private Sub lbbacklesson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbbacklesson.Click
        Dispose()
        Menutyping.MdiParent = Background
        Menutyping.Show()
        ' The list is rebuilt before the selection is made, so the index being selected exists.
        createitem(findchapter(numlesson))
        selectlesson(numlesson)
    End Sub

    Private Sub lbgame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbgame.Click
        Dispose()
        menugame.MdiParent = Background
        menugame.Show()
    End Sub

    Private Sub Lbtypingtext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbtypingtext.Click
        Dispose()
        MenuTypingText.MdiParent = Background
        MenuTypingText.Show()

    End Sub

    Private Sub lbintro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbintro.Click
        Dispose()
        gethelp = "typing"
        introduction.MdiParent = Background
        introduction.Show()

    End Sub

    ''' <summary>
    ''' Drives the drill. The typed character is converted the same way as the lesson text and
    ''' compared with strlao. A miss leaves k where it is, so the same character must be typed
    ''' again. A match at the last position ends a pass: k returns to 0, hop counts the pass, and on
    ''' the second pass the next line is read, or at end of file the lesson form opens. A match
    ''' anywhere else advances k and moves the highlights.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        converttolao(Asc(e.KeyChar))
        If phasalao <> strlao Then
            lbcolorfalse(k)
        ElseIf phasalao = strlao Then
            ' For a five-character line, matches at k = 0 to 3 advance k, and the match at k = 4
            ' ends the pass.
            If k = str.Length - 1 Then
                k = 0
                hop = hop + 1
                If hop = 2 Then
                    ' Peek below 0 means the file has no more lines.
                    If (stread.Peek < 0) Then
                        defaultkbcolor()
                        Dispose()
                        lesson.MdiParent = Background
                        lesson.Show()
                    Else
                        ' The new line replaces str, and getchartolb below shows its characters.
                        str = stread.ReadLine
                    End If
                    hop = 0
                End If
                ' Runs at the end of every pass, so after the first pass the same line is simply
                ' shown again for the second.
                getchartolb(str)
                ' k is 0 here, so strlao comes from Label1 of the refreshed line.
                setstrlao(k)
                setcolorlb(k)
                ' Keys are reset after the labels are set and before kbsaracolor, so only the
                ' first character's keys are lit.
                defaultkbcolor()
                kbsaracolor(strlao)
            Else
                ' Moves to the next character. defaultlbcolor then clears any red from earlier
                ' misses before the new position is highlighted.
                k = k + 1
                defaultkbcolor()
                defaultlbcolor()
                setcolorlb(k)
                setstrlao(k)
                ' setstrlao has to run before this call, because kbsaracolor reads the new
                ' expected text.
                kbsaracolor(strlao)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Plays a file from the relative sound folder unless the locksound box is checked. A missing
    ''' file is skipped quietly instead of raising an error.
    ''' </summary>
    Public Sub playsound(ByVal s As String)
        If locksound.Checked = False Then
            If My.Computer.FileSystem.FileExists("sound\" & s) Then
                My.Computer.Audio.Play("sound\" & s)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Focus returns to TextBox1 after any use of the mute box, because key presses only reach the
    ''' drill through TextBox1's KeyPress handler.
    ''' </summary>
    Private Sub locksound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles locksound.CheckedChanged
        TextBox1.Focus()
    End Sub

    Private Sub locksound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles locksound.Click
        TextBox1.Focus()

    End Sub

    ''' <summary>
    ''' Focus that reaches the box by keyboard navigation is also sent straight back to TextBox1.
    ''' </summary>
    Private Sub locksound_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles locksound.GotFocus
        TextBox1.Focus()
    End Sub

    Private Sub PictureBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox1.Click

    End Sub
End Class
