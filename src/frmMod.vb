''' <summary>
''' Modifies the row selected in frmMain.ListView1. The form is disposed when it closes, so each
''' opening loads the row selected then.
''' </summary>
Public Class frmMod

    ''' <summary>
    ''' The 53 fields in frmMain.ListView1's column order: 0 is the item's Text, 1 to 52 its
    ''' SubItems (days 1 to 15, the 1-15 total, days 16 to 31, the totals, then the ten codes).
    ''' </summary>
    Private Function Campuri() As Control()
        Return New Control() { _
            TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, ComboBox1, ComboBox2, ComboBox3, _
            ComboBox4, ComboBox5, ComboBox6, ComboBox7, ComboBox14, ComboBox13, ComboBox12, _
            ComboBox11, ComboBox10, ComboBox9, ComboBox8, ComboBox21, TextBox12, ComboBox28, _
            ComboBox27, ComboBox26, ComboBox25, ComboBox24, ComboBox23, ComboBox22, ComboBox35, _
            ComboBox34, ComboBox33, ComboBox32, ComboBox31, ComboBox30, ComboBox29, ComboBox42, _
            ComboBox41, TextBox13, TextBox6, TextBox7, TextBox8, TextBox11, TextBox26, TextBox9, _
            TextBox10, TextBox16, TextBox15, TextBox14, TextBox19, TextBox18, TextBox17, TextBox22, _
            TextBox21}
    End Function

    Private Sub frmMod_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim c() As Control = Campuri()
        Dim row As ListViewItem = frmMain.ListView1.SelectedItems(0)
        For i As Integer = 0 To c.Length - 1
            c(i).Text = row.SubItems(i).Text
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim c() As Control = Campuri()
        Dim row As ListViewItem = frmMain.ListView1.SelectedItems(0)
        For i As Integer = 0 To c.Length - 1
            row.SubItems(i).Text = c(i).Text
        Next
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        For Each c As Control In Campuri()
            c.Text = ""
        Next
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub frmMod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.Dispose()
    End Sub
End Class
