''' <summary>
''' Tests adding, modifying and moving rows through frmMain's menu items, all on the shared default
''' frmMain that frmAdd and frmMod also write to. The constructor shows the form and empties its
''' list, so a test starts with no rows and calls Fill for the rows it needs. A dialog opened by a
''' menu click is driven inside WhileOpen's handler, which sets fields and clicks buttons before
''' WhileOpen closes the dialog. Rows are compared as the 53 texts that Row returns, with values
''' from Value.
''' </summary>
Public Class EditTests

    ''' <summary>
    ''' This is the default instance from My.Forms, so the list read here is the one the dialogs
    ''' edit.
    ''' </summary>
    Private ReadOnly main As Global.FCP.frmMain = Global.FCP.My.Forms.frmMain

    Public Sub New()
        main.Show()
        ' The form is shared by every test, so rows left by an earlier test are cleared here.
        Fill(0)
    End Sub

    <Fact>
    Public Sub AddAppendsARowWithTheFieldsInColumnOrder()
        Dim seen = WhileOpen(Sub() main.AdaugãToolStripMenuItem.PerformClick(),
            Sub(f)
                Dim add As Global.FCP.frmAdd = f
                add.TextBox1.Text = "1"
                add.TextBox3.Text = "Popescu Ion"
                add.ComboBox28.Text = "8"
                add.TextBox9.Text = "2"
                ' The dialog stays open after Button2, so the second click appends a second row
                ' that keeps every field except TextBox1.
                add.Button2.PerformClick()
                add.TextBox1.Text = "2"
                add.Button2.PerformClick()
            End Sub)
        Assert.Equal({"Adaugã angajat"}, seen)
        Assert.Equal(2, main.ListView1.Items.Count)
        Assert.Equal(53, Row(0).Length)
        Assert.Equal("1", Row(0)(0))
        Assert.Equal("Popescu Ion", Row(0)(2))
        ' ComboBox28 is index 21 in Campuri, right after TextBox12 at 20, and TextBox9 is index
        ' 43, so these lines check the column order.
        Assert.Equal("8", Row(0)(21))
        Assert.Equal("2", Row(0)(43))
        Assert.Equal("2", Row(1)(0))
    End Sub

    <Fact>
    Public Sub ModifyShowsTheSelectedRowAndChangesOnlyIt()
        Fill(3)
        main.ListView1.Items(1).Selected = True
        Dim seen = WhileOpen(Sub() main.ModificãToolStripMenuItem.PerformClick(),
            Sub(f)
                Dim m As Global.FCP.frmMod = f
                Assert.Equal("r1c0", m.TextBox1.Text)
                ' Column 22 is a day column, so Value(1, 22) is (1 + 22) Mod 12 + 1 = "12";
                ' ComboBox27 sits at index 22.
                Assert.Equal(Value(1, 22), m.ComboBox27.Text)
                Assert.Equal("r1c52", m.TextBox21.Text)
                m.TextBox3.Text = "Ionescu Ana"
                m.ComboBox27.Text = "Co"
                m.Button2.PerformClick()
            End Sub)
        Assert.Equal({"Modificã"}, seen)
        ' The expected row is row 1 as Fill wrote it with only the two edited columns replaced, so
        ' one mis-indexed field fails the comparison.
        Dim expected = Enumerable.Range(0, 53).Select(Function(c) Value(1, c)).ToArray()
        expected(2) = "Ionescu Ana"
        expected(22) = "Co"
        Assert.Equal(expected, Row(1))
        Assert.Equal("r0c2", Row(0)(2))
        Assert.Equal("r2c2", Row(2)(2))
    End Sub

    <Fact>
    Public Sub MoveSwapsWholeRowsAndStopsAtTheEnds()
        Fill(3)
        Dim original = Enumerable.Range(0, 3).Select(Function(i) Row(i)).ToArray()
        main.ListView1.Items(1).Selected = True
        main.MutãSusToolStripMenuItem.PerformClick()
        Assert.Equal({original(1), original(0), original(2)}, {Row(0), Row(1), Row(2)})
        ' A second Up with the row already at the top must change nothing.
        main.MutãSusToolStripMenuItem.PerformClick()
        Assert.Equal({original(1), original(0), original(2)}, {Row(0), Row(1), Row(2)})
        main.MutãJosToolStripMenuItem.PerformClick()
        ' The two Down clicks take the moved row from position 0 to 2, which requires the
        ' selection to follow it after each move.
        main.MutãJosToolStripMenuItem.PerformClick()
        Assert.Equal({original(0), original(2), original(1)}, {Row(0), Row(1), Row(2)})
        main.MutãJosToolStripMenuItem.PerformClick()
        Assert.Equal({original(0), original(2), original(1)}, {Row(0), Row(1), Row(2)})

        ' A separate multi-select list checks that MoveListViewItem also carries the moved row's
        ' selection along: "a" goes down twice to the end.
        Dim list As New ListView With {.MultiSelect = True}
        list.CreateControl()
        list.Items.AddRange({New ListViewItem("a"), New ListViewItem("b"), New ListViewItem("c")})
        list.Items(0).Selected = True
        Global.FCP.MoveListViewItem(list, False)
        Global.FCP.MoveListViewItem(list, False)
        Assert.Equal({"b", "c", "a"}, list.Items.Cast(Of ListViewItem)().Select(Function(i) i.Text))
    End Sub

    <Fact>
    Public Sub WithNoRowSelectedModifyAndMoveShowTheErrorOnly()
        Fill(2)
        For Each item As ToolStripMenuItem In {main.ModificãToolStripMenuItem, main.MutãSusToolStripMenuItem, main.MutãJosToolStripMenuItem}
            ' A single "Eroare" caption shows that frmMod never opened and that nothing moved.
            Assert.Equal({"Eroare"}, WhileOpen(Sub() item.PerformClick()))
        Next
        Assert.Equal({"r0c0", "r1c0"}, {Row(0)(0), Row(1)(0)})
    End Sub

End Class
