''' <summary>
''' The timed typing test. MenuTypingText sets nlesson (the text) and mytime (the seconds allowed)
''' before showing it; each key is checked the way lesson checks it.
''' </summary>
Public Class typingtext
    ''' <summary>
    ''' Index of the next expected character in str. It moves on by 1 or 2 per key, right or wrong.
    ''' </summary>
    Dim i As Integer = 0
    Dim str As String
    Dim timeleft As Integer
    ''' <summary>
    ''' Characters typed right, the count that the speed is worked out from.
    ''' </summary>
    Dim righttyped As Integer = 0

    Private Sub typingtext_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formwork = "typingtext"
        ' The same file that MenuTypingText.showtextlenght counts.
        Dim reader As New System.IO.StreamReader("typingtext\text" & (nlesson + 1) & ".txt")
        RichTextBox1.Text = reader.ReadToEnd()
        reader.Close()
        str = RichTextBox1.Text
        timeleft = mytime
        showtime()
        Timer1.Enabled = True
        RichTextBox1.Select()
    End Sub

    Sub showtime()
        lbtime.Text = "ເວລາ " & (timeleft \ 60) & ":" & Format(timeleft Mod 60, "00")
    End Sub

    Private Sub RichTextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RichTextBox1.KeyPress
        converttolao(Asc(e.KeyChar))
        If i > str.Length() - 1 Then
            Exit Sub
        End If
        ' A two-character key is checked against the next two characters, as lesson's
        ' spacialtestchar does; it needs two characters still to come.
        If phasalao.Length() = 2 And i <= str.Length() - 2 Then
            checkchar(phasalao, 2)
        Else
            checkchar(phasalao, 1)
        End If
        If i > str.Length() - 1 Then
            endtyping("typingtext_finish")
        End If
    End Sub

    ''' <summary>
    ''' Colours the next n characters blue when typed equals them and red when not, then moves on.
    ''' </summary>
    Sub checkchar(ByVal typed As String, ByVal n As Integer)
        ' The key E gives "້ຳ", which the text holds in the other order.
        If typed = "້ຳ" Then
            typed = "ຳ້"
        End If
        RichTextBox1.Select(i, n)
        If typed = str.Substring(i, n) Then
            RichTextBox1.SelectionColor = Color.Blue
            righttyped = righttyped + n
        Else
            RichTextBox1.SelectionColor = Color.Red
        End If
        i = i + n
        RichTextBox1.DeselectAll()
        RichTextBox1.SelectionStart = i
    End Sub

    ''' <summary>
    ''' Stops the countdown, works out the speed and shows it; state tells msgtimetyping which
    ''' message to give.
    ''' </summary>
    Sub endtyping(ByVal state As String)
        Timer1.Enabled = False
        ' Words per minute, a word being five characters typed right.
        Dim used As Integer = Math.Max(mytime - timeleft, 1)
        gettimetyping = (righttyped * 60) \ (used * 5)
        formwork = state
        msgtimetyping.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        timeleft = timeleft - 1
        showtime()
        If timeleft <= 0 Then
            endtyping("typingtext_over")
        End If
    End Sub

    ''' <summary>
    ''' Background_Resize turns this on when the main window is restored, and at start-up too. The
    ''' countdown resumes only while the test is running.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Timer2.Enabled = False
        If mybooleantime And formwork = "typingtext" Then
            Timer1.Enabled = True
        End If
    End Sub
End Class
