' Shows typing and game help in a form with a tree of topics and a text box, opened as an MDI
' child of Background. On load, the shared gethelp value picks a first help page. After that, each
' tree node click is routed through tvwevent by the node's caption. Each page clears the text box,
' sets one of two layouts, and reads a text file from the introduction folder into it; typing
' topics also set a picture. The link labels dispose this form and show another form under
' Background.
Imports System.IO

Public Class introduction

    Dim draw, counttime, gettime As Integer
    Dim getnode, helptitle As String

#Region "ສ່ວນເຫດການ"
    Private Sub Lbexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbexit.Click
        ' The form stays disabled while MessageExit is shown, so it takes no clicks until
        ' something enables it again.
        Me.Enabled = False
        MessageExit.Show()
    End Sub

    Private Sub Lbindex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Lbindex.Click
        ' This instance is released first, then the target form is attached to Background as an
        ' MDI child and shown.
        Me.Dispose()
        Form1.MdiParent = Background
        Form1.Show()

    End Sub

    Private Sub introduction_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Expanding every node at load makes all topic captions visible for clicking.
        TreeView1.ExpandAll()
        formwork = "introduction"

        ' Any gethelp value other than these four leaves the text box with its designer layout and
        ' no loaded text.
        Select Case gethelp
            Case Is = "typing"
                Call typing_help()
            Case Is = "game_car"
                Call car_help()
            Case Is = "game_kob"
                Call kob_help()
            Case Is = "game_sea"
                Call sea_help()

        End Select

    End Sub

    Private Sub TreeView1_NodeMouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.TreeNodeMouseClickEventArgs) Handles TreeView1.NodeMouseClick
        ' Only the node's visible text is passed, so routing depends on captions matching the Case
        ' strings exactly.
        Call tvwevent(e.Node.Text)

    End Sub


    Sub tvwevent(ByVal str As String)
        ' The three game cases repeat the steps in kob_help, car_help and sea_help.
        Select Case str

            Case Is = "ຕັ້ງຄ່າໜ້າຈໍ"
                RichTextBox1.Clear()
                Call specialtextbox1()
                helptitle = "introduction\monitor.txt"
                Call loadhelp(helptitle)


            Case Is = "ພາສາລາວ"
                RichTextBox1.Clear()
                Call specialtextbox1()
                helptitle = "introduction\phasalao.txt"
                Call loadhelp(helptitle)


            Case Is = "ສະຖານທີ່ສຳລັບພິມ"
                RichTextBox1.Clear()
                Call regulartextbox1()
                helptitle = "introduction\placetyping.txt"
                Call loadhelp(helptitle)
                PictureBox1.BackgroundImage = My.Resources.sit


            Case Is = "ການນັ່ງພິມ"
                RichTextBox1.Clear()
                Call regulartextbox1()
                helptitle = "introduction\sitting.txt"
                Call loadhelp(helptitle)
                PictureBox1.BackgroundImage = My.Resources.sit


            Case Is = "ວາງມືເທິງແຖວຫຼັກ"
                RichTextBox1.Clear()
                Call regulartextbox1()
                helptitle = "introduction\hand_on_homekey.txt"
                Call loadhelp(helptitle)
                PictureBox1.BackgroundImage = My.Resources.hand_on_home


            Case Is = "ການພິມເທິງແຖວອື່ນໆ"
                RichTextBox1.Clear()
                Call regulartextbox1()
                helptitle = "introduction\otherkey.txt"
                Call loadhelp(helptitle)
                PictureBox1.BackgroundImage = My.Resources.type_otherkey


            Case Is = "ເກມກົບ"
                RichTextBox1.Clear()
                Call specialtextbox1()
                helptitle = "introduction\kob.txt"
                Call loadhelp(helptitle)


            Case Is = "ເກມຊ່ວຍຄົນເຈັບ"
                RichTextBox1.Clear()
                Call specialtextbox1()
                helptitle = "introduction\car.txt"
                Call loadhelp(helptitle)


            Case Is = "ເກມເຮືອ"
                RichTextBox1.Clear()
                Call specialtextbox1()
                helptitle = "introduction\ship.txt"
                Call loadhelp(helptitle)

            ' A caption with no case, such as a group node, leaves the current page unchanged.
            Case Else
                Exit Sub
        End Select
    End Sub

    ''' <summary>
    ''' The paths are relative, so they resolve against the process's current working directory. A
    ''' missing file makes the StreamReader constructor throw.
    ''' </summary>
    Sub loadhelp(ByVal txthelp As String)
        Dim txtstream As New System.IO.StreamReader(txthelp)
        Dim strhelp As String

        strhelp = txtstream.ReadToEnd
        txtstream.Close()

        RichTextBox1.Text = strhelp


    End Sub

    ''' <summary>
    ''' This lower layout starts at 314 and is 142 high, ending at 456, which leaves the area above
    ''' for PictureBox1.
    ''' </summary>
    Sub regulartextbox1()
        RichTextBox1.Location = New Point(12, 314)
        RichTextBox1.Size = New Drawing.Size(467, 142)
    End Sub

    ''' <summary>
    ''' This full layout starts at 12 and is 444 high, also ending at 456, so the box covers the
    ''' picture area.
    ''' </summary>
    Sub specialtextbox1()
        RichTextBox1.Location = New Point(12, 12)
        RichTextBox1.Size = New Drawing.Size(467, 444)
    End Sub

    Private Sub Lbtypingtext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbtypingtext.Click
        Me.Dispose()
        MenuTypingText.MdiParent = Background
        MenuTypingText.Show()
    End Sub

    Private Sub lbgame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbgame.Click
        Me.Dispose()
        menugame.MdiParent = Background
        menugame.Show()
    End Sub

    Private Sub lblesson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblesson.Click
        Me.Dispose()
        ' The shared numlesson is set to "1.1" before Menutyping is shown.
        numlesson = "1.1"
        Menutyping.MdiParent = Background
        Menutyping.Show()
    End Sub

    Sub kob_help()
        RichTextBox1.Clear()
        Call specialtextbox1()
        helptitle = "introduction\kob.txt"
        Call loadhelp(helptitle)
    End Sub

    Sub car_help()
        RichTextBox1.Clear()
        Call specialtextbox1()
        helptitle = "introduction\car.txt"
        Call loadhelp(helptitle)
    End Sub

    Sub sea_help()
        RichTextBox1.Clear()
        Call specialtextbox1()
        helptitle = "introduction\ship.txt"
        Call loadhelp(helptitle)
    End Sub

    ''' <summary>
    ''' Shows the same text and picture as the home-row hand placement node.
    ''' </summary>
    Sub typing_help()
        RichTextBox1.Clear()
        Call regulartextbox1()
        helptitle = "introduction\hand_on_homekey.txt"
        Call loadhelp(helptitle)
        PictureBox1.BackgroundImage = My.Resources.hand_on_home
    End Sub

#End Region

End Class
