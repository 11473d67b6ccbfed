Imports System.Reflection

Public Class MainFormTests

    ''' <summary>
    ''' The start: MyApplication creates the main form, which shows the 53 columns in the order
    ''' that frmTip prints and the exports write.
    ''' </summary>
    <Fact>
    Public Sub StartShowsTheEmptyListWithItsColumnsInOrder()
        ' Clearing the default instance makes My.Forms build a new frmMain, so the list is empty
        ' whatever earlier tests left in it.
        Global.FCP.My.Forms.frmMain = Nothing
        Dim app As Object = Global.FCP.My.Application
        Dim flags As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic
        ' OnCreateMainForm is non-public, so it is reached by reflection; it sets MainForm as the
        ' application's start does.
        app.GetType().GetMethod("OnCreateMainForm", flags).Invoke(app, Nothing)
        Dim main As Global.FCP.frmMain = app.GetType().GetProperty("MainForm", flags).GetValue(app)

        Dim expected As New List(Of String) From {"Nr. crt.", "Numãr matricol", "Numele si prenumele", "Numãr de marcã", "Meseria sau functia"}
        For d As Integer = 1 To 15 : expected.Add(d.ToString()) : Next
        expected.Add("Total 1-15")
        For d As Integer = 16 To 31 : expected.Add(d.ToString()) : Next
        ' 5 + 15 + 1 + 16 + 16 gives the 53 captions, whose indices match Value and Campuri.
        expected.AddRange({"Total ore lucrate", "OS 100%", "OS 50%", "O noapte", "Total ore nelucrate", "O întrerup.", "Co", "Bo", "Bp", "Am", "M", "I", "O", "N", "Prm", "Prb"})

        Assert.Equal("FCP - Foaie colectivã de prezentã", main.Text)
        Assert.Equal(View.Details, main.ListView1.View)
        ' With MultiSelect off, SelectedItems(0) is the only row selected, and that is the row
        ' frmMod and the move items use.
        Assert.False(main.ListView1.MultiSelect)
        Assert.Equal(expected, main.ListView1.Columns.Cast(Of ColumnHeader)().Select(Function(c) c.Text).ToList())
        Assert.Equal(0, main.ListView1.Items.Count)
    End Sub

End Class
