' Runs a typing game form: a sentence picked from a comma-separated file is shown in RichTextBox1
' while panel2 slides left one pixel per Timer1 tick. Keys typed into TextBox1 are checked against
' mystring at index i, coloring matched characters blue and mistakes red. Finishing the sentence
' before panel2 reaches x=140 scores and widens lbdistance, three misses end the game through
' game_over, and a width of 600 ends it through gamefinish. In this form, sea_boolean gates typing
' and is set True only by btstart_Click; each restart path resets the shared fields i, x,
' distance, allmissing and myscore.
Imports System.IO

Public Class game_sea
    Dim rand As New Random
    ''' <summary>
    ''' Left coordinate of panel2: each round starts at 680, and reaching 140 counts as a miss.
    ''' </summary>
    Dim distance As Integer = 680
    ''' <summary>
    ''' Misses in the current game; the third one ends it.
    ''' </summary>
    Dim allmissing As Integer
    ''' <summary>
    ''' Index in mystring of the next character the player must type.
    ''' </summary>
    Dim i As Integer
    Dim mystring As String
    ''' <summary>
    ''' Width of lbdistance in pixels, used as the progress bar that is checked against 600.
    ''' </summary>
    Dim x As Integer
    Dim myscore As Integer
    ''' <summary>
    ''' Typing stays disabled (sea_boolean False) until Start is pressed; initialstate then stages
    ''' the first sentence.
    ''' </summary>
    Private Sub game_sea_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lbdistance.Size = New Size(1, 20)
        typed_gm = 0

        formwork = "game_sea"
        sea_boolean = False

        Call initialstate()

    End Sub

    ''' <summary>
    ''' Reads only the first line of gameship\sentences.txt and splits it on commas, so every
    ''' sentence must sit on that one line.
    ''' </summary>
    Public Sub randomtext()
        Dim line As String
        Dim r As Integer
        Dim sr As StreamReader = New StreamReader("gameship\sentences.txt")

        line = sr.ReadLine()
        sr.Close()
        Dim words() As String = line.Split(",")

        For i As Integer = 0 To 20
            ' rand.Next(0, 124) yields 0 to 123, so the line needs at least 124 entries for
            ' words(r) to exist.
            r = rand.Next(0, 124)
        Next
        RichTextBox1.Text = ""
        RichTextBox1.Text = words(r)
        ' mystring matches RichTextBox1.Text exactly, so the Find calls below, started at i,
        ' locate position i itself.
        mystring = RichTextBox1.Text
    End Sub
    ''' <summary>
    ''' Returns the form to its idle state without clearing score, misses or x; btstart_Click calls
    ''' it before enabling the timer.
    ''' </summary>
    Public Sub initialstate()
        Timer1.Enabled = False
        btstart.Enabled = True

        panel2.Location = New Point(680, 217)
        i = 0
        Call loadflash1()
        Call randomtext()
    End Sub
    ''' <summary>
    ''' Starts the next round of the same game: 680 − 140 = 540 ticks at 30 ms each gives about 16
    ''' seconds before a miss.
    ''' </summary>
    Public Sub resetpanel2()
        Timer1.Enabled = False
        Timer1.Interval = 30

        distance = 680

        panel2.Location = New Point(distance, 217)

        RichTextBox1.Clear()
        Call randomtext()

        i = 0
        Timer1.Enabled = True
    End Sub

    ''' <summary>
    ''' Resets all counters for the next game, and x returns to 1, so the next correct sentence sets
    ''' lbdistance to 21 pixels wide.
    ''' </summary>
    Public Sub game_over()
        sea_boolean = False
        Timer1.Enabled = False
        btstart.Enabled = True

        typed_gm = 0
        myscore = 0
        allmissing = 0
        i = 0
        x = 1
        distance = 680

        Call loadflash2()
        GameOver.Show()
    End Sub
    Public Sub gamefinish()
        sea_boolean = False
        Timer1.Enabled = False
        btstart.Enabled = True

        allmissing = 0
        myscore = 0
        i = 0
        x = 1
        distance = 680
        MsgFinishGame.Show()
    End Sub
    Public Sub loadflash1()
        With AxShockwaveFlash1
            .Stop()
            .Movie = Application.StartupPath & "\gameship\shipThaitanik.dll"
        End With
    End Sub
    Public Sub loadflash2()
        With AxShockwaveFlash1
            .Stop()
            .Movie = Application.StartupPath & "\gameship\thaitanikOVER.dll"
            .Play()
        End With
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' One pixel per tick; the check below uses <= so the miss fires on the tick that reaches
        ' 140.
        distance -= 1
        If distance <= 140 Then
            allmissing += 1
            If allmissing = 3 Then
                ' Exit Sub skips the repositioning at the end, so panel2 stays where the game
                ' ended.
                Call game_over()
                playsound("stonebroken.wav")
                Exit Sub
            End If
            Call resetpanel2()
            playsound("stonehit.wav")
        End If
        ' After a reset, distance is 680 again, so this puts panel2 back at the start edge.
        panel2.Location = New Point(distance, 217)
    End Sub
    Private Sub btexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btexit.Click
        ' The form is disposed before the menu is shown as a child of Background.
        Me.Dispose()
        menugame.MdiParent = Background
        menugame.Show()
    End Sub
    Private Sub btseaintro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btseaintro.Click
        Me.Dispose()
        gethelp = "game_sea"
        introduction.MdiParent = Background
        introduction.Show()
    End Sub
    Private Sub btstart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btstart.Click
        sea_boolean = True
        Call initialstate()
        AxShockwaveFlash1.Play()
        Timer1.Enabled = True
        TextBox1.Focus()
        btstart.Enabled = False
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If sea_boolean = True Then
            ' converttolao is called first so that phasalao, which is compared below, holds the
            ' text for this key.
            Call MainFunction.converttolao(Asc(e.KeyChar))
            ' A pair such as "ໍ່" typed as one key can also end the sentence.
            If i = mystring.Length - 1 Or phasalao = mystring.Substring(i) Then
                If phasalao = mystring.Substring(i) Then
                    RichTextBox1.SelectionFont = New Font(RichTextBox1.Font, FontStyle.Regular)
                    RichTextBox1.Select(RichTextBox1.Find(mystring(i), i, mystring.Length, RichTextBoxFinds.MatchCase), 1)
                    RichTextBox1.SelectionColor = Color.Blue
                    RichTextBox1.DeselectAll()

                    ' Score is kept only in myscore and labelscore, and it resets on game over.
                    myscore += 1
                    labelscore.Text = myscore
                    Call resetpanel2()
                    playsound("stonebroken.wav")

                    ' Starting from x = 1, thirty completed sentences give 601 pixels, which
                    ' reaches the 600 limit in lbdistance_SizeChanged.
                    x += 20
                    lbdistance.Size = New Size(x, 20)
                    Exit Sub
                Else
                    playsound("phimphit.wav")
                    typed_gm += 1
                    If mystring(i) = " " Then
                        Call spacefalse()
                    End If
                    RichTextBox1.Select(RichTextBox1.Find(mystring(i), i, mystring.Length, RichTextBoxFinds.MatchCase), 1)
                    RichTextBox1.SelectionColor = Color.Red
                    RichTextBox1.DeselectAll()
                    Exit Sub
                End If
            End If

            ' A single converted character goes to changetextcolor and a two-character result goes
            ' to spacialtestchar; any other length changes nothing.
            If phasalao.Length = 1 Then
                Call changetextcolor()
            ElseIf phasalao.Length = 2 Then
                Call spacialtestchar(phasalao, i)
            End If
        End If

    End Sub
    ''' <summary>
    ''' Underlines the expected character, so a missed space is visible even though a space has no
    ''' glyph to color red.
    ''' </summary>
    Public Sub spacefalse()
        RichTextBox1.Select(RichTextBox1.Find(mystring(i), i, mystring.Length, RichTextBoxFinds.MatchCase), 1)
        RichTextBox1.SelectionFont = New Font(RichTextBox1.Font, FontStyle.Underline)
    End Sub
    Public Sub changetextcolor()
        If i <= mystring.Length - 1 Then
            If phasalao = mystring(i) Then
                RichTextBox1.Select(RichTextBox1.Find(mystring(i), i, mystring.Length, RichTextBoxFinds.MatchCase), 1)
                RichTextBox1.SelectionColor = Color.Blue
                RichTextBox1.DeselectAll()
                ' i advances only on a match, so a wrong key leaves the same character as the
                ' target.
                i += 1
            Else
                playsound("phimphit.wav")
                typed_gm += 1
                Call decreasepixel(1)
                If mystring(i) = " " Then
                    Call spacefalse()
                End If
                RichTextBox1.Select(RichTextBox1.Find(mystring(i), i, mystring.Length, RichTextBoxFinds.MatchCase), 1)
                RichTextBox1.SelectionColor = Color.Red
                RichTextBox1.DeselectAll()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Checks two characters at once against mystring(i) and mystring(i + 1) and advances i by 2 on
    ''' a match.
    ''' </summary>
    Public Sub spacialtestchar(ByVal getstring As String, ByVal positionchar As Integer)
        Dim spacialstring As String = mystring(i) & mystring(i + 1)
        If getstring = spacialstring Then

            RichTextBox1.Select(RichTextBox1.Find(mystring(i), i, mystring.Length, RichTextBoxFinds.MatchCase), 1)
            RichTextBox1.SelectionColor = Color.Blue

            RichTextBox1.Select(RichTextBox1.Find(mystring(i + 1), i + 1, mystring.Length, RichTextBoxFinds.MatchCase), 1)
            RichTextBox1.SelectionColor = Color.Blue
            RichTextBox1.DeselectAll()
            i += 2
        Else
            playsound("phimphit.wav")
            typed_gm += 1
            ' A wrong pair costs 2 pixels of progress, while a single wrong character costs 1.
            Call decreasepixel(2)
            RichTextBox1.Select(RichTextBox1.Find(mystring(i), i, mystring.Length, RichTextBoxFinds.MatchCase), 1)
            RichTextBox1.SelectionColor = Color.Red

            RichTextBox1.Select(RichTextBox1.Find(mystring(i + 1), i + 1, mystring.Length, RichTextBoxFinds.MatchCase), 1)
            RichTextBox1.SelectionColor = Color.Red
            RichTextBox1.DeselectAll()
        End If
    End Sub

    Private Sub locksound_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles locksound.CheckedChanged
        ' Returns focus to TextBox1 so that keys keep reaching TextBox1_KeyPress after the
        ' checkbox is clicked.
        TextBox1.Focus()
    End Sub
    Private Sub locksound_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles locksound.Click
        TextBox1.Focus()
    End Sub
    ''' <summary>
    ''' Plays a file under the relative sound folder only if it exists and sound is not muted by
    ''' locksound.
    ''' </summary>
    Public Sub playsound(ByVal ssound As String)
        If locksound.Checked = False Then
            If My.Computer.FileSystem.FileExists("sound\" & ssound) Then
                My.Computer.Audio.Play("sound\" & ssound)
            End If
        End If
    End Sub
    Public Sub decreasepixel(ByVal p As Integer)
        ' Penalties apply only while x is above 3: from x = 4, a pair error leaves 2, and further
        ' errors change nothing.
        If x > 3 Then
            x -= p
            lbdistance.Size = New Size(x, 20)
        End If
    End Sub

    Private Sub lbdistance_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbdistance.SizeChanged
        ' This runs whenever lbdistance is resized, so gamefinish fires as soon as a correct
        ' sentence makes it 600 or more pixels wide.
        If lbdistance.Width >= 600 Then
            Call gamefinish()
        End If
    End Sub
End Class
