' Keeps the arrays x, force and mfixed in step with rows of text boxes and check boxes, one row
' per node from node 2 up to node 11's first coordinate. Node k's second coordinate is x(2,k), its
' three force entries are force(3k-2) to force(3k), and its three check boxes set mfixed at those
' same three indices to 1 or 0. Each handler first tests whether its node is present (x(1,k) not
' negative); if it is not, the handler overwrites the control with the stored value, -10 or
' unchecked, so nothing can be entered for an absent node. These handlers add and remove nodes
' only through the first-coordinate boxes, which form a chain: node k+1's box works only while
' node k exists, and node k+1 can be removed only while node k+2 is absent. Those boxes also keep
' node at the index of the last node entered and show it in TextBox114.
Partial Public Class Form1
    Inherits Form

    ''' <summary>
    ''' Second coordinate of node 2, written only while x(1,2) is not negative. Val keeps the
    ''' leading number, so "3.5m" stores 3.5 and an empty box stores 0.
    ''' </summary>
    Private Sub TextBox8_TextChanged(sender As Object, e As EventArgs) Handles TextBox8.TextChanged
        If x(1, 2) >= 0 Then
            x(2, 2) = Val(TextBox8.Text)
        Else
            ' Node 2 is absent, so the box is rewritten from the stored x(2,2), converted to text
            ' implicitly, and typing here has no lasting effect.
            TextBox8.Text = x(2, 2)
        End If
    End Sub

    ''' <summary>
    ''' Node 2's force entries are force(4), force(5) and force(6), fed by TextBox7, TextBox6 and
    ''' TextBox116. Every node uses the same block of three, force(3k-2) to force(3k), so node 5
    ''' uses force(13) to force(15).
    ''' </summary>
    Private Sub TextBox7_TextChanged(sender As Object, e As EventArgs) Handles TextBox7.TextChanged
        If x(1, 2) >= 0 Then
            force(4) = Val(TextBox7.Text)
        Else
            ' The reset goes from the array to the box, so the box shows whatever force(4) held
            ' before node 2 was removed.
            TextBox7.Text = force(4)
        End If
    End Sub

    Private Sub TextBox6_TextChanged(sender As Object, e As EventArgs) Handles TextBox6.TextChanged
        If x(1, 2) >= 0 Then
            force(5) = Val(TextBox6.Text)
        Else
            TextBox6.Text = force(5)
        End If
    End Sub

    Private Sub TextBox116_TextChanged(sender As Object, e As EventArgs) Handles TextBox116.TextChanged
        If x(1, 2) >= 0 Then
            force(6) = Val(TextBox116.Text)
        Else
            TextBox116.Text = force(6)
        End If
    End Sub

    ''' <summary>
    ''' CheckBox4, CheckBox3 and CheckBox67 set node 2's flags mfixed(4) to mfixed(6), at the same
    ''' indices as its force entries. Checked stores 1 and unchecked stores 0.
    ''' </summary>
    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If x(1, 2) >= 0 Then
            If CheckBox4.Checked = True Then
                mfixed(4) = 1
            Else
                mfixed(4) = 0
            End If
        Else
            ' With node 2 absent, the box is forced back to unchecked. That change runs this
            ' handler again, which lands in the same branch, so mfixed(4) is not written on this
            ' path.
            CheckBox4.Checked = False
        End If
    End Sub
    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If x(1, 2) >= 0 Then
            If CheckBox3.Checked = True Then
                mfixed(5) = 1
            Else
                mfixed(5) = 0
            End If
        Else
            CheckBox3.Checked = False
        End If
    End Sub

    Private Sub CheckBox67_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox67.CheckedChanged
        If x(1, 2) >= 0 Then
            If CheckBox67.Checked = True Then
                mfixed(6) = 1
            Else
                mfixed(6) = 0
            End If
        Else
            CheckBox67.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Sets the first coordinate of node 3, which can only exist once node 2 does (x(1,2) &gt;= 0).
    ''' A negative x(1,k) marks node k as absent, and -10 is the value this form writes for that.
    ''' Val reads only the leading number, so empty or non-numeric text gives 0, which counts as a
    ''' present node at coordinate 0. Text that starts with "-" (a negative number being typed) is
    ''' not stored until it reads below 0.
    ''' </summary>
    Private Sub TextBox13_TextChanged(sender As Object, e As EventArgs) Handles TextBox13.TextChanged
        ' Node 3 can be edited only while node 2 exists. Otherwise the final branch pins the box
        ' at -10.
        If x(1, 2) >= 0 Then
            If Val(TextBox13.Text) >= 0 Then
                ' Val("-") and Val("-0") both give 0, which passes the test above. This check is
                ' therefore the only thing that stops a half-typed negative from storing node 3 at
                ' coordinate 0 and raising node.
                If TextBox13.Text.StartsWith("-") Then Exit Sub
                x(1, 3) = Val(TextBox13.Text)
                ' node only ever rises here. With node at 6, entering 2.5 for node 3 stores x(1,3)
                ' = 2.5 and leaves node at 6, and TextBox114 is refreshed in either case.
                If node < 3 Then
                    node = 3
                End If
                TextBox114.Text = node
            Else
                ' A negative entry deletes node 3 only when node 4 is absent, so present nodes
                ' stay a run without gaps. If node 4 exists, the box reverts to the stored
                ' coordinate shown as a Single: typing "-1" over a stored 4 gives back "4".
                If x(1, 4) >= 0 Then
                    TextBox13.Text = CSng(x(1, 3))
                Else
                    ' Removing node 3 makes node 2 the last node. For example, with x(1,4) = -10,
                    ' typing "-5" sets node to 2, shows 2 in TextBox114 and leaves -10 in both the
                    ' box and x(1,3).
                    node = 2
                    TextBox13.Text = "-10"
                    TextBox114.Text = node
                    ' Setting the text to "-10" above re-enters this handler, and Val of -10 lands
                    ' in this same branch. That is why x(1,3) is written last and node ends at 2
                    ' either way.
                    x(1, 3) = -10
                End If
            End If
        Else
            ' Node 2 is absent, so node 3 cannot exist. The box is held at -10, the value these
            ' handlers store for an absent node.
            TextBox13.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 3's second coordinate. It becomes editable once TextBox13 has stored a non-negative
    ''' x(1,3), and it freezes again after a negative entry there sets x(1,3) to -10.
    ''' </summary>
    Private Sub TextBox12_TextChanged(sender As Object, e As EventArgs) Handles TextBox12.TextChanged
        If x(1, 3) >= 0 Then
            x(2, 3) = Val(TextBox12.Text)
        Else
            TextBox12.Text = x(2, 3)
        End If
    End Sub

    ''' <summary>
    ''' force(7) to force(9) belong to node 3. They are read with Val while node 3 exists and copied
    ''' back into the boxes while it does not.
    ''' </summary>
    Private Sub TextBox11_TextChanged(sender As Object, e As EventArgs) Handles TextBox11.TextChanged
        If x(1, 3) >= 0 Then
            force(7) = Val(TextBox11.Text)
        Else
            TextBox11.Text = force(7)
        End If
    End Sub

    Private Sub TextBox10_TextChanged(sender As Object, e As EventArgs) Handles TextBox10.TextChanged
        If x(1, 3) >= 0 Then
            force(8) = Val(TextBox10.Text)
        Else
            TextBox10.Text = force(8)
        End If
    End Sub

    Private Sub TextBox117_TextChanged(sender As Object, e As EventArgs) Handles TextBox117.TextChanged
        If x(1, 3) >= 0 Then
            force(9) = Val(TextBox117.Text)
        Else
            TextBox117.Text = force(9)
        End If
    End Sub
    ''' <summary>
    ''' Node 3's flags mfixed(7) to mfixed(9) come from CheckBox6, CheckBox5 and CheckBox66, using
    ''' the same 1/0 rule and the same reset to unchecked when node 3 is absent.
    ''' </summary>
    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If x(1, 3) >= 0 Then
            If CheckBox6.Checked = True Then
                mfixed(7) = 1
            Else
                mfixed(7) = 0
            End If
        Else
            CheckBox6.Checked = False
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If x(1, 3) >= 0 Then
            If CheckBox5.Checked = True Then
                mfixed(8) = 1
            Else
                mfixed(8) = 0
            End If
        Else
            CheckBox5.Checked = False
        End If
    End Sub

    Private Sub CheckBox66_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox66.CheckedChanged
        If x(1, 3) >= 0 Then
            If CheckBox66.Checked = True Then
                mfixed(9) = 1
            Else
                mfixed(9) = 0
            End If
        Else
            CheckBox66.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' First coordinate of node 4, handled with the same steps as TextBox13 one node further along.
    ''' It needs node 3 present, can raise node to 4, and treats a leading "-" as not yet entered.
    ''' </summary>
    Private Sub TextBox17_TextChanged(sender As Object, e As EventArgs) Handles TextBox17.TextChanged
        If x(1, 3) >= 0 Then
            If Val(TextBox17.Text) >= 0 Then
                If TextBox17.Text.StartsWith("-") Then Exit Sub
                x(1, 4) = Val(TextBox17.Text)
                If node < 4 Then
                    node = 4
                End If
                TextBox114.Text = node
            Else
                ' Node 5 still exists, so node 4 must stay. The negative entry is undone by
                ' writing back the stored x(1,4) as a Single.
                If x(1, 5) >= 0 Then
                    TextBox17.Text = CSng(x(1, 4))
                Else
                    node = 3
                    TextBox17.Text = "-10"
                    TextBox114.Text = node
                    x(1, 4) = -10
                End If
            End If
        Else
            ' Without node 3 there can be no node 4, so the box is pinned at -10 whatever is
            ' typed.
            TextBox17.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 4's second coordinate, stored in x(2,4) only while x(1,4) is not negative.
    ''' </summary>
    Private Sub TextBox16_TextChanged(sender As Object, e As EventArgs) Handles TextBox16.TextChanged
        If x(1, 4) >= 0 Then
            x(2, 4) = Val(TextBox16.Text)
        Else
            TextBox16.Text = x(2, 4)
        End If
    End Sub

    ''' <summary>
    ''' force(10) to force(12) belong to node 4 (3·4-2 = 10 through 3·4 = 12) and are fed by
    ''' TextBox15, TextBox14 and TextBox118.
    ''' </summary>
    Private Sub TextBox15_TextChanged(sender As Object, e As EventArgs) Handles TextBox15.TextChanged
        If x(1, 4) >= 0 Then
            force(10) = Val(TextBox15.Text)
        Else
            TextBox15.Text = force(10)
        End If
    End Sub

    Private Sub TextBox14_TextChanged(sender As Object, e As EventArgs) Handles TextBox14.TextChanged
        If x(1, 4) >= 0 Then
            force(11) = Val(TextBox14.Text)
        Else
            TextBox14.Text = force(11)
        End If
    End Sub

    Private Sub TextBox118_TextChanged(sender As Object, e As EventArgs) Handles TextBox118.TextChanged
        If x(1, 4) >= 0 Then
            force(12) = Val(TextBox118.Text)
        Else
            TextBox118.Text = force(12)
        End If
    End Sub
    ''' <summary>
    ''' Node 4's flags mfixed(10) to mfixed(12) come from CheckBox8, CheckBox7 and CheckBox65.
    ''' </summary>
    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If x(1, 4) >= 0 Then
            If CheckBox8.Checked = True Then
                mfixed(10) = 1
            Else
                mfixed(10) = 0
            End If
        Else
            CheckBox8.Checked = False
        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If x(1, 4) >= 0 Then
            If CheckBox7.Checked = True Then
                mfixed(11) = 1
            Else
                mfixed(11) = 0
            End If
        Else
            CheckBox7.Checked = False
        End If
    End Sub

    Private Sub CheckBox65_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox65.CheckedChanged
        If x(1, 4) >= 0 Then
            If CheckBox65.Checked = True Then
                mfixed(12) = 1
            Else
                mfixed(12) = 0
            End If
        Else
            CheckBox65.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' First coordinate of node 5. It needs x(1,4) not negative, and x(1,6) decides whether a
    ''' negative entry removes node 5 (node drops to 4) or is reverted.
    ''' </summary>
    Private Sub TextBox21_TextChanged(sender As Object, e As EventArgs) Handles TextBox21.TextChanged
        If x(1, 4) >= 0 Then
            If Val(TextBox21.Text) >= 0 Then
                If TextBox21.Text.StartsWith("-") Then Exit Sub
                x(1, 5) = Val(TextBox21.Text)
                If node < 5 Then
                    node = 5
                End If
                TextBox114.Text = node
            Else
                If x(1, 6) >= 0 Then
                    TextBox21.Text = CSng(x(1, 5))
                Else
                    node = 4
                    TextBox21.Text = "-10"
                    TextBox114.Text = node
                    ' Marks node 5 absent. The node 5 boxes below then stop accepting input and
                    ' echo their stored values.
                    x(1, 5) = -10
                End If
            End If
        Else
            TextBox21.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 5's second coordinate, x(2,5).
    ''' </summary>
    Private Sub TextBox20_TextChanged(sender As Object, e As EventArgs) Handles TextBox20.TextChanged
        If x(1, 5) >= 0 Then
            x(2, 5) = Val(TextBox20.Text)
        Else
            TextBox20.Text = x(2, 5)
        End If
    End Sub

    ''' <summary>
    ''' force(13) to force(15) belong to node 5 and are fed by TextBox19, TextBox18 and TextBox119.
    ''' </summary>
    Private Sub TextBox19_TextChanged(sender As Object, e As EventArgs) Handles TextBox19.TextChanged
        If x(1, 5) >= 0 Then
            force(13) = Val(TextBox19.Text)
        Else
            TextBox19.Text = force(13)
        End If
    End Sub

    Private Sub TextBox18_TextChanged(sender As Object, e As EventArgs) Handles TextBox18.TextChanged
        If x(1, 5) >= 0 Then
            force(14) = Val(TextBox18.Text)
        Else
            TextBox18.Text = force(14)
        End If
    End Sub

    Private Sub TextBox119_TextChanged(sender As Object, e As EventArgs) Handles TextBox119.TextChanged
        If x(1, 5) >= 0 Then
            force(15) = Val(TextBox119.Text)
        Else
            TextBox119.Text = force(15)
        End If
    End Sub
    ''' <summary>
    ''' Node 5's flags mfixed(13) to mfixed(15) come from CheckBox10, CheckBox9 and CheckBox64.
    ''' </summary>
    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If x(1, 5) >= 0 Then
            If CheckBox10.Checked = True Then
                mfixed(13) = 1
            Else
                mfixed(13) = 0
            End If
        Else
            CheckBox10.Checked = False
        End If
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If x(1, 5) >= 0 Then
            If CheckBox9.Checked = True Then
                mfixed(14) = 1
            Else
                mfixed(14) = 0
            End If
        Else
            CheckBox9.Checked = False
        End If
    End Sub

    Private Sub CheckBox64_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox64.CheckedChanged
        If x(1, 5) >= 0 Then
            If CheckBox64.Checked = True Then
                mfixed(15) = 1
            Else
                mfixed(15) = 0
            End If
        Else
            CheckBox64.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' First coordinate of node 6. It is gated on node 5, and a negative entry removes it only
    ''' while x(1,7) is negative, after which node becomes 5.
    ''' </summary>
    Private Sub TextBox25_TextChanged(sender As Object, e As EventArgs) Handles TextBox25.TextChanged
        If x(1, 5) >= 0 Then
            If Val(TextBox25.Text) >= 0 Then
                If TextBox25.Text.StartsWith("-") Then Exit Sub
                x(1, 6) = Val(TextBox25.Text)
                If node < 6 Then
                    node = 6
                End If
                TextBox114.Text = node
            Else
                If x(1, 7) >= 0 Then
                    TextBox25.Text = CSng(x(1, 6))
                Else
                    node = 5
                    TextBox25.Text = "-10"
                    TextBox114.Text = node
                    x(1, 6) = -10
                End If
            End If
        Else
            TextBox25.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 6's second coordinate, x(2,6).
    ''' </summary>
    Private Sub TextBox24_TextChanged(sender As Object, e As EventArgs) Handles TextBox24.TextChanged
        If x(1, 6) >= 0 Then
            x(2, 6) = Val(TextBox24.Text)
        Else
            TextBox24.Text = x(2, 6)
        End If
    End Sub

    ''' <summary>
    ''' force(16) to force(18) belong to node 6 and are fed by TextBox23, TextBox22 and TextBox120.
    ''' </summary>
    Private Sub TextBox23_TextChanged(sender As Object, e As EventArgs) Handles TextBox23.TextChanged
        If x(1, 6) >= 0 Then
            force(16) = Val(TextBox23.Text)
        Else
            TextBox23.Text = force(16)
        End If
    End Sub

    Private Sub TextBox22_TextChanged(sender As Object, e As EventArgs) Handles TextBox22.TextChanged
        If x(1, 6) >= 0 Then
            force(17) = Val(TextBox22.Text)
        Else
            TextBox22.Text = force(17)
        End If
    End Sub

    Private Sub TextBox120_TextChanged(sender As Object, e As EventArgs) Handles TextBox120.TextChanged
        If x(1, 6) >= 0 Then
            force(18) = Val(TextBox120.Text)
        Else
            TextBox120.Text = force(18)
        End If
    End Sub
    ''' <summary>
    ''' Node 6's flags mfixed(16) to mfixed(18) come from CheckBox12, CheckBox11 and CheckBox63.
    ''' </summary>
    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If x(1, 6) >= 0 Then
            If CheckBox12.Checked = True Then
                mfixed(16) = 1
            Else
                mfixed(16) = 0
            End If
        Else
            CheckBox12.Checked = False
        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If x(1, 6) >= 0 Then
            If CheckBox11.Checked = True Then
                mfixed(17) = 1
            Else
                mfixed(17) = 0
            End If
        Else
            CheckBox11.Checked = False
        End If
    End Sub

    Private Sub CheckBox63_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox63.CheckedChanged
        If x(1, 6) >= 0 Then
            If CheckBox63.Checked = True Then
                mfixed(18) = 1
            Else
                mfixed(18) = 0
            End If
        Else
            CheckBox63.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' First coordinate of node 7. It is gated on node 6, and removing it depends on x(1,8). A
    ''' positive entry here with node at 5 raises node to 7.
    ''' </summary>
    Private Sub TextBox29_TextChanged(sender As Object, e As EventArgs) Handles TextBox29.TextChanged
        If x(1, 6) >= 0 Then
            If Val(TextBox29.Text) >= 0 Then
                If TextBox29.Text.StartsWith("-") Then Exit Sub
                x(1, 7) = Val(TextBox29.Text)
                If node < 7 Then
                    node = 7
                End If
                TextBox114.Text = node
            Else
                If x(1, 8) >= 0 Then
                    TextBox29.Text = CSng(x(1, 7))
                Else
                    node = 6
                    TextBox29.Text = "-10"
                    TextBox114.Text = node
                    x(1, 7) = -10
                End If
            End If
        Else
            TextBox29.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 7's second coordinate, x(2,7).
    ''' </summary>
    Private Sub TextBox28_TextChanged(sender As Object, e As EventArgs) Handles TextBox28.TextChanged
        If x(1, 7) >= 0 Then
            x(2, 7) = Val(TextBox28.Text)
        Else
            TextBox28.Text = x(2, 7)
        End If
    End Sub

    ''' <summary>
    ''' force(19) to force(21) belong to node 7 and are fed by TextBox27, TextBox26 and TextBox121.
    ''' </summary>
    Private Sub TextBox27_TextChanged(sender As Object, e As EventArgs) Handles TextBox27.TextChanged
        If x(1, 7) >= 0 Then
            force(19) = Val(TextBox27.Text)
        Else
            TextBox27.Text = force(19)
        End If
    End Sub

    Private Sub TextBox26_TextChanged(sender As Object, e As EventArgs) Handles TextBox26.TextChanged
        If x(1, 7) >= 0 Then
            force(20) = Val(TextBox26.Text)
        Else
            TextBox26.Text = force(20)
        End If
    End Sub

    Private Sub TextBox121_TextChanged(sender As Object, e As EventArgs) Handles TextBox121.TextChanged
        If x(1, 7) >= 0 Then
            force(21) = Val(TextBox121.Text)
        Else
            TextBox121.Text = force(21)
        End If
    End Sub
    ''' <summary>
    ''' Node 7's flags mfixed(19) to mfixed(21) come from CheckBox14, CheckBox13 and CheckBox62.
    ''' </summary>
    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        If x(1, 7) >= 0 Then
            If CheckBox14.Checked = True Then
                mfixed(19) = 1
            Else
                mfixed(19) = 0
            End If
        Else
            CheckBox14.Checked = False
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If x(1, 7) >= 0 Then
            If CheckBox13.Checked = True Then
                mfixed(20) = 1
            Else
                mfixed(20) = 0
            End If
        Else
            CheckBox13.Checked = False
        End If
    End Sub

    Private Sub CheckBox62_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox62.CheckedChanged
        If x(1, 7) >= 0 Then
            If CheckBox62.Checked = True Then
                mfixed(21) = 1
            Else
                mfixed(21) = 0
            End If
        Else
            CheckBox62.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' First coordinate of node 8. It is gated on node 7, and a negative entry deletes it only
    ''' while x(1,9) is negative, setting node to 7.
    ''' </summary>
    Private Sub TextBox33_TextChanged(sender As Object, e As EventArgs) Handles TextBox33.TextChanged
        If x(1, 7) >= 0 Then
            If Val(TextBox33.Text) >= 0 Then
                If TextBox33.Text.StartsWith("-") Then Exit Sub
                x(1, 8) = Val(TextBox33.Text)
                If node < 8 Then
                    node = 8
                End If
                TextBox114.Text = node
            Else
                If x(1, 9) >= 0 Then
                    TextBox33.Text = CSng(x(1, 8))
                Else
                    node = 7
                    TextBox33.Text = "-10"
                    TextBox114.Text = node
                    x(1, 8) = -10
                End If
            End If
        Else
            TextBox33.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 8's second coordinate, x(2,8).
    ''' </summary>
    Private Sub TextBox32_TextChanged(sender As Object, e As EventArgs) Handles TextBox32.TextChanged
        If x(1, 8) >= 0 Then
            x(2, 8) = Val(TextBox32.Text)
        Else
            TextBox32.Text = x(2, 8)
        End If
    End Sub

    ''' <summary>
    ''' force(22) to force(24) belong to node 8 and are fed by TextBox31, TextBox30 and TextBox122.
    ''' </summary>
    Private Sub TextBox31_TextChanged(sender As Object, e As EventArgs) Handles TextBox31.TextChanged
        If x(1, 8) >= 0 Then
            force(22) = Val(TextBox31.Text)
        Else
            TextBox31.Text = force(22)
        End If
    End Sub
    Private Sub TextBox30_TextChanged(sender As Object, e As EventArgs) Handles TextBox30.TextChanged
        If x(1, 8) >= 0 Then
            force(23) = Val(TextBox30.Text)
        Else
            TextBox30.Text = force(23)
        End If
    End Sub

    Private Sub TextBox122_TextChanged(sender As Object, e As EventArgs) Handles TextBox122.TextChanged
        If x(1, 8) >= 0 Then
            force(24) = Val(TextBox122.Text)
        Else
            TextBox122.Text = force(24)
        End If
    End Sub
    ''' <summary>
    ''' Node 8's flags mfixed(22) to mfixed(24) come from CheckBox16, CheckBox15 and CheckBox61.
    ''' </summary>
    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If x(1, 8) >= 0 Then
            If CheckBox16.Checked = True Then
                mfixed(22) = 1
            Else
                mfixed(22) = 0
            End If
        Else
            CheckBox16.Checked = False
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If x(1, 8) >= 0 Then
            If CheckBox15.Checked = True Then
                mfixed(23) = 1
            Else
                mfixed(23) = 0
            End If
        Else
            CheckBox15.Checked = False
        End If
    End Sub

    Private Sub CheckBox61_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox61.CheckedChanged
        If x(1, 8) >= 0 Then
            If CheckBox61.Checked = True Then
                mfixed(24) = 1
            Else
                mfixed(24) = 0
            End If
        Else
            CheckBox61.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' First coordinate of node 9. It is gated on node 8, and x(1,10) decides whether a negative
    ''' entry deletes node 9 or is undone.
    ''' </summary>
    Private Sub TextBox37_TextChanged(sender As Object, e As EventArgs) Handles TextBox37.TextChanged
        If x(1, 8) >= 0 Then
            If Val(TextBox37.Text) >= 0 Then
                If TextBox37.Text.StartsWith("-") Then Exit Sub
                x(1, 9) = Val(TextBox37.Text)
                If node < 9 Then
                    node = 9
                End If
                TextBox114.Text = node
            Else
                If x(1, 10) >= 0 Then
                    TextBox37.Text = CSng(x(1, 9))
                Else
                    node = 8
                    TextBox37.Text = "-10"
                    TextBox114.Text = node
                    x(1, 9) = -10
                End If
            End If
        Else
            TextBox37.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 9's second coordinate, x(2,9).
    ''' </summary>
    Private Sub TextBox36_TextChanged(sender As Object, e As EventArgs) Handles TextBox36.TextChanged
        If x(1, 9) >= 0 Then
            x(2, 9) = Val(TextBox36.Text)
        Else
            TextBox36.Text = x(2, 9)
        End If
    End Sub

    ''' <summary>
    ''' force(25) to force(27) belong to node 9 and are fed by TextBox35, TextBox34 and TextBox123.
    ''' </summary>
    Private Sub TextBox35_TextChanged(sender As Object, e As EventArgs) Handles TextBox35.TextChanged
        If x(1, 9) >= 0 Then
            force(25) = Val(TextBox35.Text)
        Else
            TextBox35.Text = force(25)
        End If
    End Sub

    Private Sub TextBox34_TextChanged(sender As Object, e As EventArgs) Handles TextBox34.TextChanged
        If x(1, 9) >= 0 Then
            force(26) = Val(TextBox34.Text)
        Else
            TextBox34.Text = force(26)
        End If
    End Sub

    Private Sub TextBox123_TextChanged(sender As Object, e As EventArgs) Handles TextBox123.TextChanged
        If x(1, 9) >= 0 Then
            force(27) = Val(TextBox123.Text)
        Else
            TextBox123.Text = force(27)
        End If
    End Sub
    ''' <summary>
    ''' Node 9's flags mfixed(25) to mfixed(27) come from CheckBox18, CheckBox17 and CheckBox60.
    ''' </summary>
    Private Sub CheckBox18_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox18.CheckedChanged
        If x(1, 9) >= 0 Then
            If CheckBox18.Checked = True Then
                mfixed(25) = 1
            Else
                mfixed(25) = 0
            End If
        Else
            CheckBox18.Checked = False
        End If
    End Sub

    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If x(1, 9) >= 0 Then
            If CheckBox17.Checked = True Then
                mfixed(26) = 1
            Else
                mfixed(26) = 0
            End If
        Else
            CheckBox17.Checked = False
        End If
    End Sub

    Private Sub CheckBox60_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox60.CheckedChanged
        If x(1, 9) >= 0 Then
            If CheckBox60.Checked = True Then
                mfixed(27) = 1
            Else
                mfixed(27) = 0
            End If
        Else
            CheckBox60.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' First coordinate of node 10. It is gated on node 9, and removing it depends on x(1,11),
    ''' which TextBox45 below sets.
    ''' </summary>
    Private Sub TextBox41_TextChanged(sender As Object, e As EventArgs) Handles TextBox41.TextChanged
        If x(1, 9) >= 0 Then
            If Val(TextBox41.Text) >= 0 Then
                If TextBox41.Text.StartsWith("-") Then Exit Sub
                x(1, 10) = Val(TextBox41.Text)
                If node < 10 Then
                    node = 10
                End If
                TextBox114.Text = node
            Else
                If x(1, 11) >= 0 Then
                    TextBox41.Text = CSng(x(1, 10))
                Else
                    node = 9
                    TextBox41.Text = "-10"
                    TextBox114.Text = node
                    x(1, 10) = -10
                End If
            End If
        Else
            TextBox41.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 10's second coordinate, x(2,10).
    ''' </summary>
    Private Sub TextBox40_TextChanged(sender As Object, e As EventArgs) Handles TextBox40.TextChanged
        If x(1, 10) >= 0 Then
            x(2, 10) = Val(TextBox40.Text)
        Else
            TextBox40.Text = x(2, 10)
        End If
    End Sub
    ''' <summary>
    ''' force(28) to force(30) belong to node 10 and are fed by TextBox39, TextBox38 and TextBox124.
    ''' </summary>
    Private Sub TextBox39_TextChanged(sender As Object, e As EventArgs) Handles TextBox39.TextChanged
        If x(1, 10) >= 0 Then
            force(28) = Val(TextBox39.Text)
        Else
            TextBox39.Text = force(28)
        End If
    End Sub

    Private Sub TextBox38_TextChanged(sender As Object, e As EventArgs) Handles TextBox38.TextChanged
        If x(1, 10) >= 0 Then
            force(29) = Val(TextBox38.Text)
        Else
            TextBox38.Text = force(29)
        End If
    End Sub

    Private Sub TextBox124_TextChanged(sender As Object, e As EventArgs) Handles TextBox124.TextChanged
        If x(1, 10) >= 0 Then
            force(30) = Val(TextBox124.Text)
        Else
            TextBox124.Text = force(30)
        End If
    End Sub
    ''' <summary>
    ''' Node 10's flags mfixed(28) to mfixed(30) come from CheckBox20, CheckBox19 and CheckBox59.
    ''' </summary>
    Private Sub CheckBox20_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox20.CheckedChanged
        If x(1, 10) >= 0 Then
            If CheckBox20.Checked = True Then
                mfixed(28) = 1
            Else
                mfixed(28) = 0
            End If
        Else
            CheckBox20.Checked = False
        End If
    End Sub

    Private Sub CheckBox19_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox19.CheckedChanged
        If x(1, 10) >= 0 Then
            If CheckBox19.Checked = True Then
                mfixed(29) = 1
            Else
                mfixed(29) = 0
            End If
        Else
            CheckBox19.Checked = False
        End If
    End Sub

    Private Sub CheckBox59_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox59.CheckedChanged
        If x(1, 10) >= 0 Then
            If CheckBox59.Checked = True Then
                mfixed(30) = 1
            Else
                mfixed(30) = 0
            End If
        Else
            CheckBox59.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' First coordinate of node 11. It needs node 10 present, and a positive value raises node to
    ''' 11 if it was lower.
    ''' </summary>
    Private Sub TextBox45_TextChanged(sender As Object, e As EventArgs) Handles TextBox45.TextChanged
        If x(1, 10) >= 0 Then
            If Val(TextBox45.Text) >= 0 Then
                If TextBox45.Text.StartsWith("-") Then Exit Sub
                x(1, 11) = Val(TextBox45.Text)
                If node < 11 Then
                    node = 11
                End If
                TextBox114.Text = node
            Else
                ' With x(1,12) negative, typing "-2" here sets node to 10 and x(1,11) to -10. With
                ' x(1,12) at 7, the box instead returns to the old x(1,11).
                If x(1, 12) >= 0 Then
                    TextBox45.Text = CSng(x(1, 11))
                Else
                    node = 10
                    TextBox45.Text = "-10"
                    TextBox114.Text = node
                    x(1, 11) = -10
                End If
            End If
        Else
            ' Node 10 is absent, so node 11 is held at -10.
            TextBox45.Text = "-10"
        End If
    End Sub


End Class
