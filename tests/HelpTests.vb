''' <summary>
''' Checks the help screen, opened from the main menu and driven through its tree. Each child node
''' shows its topic file and sets the text box height. Clicking a parent node leaves the last topic
''' shown.
''' </summary>
Public Class HelpTests
    Inherits ScreenTest

    Private Sub ClickNode(ByVal node As TreeNode)
        ' The node click is raised through the protected handler, since no public call gives one.
        Raise(Forms.introduction.TreeView1, "OnNodeMouseClick", New TreeNodeMouseClickEventArgs(node, MouseButtons.Left, 1, 0, 0))
    End Sub

    <Fact>
    Public Sub HelpFromTheMainMenuShowsTheHomeRowTopicAndItsPicture()
        Click(Forms.Form1.lbintro)
        Assert.True(Forms.introduction.Visible)
        Assert.Equal("introduction", formwork)
        Assert.Equal(IO.File.ReadAllText("introduction\hand_on_homekey.txt"), Forms.introduction.RichTextBox1.Text)
        Assert.NotNull(Forms.introduction.PictureBox1.BackgroundImage)
        Assert.Equal(142, Forms.introduction.RichTextBox1.Height)
    End Sub

    <Fact>
    Public Sub EachTopicShowsItsTextAndParentsChangeNothing()
        Click(Forms.Form1.lbintro)
        Dim files As String() = {"monitor", "phasalao", "placetyping", "sitting", "hand_on_homekey", "otherkey", "kob", "car", "ship"}
        Dim tall As String() = {"monitor", "phasalao", "kob", "car", "ship"}
        Dim topic As Integer = 0
        For Each parent As TreeNode In Forms.introduction.TreeView1.Nodes
            For Each node As TreeNode In parent.Nodes
                ClickNode(node)
                Assert.Equal(IO.File.ReadAllText("introduction\" & files(topic) & ".txt"), Forms.introduction.RichTextBox1.Text)
                ' Five topics use the tall 444 box; the rest use 142.
                Assert.Equal(If(tall.Contains(files(topic)), 444, 142), Forms.introduction.RichTextBox1.Height)
                topic += 1
            Next
            ' The parent click is checked against the last child's text.
            ClickNode(parent)
            Assert.Equal(IO.File.ReadAllText("introduction\" & files(topic - 1) & ".txt"), Forms.introduction.RichTextBox1.Text)
        Next
        Assert.Equal(9, topic)
    End Sub
End Class
