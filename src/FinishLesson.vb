''' <summary>
''' A completion dialog shown after a typing lesson ends, which moves the program on to the next
''' lesson in the menu. On load it builds its message from the shared numlesson value and disables
''' the Background form so only this dialog responds. When OK is clicked, it re-enables Background,
''' closes the lesson form and itself, and shows Menutyping inside Background. It then advances
''' numlesson and rebuilds Menutyping's list, selection and chapter highlight from the new value.
''' setnewlesson must run first, because createitem, selectlesson and select_chapter all read the
''' already-advanced numlesson.
''' </summary>
Public Class FinishLesson

    Private Sub FinishLesson_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Lesson 4.7 is the last entry in the sequence, so it gets a different message; every
        ' other value, including an unexpected one, gets the "go to the next lesson" text.
        If numlesson = "4.7" Then
            Label1.Text = "ສຳເລັດການພິມໃນບົດຮຽນສຸດທ້າຍບົດທີ່: " & numlesson & " ກົດ OK ເພື່ອກັບຄືນສູ່ລາຍການພິມ"
        Else
            Label1.Text = "ສຳເລັດການພິມໃນບົດທີ່: " & numlesson & " ກົດ OK ເພື່ອເລືອກພິມໃນບົດຕໍ່ໄປ"
        End If

        ' Background stays disabled until Button1_Click re-enables it, which makes this dialog
        ' behave like a modal box over the main window.
        Background.Enabled = False

        Button1.Focus()
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        ' Background is re-enabled before Menutyping is shown as its MDI child, so the menu opens
        ' inside a window that accepts input.
        Background.Enabled = True

        lesson.Dispose() 'ปิดฟอร์ม พิม
        ' The rest of this handler only touches numlesson and Menutyping, not this form's
        ' controls, so it can still run after this form is disposed.
        Me.Dispose() ' ปิด finishlesson

        Menutyping.MdiParent = Background
        Menutyping.Show()

        ' This step must come first, because the three calls below all read the advanced
        ' numlesson. For example, finishing 2.7 sets numlesson to 3.1; findchapter gives 3,
        ' createitem(3) adds six items, selectlesson picks index 0, and select_chapter highlights
        ' lb3.
        setnewlesson(numlesson) 'set บทเรียนใหม่

        createitem(findchapter(numlesson)) 'สร้าง item ให้listbox

        selectlesson(numlesson) 'เลือกบทเรียน ใน listbox

        select_chapter(numlesson)

    End Sub

    ''' <summary>
    ''' Replaces Menutyping.ListBox1's contents with the lessons of chapter i, in the same order
    ''' that selectlesson's indexes assume: 2, 7, 6 and 7 items for chapters 1 to 4. Any other i,
    ''' such as the 0 that findchapter returns for an unknown string, matches no case, so the list
    ''' is not even cleared.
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
    ''' Maps a lesson string to its chapter, which is the digit before the dot. Any string not
    ''' listed leaves findnum at the Integer default of 0, which createitem ignores.
    ''' </summary>
    Public Function findchapter(ByVal getchap As String) As Integer
        Dim findnum As Integer
        Select Case getchap
            Case "1.1"
                findnum = 1
            Case "1.2"
                findnum = 1
            Case "2.1"
                findnum = 2
            Case "2.2"
                findnum = 2
            Case "2.3"
                findnum = 2
            Case "2.4"
                findnum = 2
            Case "2.5"
                findnum = 2
            Case "2.6"
                findnum = 2
            Case "2.7"
                findnum = 2
            Case "3.1"
                findnum = 3
            Case "3.2"
                findnum = 3
            Case "3.3"
                findnum = 3
            Case "3.4"
                findnum = 3
            Case "3.5"
                findnum = 3
            Case "3.6"
                findnum = 3
            Case "4.1"
                findnum = 4
            Case "4.2"
                findnum = 4
            Case "4.3"
                findnum = 4
            Case "4.4"
                findnum = 4
            Case "4.5"
                findnum = 4
            Case "4.6"
                findnum = 4
            Case "4.7"
                findnum = 4
        End Select
        Return findnum
    End Function
    ''' <summary>
    ''' Selects the row whose index is the lesson's number after the dot minus one; for example, 3.4
    ''' gives index 3. Chapter 3 has only six lessons, so no 3.7 case exists. An unlisted value
    ''' leaves the selection unchanged. createitem must run first, or the index may point past the
    ''' end of the list.
    ''' </summary>
    Public Sub selectlesson(ByVal nx As String) 'select item listbox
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
    ''' <summary>
    ''' Moves numlesson to the lesson that follows oldless. The last lesson of each chapter jumps to
    ''' the next chapter's .1, for example 1.2 to 2.1 and 3.6 to 4.1. A value not listed leaves
    ''' numlesson unchanged.
    ''' </summary>
    Public Sub setnewlesson(ByVal oldless As String) 'set บทเรียนใหม่
        Select Case oldless
            Case "1.1"
                numlesson = "1.2"
            Case "1.2"
                numlesson = "2.1"
            Case "2.1"
                numlesson = "2.2"
            Case "2.2"
                numlesson = "2.3"
            Case "2.3"
                numlesson = "2.4"
            Case "2.4"
                numlesson = "2.5"
            Case "2.5"
                numlesson = "2.6"
            Case "2.6"
                numlesson = "2.7"
            Case "2.7"
                numlesson = "3.1"
            Case "3.1"
                numlesson = "3.2"
            Case "3.2"
                numlesson = "3.3"
            Case "3.3"
                numlesson = "3.4"
            Case "3.4"
                numlesson = "3.5"
            Case "3.5"
                numlesson = "3.6"
            Case "3.6"
                numlesson = "4.1"
            Case "4.1"
                numlesson = "4.2"
            Case "4.2"
                numlesson = "4.3"
            Case "4.3"
                numlesson = "4.4"
            Case "4.4"
                numlesson = "4.5"
            Case "4.5"
                numlesson = "4.6"
            Case "4.6"
                numlesson = "4.7"
            ' After the final lesson, the sequence wraps back to the first one, so finishing 4.7
            ' reopens chapter 1 with 1.1 selected and lb1 highlighted.
            Case "4.7" 'ถ้าเพิ่มบทเรียนเป็น 1.1 ใหม่
                numlesson = "1.1"
        End Select
    End Sub

    ''' <summary>
    ''' get_chapter has no declared type, so it arrives as Object; the cases still compare it with
    ''' the lesson strings passed from numlesson.
    ''' </summary>
    Public Sub select_chapter(ByVal get_chapter) 'เลือกบทเรียนที่จะลง
        ' Every chapter label is reset first so that only one stays highlighted; an unlisted value
        ' leaves all four in the default colour.
        defaultlbcolor()

        Select Case get_chapter
            Case "1.1"
                Menutyping.lb1.BackColor = Drawing.Color.CornflowerBlue
            Case "1.2"
                Menutyping.lb1.BackColor = Drawing.Color.CornflowerBlue
            Case "2.1"
                Menutyping.lb2.BackColor = Drawing.Color.CornflowerBlue
            Case "2.2"
                Menutyping.lb2.BackColor = Drawing.Color.CornflowerBlue
            Case "2.3"
                Menutyping.lb2.BackColor = Drawing.Color.CornflowerBlue
            Case "2.4"
                Menutyping.lb2.BackColor = Drawing.Color.CornflowerBlue
            Case "2.5"
                Menutyping.lb2.BackColor = Drawing.Color.CornflowerBlue
            Case "2.6"
                Menutyping.lb2.BackColor = Drawing.Color.CornflowerBlue
            Case "2.7"
                Menutyping.lb2.BackColor = Drawing.Color.CornflowerBlue
            Case "3.1"
                Menutyping.lb3.BackColor = Drawing.Color.CornflowerBlue
            Case "3.2"
                Menutyping.lb3.BackColor = Drawing.Color.CornflowerBlue
            Case "3.3"
                Menutyping.lb3.BackColor = Drawing.Color.CornflowerBlue
            Case "3.4"
                Menutyping.lb3.BackColor = Drawing.Color.CornflowerBlue
            Case "3.5"
                Menutyping.lb3.BackColor = Drawing.Color.CornflowerBlue
            Case "3.6"
                Menutyping.lb3.BackColor = Drawing.Color.CornflowerBlue
            Case "4.1"
                Menutyping.lb4.BackColor = Drawing.Color.CornflowerBlue
            Case "4.2"
                Menutyping.lb4.BackColor = Drawing.Color.CornflowerBlue
            Case "4.3"
                Menutyping.lb4.BackColor = Drawing.Color.CornflowerBlue
            Case "4.4"
                Menutyping.lb4.BackColor = Drawing.Color.CornflowerBlue
            Case "4.5"
                Menutyping.lb4.BackColor = Drawing.Color.CornflowerBlue
            Case "4.6"
                Menutyping.lb4.BackColor = Drawing.Color.CornflowerBlue
            Case "4.7"
                Menutyping.lb4.BackColor = Drawing.Color.CornflowerBlue
        End Select
    End Sub
    ''' <summary>
    ''' Gives the four chapter labels their unselected colour; select_chapter then recolours only
    ''' the label for the current chapter.
    ''' </summary>
    Public Sub defaultlbcolor()
        Menutyping.lb1.BackColor = Drawing.Color.YellowGreen
        Menutyping.lb2.BackColor = Drawing.Color.YellowGreen
        Menutyping.lb3.BackColor = Drawing.Color.YellowGreen
        Menutyping.lb4.BackColor = Drawing.Color.YellowGreen
    End Sub
    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        ' This hover colour lasts only until MouseLeave restores the normal colour below.
        Button1.BackColor = Color.Orange
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        ' This is the button's normal colour, which replaces the hover colour once the pointer
        ' moves away.
        Button1.BackColor = Color.LimeGreen
    End Sub

End Class
