' Event handlers that keep the form's controls and the shared arrays x, force and mfixed in step,
' for the groups of controls indexed 11 to 20. Each group k is switched on when x(1,k) is zero or
' more. While it is on, its value box, three force boxes and three checkboxes write into x(2,k),
' force(3k-2 to 3k) and mfixed(3k-2 to 3k); while it is off, they put back the stored value or
' stay unchecked. Group k+1 can be switched on only through the box gated by group k, so groups
' are filled in order. The field node and the display TextBox114 are raised or lowered as groups
' are switched on or off. Option Strict Off lets numbers be assigned straight to Text, and strings
' be read through Val.
Option Strict Off
Option Explicit On
Partial Public Class Form1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Group 11's second value. Val reads only the leading number, so "" and "abc" give 0, "12abc"
    ''' gives 12 and "1,5" gives 1. When x(1,11) is negative the stored x(2,11) is written back.
    ''' That assignment raises TextChanged again, and the nested run writes the same text, which
    ''' raises no further event, so the handler does not loop.
    ''' </summary>
    Private Sub TextBox44_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox44.TextChanged
        If x(1, 11) >= 0 Then
            x(2, 11) = Val(TextBox44.Text)
        Else
            TextBox44.Text = x(2, 11)
        End If
    End Sub
    ''' <summary>
    ''' The three force slots for group k are 3k-2, 3k-1 and 3k. For k = 11 that gives 31, 32 and
    ''' 33, and the boxes below follow the same order.
    ''' </summary>
    Private Sub TextBox43_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox43.TextChanged
        If x(1, 11) >= 0 Then
            force(31) = Val(TextBox43.Text)
        Else
            TextBox43.Text = force(31)
        End If
    End Sub
    ''' <summary>
    ''' Second force slot of group 11: 3×11-1 = 32.
    ''' </summary>
    Private Sub TextBox42_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox42.TextChanged
        If x(1, 11) >= 0 Then
            force(32) = Val(TextBox42.Text)
        Else
            TextBox42.Text = force(32)
        End If
    End Sub

    ''' <summary>
    ''' Third force slot of group 11 (3×11 = 33). While the group is off, the box shows force(33)
    ''' instead.
    ''' </summary>
    Private Sub TextBox125_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox125.TextChanged
        If x(1, 11) >= 0 Then
            force(33) = Val(TextBox125.Text)
        Else
            TextBox125.Text = force(33)
        End If
    End Sub
    ''' <summary>
    ''' The checkbox state is stored as 1 or 0 in mfixed, using the same index as the matching force
    ''' slot (31 for group 11).
    ''' </summary>
    Private Sub CheckBox22_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox22.CheckedChanged
        If x(1, 11) >= 0 Then
            If CheckBox22.Checked Then
                mfixed(31) = 1
            Else
                mfixed(31) = 0
            End If
        Else
            ' While group 11 is off, the box is forced unchecked. The CheckedChanged raised by
            ' this assignment lands here again, finds the box already clear and changes nothing,
            ' and mfixed(31) keeps its earlier value.
            CheckBox22.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Same rule for mfixed(32), the second slot of group 11.
    ''' </summary>
    Private Sub CheckBox21_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox21.CheckedChanged
        If x(1, 11) >= 0 Then
            If CheckBox21.Checked Then
                mfixed(32) = 1
            Else
                mfixed(32) = 0
            End If
        Else
            CheckBox21.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Same rule for mfixed(33), the third slot of group 11.
    ''' </summary>
    Private Sub CheckBox58_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox58.CheckedChanged
        If x(1, 11) >= 0 Then
            If CheckBox58.Checked Then
                mfixed(33) = 1
            Else
                mfixed(33) = 0
            End If
        Else
            CheckBox58.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Switches group 12 on or off through x(1,12). It accepts input only while group 11 is on,
    ''' which keeps the groups contiguous.
    ''' </summary>
    Private Sub TextBox49_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox49.TextChanged
        If x(1, 11) >= 0 Then
            If Val(TextBox49.Text) >= 0 Then
                ' Val("-") and Val("-0") are 0, so without this check, typing the first character
                ' of "-5" would store 0, switch group 12 on and raise node. Leaving here keeps
                ' everything unchanged until the text reads as a negative number.
                If TextBox49.Text.StartsWith("-") Then Exit Sub
                x(1, 12) = Val(TextBox49.Text)
                ' Raising node here never lowers it. With node = 15, entering 3 for group 12
                ' leaves node at 15; with node = 11, it becomes 12.
                If node < 12 Then
                    node = 12
                End If
                TextBox114.Text = node
            Else
                ' A negative entry turns group 12 off. If group 13 is still on, the stored value
                ' is put back instead, so a group cannot be cleared while a later one is in use.
                If x(1, 13) >= 0 Then
                    ' The restored value raises TextChanged again. If it is zero or more, the
                    ' nested run stores it back into x(1,12) and re-shows node.
                    TextBox49.Text = CSng(x(1, 12))
                Else
                    ' Turning group 12 off drops node to 11 and stores the sentinel -10 in both
                    ' the box and x(1,12). The Text assignment re-enters this handler, which makes
                    ' the same assignments, so the result does not change.
                    node = 11
                    TextBox49.Text = "-10"
                    TextBox114.Text = node
                    x(1, 12) = -10
                End If
            End If
        Else
            ' While group 11 is off, this box is held at "-10", so group 12 cannot be switched on
            ' past a gap.
            TextBox49.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' Group 12's second value, x(2,12). It is accepted only while x(1,12) is zero or more, and the
    ''' stored value is restored otherwise.
    ''' </summary>
    Private Sub TextBox48_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox48.TextChanged
        If x(1, 12) >= 0 Then
            x(2, 12) = Val(TextBox48.Text)
        Else
            TextBox48.Text = x(2, 12)
        End If
    End Sub
    ''' <summary>
    ''' Force slots for group 12 are 3×12-2 = 34, 35 and 36.
    ''' </summary>
    Private Sub TextBox47_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox47.TextChanged
        If x(1, 12) >= 0 Then
            force(34) = Val(TextBox47.Text)
        Else
            TextBox47.Text = force(34)
        End If
    End Sub
    ''' <summary>
    ''' Second force slot of group 12, index 35, with the same gating on x(1,12).
    ''' </summary>
    Private Sub TextBox46_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox46.TextChanged
        If x(1, 12) >= 0 Then
            force(35) = Val(TextBox46.Text)
        Else
            TextBox46.Text = force(35)
        End If
    End Sub
    ''' <summary>
    ''' Third force slot of group 12, index 36.
    ''' </summary>
    Private Sub TextBox126_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox126.TextChanged
        If x(1, 12) >= 0 Then
            force(36) = Val(TextBox126.Text)
        Else
            TextBox126.Text = force(36)
        End If
    End Sub
    ''' <summary>
    ''' mfixed(34) mirrors this box while group 12 is on. Otherwise the box is cleared and the array
    ''' is left as it was.
    ''' </summary>
    Private Sub CheckBox24_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox24.CheckedChanged
        If x(1, 12) >= 0 Then
            If CheckBox24.Checked Then
                mfixed(34) = 1
            Else
                mfixed(34) = 0
            End If
        Else
            CheckBox24.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(35) for group 12, with the same clear-when-off rule.
    ''' </summary>
    Private Sub CheckBox23_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox23.CheckedChanged
        If x(1, 12) >= 0 Then
            If CheckBox23.Checked Then
                mfixed(35) = 1
            Else
                mfixed(35) = 0
            End If
        Else
            CheckBox23.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(36), the last flag of group 12.
    ''' </summary>
    Private Sub CheckBox57_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox57.CheckedChanged
        If x(1, 12) >= 0 Then
            If CheckBox57.Checked Then
                mfixed(36) = 1
            Else
                mfixed(36) = 0
            End If
        Else
            CheckBox57.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Switches group 13 on or off, with the same rules as group 12's entry box. For example,
    ''' entering "2.5" with node = 12 stores x(1,13) = 2.5 and shows 13 in TextBox114.
    ''' </summary>
    Private Sub TextBox53_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox53.TextChanged
        If x(1, 12) >= 0 Then
            If Val(TextBox53.Text) >= 0 Then
                ' A leading minus that still reads as zero or more ("-" or "-0") is ignored until
                ' a real negative number appears.
                If TextBox53.Text.StartsWith("-") Then Exit Sub
                x(1, 13) = Val(TextBox53.Text)
                If node < 13 Then
                    node = 13
                End If
                TextBox114.Text = node
            Else
                ' Clearing group 13 is refused while x(1,14) is zero or more.
                If x(1, 14) >= 0 Then
                    TextBox53.Text = CSng(x(1, 13))
                Else
                    ' Turning group 13 off leaves node = 12, which is the highest group still
                    ' allowed to be on.
                    node = 12
                    TextBox53.Text = "-10"
                    TextBox114.Text = node
                    x(1, 13) = -10
                End If
            End If
        Else
            ' Held at "-10" while group 12 is off.
            TextBox53.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,13) follows this box only while group 13 is on.
    ''' </summary>
    Private Sub TextBox52_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox52.TextChanged
        If x(1, 13) >= 0 Then
            x(2, 13) = Val(TextBox52.Text)
        Else
            TextBox52.Text = x(2, 13)
        End If
    End Sub
    ''' <summary>
    ''' Group 13 force slots are 37, 38 and 39.
    ''' </summary>
    Private Sub TextBox51_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox51.TextChanged
        If x(1, 13) >= 0 Then
            force(37) = Val(TextBox51.Text)
        Else
            TextBox51.Text = force(37)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 38 of group 13.
    ''' </summary>
    Private Sub TextBox50_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox50.TextChanged
        If x(1, 13) >= 0 Then
            force(38) = Val(TextBox50.Text)
        Else
            TextBox50.Text = force(38)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 39 of group 13.
    ''' </summary>
    Private Sub TextBox127_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox127.TextChanged
        If x(1, 13) >= 0 Then
            force(39) = Val(TextBox127.Text)
        Else
            TextBox127.Text = force(39)
        End If
    End Sub
    ''' <summary>
    ''' mfixed(37) is set to 1 or 0 while group 13 is on, and the box is cleared otherwise.
    ''' </summary>
    Private Sub CheckBox26_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox26.CheckedChanged
        If x(1, 13) >= 0 Then
            If CheckBox26.Checked Then
                mfixed(37) = 1
            Else
                mfixed(37) = 0
            End If
        Else
            CheckBox26.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(38) for group 13.
    ''' </summary>
    Private Sub CheckBox25_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox25.CheckedChanged
        If x(1, 13) >= 0 Then
            If CheckBox25.Checked Then
                mfixed(38) = 1
            Else
                mfixed(38) = 0
            End If
        Else
            CheckBox25.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(39) for group 13.
    ''' </summary>
    Private Sub CheckBox84_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox84.CheckedChanged
        If x(1, 13) >= 0 Then
            If CheckBox84.Checked Then
                mfixed(39) = 1
            Else
                mfixed(39) = 0
            End If
        Else
            CheckBox84.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Entry box for group 14, gated on group 13. A value of 0 counts as on, because the test is
    ''' zero or more.
    ''' </summary>
    Private Sub TextBox57_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox57.TextChanged
        If x(1, 13) >= 0 Then
            If Val(TextBox57.Text) >= 0 Then
                If TextBox57.Text.StartsWith("-") Then Exit Sub
                x(1, 14) = Val(TextBox57.Text)
                If node < 14 Then
                    node = 14
                End If
                TextBox114.Text = node
            Else
                ' If group 15 is on, a negative entry here is undone by restoring x(1,14).
                If x(1, 15) >= 0 Then
                    TextBox57.Text = CSng(x(1, 14))
                Else
                    ' Otherwise group 14 is switched off with the -10 sentinel, and node steps
                    ' back to 13.
                    node = 13
                    TextBox57.Text = "-10"
                    TextBox114.Text = node
                    x(1, 14) = -10
                End If
            End If
        Else
            ' Held at "-10" while group 13 is off.
            TextBox57.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,14) follows this box while group 14 is on.
    ''' </summary>
    Private Sub TextBox56_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox56.TextChanged
        If x(1, 14) >= 0 Then
            x(2, 14) = Val(TextBox56.Text)
        Else
            TextBox56.Text = x(2, 14)
        End If
    End Sub
    ''' <summary>
    ''' Group 14 force slots are 40, 41 and 42.
    ''' </summary>
    Private Sub TextBox55_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox55.TextChanged
        If x(1, 14) >= 0 Then
            force(40) = Val(TextBox55.Text)
        Else
            TextBox55.Text = force(40)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 41.
    ''' </summary>
    Private Sub TextBox54_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox54.TextChanged
        If x(1, 14) >= 0 Then
            force(41) = Val(TextBox54.Text)
        Else
            TextBox54.Text = force(41)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 42.
    ''' </summary>
    Private Sub TextBox128_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox128.TextChanged
        If x(1, 14) >= 0 Then
            force(42) = Val(TextBox128.Text)
        Else
            TextBox128.Text = force(42)
        End If
    End Sub
    ''' <summary>
    ''' mfixed(40), with the clear-when-off rule for group 14.
    ''' </summary>
    Private Sub CheckBox28_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox28.CheckedChanged
        If x(1, 14) >= 0 Then
            If CheckBox28.Checked Then
                mfixed(40) = 1
            Else
                mfixed(40) = 0
            End If
        Else
            CheckBox28.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(41) for group 14.
    ''' </summary>
    Private Sub CheckBox27_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox27.CheckedChanged
        If x(1, 14) >= 0 Then
            If CheckBox27.Checked Then
                mfixed(41) = 1
            Else
                mfixed(41) = 0
            End If
        Else
            CheckBox27.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(42) for group 14.
    ''' </summary>
    Private Sub CheckBox83_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox83.CheckedChanged
        If x(1, 14) >= 0 Then
            If CheckBox83.Checked Then
                mfixed(42) = 1
            Else
                mfixed(42) = 0
            End If
        Else
            CheckBox83.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Entry box for group 15, gated on group 14. A non-negative entry raises node to at least 15.
    ''' </summary>
    Private Sub TextBox61_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox61.TextChanged
        If x(1, 14) >= 0 Then
            If Val(TextBox61.Text) >= 0 Then
                If TextBox61.Text.StartsWith("-") Then Exit Sub
                x(1, 15) = Val(TextBox61.Text)
                If node < 15 Then
                    node = 15
                End If
                TextBox114.Text = node
            Else
                ' A negative entry is refused while group 16 is on.
                If x(1, 16) >= 0 Then
                    TextBox61.Text = CSng(x(1, 15))
                Else
                    ' Otherwise group 15 goes off and node becomes 14.
                    node = 14
                    TextBox61.Text = "-10"
                    TextBox114.Text = node
                    x(1, 15) = -10
                End If
            End If
        Else
            ' Held at "-10" while group 14 is off.
            TextBox61.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,15) for group 15.
    ''' </summary>
    Private Sub TextBox60_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox60.TextChanged
        If x(1, 15) >= 0 Then
            x(2, 15) = Val(TextBox60.Text)
        Else
            TextBox60.Text = x(2, 15)
        End If
    End Sub
    ''' <summary>
    ''' Group 15 force slots are 43, 44 and 45.
    ''' </summary>
    Private Sub TextBox59_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox59.TextChanged
        If x(1, 15) >= 0 Then
            force(43) = Val(TextBox59.Text)
        Else
            TextBox59.Text = force(43)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 44.
    ''' </summary>
    Private Sub TextBox58_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox58.TextChanged
        If x(1, 15) >= 0 Then
            force(44) = Val(TextBox58.Text)
        Else
            TextBox58.Text = force(44)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 45.
    ''' </summary>
    Private Sub TextBox129_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox129.TextChanged
        If x(1, 15) >= 0 Then
            force(45) = Val(TextBox129.Text)
        Else
            TextBox129.Text = force(45)
        End If
    End Sub
    ''' <summary>
    ''' mfixed(43) for group 15.
    ''' </summary>
    Private Sub CheckBox30_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox30.CheckedChanged
        If x(1, 15) >= 0 Then
            If CheckBox30.Checked Then
                mfixed(43) = 1
            Else
                mfixed(43) = 0
            End If
        Else
            CheckBox30.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(44) for group 15.
    ''' </summary>
    Private Sub CheckBox29_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox29.CheckedChanged
        If x(1, 15) >= 0 Then
            If CheckBox29.Checked Then
                mfixed(44) = 1
            Else
                mfixed(44) = 0
            End If
        Else
            CheckBox29.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(45) for group 15.
    ''' </summary>
    Private Sub CheckBox82_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox82.CheckedChanged
        If x(1, 15) >= 0 Then
            If CheckBox82.Checked Then
                mfixed(45) = 1
            Else
                mfixed(45) = 0
            End If
        Else
            CheckBox82.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Entry box for group 16, gated on group 15. For example, "7" with node = 16 stores x(1,16) =
    ''' 7 and leaves node unchanged.
    ''' </summary>
    Private Sub TextBox65_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox65.TextChanged
        If x(1, 15) >= 0 Then
            If Val(TextBox65.Text) >= 0 Then
                If TextBox65.Text.StartsWith("-") Then Exit Sub
                x(1, 16) = Val(TextBox65.Text)
                If node < 16 Then
                    node = 16
                End If
                TextBox114.Text = node
            Else
                ' A negative entry is refused while group 17 is on.
                If x(1, 17) >= 0 Then
                    TextBox65.Text = CSng(x(1, 16))
                Else
                    ' Otherwise group 16 goes off and node becomes 15.
                    node = 15
                    TextBox65.Text = "-10"
                    TextBox114.Text = node
                    x(1, 16) = -10
                End If
            End If
        Else
            ' Held at "-10" while group 15 is off.
            TextBox65.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,16) for group 16.
    ''' </summary>
    Private Sub TextBox64_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox64.TextChanged
        If x(1, 16) >= 0 Then
            x(2, 16) = Val(TextBox64.Text)
        Else
            TextBox64.Text = x(2, 16)
        End If
    End Sub
    ''' <summary>
    ''' Group 16 force slots are 46, 47 and 48.
    ''' </summary>
    Private Sub TextBox63_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox63.TextChanged
        If x(1, 16) >= 0 Then
            force(46) = Val(TextBox63.Text)
        Else
            TextBox63.Text = force(46)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 47.
    ''' </summary>
    Private Sub TextBox62_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox62.TextChanged
        If x(1, 16) >= 0 Then
            force(47) = Val(TextBox62.Text)
        Else
            TextBox62.Text = force(47)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 48.
    ''' </summary>
    Private Sub TextBox130_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox130.TextChanged
        If x(1, 16) >= 0 Then
            force(48) = Val(TextBox130.Text)
        Else
            TextBox130.Text = force(48)
        End If
    End Sub
    ''' <summary>
    ''' mfixed(46) for group 16.
    ''' </summary>
    Private Sub CheckBox32_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox32.CheckedChanged
        If x(1, 16) >= 0 Then
            If CheckBox32.Checked Then
                mfixed(46) = 1
            Else
                mfixed(46) = 0
            End If
        Else
            CheckBox32.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(47) for group 16.
    ''' </summary>
    Private Sub CheckBox31_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox31.CheckedChanged
        If x(1, 16) >= 0 Then
            If CheckBox31.Checked Then
                mfixed(47) = 1
            Else
                mfixed(47) = 0
            End If
        Else
            CheckBox31.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(48) for group 16.
    ''' </summary>
    Private Sub CheckBox81_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox81.CheckedChanged
        If x(1, 16) >= 0 Then
            If CheckBox81.Checked Then
                mfixed(48) = 1
            Else
                mfixed(48) = 0
            End If
        Else
            CheckBox81.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Entry box for group 17, gated on group 16.
    ''' </summary>
    Private Sub TextBox69_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox69.TextChanged
        If x(1, 16) >= 0 Then
            If Val(TextBox69.Text) >= 0 Then
                If TextBox69.Text.StartsWith("-") Then Exit Sub
                x(1, 17) = Val(TextBox69.Text)
                If node < 17 Then
                    node = 17
                End If
                TextBox114.Text = node
            Else
                ' A negative entry is refused while group 18 is on.
                If x(1, 18) >= 0 Then
                    TextBox69.Text = CSng(x(1, 17))
                Else
                    ' Otherwise group 17 goes off and node becomes 16.
                    node = 16
                    TextBox69.Text = "-10"
                    TextBox114.Text = node
                    x(1, 17) = -10
                End If
            End If
        Else
            ' Held at "-10" while group 16 is off.
            TextBox69.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,17) for group 17.
    ''' </summary>
    Private Sub TextBox68_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox68.TextChanged
        If x(1, 17) >= 0 Then
            x(2, 17) = Val(TextBox68.Text)
        Else
            TextBox68.Text = x(2, 17)
        End If
    End Sub
    ''' <summary>
    ''' Group 17 force slots are 49, 50 and 51.
    ''' </summary>
    Private Sub TextBox67_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox67.TextChanged
        If x(1, 17) >= 0 Then
            force(49) = Val(TextBox67.Text)
        Else
            TextBox67.Text = force(49)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 50.
    ''' </summary>
    Private Sub TextBox66_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox66.TextChanged
        If x(1, 17) >= 0 Then
            force(50) = Val(TextBox66.Text)
        Else
            TextBox66.Text = force(50)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 51.
    ''' </summary>
    Private Sub TextBox131_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox131.TextChanged
        If x(1, 17) >= 0 Then
            force(51) = Val(TextBox131.Text)
        Else
            TextBox131.Text = force(51)
        End If
    End Sub
    ''' <summary>
    ''' mfixed(49) for group 17.
    ''' </summary>
    Private Sub CheckBox34_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox34.CheckedChanged
        If x(1, 17) >= 0 Then
            If CheckBox34.Checked Then
                mfixed(49) = 1
            Else
                mfixed(49) = 0
            End If
        Else
            CheckBox34.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(50) for group 17.
    ''' </summary>
    Private Sub CheckBox33_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox33.CheckedChanged
        If x(1, 17) >= 0 Then
            If CheckBox33.Checked Then
                mfixed(50) = 1
            Else
                mfixed(50) = 0
            End If
        Else
            CheckBox33.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(51) for group 17.
    ''' </summary>
    Private Sub CheckBox80_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox80.CheckedChanged
        If x(1, 17) >= 0 Then
            If CheckBox80.Checked Then
                mfixed(51) = 1
            Else
                mfixed(51) = 0
            End If
        Else
            CheckBox80.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Entry box for group 18, gated on group 17.
    ''' </summary>
    Private Sub TextBox73_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox73.TextChanged
        If x(1, 17) >= 0 Then
            If Val(TextBox73.Text) >= 0 Then
                If TextBox73.Text.StartsWith("-") Then Exit Sub
                x(1, 18) = Val(TextBox73.Text)
                If node < 18 Then
                    node = 18
                End If
                TextBox114.Text = node
            Else
                ' A negative entry is refused while group 19 is on.
                If x(1, 19) >= 0 Then
                    TextBox73.Text = CSng(x(1, 18))
                Else
                    ' Otherwise group 18 goes off and node becomes 17.
                    node = 17
                    TextBox73.Text = "-10"
                    TextBox114.Text = node
                    x(1, 18) = -10
                End If
            End If
        Else
            ' Held at "-10" while group 17 is off.
            TextBox73.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,18) for group 18.
    ''' </summary>
    Private Sub TextBox72_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox72.TextChanged
        If x(1, 18) >= 0 Then
            x(2, 18) = Val(TextBox72.Text)
        Else
            TextBox72.Text = x(2, 18)
        End If
    End Sub
    ''' <summary>
    ''' Group 18 force slots are 52, 53 and 54.
    ''' </summary>
    Private Sub TextBox71_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox71.TextChanged
        If x(1, 18) >= 0 Then
            force(52) = Val(TextBox71.Text)
        Else
            TextBox71.Text = force(52)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 53.
    ''' </summary>
    Private Sub TextBox70_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox70.TextChanged
        If x(1, 18) >= 0 Then
            force(53) = Val(TextBox70.Text)
        Else
            TextBox70.Text = force(53)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 54.
    ''' </summary>
    Private Sub TextBox132_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox132.TextChanged
        If x(1, 18) >= 0 Then
            force(54) = Val(TextBox132.Text)
        Else
            TextBox132.Text = force(54)
        End If
    End Sub
    ''' <summary>
    ''' mfixed(52) for group 18.
    ''' </summary>
    Private Sub CheckBox36_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox36.CheckedChanged
        If x(1, 18) >= 0 Then
            If CheckBox36.Checked Then
                mfixed(52) = 1
            Else
                mfixed(52) = 0
            End If
        Else
            CheckBox36.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(53) for group 18.
    ''' </summary>
    Private Sub CheckBox35_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox35.CheckedChanged
        If x(1, 18) >= 0 Then
            If CheckBox35.Checked Then
                mfixed(53) = 1
            Else
                mfixed(53) = 0
            End If
        Else
            CheckBox35.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(54) for group 18.
    ''' </summary>
    Private Sub CheckBox79_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox79.CheckedChanged
        If x(1, 18) >= 0 Then
            If CheckBox79.Checked Then
                mfixed(54) = 1
            Else
                mfixed(54) = 0
            End If
        Else
            CheckBox79.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Entry box for group 19, gated on group 18.
    ''' </summary>
    Private Sub TextBox77_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox77.TextChanged
        If x(1, 18) >= 0 Then
            If Val(TextBox77.Text) >= 0 Then
                If TextBox77.Text.StartsWith("-") Then Exit Sub
                x(1, 19) = Val(TextBox77.Text)
                If node < 19 Then
                    node = 19
                End If
                TextBox114.Text = node
            Else
                ' A negative entry is refused while group 20 is on.
                If x(1, 20) >= 0 Then
                    TextBox77.Text = CSng(x(1, 19))
                Else
                    ' Otherwise group 19 goes off and node becomes 18.
                    node = 18
                    TextBox77.Text = "-10"
                    TextBox114.Text = node
                    x(1, 19) = -10
                End If
            End If
        Else
            ' Held at "-10" while group 18 is off.
            TextBox77.Text = "-10"
        End If
    End Sub
    ''' <summary>
    ''' x(2,19) for group 19.
    ''' </summary>
    Private Sub TextBox76_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox76.TextChanged
        If x(1, 19) >= 0 Then
            x(2, 19) = Val(TextBox76.Text)
        Else
            TextBox76.Text = x(2, 19)
        End If
    End Sub
    ''' <summary>
    ''' Group 19 force slots are 55, 56 and 57.
    ''' </summary>
    Private Sub TextBox75_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox75.TextChanged
        If x(1, 19) >= 0 Then
            force(55) = Val(TextBox75.Text)
        Else
            TextBox75.Text = force(55)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 56.
    ''' </summary>
    Private Sub TextBox74_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox74.TextChanged
        If x(1, 19) >= 0 Then
            force(56) = Val(TextBox74.Text)
        Else
            TextBox74.Text = force(56)
        End If
    End Sub
    ''' <summary>
    ''' Force slot 57.
    ''' </summary>
    Private Sub TextBox133_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox133.TextChanged
        If x(1, 19) >= 0 Then
            force(57) = Val(TextBox133.Text)
        Else
            TextBox133.Text = force(57)
        End If
    End Sub
    ''' <summary>
    ''' mfixed(55) for group 19.
    ''' </summary>
    Private Sub CheckBox38_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox38.CheckedChanged
        If x(1, 19) >= 0 Then
            If CheckBox38.Checked Then
                mfixed(55) = 1
            Else
                mfixed(55) = 0
            End If
        Else
            CheckBox38.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(56) for group 19.
    ''' </summary>
    Private Sub CheckBox37_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox37.CheckedChanged
        If x(1, 19) >= 0 Then
            If CheckBox37.Checked Then
                mfixed(56) = 1
            Else
                mfixed(56) = 0
            End If
        Else
            CheckBox37.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(57) for group 19.
    ''' </summary>
    Private Sub CheckBox78_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox78.CheckedChanged
        If x(1, 19) >= 0 Then
            If CheckBox78.Checked Then
                mfixed(57) = 1
            Else
                mfixed(57) = 0
            End If
        Else
            CheckBox78.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' Entry box for group 20, gated on group 19. A non-negative entry raises node to at least 20.
    ''' </summary>
    Private Sub TextBox81_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox81.TextChanged
        If x(1, 19) >= 0 Then
            If Val(TextBox81.Text) >= 0 Then
                If TextBox81.Text.StartsWith("-") Then Exit Sub
                x(1, 20) = Val(TextBox81.Text)
                If node < 20 Then
                    node = 20
                End If
                TextBox114.Text = node
            Else
                ' A negative entry is refused while x(1,21) is zero or more, which keeps the same
                ' chain rule as the earlier groups.
                If x(1, 21) >= 0 Then
                    TextBox81.Text = CSng(x(1, 20))
                Else
                    ' Otherwise group 20 goes off and node becomes 19.
                    node = 19
                    TextBox81.Text = "-10"
                    TextBox114.Text = node
                    x(1, 20) = -10
                End If
            End If
        Else
            ' Held at "-10" while group 19 is off.
            TextBox81.Text = "-10"
        End If
    End Sub

End Class
