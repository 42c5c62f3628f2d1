''' <summary>
''' Typing-lesson menu: four group labels fill a list box with that group's lessons, and choosing an
''' entry stores the lesson code in the shared numlesson before replacing this form with lessonstep.
''' A double-click on an entry, or a click on lbnextlesson, maps the selected position to one of the
''' nameindex methods. Each of those methods matches the entry text to a code such as "2.4". The
''' condition flags stop the list from being rebuilt when the active group label is clicked again,
''' and findindex carries the selected position from one event to the next. The remaining labels
''' dispose this form and open other forms as MDI children of Background.
''' </summary>
Public Class Menutyping
    ''' <summary>
    ''' True means a click on that group label will rebuild the list. After any group click, only
    ''' the flag of the group now shown is False. All start True, so even the first lb1 click
    ''' rebuilds the group 1 list that Load already filled.
    ''' </summary>
    Dim condition1 As Boolean = True
    Dim condition2 As Boolean = True
    Dim condition3 As Boolean = True
    Dim condition4 As Boolean = True
    ''' <summary>
    ''' Position last selected, kept current by SelectedIndexChanged. It is -1 while the list is
    ''' empty or has no selection, and both launch handlers treat that as doing nothing.
    ''' </summary>
    Dim findindex As Integer
    Private Sub Menutyping_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formwork = "menutyping"
        ListBox1.BackColor = Color.FromArgb(230, 247, 231)
        ' The list always starts with the group 1 entries, while lblessonblue highlights the group
        ' of the current numlesson. So with numlesson "3.2", label 3 turns blue but the list still
        ' shows group 1.
        defaultlistbox()
        lblessonblue()
    End Sub

    Private Sub Label3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        numlesson = 3
        Me.Dispose()
        lessonstep.Show()
    End Sub

    Private Sub Label4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        numlesson = 4
        Me.Dispose()
        lessonstep.Show()
    End Sub
    ''' <summary>
    ''' Entry order and exact text matter here and in the other list builders. Each nameindex method
    ''' reads a fixed position and compares the full string, so a reordered or retyped entry must be
    ''' changed in the matching nameindex method too.
    ''' </summary>
    Public Sub onclickbtt1()
        ListBox1.Items.Clear()
        ListBox1.Items.Add("ບົດຮຽນທີ່1.1 ພິມແຖວຫຼັກ")
        ListBox1.Items.Add("ບົດຮຽນທີ່1.2 ພິມແຖວຫຼັກ + Shift")
        ' Clearing the list moves the selection to -1 and this line moves it to 0. Both fire
        ' SelectedIndexChanged, so findindex ends at 0.
        ListBox1.SelectedIndex = 0
    End Sub
    Public Sub onclickbtt2()
        ListBox1.Items.Clear()
        ListBox1.Items.Add("ບົດຮຽນທີ່2.1 ພິມ ພ + ນ")
        ListBox1.Items.Add("ບົດຮຽນທີ່2.2 ພິມ xະ + ຣ")
        ListBox1.Items.Add("ບົດຮຽນທີ່2.3 ພິມ xິ + xີ")
        ListBox1.Items.Add("ບົດຮຽນທີ່2.4 ພິມ xຳ + ຍ")
        ListBox1.Items.Add("ບົດຮຽນທີ່2.5 ພິມ ໄx + ບ")
        ListBox1.Items.Add("ບົດຮຽນທີ່2.6 ພິມ xົ + ລ")
        ListBox1.Items.Add("ບົດຮຽນທີ່2.7 ພິມແຖວທີ່ສອງ+Shift")
        ListBox1.SelectedIndex = 0
    End Sub
    Public Sub onclickbtt3()
        ListBox1.Items.Clear()
        ListBox1.Items.Add("ບົດຮຽນທີ່3.1 ພິມ xຶ + ມ")
        ListBox1.Items.Add("ບົດຮຽນທີ່3.2 ພິມ ອ + ໃx")
        ListBox1.Items.Add("ບົດຮຽນທີ່3.3 ພິມ ແx + ຝ")
        ListBox1.Items.Add("ບົດຮຽນທີ່3.4 ພິມ ຜ + ປ")
        ListBox1.Items.Add("ບົດຮຽນທີ່3.5 ພິມ xື + ທ")
        ListBox1.Items.Add("ບົດຮຽນທີ່3.6 ພິມແຖວທີ່ສາມ+Shift")
        ListBox1.SelectedIndex = 0
    End Sub
    Public Sub onclickbtt4()
        ListBox1.Items.Clear()
        ' The spacing in "ຖ +ຈ" must stay identical to the case in nameindex1, or the entry
        ' matches no case.
        ListBox1.Items.Add("ບົດຮຽນທີ່4.1 ພິມ ຖ +ຈ")
        ListBox1.Items.Add("ບົດຮຽນທີ່4.2 ພິມ ໂ + ຂ")
        ListBox1.Items.Add("ບົດຮຽນທີ່4.3 ພິມ xຸ +ຕ")
        ListBox1.Items.Add("ບົດຮຽນທີ່4.4 ພິມ xູ + ຄ")
        ListBox1.Items.Add("ບົດຮຽນທີ່4.5 ພິມ ຟ + ຊ")
        ListBox1.Items.Add("ບົດຮຽນທີ່4.6 ພິມ ຢ + xໍ")
        ListBox1.Items.Add("ບົດຮຽນທີ່4.7 ພິມແຖວທີ່ສີ່ + Shift")
        ListBox1.SelectedIndex = 0
    End Sub
    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ' Index 0..6 picks nameindex1..nameindex7; for example, position 3 of the group 2 list
        ' calls nameindex4, which sets numlesson to "2.4".
        findindex = ListBox1.SelectedIndex
        Select Case findindex
            Case 0
                nameindex1()
            Case 1
                nameindex2()
            Case 2
                nameindex3()
            Case 3
                nameindex4()
            Case 4
                nameindex5()
            Case 5
                nameindex6()
            Case 6
                nameindex7()
            ' Reached for -1 (no selection), so nothing is launched.
            Case Else
                Exit Sub
        End Select
        ' This runs even when the entry text matched no case in the nameindex method, and
        ' numlesson then keeps its previous value.
        gotolessonstep()
    End Sub
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        findindex = ListBox1.SelectedIndex
        ' Focus leaves the list for lbnextlesson after every selection change, including the ones
        ' caused by rebuilding the list.
        lbnextlesson.Focus()
    End Sub
    ''' <summary>
    ''' Reads position 0 directly instead of the selection; it is only called when position 0 is the
    ''' one selected, and one case exists per group's first entry.
    ''' </summary>
    Public Sub nameindex1()
        Dim item As String = ListBox1.Items.Item(0)
        Select Case item
            Case "ບົດຮຽນທີ່1.1 ພິມແຖວຫຼັກ"
                numlesson = "1.1"
            Case "ບົດຮຽນທີ່2.1 ພິມ ພ + ນ"
                numlesson = "2.1"
            Case "ບົດຮຽນທີ່3.1 ພິມ xຶ + ມ"
                numlesson = "3.1"
            Case "ບົດຮຽນທີ່4.1 ພິມ ຖ +ຈ"
                numlesson = "4.1"
        End Select
    End Sub
    Public Sub nameindex2()
        Dim item As String = ListBox1.Items.Item(1)
        Select Case item
            Case "ບົດຮຽນທີ່1.2 ພິມແຖວຫຼັກ + Shift"
                numlesson = "1.2"
            Case "ບົດຮຽນທີ່2.2 ພິມ xະ + ຣ"
                numlesson = "2.2"
            Case "ບົດຮຽນທີ່3.2 ພິມ ອ + ໃx"
                numlesson = "3.2"
            Case "ບົດຮຽນທີ່4.2 ພິມ ໂ + ຂ"
                numlesson = "4.2"
        End Select
    End Sub
    Public Sub nameindex3()
        Dim item As String = ListBox1.Items.Item(2)
        Select Case item
            Case "ບົດຮຽນທີ່2.3 ພິມ xິ + xີ"
                numlesson = "2.3"
            Case "ບົດຮຽນທີ່3.3 ພິມ ແx + ຝ"
                numlesson = "3.3"
            Case "ບົດຮຽນທີ່4.3 ພິມ xຸ +ຕ"
                numlesson = "4.3"
        End Select
    End Sub
    Public Sub nameindex4()
        Dim item As String = ListBox1.Items.Item(3)
        Select Case item
            Case "ບົດຮຽນທີ່2.4 ພິມ xຳ + ຍ"
                numlesson = "2.4"
            Case "ບົດຮຽນທີ່3.4 ພິມ ຜ + ປ"
                numlesson = "3.4"
            Case "ບົດຮຽນທີ່4.4 ພິມ xູ + ຄ"
                numlesson = "4.4"
        End Select
    End Sub
    Public Sub nameindex5()
        Dim item As String = ListBox1.Items.Item(4)
        Select Case item
            Case "ບົດຮຽນທີ່2.5 ພິມ ໄx + ບ"
                numlesson = "2.5"
            Case "ບົດຮຽນທີ່3.5 ພິມ xື + ທ"
                numlesson = "3.5"
            Case "ບົດຮຽນທີ່4.5 ພິມ ຟ + ຊ"
                numlesson = "4.5"
        End Select
    End Sub
    Public Sub nameindex6()
        Dim item As String = ListBox1.Items.Item(5)
        Select Case item
            Case "ບົດຮຽນທີ່2.6 ພິມ xົ + ລ"
                numlesson = "2.6"
            Case "ບົດຮຽນທີ່3.6 ພິມແຖວທີ່ສາມ+Shift"
                numlesson = "3.6"
            Case "ບົດຮຽນທີ່4.6 ພິມ ຢ + xໍ"
                numlesson = "4.6"
        End Select
    End Sub
    ''' <summary>
    ''' Only groups 2 and 4 have a seventh entry, so these are the only two cases; the caller
    ''' reaches this only when position 6 exists.
    ''' </summary>
    Public Sub nameindex7()
        Dim item As String = ListBox1.Items.Item(6)
        Select Case item
            Case "ບົດຮຽນທີ່2.7 ພິມແຖວທີ່ສອງ+Shift"
                numlesson = "2.7"
            Case "ບົດຮຽນທີ່4.7 ພິມແຖວທີ່ສີ່ + Shift"
                numlesson = "4.7"
        End Select
    End Sub
    Public Sub gotolessonstep()
        ' This form is disposed first; the rest of the method still runs, showing lessonstep
        ' inside Background. Callers must set numlesson before calling.
        Me.Dispose()
        lessonstep.MdiParent = Background
        lessonstep.Show()
    End Sub
    ''' <summary>
    ''' Builds the same two entries as onclickbtt1 and also resets findindex to 0 through the
    ''' selection change.
    ''' </summary>
    Public Sub defaultlistbox()
        ListBox1.Items.Clear()
        ListBox1.Items.Add("ບົດຮຽນທີ່1.1 ພິມແຖວຫຼັກ")
        ListBox1.Items.Add("ບົດຮຽນທີ່1.2 ພິມແຖວຫຼັກ + Shift")
        ListBox1.SelectedIndex = 0
    End Sub
    Private Sub lbnextlesson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbnextlesson.Click
        ' Uses the remembered findindex instead of reading the list, so the keyboard path and the
        ' double-click path choose the same lesson.
        Select Case findindex
            Case 0
                nameindex1()
            Case 1
                nameindex2()
            Case 2
                nameindex3()
            Case 3
                nameindex4()
            Case 4
                nameindex5()
            Case 5
                nameindex6()
            Case 6
                nameindex7()
            Case Else
                Exit Sub
        End Select
        gotolessonstep()
    End Sub

    Private Sub Lbindex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbindex.Click
        Me.Dispose()
        Form1.MdiParent = Background
        Form1.Show()
    End Sub

    Private Sub lbexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbexit.Click
        ' The menu is disabled rather than disposed, so it stays behind MessageExit until
        ' something re-enables or closes it.
        Me.Enabled = False
        MessageExit.Show()

    End Sub

    Private Sub lbintro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbintro.Click
        Me.Dispose()
        ' gethelp is set before introduction is shown so the value is in place when that form
        ' loads.
        gethelp = "typing"
        introduction.MdiParent = Background
        introduction.Show()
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

    Private Sub lb1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb1.Click
        ' The rebuild is skipped when this group is already shown, so clicking the active label
        ' again keeps the current selection and findindex.
        If condition1 = True Then
            onclickbtt1()
        End If
        condition1 = False
        condition2 = True
        condition3 = True
        condition4 = True
        ' All four labels are reset before one is highlighted, so only one group label is ever
        ' blue after a click.
        defaultlbcolor()
        lb1.BackColor = Color.CornflowerBlue
    End Sub
    Private Sub lb2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb2.Click
        If condition2 = True Then
            onclickbtt2()
        End If
        condition1 = True
        condition2 = False
        condition3 = True
        condition4 = True
        defaultlbcolor()
        lb2.BackColor = Color.CornflowerBlue
    End Sub

    Private Sub lb3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb3.Click
        If condition3 = True Then
            onclickbtt3()
        End If
        condition1 = True
        condition2 = True
        condition3 = False
        condition4 = True
        defaultlbcolor()
        lb3.BackColor = Color.CornflowerBlue
    End Sub

    Private Sub lb4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lb4.Click
        If condition4 = True Then
            onclickbtt4()
        End If
        condition1 = True
        condition2 = True
        condition3 = True
        condition4 = False
        defaultlbcolor()
        lb4.BackColor = Color.CornflowerBlue
    End Sub
    Public Sub defaultlbcolor()
        lb1.BackColor = Color.YellowGreen
        lb2.BackColor = Color.YellowGreen
        lb3.BackColor = Color.YellowGreen
        lb4.BackColor = Color.YellowGreen
    End Sub
    Public Sub lblessonblue()
        defaultlbcolor()
        ' The group digit before the dot picks the label, so "1.x" lights lb1, "2.x" lights lb2,
        ' and so on. Any value not listed, such as an unset numlesson, leaves all four
        ' YellowGreen.
        Select Case numlesson
            Case "1.1"
                lb1.BackColor = Color.CornflowerBlue
            Case "1.2"
                lb1.BackColor = Color.CornflowerBlue
            Case "2.1"
                lb2.BackColor = Color.CornflowerBlue
            Case "2.2"
                lb2.BackColor = Color.CornflowerBlue
            Case "2.3"
                lb2.BackColor = Color.CornflowerBlue
            Case "2.4"
                lb2.BackColor = Color.CornflowerBlue
            Case "2.5"
                lb2.BackColor = Color.CornflowerBlue
            Case "2.6"
                lb2.BackColor = Color.CornflowerBlue
            Case "2.7"
                lb2.BackColor = Color.CornflowerBlue
            Case "3.1"
                lb3.BackColor = Color.CornflowerBlue
            Case "3.2"
                lb3.BackColor = Color.CornflowerBlue
            Case "3.3"
                lb3.BackColor = Color.CornflowerBlue
            Case "3.4"
                lb3.BackColor = Color.CornflowerBlue
            Case "3.5"
                lb3.BackColor = Color.CornflowerBlue
            Case "3.6"
                lb3.BackColor = Color.CornflowerBlue
            Case "4.1"
                lb4.BackColor = Color.CornflowerBlue
            Case "4.2"
                lb4.BackColor = Color.CornflowerBlue
            Case "4.3"
                lb4.BackColor = Color.CornflowerBlue
            Case "4.4"
                lb4.BackColor = Color.CornflowerBlue
            Case "4.5"
                lb4.BackColor = Color.CornflowerBlue
            Case "4.6"
                lb4.BackColor = Color.CornflowerBlue
            Case "4.7"
                lb4.BackColor = Color.CornflowerBlue
        End Select
    End Sub

    ''' <summary>
    ''' Same destination as Lbindex: this form is disposed and Form1 is shown inside Background.
    ''' </summary>
    Private Sub lbback_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbback.Click
        Me.Dispose()
        Form1.MdiParent = Background
        Form1.Show()
    End Sub
End Class
