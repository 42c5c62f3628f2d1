''' <summary>
''' Starts timed tests through MenuTypingText and checks the countdown, key colours, speed and end
''' messages. It also checks that minimising, closing and Cancel pause and resume the countdown.
''' </summary>
Public Class TypingTestTests
    Inherits ScreenTest

    ''' <summary>From the main menu: the topic at row of list, the time box, then Button1.</summary>
    Private Function StartTest(ByVal list As ListBox, ByVal row As Integer, ByVal time As CheckBox) As typingtext
        Click(Forms.Form1.lbtypetext)
        list.SelectedIndex = row
        time.Checked = True
        Click(Forms.MenuTypingText.Button1)
        Return Forms.typingtext
    End Function

    <Fact>
    Public Sub TypingTheWholeTextShowsTheSpeedAndOkGoesBackToTheMenu()
        ' Row 1 of ListBox2 loads text7, and six ticks take 60 seconds down to 0:54.
        Dim test As typingtext = StartTest(Forms.MenuTypingText.ListBox2, 1, Forms.MenuTypingText.CheckBox1)
        Dim text As String = IO.File.ReadAllText("typingtext\text7.txt")
        Assert.True(test.Visible)
        Assert.Equal(text, test.RichTextBox1.Text)
        For second As Integer = 1 To 6
            Tick(test.Timer1)
        Next
        Assert.Equal("ເວລາ 0:54", test.lbtime.Text)
        Type(test.RichTextBox1, "]" & KeysFor(text.Substring(1)))
        Assert.Equal(Color.Red, ColorAt(test.RichTextBox1, 0))
        Assert.Equal(Color.Blue, ColorAt(test.RichTextBox1, 1))
        Assert.False(test.Timer1.Enabled)
        Assert.Equal("typingtext_finish", formwork)
        ' Only the first key is wrong, so the count of right characters is length − 1. The time
        ' used is 60 − 54 = 6, so the speed is (length − 1)·60 \ 30.
        Assert.Equal((text.Length - 1) * 60 \ (6 * 5), gettimetyping)
        Assert.Contains("ທ່ານພິມໄດ້ໃນຄວາມໄວສະເລ່ຍ" & gettimetyping, Forms.msgtimetyping.Label1.Text)
        Click(Forms.msgtimetyping.Button1)
        Assert.True(test.IsDisposed)
        Assert.True(Forms.MenuTypingText.Visible)
        Assert.True(Forms.Background.Enabled)
    End Sub

    <Fact>
    Public Sub TheTimeRunningOutShowsTheTimeOverMessage()
        Dim test As typingtext = StartTest(Forms.MenuTypingText.ListBox1, 0, Forms.MenuTypingText.CheckBox1)
        Type(test.RichTextBox1, KeysFor(test.RichTextBox1.Text.Substring(0, 10)))
        ' Ten right characters over the full 60 seconds give 10·60 \ (60·5) = 2.
        For second As Integer = 1 To 60
            Tick(test.Timer1)
        Next
        Assert.False(test.Timer1.Enabled)
        Assert.Equal("typingtext_over", formwork)
        Assert.Equal(2, gettimetyping)
        Assert.StartsWith("ເວລາໝົດແລ້ວ", Forms.msgtimetyping.Label1.Text)
    End Sub

    ''' <summary>
    ''' With CheckBox3 unticked, Button1 asks for a time and the menu stays open.
    ''' </summary>
    <Fact>
    Public Sub ButtonWithNoTimeTickedAsksForATime()
        Click(Forms.Form1.lbtypetext)
        Forms.MenuTypingText.CheckBox3.Checked = False
        Click(Forms.MenuTypingText.Button1)
        Assert.Equal("ກະລຸນາເລືອກເວລາກ່ອນ", Forms.msgtimetyping.Label1.Text)
        Assert.False(Forms.MenuTypingText.IsDisposed)
        Click(Forms.msgtimetyping.Button1)
        Assert.True(Forms.MenuTypingText.Enabled)
    End Sub

    <Fact>
    Public Sub TwoCharacterKeysCheckTheNextTwoCharacters()
        Dim test As typingtext = StartTest(Forms.MenuTypingText.ListBox1, 4, Forms.MenuTypingText.CheckBox2)
        Assert.StartsWith("ແມ່ນຳ້ຂອງ", test.RichTextBox1.Text)
        ' E gives the two characters in the other order; + gives ໍ່ where ແມ່ needs ມ່ alone.
        Type(test.RichTextBox1, KeysFor("ແ") & "+" & KeysFor("ນ") & "E")
        ' The keys advance 1 + 2 + 1 + 2 = 6 characters. "+" is wrong at 1–2, and "E", swapped by
        ' checkchar, matches 4–5.
        Assert.Equal(6, test.RichTextBox1.SelectionStart)
        Assert.Equal(Color.Red, ColorAt(test.RichTextBox1, 1))
        Assert.Equal(Color.Red, ColorAt(test.RichTextBox1, 2))
        Assert.Equal(Color.Blue, ColorAt(test.RichTextBox1, 4))
        Assert.Equal(Color.Blue, ColorAt(test.RichTextBox1, 5))
    End Sub

    <Fact>
    Public Sub MinimisingStopsTheCountdownAndRestoringResumesIt()
        Dim test As typingtext = StartTest(Forms.MenuTypingText.ListBox1, 0, Forms.MenuTypingText.CheckBox1)
        Minimise(Function() Not test.Timer1.Enabled)
        Assert.False(test.Timer1.Enabled)
        Restore()
        ' The Timer2 tick turns itself off and restarts Timer1 because the test is still running.
        Tick(test.Timer2)
        Assert.False(test.Timer2.Enabled)
        Assert.True(test.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub ClosingTheMainWindowPausesTheTestAndCancelResumesIt()
        Dim test As typingtext = StartTest(Forms.MenuTypingText.ListBox1, 0, Forms.MenuTypingText.CheckBox1)
        ' The close prompt disables the test and its countdown until Cancel.
        Forms.Background.Close()
        Assert.False(test.Enabled)
        Assert.False(test.Timer1.Enabled)
        Click(Forms.MessageExit.Button2)
        Assert.True(test.Enabled)
        Assert.True(test.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub TheMenuShowsTheLengthOfTheChosenText()
        Click(Forms.Form1.lbtypetext)
        ' Row 4 of ListBox3 gives nlesson 14, so the menu reads text15.
        Forms.MenuTypingText.ListBox3.SelectedIndex = 4
        Assert.Equal(IO.File.ReadAllText("typingtext\text15.txt").Length & " ຕົວອັກສອນ", Forms.MenuTypingText.lbtextsize.Text)
        Assert.Equal(14, nlesson)
    End Sub
End Class
