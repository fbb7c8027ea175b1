Public Class Sender

    ''' <summary>
    ''' Copies the four controls into My.Settings. Save then persists them, so they outlast this
    ''' run.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        My.Settings.ReplyToMail = TextBoxX3.Text
        My.Settings.UserAsSender = CheckBoxX3.Checked
        My.Settings.SenderName = TextBoxX1.Text
        My.Settings.SenderEmail = TextBoxX2.Text
        My.Settings.Save()
        MsgBox("Settings saved.")
    End Sub

    Private Sub Sender_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        loadsender()
    End Sub
    ''' <summary>
    ''' Reads back the same four settings that ButtonX1_Click writes, so saved values reappear each
    ''' time Load fires.
    ''' </summary>
    Sub loadsender()
        TextBoxX3.Text = My.Settings.ReplyToMail
        CheckBoxX3.Checked = My.Settings.UserAsSender
        TextBoxX1.Text = My.Settings.SenderName
        TextBoxX2.Text = My.Settings.SenderEmail
    End Sub
End Class
