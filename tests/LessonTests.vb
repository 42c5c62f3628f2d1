''' <summary>
''' Opens each lesson's drill through the lesson menu and checks the drill's first character and the
''' text lesson that follows. It then follows a drill line by line, the text lesson's colouring, and
''' what OK on the finish screen selects next. codes holds the lessons in menu order, grouped by
''' chapter.
''' </summary>
Public Class LessonTests
    Inherits ScreenTest

    Private ReadOnly codes As String() = {"1.1", "1.2", "2.1", "2.2", "2.3", "2.4", "2.5", "2.6", "2.7", "3.1", "3.2", "3.3", "3.4", "3.5", "3.6", "4.1", "4.2", "4.3", "4.4", "4.5", "4.6", "4.7"}

    ''' <summary>A chapter's last lesson reads the chapter's shift file.</summary>
    Private Function FileName(ByVal code As String) As String
        ' For example, "2.7" gives "2shift" and "2.2" stays "2.2".
        Return If("1.2 2.7 3.6 4.7".Contains(code), code(0) & "shift", code)
    End Function

    ''' <summary>From the main menu: the chapter button, the lesson's row, then the next link.</summary>
    Private Function OpenDrill(ByVal code As String) As lessonstep
        Click(Forms.Form1.lblesson)
        Click(Forms.Menutyping.Controls("lb" & code(0)))
        ' The row is the code's place in codes minus where its chapter starts; for "2.2" that is 3
        ' − 2 = 1.
        Forms.Menutyping.ListBox1.SelectedIndex = Array.IndexOf(codes, code) - Array.FindIndex(codes, Function(c) c(0) = code(0))
        Click(Forms.Menutyping.lbnextlesson)
        Return Forms.lessonstep
    End Function

    Private Function DrillLines(ByVal code As String) As String()
        Return IO.File.ReadAllLines("lessonstep1\lesson" & code(0) & "\ls" & FileName(code) & ".txt")
    End Function

    ''' <summary>
    ''' Sets numlesson and shows the text lesson inside Background directly, with no drill before
    ''' it.
    ''' </summary>
    Private Function OpenText(ByVal code As String) As lesson
        numlesson = code
        Forms.lesson.MdiParent = Forms.Background
        Forms.lesson.Show()
        Return Forms.lesson
    End Function

    ''' <summary>
    ''' The drill's Label1 must show the converted first character of its file's first line.
    ''' StartAgain clears every screen between codes.
    ''' </summary>
    <Fact>
    Public Sub EveryLessonOpensItsDrillAndThenItsText()
        For Each code As String In codes
            Dim drill As lessonstep = OpenDrill(code)
            Assert.Equal(code, numlesson)
            Assert.True(drill.Visible)
            converttolao(Asc(DrillLines(code)(0)(0)))
            Assert.Equal(phasalao, drill.Label1.Text)
            Click(drill.lbnextlesson)
            Assert.True(Forms.lesson.Visible)
            Assert.Equal(IO.File.ReadAllText("lessonstep2\lesson" & FileName(code) & ".txt"), Forms.lesson.RichTextBox1.Text)
            StartAgain()
        Next
    End Sub

    ''' <summary>
    ''' A right key turns the next slot orange. A wrong key reddens Label2 and leaves the orange in
    ''' place. Each line is typed twice, and the drill closes after the last line, opening the text
    ''' lesson.
    ''' </summary>
    <Fact>
    Public Sub TheDrillWalksTheSlotsTwiceALineAndEndsInTheTextLesson()
        Dim drill As lessonstep = OpenDrill("2.2")
        Dim lines As String() = DrillLines("2.2")
        Type(drill.TextBox1, lines(0).Substring(0, 1))
        Assert.Equal(Color.Orange, drill.Label2.BackColor)
        Assert.Equal(Color.Orange, drill.btt.BackColor)
        Type(drill.TextBox1, "x")
        Assert.Equal(Color.Red, drill.Label2.ForeColor)
        Assert.Equal(Color.Orange, drill.Label2.BackColor)
        Type(drill.TextBox1, lines(0).Substring(1) & lines(0))
        converttolao(Asc(lines(1)(0)))
        Assert.Equal(phasalao, drill.Label1.Text)
        Assert.Equal(Color.Orange, drill.Label1.BackColor)
        For Each line As String In lines.Skip(1)
            Assert.False(drill.IsDisposed)
            Type(drill.TextBox1, line & line)
        Next
        Assert.True(drill.IsDisposed)
        Assert.True(Forms.lesson.Visible)
        Assert.Equal("lesson", formwork)
    End Sub

    ''' <summary>
    ''' "d" matches index 0, the two-character key "A" matches 1 and 2, and "x" is wrong at 3. The
    ''' rest is typed right, so the last character is blue and the finish screen names 1.2.
    ''' </summary>
    <Fact>
    Public Sub TheTextLessonColoursEachKeyAndItsLastCharacterFinishes()
        Dim text As lesson = OpenText("1.2")
        Dim typed As String = text.RichTextBox1.Text
        Assert.StartsWith("ກັ້ງ", typed)
        Type(text.RichTextBox1, "dA" & "x" & KeysFor(typed.Substring(4)))
        Assert.Equal(Color.Blue, ColorAt(text.RichTextBox1, 0))
        Assert.Equal(Color.Blue, ColorAt(text.RichTextBox1, 1))
        Assert.Equal(Color.Blue, ColorAt(text.RichTextBox1, 2))
        Assert.Equal(Color.Red, ColorAt(text.RichTextBox1, 3))
        Assert.Equal(Color.Blue, ColorAt(text.RichTextBox1, typed.Length - 1))
        Assert.True(Forms.FinishLesson.Visible)
        Assert.Contains("1.2", Forms.FinishLesson.Label1.Text)
    End Sub

    ''' <summary>
    ''' "+" checks the closing pair together. The extra "+" after finishing must not throw.
    ''' </summary>
    <Fact>
    Public Sub ATextEndingInAPairFinishesOnItsCombinedKey()
        Dim text As lesson = OpenText("4.7")
        Dim typed As String = text.RichTextBox1.Text
        Assert.Equal("ໍ່", typed.Substring(typed.Length - 2))
        Type(text.RichTextBox1, KeysFor(typed.Substring(0, typed.Length - 2)) & "+")
        Assert.Equal(Color.Blue, ColorAt(text.RichTextBox1, typed.Length - 1))
        Assert.True(Forms.FinishLesson.Visible)
        Type(text.RichTextBox1, "+")
    End Sub

    ''' <summary>
    ''' Finishing 2.7 selects 3.1, with chapter 3's six rows and lb3 highlighted. Finishing 4.7
    ''' wraps round to 1.1 and chapter 1's two rows.
    ''' </summary>
    <Fact>
    Public Sub FinishLessonOkSelectsTheNextLessonInTheMenu()
        OpenText("2.7")
        Type(Forms.lesson.RichTextBox1, KeysFor(Forms.lesson.RichTextBox1.Text))
        Click(Forms.FinishLesson.Button1)
        Assert.Equal("3.1", numlesson)
        Assert.True(Forms.Menutyping.Visible)
        Assert.Equal(6, Forms.Menutyping.ListBox1.Items.Count)
        Assert.Equal(0, Forms.Menutyping.ListBox1.SelectedIndex)
        Assert.Equal(Color.CornflowerBlue, Forms.Menutyping.lb3.BackColor)
        Assert.Equal(Color.YellowGreen, Forms.Menutyping.lb2.BackColor)
        Assert.True(Forms.Background.Enabled)
        StartAgain()
        OpenText("4.7")
        Type(Forms.lesson.RichTextBox1, KeysFor(Forms.lesson.RichTextBox1.Text))
        Click(Forms.FinishLesson.Button1)
        Assert.Equal("1.1", numlesson)
        Assert.Equal(2, Forms.Menutyping.ListBox1.Items.Count)
        Assert.Equal(Color.CornflowerBlue, Forms.Menutyping.lb1.BackColor)
    End Sub
End Class
