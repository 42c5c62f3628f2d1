''' <summary>
''' A message dialog for the text-typing screens, chosen by formwork. From menutypingtext it asks
''' the user to pick a time first. After a run that finished or ran out of time, it shows the
''' average speed from gettimetyping. Load disables Background. OK re-enables Background and then
''' returns to MenuTypingText.
''' </summary>
Public Class msgtimetyping

    Private Sub msgtimetyping_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any other formwork value leaves Label1 unchanged.
        If formwork = "menutypingtext" Then
            Label1.Text = "ກະລຸນາເລືອກເວລາກ່ອນ"

        ElseIf formwork = "typingtext_finish" Then
            Label1.Text = "ພິມສຳເລັດແລ້ວ ທ່ານພິມໄດ້ໃນຄວາມໄວສະເລ່ຍ" & gettimetyping & "ຄຳຕໍ່ນາທີ"

        ElseIf formwork = "typingtext_over" Then
            Label1.Text = "ເວລາໝົດແລ້ວ ທ່ານພິມໄດ້ໃນຄວາມໄວສະເລ່ຍ " & gettimetyping & "ຄຳຕໍ່ນາທີ"

        End If
        Background.Enabled = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Background.Enabled = True
        If formwork = "menutypingtext" Then
            MenuTypingText.Enabled = True

        ElseIf formwork = "typingtext_finish" Or formwork = "typingtext_over" Then
            ' After a typing run, typingtext is cleared and disposed. MenuTypingText is then shown
            ' again as an MDI child of Background.
            typingtext.Enabled = True
            typingtext.RichTextBox1.Clear()
            typingtext.Dispose()
            MenuTypingText.MdiParent = Background
            MenuTypingText.Show()

        End If
        Me.Dispose()
    End Sub

#Region "button backcolor"
    Private Sub Button1_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseHover
        Button1.BackColor = Color.Orange
    End Sub

    Private Sub Button1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.MouseLeave
        Button1.BackColor = Color.LimeGreen
    End Sub
#End Region
End Class
