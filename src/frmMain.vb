''' <summary>
''' The main window: ListView1 holds the employees, one row each, in the 53 columns that frmTip
''' prints and the exports write.
''' </summary>
Public Class frmMain

    Private Sub AdaugãToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AdaugãToolStripMenuItem.Click
        frmAdd.ShowDialog()
    End Sub

    ''' <summary>
    ''' frmMod reads SelectedItems(0), so it opens only with a row selected.
    ''' </summary>
    Private Sub ModificãToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModificãToolStripMenuItem.Click
        If ListView1.SelectedItems.Count = 0 Then MsgBox("Vã rog selectati angajatul pe care doriti sã-l modificati!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Eroare") : Exit Sub
        frmMod.ShowDialog()
    End Sub

    ''' <summary>
    ''' MoveListViewItem reads SelectedItems(0), so a row must be selected.
    ''' </summary>
    Private Sub MutãSusToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MutãSusToolStripMenuItem.Click, MutãJosToolStripMenuItem.Click
        If ListView1.SelectedItems.Count = 0 Then MsgBox("Vã rog selectati angajatul pe care doriti sã-l mutati!", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Eroare") : Exit Sub
        MoveListViewItem(ListView1, sender Is MutãSusToolStripMenuItem)
    End Sub

    Private Sub ExportãHTMLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportãHTMLToolStripMenuItem.Click
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then ExportaHTML(SaveFileDialog1.FileName, ListView1, "Foaie colectivã de prezentã")
    End Sub

    Private Sub ExportãTXTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExportãTXTToolStripMenuItem.Click
        If SaveFileDialog2.ShowDialog() = DialogResult.OK Then ExportaTXT(SaveFileDialog2.FileName, ListView1, "Foaie colectivã de prezentã")
    End Sub

    Private Sub TipãresteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TipãresteToolStripMenuItem.Click
        frmTipOpt.ShowDialog()
    End Sub

End Class
