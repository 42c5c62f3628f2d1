' Lets the user pick one of fifteen typing texts from three lists and one of three time options,
' then opens the typing screen or another menu inside the Background MDI parent. Selecting a list
' item sets the shared nlesson index and shows that text's character count, which showtextlenght
' gets by reading the whole file. The time check boxes behave like radio buttons, and
' checktime_title turns the checked one into the shared mytime value before it opens typingtext.
' Each navigation handler disposes this form before showing the next one.
Imports System.IO
Public Class MenuTypingText
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Only a check unclears the other two, so clicking the checked box again leaves all three
        ' unchecked, and checktime_title then refuses to start.
        If CheckBox1.Checked = True Then
            CheckBox2.Checked = False
            CheckBox3.Checked = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            CheckBox1.Checked = False
            CheckBox3.Checked = False
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked = True Then
            CheckBox1.Checked = False
            CheckBox2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Disposing first retires this default instance, so the next time the menu is opened a fresh
    ''' form is built and Load runs again.
    ''' </summary>
    Private Sub Lbindex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbindex.Click
        Me.Dispose()
        Form1.MdiParent = Background
        Form1.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        checktime_title()
    End Sub

    ''' <summary>
    ''' Shared by the button and all three list double-clicks. If every box is unchecked, it shows
    ''' msgtimetyping and stays on this form. Otherwise it sets mytime to 60, 180 or 360 for boxes
    ''' 1, 2 or 3, and the typing form reads nlesson and mytime as they stand at this point.
    ''' </summary>
    Sub checktime_title()
        If CheckBox1.Checked = False And CheckBox2.Checked = False And CheckBox3.Checked = False Then
            msgtimetyping.Show()
        Else
            If CheckBox1.Checked = True Then
                mytime = 60
            End If
            If CheckBox2.Checked = True Then
                mytime = 180
            End If
            ' The box handlers allow only one checked box, so at most one of these three
            ' assignments runs.
            If CheckBox3.Checked = True Then
                mytime = 360
            End If
            Me.Dispose()
            typingtext.MdiParent = Background
            typingtext.Show()
        End If
    End Sub

    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        checktime_title()
    End Sub

    Private Sub ListBox2_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.DoubleClick
        checktime_title()
    End Sub

    Private Sub ListBox3_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.DoubleClick
        checktime_title()
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        ' ClearSelected raises the other lists' SelectedIndexChanged with index -1. The >= 0 guard
        ' stops those handlers from clearing this list in turn, and -1 matches no Case below, so
        ' nlesson keeps the value set here.
        If ListBox1.SelectedIndex >= 0 Then
            ListBox2.ClearSelected()
            ListBox3.ClearSelected()
        End If
        getnlessonfroml1(ListBox1.SelectedIndex)
    End Sub

    Private Sub ListBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox2.SelectedIndexChanged
        If ListBox2.SelectedIndex >= 0 Then
            ListBox1.ClearSelected()
            ListBox3.ClearSelected()
        End If
        getnlessonfroml2(ListBox2.SelectedIndex)
    End Sub

    Private Sub ListBox3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox3.SelectedIndexChanged
        If ListBox3.SelectedIndex >= 0 Then
            ListBox1.ClearSelected()
            ListBox2.ClearSelected()
        End If
        getnlessonfroml3(ListBox3.SelectedIndex)
    End Sub
    ''' <summary>
    ''' Maps the first list's rows 0 to 4 onto lessons 0 to 4. Any other index, such as -1 after a
    ''' clear, leaves nlesson and the label unchanged.
    ''' </summary>
    Sub getnlessonfroml1(ByVal n As Integer)
        Select Case n
            Case 0
                nlesson = 0
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
            Case 1
                nlesson = 1
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
            Case 2
                nlesson = 2
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
            Case 3
                nlesson = 3
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
            Case 4
                nlesson = 4
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
        End Select
    End Sub
    ''' <summary>
    ''' The second list covers lessons 5 to 9, so row n becomes lesson n + 5. For example, row 2
    ''' gives nlesson 7, which reads text8.txt.
    ''' </summary>
    Sub getnlessonfroml2(ByVal n As Integer)
        Select Case n
            Case 0
                nlesson = 5
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
            Case 1
                nlesson = 6
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
            Case 2
                nlesson = 7
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"

            Case 3
                nlesson = 8
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"

            Case 4
                nlesson = 9
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
        End Select
    End Sub
    ''' <summary>
    ''' The third list covers lessons 10 to 14. Its last row appends a longer suffix to the count
    ''' than the other rows.
    ''' </summary>
    Sub getnlessonfroml3(ByVal n As Integer)
        Select Case n
            Case 0
                nlesson = 10
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
            Case 1
                nlesson = 11
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"

            Case 2
                nlesson = 12
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
            Case 3
                nlesson = 13
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວ"
            Case 4
                nlesson = 14
                lbtextsize.Text = Me.showtextlenght(nlesson) & " ຕົວອັກສອນ"

        End Select
    End Sub
    ''' <summary>
    ''' Lesson n reads typingtext\text(n+1).txt, a path relative to the process's current directory,
    ''' and returns the string length of the whole file. That length is UTF-16 characters, counting
    ''' line breaks. For example, lesson 0 reads text1.txt. A missing file makes the StreamReader
    ''' constructor throw.
    ''' </summary>
    Function showtextlenght(ByVal n As Integer) As Integer

        Dim fr As StreamReader
        Dim n_lenght_text As Integer
        Dim myexample As String

        Select Case n
            Case 0
                fr = New StreamReader("typingtext\text1.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 1
                fr = New StreamReader("typingtext\text2.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 2
                fr = New StreamReader("typingtext\text3.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 3
                fr = New StreamReader("typingtext\text4.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 4
                fr = New StreamReader("typingtext\text5.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 5
                fr = New StreamReader("typingtext\text6.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 6
                fr = New StreamReader("typingtext\text7.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 7
                fr = New StreamReader("typingtext\text8.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 8
                fr = New StreamReader("typingtext\text9.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 9
                fr = New StreamReader("typingtext\text10.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 10
                fr = New StreamReader("typingtext\text11.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 11
                fr = New StreamReader("typingtext\text12.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 12
                fr = New StreamReader("typingtext\text13.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 13
                fr = New StreamReader("typingtext\text14.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
            Case 14
                fr = New StreamReader("typingtext\text15.txt")
                myexample = fr.ReadToEnd
                n_lenght_text = myexample.Length()
        End Select
        ' When n is outside 0 to 14, no reader is opened, so the null-conditional call skips Close
        ' and the function returns 0.
        fr?.Close()
        Return n_lenght_text
    End Function

    Private Sub MenuTypingText_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        formwork = "menutypingtext"
        ' Setting the index raises ListBox1_SelectedIndexChanged, so nlesson becomes 0 and the
        ' size label is filled before the user does anything.
        ListBox1.SelectedIndex = 0
        ' Checking this box runs its handler, so the form opens with the third time option chosen
        ' and the other two cleared.
        CheckBox3.Checked = True
    End Sub

    Private Sub lbgame_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbgame.Click
        Me.Dispose()
        menugame.MdiParent = Background
        menugame.Show()
    End Sub

    Private Sub lblesson_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblesson.Click
        Me.Dispose()
        ' Menutyping is opened with numlesson reset to "1.1" every time it is reached from this
        ' menu.
        numlesson = "1.1"
        Menutyping.MdiParent = Background
        Menutyping.Show()
    End Sub

    Private Sub lbintro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbintro.Click
        Me.Dispose()
        ' gethelp is set before introduction is shown, so that form sees "typing" when it loads.
        gethelp = "typing"
        introduction.MdiParent = Background
        introduction.Show()
    End Sub

    Private Sub Lbexit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lbexit.Click
        ' Unlike the other links, this one keeps the form alive and only disables it while
        ' MessageExit is shown.
        Me.Enabled = False
        MessageExit.Show()
    End Sub

End Class
