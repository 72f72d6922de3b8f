''' <summary>
''' The results window: the text of the analysis, and the frame drawn with one diagram over it
''' (the deformed shape, N, V or M). In the preview (Dpreview) the frame alone is drawn.
''' </summary>
Public Class Form2

    ' The diagram over the frame: 1 deformed shape, 2 N, 3 V, 4 M; the deformed shape first.
    Private kind As Integer = 1
    ' The drawing area's margin, and the screen length of a diagram's largest value before
    ' NumericUpDown1 multiplies it (pixels).
    Private Const drawmargin As Single = 60, diagramlength As Single = 40

    ''' <summary>
    ''' The diagram drawn now: 0 in the preview.
    ''' </summary>
    Friend ReadOnly Property drawnkind As Integer
        Get
            Return If(Dpreview, 0, kind)
        End Get
    End Property

    ''' <summary>
    ''' Button1 shows the deformed shape and selects the displacement section of the text; Buttons
    ''' 2 to 4 show N, V or M and select the member-force section.
    ''' </summary>
    Private Sub Button_Click(sender As Object, e As EventArgs) Handles Button1.Click, Button2.Click, Button3.Click, Button4.Click
        kind = Array.IndexOf({Button1, Button2, Button3, Button4}, sender) + 1
        If kind = 1 Then
            TextBox1.Select(tposdisp, tposstress - tposdisp)
        Else
            TextBox1.Select(tposstress, tposforce - tposstress)
        End If
        TextBox1.ScrollToCaret()
        PictureBox1.Invalidate()
    End Sub

    Private Sub NumericUpDown1_ValueChanged(sender As Object, e As EventArgs) Handles NumericUpDown1.ValueChanged
        PictureBox1.Invalidate()
    End Sub

    ''' <summary>
    ''' A model point (x, z) on the drawing area: the nodes fit it within the margin, z downward as
    ''' on paper.
    ''' </summary>
    Friend Function screenpoint(xx As Double, zz As Double) As PointF
        Dim k As Integer, sc As Double
        Dim x0 As Double = x(1, 1), x1 As Double = x(1, 1), z0 As Double = x(2, 1), z1 As Double = x(2, 1)
        For k = 2 To node
            x0 = Math.Min(x0, x(1, k)) : x1 = Math.Max(x1, x(1, k))
            z0 = Math.Min(z0, x(2, k)) : z1 = Math.Max(z1, x(2, k))
        Next
        Dim w As Double = PictureBox1.Width - 2 * drawmargin, h As Double = PictureBox1.Height - 2 * drawmargin
        sc = Math.Min(w / Math.Max(x1 - x0, 0.000000001), h / Math.Max(z1 - z0, 0.000000001))
        Return New PointF(CSng(drawmargin + (w - sc * (x1 - x0)) / 2 + sc * (xx - x0)), CSng(drawmargin + (h - sc * (z1 - z0)) / 2 + sc * (zz - z0)))
    End Function

    ''' <summary>
    ''' Element i's direction cosines c, s and length L.
    ''' </summary>
    Private Sub geometry(i As Integer, ByRef c As Double, ByRef s As Double, ByRef L As Double)
        Dim dx As Double = x(1, nbar(2, i)) - x(1, nbar(1, i)), dz As Double = x(2, nbar(2, i)) - x(2, nbar(1, i))
        L = Math.Sqrt(dx * dx + dz * dz)
        c = dx / L : s = dz / L
    End Sub

    ''' <summary>
    ''' N, V or M (kind 2, 3, 4) of element i at fraction t from its left node, from its end forces
    ''' in Res and Tension and its distributed load (c·gdist across it, s·gdist along it).
    ''' </summary>
    Friend Function diagramvalue(i As Integer, t As Double) As Double
        Dim c, s, L As Double
        geometry(i, c, s, L)
        Select Case kind
            Case 2 : Return Tension(i) - s * gdist(i) * L * t
            Case 3 : Return -Res(2, i) - c * gdist(i) * L * t
            Case Else : Return Res(3, i) - Res(2, i) * L * t - c * gdist(i) * (L * t) ^ 2 / 2
        End Select
    End Function

    ''' <summary>
    ''' The offset (x, z) of the diagram at fraction t along element i, in the diagram's unit: the
    ''' displacement (f/ee; across the element the cubic through both ends' w and θ, a hinged end
    ''' turning by Hngdisp, plus the deflection of a fixed-ended beam under the distributed load),
    ''' or else the value times the element's local +z direction (-s, c).
    ''' </summary>
    Friend Function diagramoffset(i As Integer, t As Double) As Double()
        Dim c, s, L, v As Double
        geometry(i, c, s, L)
        If kind > 1 Then
            v = diagramvalue(i, t)
            Return {-s * v, c * v}
        End If
        Dim a As Integer = 3 * nbar(1, i) - 2, b As Integer = 3 * nbar(2, i) - 2
        Dim u1 As Double = (c * f(a) + s * f(a + 1)) / ee, w1 As Double = (-s * f(a) + c * f(a + 1)) / ee, r1 As Double = f(a + 2) / ee
        Dim u2 As Double = (c * f(b) + s * f(b + 1)) / ee, w2 As Double = (-s * f(b) + c * f(b + 1)) / ee, r2 As Double = f(b + 2) / ee
        If Hinge(i) = 1 Then r1 = Hngdisp(i) / ee
        If Hinge(i) = 2 Then r2 = Hngdisp(i) / ee
        Dim uu As Double = (1 - t) * u1 + t * u2
        Dim ww As Double = (1 - 3 * t ^ 2 + 2 * t ^ 3) * w1 + L * (t - 2 * t ^ 2 + t ^ 3) * r1 + (3 * t ^ 2 - 2 * t ^ 3) * w2 + L * (t ^ 3 - t ^ 2) * r2
        If gdist(i) <> 0 Then ww += c * gdist(i) * L ^ 4 * t ^ 2 * (1 - t) ^ 2 / (24 * Re(i) * ee * SecI(i))
        Return {c * uu - s * ww, s * uu + c * ww}
    End Function

    ''' <summary>
    ''' Pixels per unit of the diagram: its largest value over all elements gets diagramlength
    ''' times NumericUpDown1.
    ''' </summary>
    Friend Function diagramscale() As Double
        Dim m As Double, i, j As Integer, d() As Double
        For i = 1 To nel
            For j = 0 To 20
                d = diagramoffset(i, j / 20)
                m = Math.Max(m, Math.Sqrt(d(0) ^ 2 + d(1) ^ 2))
            Next
        Next
        If m = 0 Then Return 0
        Return diagramlength * NumericUpDown1.Value / m
    End Function

    ''' <summary>
    ''' The screen point of the diagram at fraction t along element i, with the scale sc.
    ''' </summary>
    Friend Function diagrampoint(i As Integer, t As Double, sc As Double) As PointF
        Dim n1 As Integer = nbar(1, i), n2 As Integer = nbar(2, i)
        Dim p As PointF = screenpoint(x(1, n1) + t * (x(1, n2) - x(1, n1)), x(2, n1) + t * (x(2, n2) - x(2, n1)))
        Dim d() As Double = diagramoffset(i, t)
        Return New PointF(CSng(p.X + sc * d(0)), CSng(p.Y + sc * d(1)))
    End Function

    ''' <summary>
    ''' The frame: elements with their numbers, nodes with theirs, a mark for each fixed direction
    ''' (x: a bar beside the node, z: a bar under it, θ: a square) and a circle at each hinged
    ''' end; then the diagram, with its end values for N, V and M.
    ''' </summary>
    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        Dim g As Graphics = e.Graphics, i, j, k As Integer, p, q, h As PointF, sc, c, s, L As Double
        Dim framepen As New Pen(Color.Black, 2)
        For i = 1 To nel
            p = screenpoint(x(1, nbar(1, i)), x(2, nbar(1, i)))
            q = screenpoint(x(1, nbar(2, i)), x(2, nbar(2, i)))
            g.DrawLine(framepen, p, q)
            g.DrawString("(" & i & ")", Font, Brushes.Blue, (p.X + q.X) / 2, (p.Y + q.Y) / 2)
            If Hinge(i) > 0 Then
                geometry(i, c, s, L)
                If Hinge(i) = 1 Then h = New PointF(CSng(p.X + 9 * c), CSng(p.Y + 9 * s)) Else h = New PointF(CSng(q.X - 9 * c), CSng(q.Y - 9 * s))
                g.FillEllipse(Brushes.White, h.X - 5, h.Y - 5, 10, 10)
                g.DrawEllipse(Pens.Black, h.X - 5, h.Y - 5, 10, 10)
            End If
        Next
        framepen.Dispose()
        For k = 1 To node
            p = screenpoint(x(1, k), x(2, k))
            g.DrawString(k, Font, Brushes.Black, p.X + 5, p.Y - 22)
            If mfixed(3 * k - 2) = 1 Then
                g.DrawLine(Pens.Green, p.X - 12, p.Y, p.X, p.Y)
                g.DrawLine(Pens.Green, p.X - 12, p.Y - 8, p.X - 12, p.Y + 8)
            End If
            If mfixed(3 * k - 1) = 1 Then
                g.DrawLine(Pens.Green, p.X, p.Y, p.X, p.Y + 12)
                g.DrawLine(Pens.Green, p.X - 8, p.Y + 12, p.X + 8, p.Y + 12)
            End If
            If mfixed(3 * k) = 1 Then g.DrawRectangle(Pens.Green, p.X - 6, p.Y - 6, 12, 12)
        Next
        If drawnkind = 0 Then Exit Sub
        sc = diagramscale()
        For i = 1 To nel
            Dim pts(20) As PointF
            For j = 0 To 20
                pts(j) = diagrampoint(i, j / 20, sc)
            Next
            g.DrawLines(Pens.Red, pts)
            If kind = 1 Then Continue For
            g.DrawLine(Pens.Red, diagrampoint(i, 0, 0), pts(0))
            g.DrawLine(Pens.Red, diagrampoint(i, 1, 0), pts(20))
            g.DrawString(ccsng(diagramvalue(i, 0)), Font, Brushes.Red, pts(0))
            g.DrawString(ccsng(diagramvalue(i, 1)), Font, Brushes.Red, pts(20))
        Next
    End Sub

End Class
