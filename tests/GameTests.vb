''' <summary>
''' Plays the three games through their default screens, raising clicks, key presses and timer ticks
''' directly and reading scores, misses, widths and colours back. Each test reaches its game through
''' OpenGame from the main menu that ScreenTest opens. Wrong input is always WrongKey. Most tests
''' follow a game to its finish or game-over message, press OK, and check that the counters are
''' reset for the next round.
''' </summary>
Public Class GameTests
    Inherits ScreenTest

    ''' <summary>From the main menu: the game menu, then the game's label.</summary>
    Private Sub OpenGame(ByVal game As Func(Of Label))
        Click(Forms.Form1.lbgame)
        ' The label is passed as a function so that it is read only after the first click has
        ' brought up the game menu.
        Click(game())
    End Sub

    ''' <summary>No key gives a backslash that a game asks for.</summary>
    Private Const WrongKey As String = "\"

    ''' <summary>
    ''' One right word scores 1 and moves Label2's word into Label1. The first wrong key leaves the
    ''' miss count alone and the second makes it 1. At that pace, eighteen more make twenty wrong
    ''' keys and ten misses, which ends the game and turns kob_boolean off.
    ''' </summary>
    <Fact>
    Public Sub FrogScoresMissesAndEndsAfterTenMisses()
        OpenGame(Function() Forms.menugame.Label1)
        Dim kob As game_kob = Forms.game_kob
        Assert.True(kob.Visible)
        Click(kob.Button1)
        Dim second As String = kob.Label2.Text
        Type(kob.TextBox1, KeysFor(kob.Label1.Text))
        Assert.Equal("1", kob.lbscore.Text)
        Assert.Equal(second, kob.Label1.Text)
        Dim misses As String = kob.lbkobtai.Text
        Type(kob.TextBox1, WrongKey)
        Assert.Equal(misses, kob.lbkobtai.Text)
        Type(kob.TextBox1, WrongKey)
        Assert.Equal("1", kob.lbkobtai.Text)
        Type(kob.TextBox1, StrDup(18, WrongKey))
        Assert.True(Forms.GameOver.Visible)
        Assert.Equal("ພິມບໍ່ສຳເລັດ,ບໍ່ໃຫ້ກົບຕາຍເຖິງ10ໂຕ", Forms.GameOver.Label1.Text)
        Assert.False(kob_boolean)
        ' OK on the game-over screen clears the miss, score and word labels and enables the main
        ' window again.
        Click(Forms.GameOver.Button1)
        Assert.Equal("", kob.lbkobtai.Text)
        Assert.Equal("", kob.lbscore.Text)
        Assert.Equal("", kob.Label1.Text)
        Assert.True(Forms.Background.Enabled)
    End Sub

    ''' <summary>
    ''' Fifty Timer1 ticks let the words run out unanswered. snake_time is ticked only while the
    ''' game has turned it on. After game over Timer1 stays off, and OK leaves the input box usable.
    ''' </summary>
    <Fact>
    Public Sub FrogTenthTimeoutEndsTheGameAndItStaysOver()
        OpenGame(Function() Forms.menugame.Label1)
        Dim kob As game_kob = Forms.game_kob
        Click(kob.Button1)
        For second As Integer = 1 To 50
            Tick(kob.Timer1)
            If kob.snake_time.Enabled Then Tick(kob.snake_time)
        Next
        Assert.True(Forms.GameOver.Visible)
        Assert.False(kob.Timer1.Enabled)
        Click(Forms.GameOver.Button1)
        Assert.True(kob.TextBox1.Enabled)
    End Sub

    ''' <summary>
    ''' The single wrong key adds no miss, but the finish message counts it as one mistake. OK
    ''' clears the score and sets typed_gm back to 0.
    ''' </summary>
    <Fact>
    Public Sub FrogTypedToTheEndShowsTheMistakes()
        OpenGame(Function() Forms.menugame.Label1)
        Dim kob As game_kob = Forms.game_kob
        Click(kob.Button1)
        Type(kob.TextBox1, WrongKey)
        Do While kob.Label1.Text <> ""
            Type(kob.TextBox1, KeysFor(kob.Label1.Text))
        Loop
        Assert.Equal("ຈົບເກມແລ້ວ! (ພິມຜິດ 1 ຄັ້ງ)", Forms.MsgFinishGame.Label1.Text)
        Click(Forms.MsgFinishGame.bttok)
        Assert.Equal("", kob.lbscore.Text)
        Assert.Equal(0, typed_gm)
    End Sub

    ''' <summary>
    ''' A right sentence takes the bar to 20 and a wrong key takes it to 19 and colours the
    ''' character red. Each of the thirty sentences typed after that adds 20, so the bar ends at 19
    ''' + 600 = 619. OK sets it back to 1.
    ''' </summary>
    <Fact>
    Public Sub ShipSentencesWidenTheBarUntilItFinishes()
        OpenGame(Function() Forms.menugame.Label3)
        Dim sea As game_sea = Forms.game_sea
        Click(sea.btstart)
        Dim sentences As String() = IO.File.ReadAllText("gameship\sentences.txt").Split(","c)
        Type(sea.TextBox1, KeysFor(sea.RichTextBox1.Text))
        Assert.Equal("1", sea.labelscore.Text)
        Assert.Equal(20, sea.lbdistance.Width)
        Assert.Contains(sea.RichTextBox1.Text, sentences)
        Assert.NotEqual(Color.Blue, ColorAt(sea.RichTextBox1, 0))
        Type(sea.TextBox1, WrongKey)
        Assert.Equal(19, sea.lbdistance.Width)
        Assert.Equal(Color.Red, ColorAt(sea.RichTextBox1, 0))
        Do Until Forms.MsgFinishGame.Visible
            ' Starting at SelectionStart skips the character already marked red.
            Type(sea.TextBox1, KeysFor(sea.RichTextBox1.Text.Substring(sea.RichTextBox1.SelectionStart)))
        Loop
        Assert.Equal(19 + 30 * 20, sea.lbdistance.Width)
        Assert.Equal("ຈົບເກມແລ້ວ! (ພິມຜິດ 1 ຄັ້ງ)", Forms.MsgFinishGame.Label1.Text)
        Click(Forms.MsgFinishGame.bttok)
        Assert.Equal(1, sea.lbdistance.Width)
    End Sub

    ''' <summary>
    ''' Each tick that moves panel2 right counts as a hit; two are seen before the three-hit
    ''' message. The second round shows that OK reset the first.
    ''' </summary>
    <Fact>
    Public Sub ShipHitThreeTimesByTheRockIsGameOver()
        OpenGame(Function() Forms.menugame.Label3)
        Dim sea As game_sea = Forms.game_sea
        For game As Integer = 1 To 2
            Click(sea.btstart)
            Dim hits As Integer = 0
            Do While sea.Timer1.Enabled
                Dim before As Integer = sea.panel2.Left
                Tick(sea.Timer1)
                If sea.panel2.Left > before Then hits += 1
            Loop
            Assert.Equal(2, hits)
            Assert.Equal("ພິມບໍ່ສຳເລັດ,ບໍ່ໃຫ້ກ້ອນຫີນຕຳເຮືອເຖິງ3ຄັ້ງ", Forms.GameOver.Label1.Text)
            Click(Forms.GameOver.Button1)
            Assert.Equal("", sea.labelscore.Text)
        Next
    End Sub

    ''' <summary>
    ''' With one character left, each wrong key adds one to typed_gm, and the sentence scores only
    ''' on the right character.
    ''' </summary>
    <Fact>
    Public Sub ShipMistakeOnTheLastCharacterCountsOnce()
        OpenGame(Function() Forms.menugame.Label3)
        Dim sea As game_sea = Forms.game_sea
        Click(sea.btstart)
        Dim sentence As String = sea.RichTextBox1.Text
        Type(sea.TextBox1, KeysFor(sentence.Substring(0, sentence.Length - 1)))
        Dim mistakes As Integer = typed_gm
        Type(sea.TextBox1, WrongKey)
        Assert.Equal(mistakes + 1, typed_gm)
        Type(sea.TextBox1, "A")
        Assert.Equal(mistakes + 2, typed_gm)
        Type(sea.TextBox1, KeysFor(sentence.Substring(sentence.Length - 1)))
        Assert.Equal("1", sea.labelscore.Text)
    End Sub

    ''' <summary>
    ''' The car image starts 100 wide and each wrong key adds 1: 101, then 118 after eighteen, and
    ''' the nineteenth ends the game. OK restores 100 and clears the time.
    ''' </summary>
    <Fact>
    Public Sub CarMistakesDamageItUntilTheNineteenthIsGameOver()
        OpenGame(Function() Forms.menugame.Label2)
        Dim car As game_car = Forms.game_car
        Assert.Equal(100, car.Panelbody.BackgroundImage.Width)
        Click(car.btstart)
        Type(car.TextBox1, WrongKey)
        Assert.Equal(101, car.Panelbody.BackgroundImage.Width)
        Type(car.TextBox1, StrDup(17, WrongKey))
        Assert.Equal(118, car.Panelbody.BackgroundImage.Width)
        Assert.False(Forms.GameOver.Visible)
        Type(car.TextBox1, WrongKey)
        Assert.Equal("ພິມບໍ່ສຳເລັດ,ຕ້ອງພິມໃຫ້ໝົດພາຍໃນ 5 ນາທີ ແລະ ບໍ່ໃຫ້ຂີດເລືອດໝົດ", Forms.GameOver.Label1.Text)
        Click(Forms.GameOver.Button1)
        Assert.Equal(100, car.Panelbody.BackgroundImage.Width)
        Assert.Equal("", car.lbtime.Text)
    End Sub

    ''' <summary>
    ''' The 300th tick ends the first round, not the 299th. The second round finishes by typing
    ''' every word and stops Timer1. Eighteen wrong keys in the third cause no game over, so earlier
    ''' damage was cleared.
    ''' </summary>
    <Fact>
    Public Sub CarEndsAfterFiveMinutesOrWhenAllIsTyped()
        OpenGame(Function() Forms.menugame.Label2)
        Dim car As game_car = Forms.game_car
        Click(car.btstart)
        Type(car.TextBox1, KeysFor(car.Label1.Text))
        Assert.Equal("1", car.lbscore.Text)
        For second As Integer = 1 To 299
            Tick(car.Timer1)
        Next
        Assert.False(Forms.GameOver.Visible)
        Tick(car.Timer1)
        Assert.True(Forms.GameOver.Visible)
        Assert.False(car.Timer1.Enabled)
        Click(Forms.GameOver.Button1)
        Click(car.btstart)
        Type(car.TextBox1, WrongKey)
        Do While car.Label1.Text <> ""
            Type(car.TextBox1, KeysFor(car.Label1.Text))
        Loop
        Assert.Equal("ຈົບເກມແລ້ວ! (ພິມຜິດ 1 ຄັ້ງ)", Forms.MsgFinishGame.Label1.Text)
        Assert.False(car.Timer1.Enabled)
        Click(Forms.MsgFinishGame.bttok)
        Click(car.btstart)
        Type(car.TextBox1, StrDup(18, WrongKey))
        Assert.False(Forms.GameOver.Visible)
    End Sub

    ''' <summary>
    ''' Before Start, minimising disables the game screen itself. Once the game has started, it
    ''' stops and restarts Timer1 instead.
    ''' </summary>
    <Fact>
    Public Sub MinimisingPausesARunningGameOnly()
        OpenGame(Function() Forms.menugame.Label1)
        Dim kob As game_kob = Forms.game_kob
        Minimise(Function() Not kob.Enabled)
        Assert.False(kob.Enabled)
        Restore()
        Assert.True(kob.Enabled)
        Assert.False(kob.Timer1.Enabled)
        Click(kob.Button1)
        Minimise(Function() Not kob.Timer1.Enabled)
        Assert.False(kob.Timer1.Enabled)
        Restore()
        Assert.True(kob.Timer1.Enabled)
    End Sub

    ''' <summary>
    ''' The help button's form is taken before the click, which disposes it. Lbindex closes the help
    ''' screen before the next game.
    ''' </summary>
    <Fact>
    Public Sub EachGamesHelpButtonOpensThatGamesTopic()
        Dim labels As Func(Of Label)() = {Function() Forms.menugame.Label1, Function() Forms.menugame.Label2, Function() Forms.menugame.Label3}
        Dim buttons As Func(Of Button)() = {Function() Forms.game_kob.Button3, Function() Forms.game_car.btintroduce, Function() Forms.game_sea.btseaintro}
        Dim topics As String() = {"kob", "car", "ship"}
        For game As Integer = 0 To 2
            OpenGame(labels(game))
            Dim help As Button = buttons(game)()
            Dim screen As Form = help.FindForm()
            Click(help)
            Assert.True(screen.IsDisposed)
            Assert.True(Forms.introduction.Visible)
            Assert.Same(Forms.Background, Forms.introduction.MdiParent)
            Assert.Equal(IO.File.ReadAllText("introduction\" & topics(game) & ".txt"), Forms.introduction.RichTextBox1.Text)
            Click(Forms.introduction.Lbindex)
        Next
    End Sub
End Class
