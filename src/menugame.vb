''' <summary>
''' Game menu shown as an MDI child of Background. Each navigation click disposes this form and then
''' shows another default-instance form under the same parent, so a fresh menugame is created the
''' next time it is shown. Hovering over one of the three game labels marks that label with b2,
''' resets the other two to b1 and swaps the preview picture.
''' </summary>
Public Class menugame

    Private Sub lbexit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbexit.Click
        ' Disabling the menu first keeps it from taking clicks while MessageExit is shown.
        Me.Enabled = False
        MessageExit.Show()
    End Sub

    Private Sub Lbindex_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbindex.Click ' ຄຳສັ່ງເພິ່ນໝ້າ
        ' Dispose runs before the next form is shown. The handler keeps running afterwards, but
        ' the following lines only touch other forms.
        Dispose()
        Form1.MdiParent = Background
        Form1.Show()
    End Sub


    Private Sub menugame_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Records this menu as the active form in the shared module field.
        formwork = "menugame"
        ' Starts with the first game label highlighted, as Label1_MouseHover does, but the preview
        ' picture is not set until a hover.
        Label1.Image = My.Resources.b2
    End Sub

    Private Sub lblesson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblesson.Click
        Dispose()
        ' Sets the shared lesson number before Menutyping opens, so that form sees 1.1 when it is
        ' reached from here.
        numlesson = "1.1"
        Menutyping.MdiParent = Background
        Menutyping.Show()
    End Sub

    Private Sub Lbtypingtext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbtypingtext.Click
        Dispose()
        MenuTypingText.MdiParent = Background
        MenuTypingText.Show()
    End Sub


    Private Sub lbintro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbintro.Click
        Dispose()
        introduction.MdiParent = Background
        introduction.Show()
    End Sub


    Private Sub Label1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.Click ' ເກມກົບ
        Dispose()
        game_kob.MdiParent = Background
        game_kob.Show() ' ເກມກົບ
    End Sub

    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click ' ເກມລົດ
        Dispose()
        game_car.MdiParent = Background
        game_car.Show()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label3.Click ' ເກມເຮືອ
        Dispose()
        game_sea.MdiParent = Background
        game_sea.Show()
    End Sub

    ''' <summary>
    ''' Every hover handler applies the same rule: the hovered label gets b2, the other two get b1,
    ''' and PictureBox1 shows that game's preview.
    ''' </summary>
    Private Sub Label1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label1.MouseHover ' ຫຍິບ
        Label1.Image = My.Resources.b2
        Label2.Image = My.Resources.b1
        Label3.Image = My.Resources.b1
        PictureBox1.BackgroundImage = My.Resources.Mkob

    End Sub

    Private Sub Label2_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label2.MouseHover ' ຫຍິບ
        Label1.Image = My.Resources.b1
        Label2.Image = My.Resources.b2
        Label3.Image = My.Resources.b1
        PictureBox1.BackgroundImage = My.Resources.Mcar
    End Sub

    Private Sub Label3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label3.MouseHover ' ຫຍິບ
        Label1.Image = My.Resources.b1
        Label2.Image = My.Resources.b1
        Label3.Image = My.Resources.b2
        PictureBox1.BackgroundImage = My.Resources.Mship
    End Sub

End Class
