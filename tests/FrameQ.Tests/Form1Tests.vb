''' <summary>
''' Start, E0, nodes, elements, .dat files and Data Clear, through Form1 and Form3.
''' </summary>
Public Class Form1Tests

    <Fact>
    Sub StartShowsBothWindowsInTheResetState()
        Dim f As Form1 = Start()
        Assert.Equal(New Drawing.Point(10, 100), f.Location)
        Assert.True(Forms.Form3.Visible)
        Assert.Equal("1", f.TextBox114.Text)
        Assert.Equal("0", Forms.Form3.TextBox256.Text)
        Assert.Equal("0", f.TextBox5.Text)
        Assert.Equal("-10", f.TextBox113.Text)
    End Sub

    <Fact>
    Sub E0ThatIsNotPositivePutsTheStoredOneBack()
        Dim f As Form1 = Start()
        f.TextBox1.Text = "30000000"
        f.TextBox1.Text = "-5"
        Assert.Equal(30000000.0, ee)
        Assert.Equal("30000000", f.TextBox1.Text)
    End Sub

    <Fact>
    Sub NodesAreEnteredInOrderAndCounted()
        Dim f As Form1 = Start()
        ' TextBox13 is node 3's x box (4k+1). Node 2 is still absent at -10, so the entry is
        ' refused and -10 is put back.
        f.TextBox13.Text = "5"
        Assert.Equal("-10", f.TextBox13.Text)
        Assert.Equal(-10.0, x(1, 3))
        ' These are node 2's row: TextBox9 x, TextBox8 z, CheckBox3 fixed z, TextBox6 z load. The
        ' last two land in entry 3·2-1 = 5 of mfixed and force.
        f.TextBox9.Text = "4"
        f.TextBox8.Text = "2"
        f.CheckBox3.Checked = True
        f.TextBox6.Text = "7"
        Assert.Equal("2", f.TextBox114.Text)
        Assert.Equal({4.0, 2.0, 7.0}, {x(1, 2), x(2, 2), force(5)})
        Assert.Equal(1, mfixed(5))
        f.TextBox13.Text = "8"
        Assert.Equal(3, node)
        ' Node 2 cannot go while node 3 is there; node 3 can.
        f.TextBox9.Text = "-1"
        ' Making node 2 absent would strand node 3 behind it, so x(1, 2) keeps 4.
        Assert.Equal(4.0, x(1, 2))
        ' Typed key by key, "-0.5" passes through "-", "-0" and "-0." on its way.
        For Each typed In {"-", "-0", "-0.", "-0.5"}
            f.TextBox9.Text = typed
        Next
        ' No partial string is taken, so the box shows the stored 4 again.
        Assert.Equal({4.0, 4.0}, {x(1, 2), Val(f.TextBox9.Text)})
        ' Removing the last node lowers the count to 2.
        f.TextBox13.Text = "-1"
        Assert.Equal(2, node)
        Assert.Equal("2", f.TextBox114.Text)
    End Sub

    <Fact>
    Sub ElementsAreEnteredInOrderAndCounted()
        Start()
        Dim grid As DataGridView = Forms.Form3.DataGridView1
        ' Element 2 has no node numbers yet, so element 3's left node is refused and the stored 0
        ' is written back into the cell.
        grid(0, 2).Value = "1"
        Assert.Equal(0, nbar(1, 3))
        Assert.Equal("0", grid(0, 2).Value & "")
        grid(0, 0).Value = "1"
        grid(1, 0).Value = "2"
        ' A hinge other than 0, 1 or 2 is refused, so the cell shows the stored 0.
        grid(2, 0).Value = "5"
        grid(4, 0).Value = "0.02"
        grid(6, 0).Value = "3"
        Assert.Equal({1, 2, 0}, {nbar(1, 1), nbar(2, 1), Hinge(1)})
        Assert.Equal("0", grid(2, 0).Value & "")
        ' Re(1) keeps the 1 it was reset to; column 3 was never edited.
        Assert.Equal({1.0, 0.02, 3.0}, {Re(1), Area(1), gdist(1)})
        Assert.Equal(1, nel)
        Assert.Equal("1", Forms.Form3.TextBox256.Text)
        ' Element 2 has only its left node, so nel stays at the last element with both node
        ' numbers.
        grid(0, 1).Value = "2"
        Assert.Equal(2, nbar(1, 2))
        Assert.Equal(1, nel)
    End Sub

    <Fact>
    Sub DroppedDatFileFillsTheModelAndBothWindowsAndDataClearEmptiesThem()
        Dim f As Form1 = Start()
        Drop("3", "2", "30000000", "0, 0", "4, 0", "4, 3", "1, 0", "1, 0", "1, 0", "0, 5", "0, 0", "0, 0", "0, 0", "1, 0", "0, -2",
             "1, 2, 1, 0.01, 0.0001, 2", "2, 3, 2, 0.02, 0.0002, 0", "6", "0")
        Assert.Equal({3, 2}, {node, nel})
        Assert.Equal({30000000.0, 4.0, 3.0, 5.0, -2.0}, {ee, x(1, 3), x(2, 3), force(4), force(9)})
        ' Entries 3, 8 and 7 are node 1's θ, node 3's z and node 3's x.
        Assert.Equal({1, 1, 0}, {mfixed(3), mfixed(8), mfixed(7)})
        ' TextBox7 is node 2's x load, which is force(4). TextBox117 (114+3) is node 3's moment,
        ' which is force(9).
        Assert.Equal({"3", "4", "3", "5", "-2", "[model.dat]"}, {f.TextBox114.Text, f.TextBox13.Text, f.TextBox12.Text, f.TextBox7.Text, f.TextBox117.Text, f.Label59.Text})
        Assert.True(f.CheckBox68.Checked And f.CheckBox5.Checked And Not f.CheckBox6.Checked)
        Dim grid As DataGridView = Forms.Form3.DataGridView1
        Assert.Equal({"2", "3", "0", "2", "0.02", "0.0002", "0"}, Enumerable.Range(0, 7).Select(Function(c) grid(c, 1).Value & "").ToArray())
        Assert.Equal({2, 6.0}, {Hinge(1), gdist(1)})
        Assert.Equal("2", Forms.Form3.TextBox256.Text)

        f.Button3.PerformClick()
        Assert.Equal({1, 0}, {node, nel})
        Assert.Equal({-10.0, 0.0, 0, 1.0}, {x(1, 3), force(4), nbar(1, 1), Re(1)})
        Assert.Equal({"1", "-10", "0", "0"}, {f.TextBox114.Text, f.TextBox13.Text, f.TextBox7.Text, Forms.Form3.TextBox256.Text})
        Assert.False(f.CheckBox68.Checked)
        ' Row 1 is element 2, cleared to node 0 and E/E0 1.
        Assert.Equal({"0", "1"}, {grid(0, 1).Value & "", grid(3, 1).Value & ""})
    End Sub

End Class
