''' <summary>
''' frmTip opens only once all four fields hold text.
''' </summary>
Public Class frmTipOpt

    ''' <summary>
    ''' Fields are checked in tab order, and the first empty one takes focus before the message.
    ''' Only Length is tested, so spaces alone pass.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text.Length = 0 Then TextBox1.Select() : MsgBox("Vã rog introduceti unitatea pentru care s-a întocmit foaia colectivã de prezentã!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Eroare") : Exit Sub
        If TextBox2.Text.Length = 0 Then TextBox2.Select() : MsgBox("Vã rog introduceti compartimentul pentru care s-a întocmit foaia colectivã de prezentã!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Eroare") : Exit Sub
        If TextBox3.Text.Length = 0 Then TextBox3.Select() : MsgBox("Vã rog introduceti luna pentru care s-a întocmit foaia colectivã de prezentã!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Eroare") : Exit Sub
        If TextBox4.Text.Length = 0 Then TextBox4.Select() : MsgBox("Vã rog introduceti anul pentru care s-a întocmit foaia colectivã de prezentã!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Eroare") : Exit Sub

        ' Modal, so this handler returns only after frmTip closes. frmTip's FormClosing closes
        ' this form too, but Mono ignores a Close of a form that another modal form has disabled,
        ' so the form also closes itself here.
        frmTip.ShowDialog()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
    End Sub

    Private Sub frmTipOpt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
End Class
