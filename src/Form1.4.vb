' Links the input boxes and check boxes for nodes 20 to 28 to shared arrays from Module1. Node n's
' two coordinates are x(1, n) and x(2, n), and its three load values are force(3n-2) to force(3n).
' The check boxes write 1 or 0 into mfixed at those same three indices, and node holds the highest
' node number entered, which TextBox114 shows. A node counts as defined when x(1, n) is at least
' 0, and -10 marks an undefined node. Every handler writes only for a defined node and otherwise
' pushes the stored value, the -10 marker or an unchecked state back into its control.
Imports Frame_Q.Module1

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Node 20's second coordinate. It is accepted only once x(1, 20) is non-negative, that is,
    ''' once node 20 has a first coordinate. Val reads empty or non-numeric text as 0, so clearing
    ''' the box stores 0 rather than keeping the old value.
    ''' </summary>
    Private Sub TextBox80_TextChanged(sender As Object, e As EventArgs) Handles TextBox80.TextChanged
        If x(1, 20) >= 0 Then
            x(2, 20) = Val(TextBox80.Text)
        Else
            ' For an undefined node, the typed text is replaced by the stored x(2, 20), so the box
            ' cannot show a value that was never kept.
            TextBox80.Text = x(2, 20)
        End If
    End Sub

    ''' <summary>
    ''' Each node has three load slots, force(3n-2) to force(3n). For node 20 this gives 3*20-2 = 58
    ''' up to 3*20 = 60, and mfixed uses the same three indices for the matching check boxes.
    ''' </summary>
    Private Sub TextBox79_TextChanged(sender As Object, e As EventArgs) Handles TextBox79.TextChanged
        If x(1, 20) >= 0 Then
            force(58) = Val(TextBox79.Text)
        Else
            TextBox79.Text = force(58)
        End If
    End Sub
    ''' <summary>
    ''' Second of node 20's slots, index 59, with the same gate on x(1, 20).
    ''' </summary>
    Private Sub TextBox78_TextChanged(sender As Object, e As EventArgs) Handles TextBox78.TextChanged
        If x(1, 20) >= 0 Then
            force(59) = Val(TextBox78.Text)
        Else
            TextBox78.Text = force(59)
        End If
    End Sub

    ''' <summary>
    ''' Third of node 20's slots, index 60 = 3*20.
    ''' </summary>
    Private Sub TextBox134_TextChanged(sender As Object, e As EventArgs) Handles TextBox134.TextChanged
        If x(1, 20) >= 0 Then
            force(60) = Val(TextBox134.Text)
        Else
            TextBox134.Text = force(60)
        End If
    End Sub

    ''' <summary>
    ''' Checked sets mfixed(58) to 1 and unchecked sets it to 0. This is the flag paired with
    ''' force(58), the first of node 20's slots.
    ''' </summary>
    Private Sub CheckBox40_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox40.CheckedChanged
        If x(1, 20) >= 0 Then
            If CheckBox40.Checked = True Then
                mfixed(58) = 1
            Else
                mfixed(58) = 0
            End If
        Else
            ' For an undefined node the box is forced unchecked. The handler runs again only if
            ' the state actually changed, and that second run takes this branch too, so mfixed(58)
            ' is not written.
            CheckBox40.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' mfixed(59) pairs with force(59). The check box numbers do not follow the slot order, so each
    ''' box's index is read from its handler.
    ''' </summary>
    Private Sub CheckBox39_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox39.CheckedChanged
        If x(1, 20) >= 0 Then
            If CheckBox39.Checked = True Then
                mfixed(59) = 1
            Else
                mfixed(59) = 0
            End If
        Else
            CheckBox39.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(60) is node 20's third flag and is set from CheckBox77.
    ''' </summary>
    Private Sub CheckBox77_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox77.CheckedChanged
        If x(1, 20) >= 0 Then

            If CheckBox77.Checked = True Then

                mfixed(60) = 1
            Else
                mfixed(60) = 0
            End If
        Else
            CheckBox77.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Node 21's first coordinate, which also decides whether node 21 exists. It can be edited only
    ''' while node 20 is defined, so nodes are filled in order.
    ''' </summary>
    Private Sub TextBox85_TextChanged(sender As Object, e As EventArgs) Handles TextBox85.TextChanged
        If x(1, 20) >= 0 Then
            ' Typing "-5" passes through "-" first, which Val reads as 0. A leading "-" stores
            ' nothing, so a refusal below still has the old coordinate to put back.
            If Val(TextBox85.Text) >= 0 Then
                If TextBox85.Text.StartsWith("-") Then Exit Sub
                x(1, 21) = Val(TextBox85.Text)
                ' node only rises here. Editing node 21 while node 25 is defined leaves the count
                ' at 25. Example: with node = 20, typing 3.5 stores x(1, 21) = 3.5 and raises node
                ' to 21.
                If node < 21 Then
                    node = 21
                End If

                ' TextBox114 is refreshed after every accepted entry, so it always shows the
                ' current count.
                TextBox114.Text = node
            Else
                ' A negative entry either removes node 21 or is refused. Removal happens only when
                ' node 22 is undefined, so only the last node of the run can be cleared and the
                ' defined nodes stay contiguous.
                If x(1, 22) >= 0 Then
                    ' Refusal restores the stored coordinate as a Single. That write runs this
                    ' handler again with a non-negative value, which stores the same number back
                    ' and leaves node unchanged.
                    TextBox85.Text = CSng(x(1, 21))
                Else
                    ' Removal makes node 20 the last node. Example: with x(1, 22) = -10, typing -2
                    ' sets node = 20, TextBox114 shows 20 and the box shows -10.
                    node = 20
                    TextBox85.Text = "-10"
                    TextBox114.Text = node
                    ' The -10 marker in x(1, 21) is what node 21's other handlers and node 22's
                    ' coordinate box test, so after this step they fall into their undefined
                    ' branches.
                    x(1, 21) = -10
                End If

            End If

        Else
            ' While node 20 is undefined, node 21's coordinate stays at the -10 marker whatever is
            ' typed.
            TextBox85.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 21's second coordinate is gated on node 21 itself, not on node 20 as its first
    ''' coordinate is.
    ''' </summary>
    Private Sub TextBox84_TextChanged(sender As Object, e As EventArgs) Handles TextBox84.TextChanged
        If x(1, 21) >= 0 Then
            x(2, 21) = Val(TextBox84.Text)
        Else
            TextBox84.Text = x(2, 21)
        End If
    End Sub

    ''' <summary>
    ''' Node 21's load slots run from 3*21-2 = 61 through 3*21 = 63.
    ''' </summary>
    Private Sub TextBox83_TextChanged(sender As Object, e As EventArgs) Handles TextBox83.TextChanged
        If x(1, 21) >= 0 Then
            force(61) = Val(TextBox83.Text)
        Else
            TextBox83.Text = force(61)
        End If
    End Sub

    Private Sub TextBox82_TextChanged(sender As Object, e As EventArgs) Handles TextBox82.TextChanged
        If x(1, 21) >= 0 Then
            force(62) = Val(TextBox82.Text)
        Else
            TextBox82.Text = force(62)
        End If
    End Sub
    ''' <summary>
    ''' force(63), the last of node 21's slots.
    ''' </summary>
    Private Sub TextBox135_TextChanged(sender As Object, e As EventArgs) Handles TextBox135.TextChanged
        If x(1, 21) >= 0 Then
            force(63) = Val(TextBox135.Text)
        Else
            TextBox135.Text = force(63)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(61) follows the same 3n-2 offset as force(61).
    ''' </summary>
    Private Sub CheckBox42_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox42.CheckedChanged
        If x(1, 21) >= 0 Then
            If CheckBox42.Checked = True Then
                mfixed(61) = 1
            Else
                mfixed(61) = 0
            End If
        Else
            CheckBox42.Checked = False
        End If
    End Sub

    Private Sub CheckBox41_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox41.CheckedChanged
        If x(1, 21) >= 0 Then
            If CheckBox41.Checked = True Then
                mfixed(62) = 1
            Else
                mfixed(62) = 0
            End If
        Else
            CheckBox41.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(63) is node 21's third flag and is set from CheckBox76.
    ''' </summary>
    Private Sub CheckBox76_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox76.CheckedChanged
        If x(1, 21) >= 0 Then

            If CheckBox76.Checked = True Then

                mfixed(63) = 1
            Else
                mfixed(63) = 0
            End If
        Else
            CheckBox76.Checked = False
        End If
    End Sub


    ''' <summary>
    ''' Node 22's first coordinate follows the node 21 pattern shifted by one. It needs x(1, 21) to
    ''' be at least 0 before taking input, and it can be cleared only while x(1, 23) is negative.
    ''' </summary>
    Private Sub TextBox89_TextChanged(sender As Object, e As EventArgs) Handles TextBox89.TextChanged
        If x(1, 21) >= 0 Then


            If Val(TextBox89.Text) >= 0 Then
                ' Text starting with "-" is skipped even when Val reads it as 0, as it is for node
                ' 21.
                If TextBox89.Text.StartsWith("-") Then Exit Sub
                x(1, 22) = Val(TextBox89.Text)
                If node < 22 Then
                    node = 22
                End If
                TextBox114.Text = node
            Else
                ' If node 23 is already defined, a negative entry here is undone by restoring x(1,
                ' 22).
                If x(1, 23) >= 0 Then

                    TextBox89.Text = CSng(x(1, 22))
                Else
                    node = 21
                    TextBox89.Text = "-10"
                    TextBox114.Text = node
                    ' When node 22 is cleared, node drops back to 21 and the marker is written,
                    ' which locks node 22's remaining boxes.
                    x(1, 22) = -10
                End If
            End If
        Else
            TextBox89.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 22) is only written while node 22 is defined. Otherwise the stored value is shown
    ''' again.
    ''' </summary>
    Private Sub TextBox88_TextChanged(sender As Object, e As EventArgs) Handles TextBox88.TextChanged
        If x(1, 22) >= 0 Then
            x(2, 22) = Val(TextBox88.Text)
        Else
            TextBox88.Text = x(2, 22)
        End If

    End Sub

    ''' <summary>
    ''' Node 22's slots are force(64) to force(66), since 3*22-2 = 64.
    ''' </summary>
    Private Sub TextBox87_TextChanged(sender As Object, e As EventArgs) Handles TextBox87.TextChanged
        If x(1, 22) >= 0 Then
            force(64) = Val(TextBox87.Text)
        Else
            TextBox87.Text = force(64)
        End If
    End Sub

    Private Sub TextBox86_TextChanged(sender As Object, e As EventArgs) Handles TextBox86.TextChanged
        If x(1, 22) >= 0 Then
            force(65) = Val(TextBox86.Text)
        Else
            TextBox86.Text = force(65)
        End If
    End Sub
    Private Sub TextBox136_TextChanged(sender As Object, e As EventArgs) Handles TextBox136.TextChanged
        If x(1, 22) >= 0 Then
            force(66) = Val(TextBox136.Text)
        Else
            TextBox136.Text = force(66)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(64) pairs with force(64).
    ''' </summary>
    Private Sub CheckBox44_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox44.CheckedChanged
        If x(1, 22) >= 0 Then
            If CheckBox44.Checked = True Then
                mfixed(64) = 1
            Else
                mfixed(64) = 0
            End If
        Else
            CheckBox44.Checked = False
        End If
    End Sub

    Private Sub CheckBox43_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox43.CheckedChanged
        If x(1, 22) >= 0 Then
            If CheckBox43.Checked = True Then
                mfixed(65) = 1
            Else
                mfixed(65) = 0
            End If
        Else
            CheckBox43.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(66) is node 22's third flag and is set from CheckBox75.
    ''' </summary>
    Private Sub CheckBox75_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox75.CheckedChanged
        If x(1, 22) >= 0 Then

            If CheckBox75.Checked = True Then

                mfixed(66) = 1
            Else
                mfixed(66) = 0
            End If
        Else
            CheckBox75.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Node 23's first coordinate is gated on x(1, 22). It can be cleared only while x(1, 24) is
    ''' negative, and clearing it drops node to 22.
    ''' </summary>
    Private Sub TextBox93_TextChanged(sender As Object, e As EventArgs) Handles TextBox93.TextChanged
        If x(1, 22) >= 0 Then
            If Val(TextBox93.Text) >= 0 Then
                If TextBox93.Text.StartsWith("-") Then Exit Sub
                x(1, 23) = Val(TextBox93.Text)
                If node < 23 Then
                    node = 23
                End If
                TextBox114.Text = node
            Else
                If x(1, 24) >= 0 Then

                    TextBox93.Text = CSng(x(1, 23))
                Else
                    node = 22
                    TextBox93.Text = "-10"
                    TextBox114.Text = node
                    x(1, 23) = -10
                End If
            End If
        Else
            TextBox93.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 23's second coordinate, written only while x(1, 23) is at least 0.
    ''' </summary>
    Private Sub TextBox92_TextChanged(sender As Object, e As EventArgs) Handles TextBox92.TextChanged
        If x(1, 23) >= 0 Then
            x(2, 23) = Val(TextBox92.Text)
        Else
            TextBox92.Text = x(2, 23)
        End If

    End Sub

    ''' <summary>
    ''' Node 23's slots are force(67) to force(69), since 3*23-2 = 67.
    ''' </summary>
    Private Sub TextBox91_TextChanged(sender As Object, e As EventArgs) Handles TextBox91.TextChanged
        If x(1, 23) >= 0 Then
            force(67) = Val(TextBox91.Text)
        Else
            TextBox91.Text = force(67)
        End If
    End Sub

    Private Sub TextBox90_TextChanged(sender As Object, e As EventArgs) Handles TextBox90.TextChanged
        If x(1, 23) >= 0 Then
            force(68) = Val(TextBox90.Text)
        Else
            TextBox90.Text = force(68)
        End If
    End Sub
    Private Sub TextBox137_TextChanged(sender As Object, e As EventArgs) Handles TextBox137.TextChanged
        If x(1, 23) >= 0 Then
            force(69) = Val(TextBox137.Text)
        Else
            TextBox137.Text = force(69)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(67) pairs with force(67).
    ''' </summary>
    Private Sub CheckBox46_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox46.CheckedChanged
        If x(1, 23) >= 0 Then
            If CheckBox46.Checked = True Then
                mfixed(67) = 1
            Else
                mfixed(67) = 0
            End If
        Else
            CheckBox46.Checked = False
        End If
    End Sub

    Private Sub CheckBox45_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox45.CheckedChanged
        If x(1, 23) >= 0 Then
            If CheckBox45.Checked = True Then
                mfixed(68) = 1
            Else
                mfixed(68) = 0
            End If
        Else
            CheckBox45.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(69), node 23's third flag, is set from CheckBox74.
    ''' </summary>
    Private Sub CheckBox74_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox74.CheckedChanged
        If x(1, 23) >= 0 Then

            If CheckBox74.Checked = True Then
                mfixed(69) = 1
            Else
                mfixed(69) = 0
            End If
        Else
            CheckBox74.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Node 24's first coordinate is gated on node 23 and can be cleared only while node 25 is
    ''' undefined. Clearing it sets node to 23.
    ''' </summary>
    Private Sub TextBox97_TextChanged(sender As Object, e As EventArgs) Handles TextBox97.TextChanged
        If x(1, 23) >= 0 Then


            If Val(TextBox97.Text) >= 0 Then
                If TextBox97.Text.StartsWith("-") Then Exit Sub
                x(1, 24) = Val(TextBox97.Text)
                If node < 24 Then
                    node = 24
                End If
                TextBox114.Text = node
            Else
                If x(1, 25) >= 0 Then

                    ' The refusal writes back the stored x(1, 24) as a Single, keeping both the
                    ' box and the count as they were.
                    TextBox97.Text = CSng(x(1, 24))
                Else
                    node = 23
                    TextBox97.Text = "-10"
                    TextBox114.Text = node
                    x(1, 24) = -10
                End If
            End If
        Else
            TextBox97.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' x(2, 24) follows the same gate on node 24 as its load slots.
    ''' </summary>
    Private Sub TextBox96_TextChanged(sender As Object, e As EventArgs) Handles TextBox96.TextChanged
        If x(1, 24) >= 0 Then
            x(2, 24) = Val(TextBox96.Text)
        Else
            TextBox96.Text = x(2, 24)
        End If

    End Sub

    ''' <summary>
    ''' Node 24's slots start at 3*24-2 = 70 and end at 72.
    ''' </summary>
    Private Sub TextBox95_TextChanged(sender As Object, e As EventArgs) Handles TextBox95.TextChanged
        If x(1, 24) >= 0 Then
            force(70) = Val(TextBox95.Text)
        Else
            TextBox95.Text = force(70)
        End If
    End Sub

    Private Sub TextBox94_TextChanged(sender As Object, e As EventArgs) Handles TextBox94.TextChanged
        If x(1, 24) >= 0 Then
            force(71) = Val(TextBox94.Text)
        Else
            TextBox94.Text = force(71)
        End If
    End Sub
    Private Sub TextBox138_TextChanged(sender As Object, e As EventArgs) Handles TextBox138.TextChanged
        If x(1, 24) >= 0 Then
            force(72) = Val(TextBox138.Text)
        Else
            TextBox138.Text = force(72)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(70) pairs with force(70).
    ''' </summary>
    Private Sub CheckBox48_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox48.CheckedChanged
        If x(1, 24) >= 0 Then
            If CheckBox48.Checked = True Then
                mfixed(70) = 1
            Else
                mfixed(70) = 0
            End If
        Else
            CheckBox48.Checked = False
        End If
    End Sub

    Private Sub CheckBox47_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox47.CheckedChanged
        If x(1, 24) >= 0 Then
            If CheckBox47.Checked = True Then
                mfixed(71) = 1
            Else
                mfixed(71) = 0
            End If
        Else
            CheckBox47.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(72), node 24's third flag, is set from CheckBox73.
    ''' </summary>
    Private Sub CheckBox73_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox73.CheckedChanged
        If x(1, 24) >= 0 Then

            If CheckBox73.Checked = True Then

                mfixed(72) = 1
            Else
                mfixed(72) = 0
            End If
        Else
            CheckBox73.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Node 25's first coordinate is gated on node 24. It can be cleared only while x(1, 26) is
    ''' negative, and clearing it sets node to 24.
    ''' </summary>
    Private Sub TextBox101_TextChanged(sender As Object, e As EventArgs) Handles TextBox101.TextChanged
        If x(1, 24) >= 0 Then


            If Val(TextBox101.Text) >= 0 Then
                If TextBox101.Text.StartsWith("-") Then Exit Sub
                x(1, 25) = Val(TextBox101.Text)
                If node < 25 Then
                    node = 25
                End If
                TextBox114.Text = node
            Else
                If x(1, 26) >= 0 Then

                    TextBox101.Text = CSng(x(1, 25))
                Else
                    node = 24
                    TextBox101.Text = "-10"
                    TextBox114.Text = node
                    x(1, 25) = -10
                End If
            End If
        Else
            TextBox101.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 25's second coordinate.
    ''' </summary>
    Private Sub TextBox100_TextChanged(sender As Object, e As EventArgs) Handles TextBox100.TextChanged
        If x(1, 25) >= 0 Then
            x(2, 25) = Val(TextBox100.Text)
        Else
            TextBox100.Text = x(2, 25)
        End If

    End Sub

    ''' <summary>
    ''' Node 25's slots run from force(73) to force(75), where 75 = 3*25.
    ''' </summary>
    Private Sub TextBox99_TextChanged(sender As Object, e As EventArgs) Handles TextBox99.TextChanged
        If x(1, 25) >= 0 Then
            force(73) = Val(TextBox99.Text)
        Else
            TextBox99.Text = force(73)
        End If
    End Sub

    Private Sub TextBox98_TextChanged(sender As Object, e As EventArgs) Handles TextBox98.TextChanged
        If x(1, 25) >= 0 Then
            force(74) = Val(TextBox98.Text)
        Else
            TextBox98.Text = force(74)
        End If
    End Sub
    Private Sub TextBox139_TextChanged(sender As Object, e As EventArgs) Handles TextBox139.TextChanged
        If x(1, 25) >= 0 Then
            force(75) = Val(TextBox139.Text)
        Else
            TextBox139.Text = force(75)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(73) pairs with force(73).
    ''' </summary>
    Private Sub CheckBox50_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox50.CheckedChanged
        If x(1, 25) >= 0 Then
            If CheckBox50.Checked = True Then
                mfixed(73) = 1
            Else
                mfixed(73) = 0
            End If
        Else
            CheckBox50.Checked = False
        End If
    End Sub

    Private Sub CheckBox49_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox49.CheckedChanged
        If x(1, 25) >= 0 Then
            If CheckBox49.Checked = True Then
                mfixed(74) = 1
            Else
                mfixed(74) = 0
            End If
        Else
            CheckBox49.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(75), node 25's third flag, is set from CheckBox72.
    ''' </summary>
    Private Sub CheckBox72_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox72.CheckedChanged
        If x(1, 25) >= 0 Then

            If CheckBox72.Checked = True Then

                mfixed(75) = 1
            Else
                mfixed(75) = 0
            End If
        Else
            CheckBox72.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Node 26's first coordinate is gated on node 25. It can be cleared only while node 27 is
    ''' undefined, and clearing it sets node to 25.
    ''' </summary>
    Private Sub TextBox105_TextChanged(sender As Object, e As EventArgs) Handles TextBox105.TextChanged
        If x(1, 25) >= 0 Then


            If Val(TextBox105.Text) >= 0 Then
                If TextBox105.Text.StartsWith("-") Then Exit Sub
                x(1, 26) = Val(TextBox105.Text)
                If node < 26 Then
                    node = 26
                End If
                TextBox114.Text = node
            Else
                If x(1, 27) >= 0 Then

                    TextBox105.Text = CSng(x(1, 26))
                Else
                    node = 25
                    TextBox105.Text = "-10"
                    TextBox114.Text = node
                    x(1, 26) = -10
                End If
            End If
        Else
            TextBox105.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 26's second coordinate.
    ''' </summary>
    Private Sub TextBox104_TextChanged(sender As Object, e As EventArgs) Handles TextBox104.TextChanged
        If x(1, 26) >= 0 Then

            x(2, 26) = Val(TextBox104.Text)
        Else
            TextBox104.Text = x(2, 26)
        End If

    End Sub

    ''' <summary>
    ''' Node 26's slots run from force(76) to force(78), where 78 = 3*26.
    ''' </summary>
    Private Sub TextBox103_TextChanged(sender As Object, e As EventArgs) Handles TextBox103.TextChanged
        If x(1, 26) >= 0 Then
            force(76) = Val(TextBox103.Text)
        Else
            TextBox103.Text = force(76)
        End If
    End Sub

    Private Sub TextBox102_TextChanged(sender As Object, e As EventArgs) Handles TextBox102.TextChanged
        If x(1, 26) >= 0 Then
            force(77) = Val(TextBox102.Text)
        Else
            TextBox102.Text = force(77)
        End If
    End Sub
    Private Sub TextBox140_TextChanged(sender As Object, e As EventArgs) Handles TextBox140.TextChanged
        If x(1, 26) >= 0 Then
            force(78) = Val(TextBox140.Text)
        Else
            TextBox140.Text = force(78)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(76) pairs with force(76).
    ''' </summary>
    Private Sub CheckBox52_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox52.CheckedChanged
        If x(1, 26) >= 0 Then
            If CheckBox52.Checked = True Then
                mfixed(76) = 1
            Else
                mfixed(76) = 0
            End If
        Else
            CheckBox52.Checked = False
        End If
    End Sub

    Private Sub CheckBox51_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox51.CheckedChanged
        If x(1, 26) >= 0 Then
            If CheckBox51.Checked = True Then
                mfixed(77) = 1
            Else
                mfixed(77) = 0
            End If
        Else
            CheckBox51.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(78), node 26's third flag, is set from CheckBox71.
    ''' </summary>
    Private Sub CheckBox71_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox71.CheckedChanged
        If x(1, 26) >= 0 Then

            If CheckBox71.Checked = True Then

                mfixed(78) = 1
            Else
                mfixed(78) = 0
            End If
        Else
            CheckBox71.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Node 27's first coordinate is gated on node 26. It can be cleared only while x(1, 28) is
    ''' negative, and clearing it sets node to 26.
    ''' </summary>
    Private Sub TextBox109_TextChanged(sender As Object, e As EventArgs) Handles TextBox109.TextChanged
        If x(1, 26) >= 0 Then


            If Val(TextBox109.Text) >= 0 Then
                If TextBox109.Text.StartsWith("-") Then Exit Sub
                x(1, 27) = Val(TextBox109.Text)
                If node < 27 Then
                    node = 27
                End If
                TextBox114.Text = node
            Else
                If x(1, 28) >= 0 Then

                    TextBox109.Text = CSng(x(1, 27))
                Else
                    node = 26
                    TextBox109.Text = "-10"
                    TextBox114.Text = node
                    x(1, 27) = -10
                End If
            End If
        Else
            TextBox109.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 27's second coordinate.
    ''' </summary>
    Private Sub TextBox108_TextChanged(sender As Object, e As EventArgs) Handles TextBox108.TextChanged
        If x(1, 27) >= 0 Then
            x(2, 27) = Val(TextBox108.Text)
        Else
            TextBox108.Text = x(2, 27)
        End If

    End Sub

    ''' <summary>
    ''' Node 27's slots run from 3*27-2 = 79 to 81.
    ''' </summary>
    Private Sub TextBox107_TextChanged(sender As Object, e As EventArgs) Handles TextBox107.TextChanged
        If x(1, 27) >= 0 Then
            force(79) = Val(TextBox107.Text)
        Else
            TextBox107.Text = force(79)
        End If
    End Sub

    Private Sub TextBox106_TextChanged(sender As Object, e As EventArgs) Handles TextBox106.TextChanged
        If x(1, 27) >= 0 Then
            force(80) = Val(TextBox106.Text)
        Else
            TextBox106.Text = force(80)
        End If
    End Sub
    Private Sub TextBox141_TextChanged(sender As Object, e As EventArgs) Handles TextBox141.TextChanged
        If x(1, 27) >= 0 Then
            force(81) = Val(TextBox141.Text)
        Else
            TextBox141.Text = force(81)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(79) pairs with force(79).
    ''' </summary>
    Private Sub CheckBox54_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox54.CheckedChanged
        If x(1, 27) >= 0 Then
            If CheckBox54.Checked = True Then
                mfixed(79) = 1
            Else
                mfixed(79) = 0
            End If
        Else
            CheckBox54.Checked = False
        End If
    End Sub

    Private Sub CheckBox53_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox53.CheckedChanged
        If x(1, 27) >= 0 Then
            If CheckBox53.Checked = True Then
                mfixed(80) = 1
            Else
                mfixed(80) = 0
            End If
        Else
            CheckBox53.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(81), node 27's third flag, is set from CheckBox70.
    ''' </summary>
    Private Sub CheckBox70_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox70.CheckedChanged
        If x(1, 27) >= 0 Then

            If CheckBox70.Checked = True Then

                mfixed(81) = 1
            Else
                mfixed(81) = 0
            End If
        Else
            CheckBox70.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Node 28 is the last node handled here. Its first coordinate checks neither a later node nor
    ''' a leading "-", so any entry that Val reads as negative clears node 28 at once.
    ''' </summary>
    Private Sub TextBox113_TextChanged(sender As Object, e As EventArgs) Handles TextBox113.TextChanged
        If x(1, 27) >= 0 Then

            If Val(TextBox113.Text) >= 0 Then
                ' Example: typing 4 stores x(1, 28) = 4 and raises node to 28, the highest count
                ' these handlers can set.
                x(1, 28) = Val(TextBox113.Text)
                If node < 28 Then
                    node = 28
                End If
                TextBox114.Text = node
            Else
                ' Clearing node 28 sets node to 27 and writes the -10 marker into both the box and
                ' x(1, 28).
                node = 27
                TextBox113.Text = "-10"
                TextBox114.Text = node
                x(1, 28) = -10
            End If
        Else
            TextBox113.Text = "-10"
        End If
    End Sub

    ''' <summary>
    ''' Node 28's second coordinate, gated on x(1, 28).
    ''' </summary>
    Private Sub TextBox112_TextChanged(sender As Object, e As EventArgs) Handles TextBox112.TextChanged
        If x(1, 28) >= 0 Then

            x(2, 28) = Val(TextBox112.Text)
        Else
            TextBox112.Text = x(2, 28)
        End If
    End Sub

    ''' <summary>
    ''' Node 28's slots are force(82) to force(84), since 3*28-2 = 82. These are the highest load
    ''' indices written by these handlers.
    ''' </summary>
    Private Sub TextBox111_TextChanged(sender As Object, e As EventArgs) Handles TextBox111.TextChanged
        If x(1, 28) >= 0 Then
            force(82) = Val(TextBox111.Text)
        Else
            TextBox111.Text = force(82)
        End If
    End Sub

    Private Sub TextBox110_TextChanged(sender As Object, e As EventArgs) Handles TextBox110.TextChanged
        If x(1, 28) >= 0 Then
            force(83) = Val(TextBox110.Text)
        Else
            TextBox110.Text = force(83)
        End If
    End Sub
    Private Sub TextBox142_TextChanged(sender As Object, e As EventArgs) Handles TextBox142.TextChanged
        If x(1, 28) >= 0 Then
            force(84) = Val(TextBox142.Text)
        Else
            TextBox142.Text = force(84)
        End If
    End Sub

    ''' <summary>
    ''' mfixed(82) pairs with force(82).
    ''' </summary>
    Private Sub CheckBox56_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox56.CheckedChanged
        If x(1, 28) >= 0 Then
            If CheckBox56.Checked = True Then
                mfixed(82) = 1
            Else
                mfixed(82) = 0
            End If
        Else
            CheckBox56.Checked = False
        End If
    End Sub

    Private Sub CheckBox55_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox55.CheckedChanged
        If x(1, 28) >= 0 Then
            If CheckBox55.Checked = True Then
                mfixed(83) = 1
            Else
                mfixed(83) = 0
            End If
        Else
            CheckBox55.Checked = False
        End If
    End Sub
    ''' <summary>
    ''' mfixed(84), node 28's third flag, is set from CheckBox69.
    ''' </summary>
    Private Sub CheckBox69_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox69.CheckedChanged
        If x(1, 28) >= 0 Then

            If CheckBox69.Checked = True Then

                mfixed(84) = 1
            Else
                mfixed(84) = 0
            End If
        Else
            CheckBox69.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Opens Form5 through its default instance. Show is modeless, so Form1 stays usable while
    ''' Form5 is open.
    ''' </summary>
    Private Sub Label51_Click(sender As Object, e As EventArgs) Handles Label51.Click
        Form5.Show()
    End Sub

    'Форма переопределяет dispose для очистки списка компонентов.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The component container is disposed only when disposing is True, that is, on an explicit
        ' Dispose call rather than during finalization.
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Because this call sits in Finally, the base Form's disposal runs even if disposing
            ' the components throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
