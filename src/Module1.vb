Public Module Module1

    ' Model data, 1-based (index 0 unused). Node k owns entries 3k-2, 3k-1 and 3k (x, z, θ) of
    ' force, mfixed, f, fr and fdist. A node k is present while x(1, k) >= 0.
    Public x(2, 28) As Double
    Public force(84) As Double
    Public mfixed(84) As Integer
    Public nbar(2, 50) As Integer
    Public Re(50), Area(50), SecI(50), gdist(50), Hngdisp(50) As Double
    ' 0: no hinge, 1: hinge at the left node, 2: hinge at the right node.
    Public Hinge(50) As Integer
    Public f(84), fr(84), fdist(84) As Double
    Public sr(84, 84) As Double
    Public Res(6, 50) As Double
    Public Tension(50) As Double
    Public node, nel, nn As Integer
    Public ee As Double
    Public PI As Double
    Public csvout As IO.TextWriter
    Public Programpath, LastFile, rfilename As String
    Public Dpreview As Boolean
    Public tposdisp, tposstress, tposforce As Integer
    Public version As String = "Version 1.0.0"
    Public stardate As String = "Stardate 2026.12.15"
    Public HngLR() As String = {" ", "left", "right"}

    ''' <summary>
    ''' The empty model: node 1 at (0, 0), nodes 2 to 28 absent, no elements, loads, fixities or
    ''' results, E/E0 of every element 1. The arrays are set first, since setting a box raises
    ''' Form1's handlers, which read them.
    ''' </summary>
    Public Sub zapvariables()
        Dim k As Integer
        node = 1 : nel = 0
        For Each a As Array In New Array() {x, force, mfixed, nbar, Area, SecI, gdist, Hngdisp, Hinge, f, fr, fdist, sr, Res, Tension}
            Array.Clear(a, 0, a.Length)
        Next
        For k = 2 To 28
            x(1, k) = -10
        Next
        For k = 1 To 50
            Re(k) = 1
        Next
        For k = 1 To 28
            shownode(k)
        Next
        Form1.TextBox114.Text = node
        For k = 1 To 50
            showelement(k)
        Next
        Form3.TextBox256.Text = nel
    End Sub

    ''' <summary>
    ''' Form1's E0 box and the rows of nodes 1 to node from the arrays.
    ''' </summary>
    Public Sub setvariables()
        Dim k As Integer
        Form1.TextBox1.Text = ee
        For k = 1 To node
            shownode(k)
        Next
    End Sub

    ''' <summary>
    ''' Form3's rows 1 to nel and its element count from the arrays.
    ''' </summary>
    Public Sub setf3variables()
        Dim i As Integer
        For i = 1 To nel
            showelement(i)
        Next
        Form3.TextBox256.Text = nel
    End Sub

    ''' <summary>
    ''' Writes node k's row of Form1, x box first, since the row's handlers are gated on x(1, k).
    ''' Row k holds TextBox 4k+1 (x), 4k (z), 4k-1 and 4k-2 (loads x, z), 114+k (moment), and
    ''' CheckBox 2k (fixed x), 2k-1 (fixed z), 69-k for nodes 1 to 12 or 97-k for nodes 13 to 28
    ''' (fixed θ).
    ''' </summary>
    Private Sub shownode(k As Integer)
        Dim t As Integer = 3 * k - 2
        Form1.Controls("TextBox" & 4 * k + 1).Text = x(1, k)
        Form1.Controls("TextBox" & 4 * k).Text = x(2, k)
        Form1.Controls("TextBox" & 4 * k - 1).Text = force(t)
        Form1.Controls("TextBox" & 4 * k - 2).Text = force(t + 1)
        Form1.Controls("TextBox" & 114 + k).Text = force(t + 2)
        CType(Form1.Controls("CheckBox" & 2 * k), CheckBox).Checked = (mfixed(t) = 1)
        CType(Form1.Controls("CheckBox" & 2 * k - 1), CheckBox).Checked = (mfixed(t + 1) = 1)
        CType(Form1.Controls("CheckBox" & If(k <= 12, 69 - k, 97 - k)), CheckBox).Checked = (mfixed(t + 2) = 1)
    End Sub

    ''' <summary>
    ''' The stored value of element i in column c of Form3's grid (the columns of Form1's CSV).
    ''' </summary>
    Public Function elementvalue(i As Integer, c As Integer) As Double
        Return Choose(c + 1, nbar(1, i), nbar(2, i), Hinge(i), Re(i), Area(i), SecI(i), gdist(i))
    End Function

    Private Sub showelement(i As Integer)
        Dim c As Integer
        For c = 0 To 6
            Form3.DataGridView1(c, i - 1).Value = elementvalue(i, c)
        Next
    End Sub

    ''' <summary>
    ''' A value as Single, with round-off below 1E-9 given as 0.
    ''' </summary>
    Public Function ccsng(v As Double) As Single
        If Math.Abs(v) < 0.000000001 Then Return 0
        Return CSng(v)
    End Function

    ''' <summary>
    ''' Element stiffness (E/E0 in place of E) and the nodal loads equivalent to gdist, both in local
    ''' axes (axial, transverse, θ at the left node, then at the right node); c and s are the
    ''' direction cosines. A hinged end (hng 1 or 2) is released by static condensation of its θ.
    ''' </summary>
    Private Sub elementmatrix(sp() As Double, ep() As Double, rel As Double, a As Double, si As Double, q As Double, hng As Integer,
                              k(,) As Double, p() As Double, ByRef c As Double, ByRef s As Double)
        Dim i, j, r As Integer, L, ea, ei, qt As Double
        L = Math.Sqrt((ep(1) - sp(1)) ^ 2 + (ep(2) - sp(2)) ^ 2)
        c = (ep(1) - sp(1)) / L
        s = (ep(2) - sp(2)) / L
        ea = rel * a / L
        ei = rel * si / L ^ 3
        Array.Clear(k, 0, k.Length)
        k(1, 1) = ea : k(1, 4) = -ea : k(4, 4) = ea
        k(2, 2) = 12 * ei : k(2, 3) = 6 * ei * L : k(2, 5) = -12 * ei : k(2, 6) = 6 * ei * L
        k(3, 3) = 4 * ei * L ^ 2 : k(3, 5) = -6 * ei * L : k(3, 6) = 2 * ei * L ^ 2
        k(5, 5) = 12 * ei : k(5, 6) = -6 * ei * L : k(6, 6) = 4 * ei * L ^ 2
        For i = 1 To 6
            For j = 1 To i - 1
                k(i, j) = k(j, i)
            Next
        Next
        ' gdist acts in global +z per metre of element: s·q along the element, c·q across it.
        qt = c * q
        p(1) = s * q * L / 2 : p(4) = p(1)
        p(2) = qt * L / 2 : p(5) = p(2)
        p(3) = qt * L ^ 2 / 12 : p(6) = -p(3)
        r = 3 * hng
        If r = 0 Then Exit Sub
        For i = 1 To 6
            If i = r Then Continue For
            p(i) -= k(i, r) * p(r) / k(r, r)
            For j = 1 To 6
                If j <> r Then k(i, j) -= k(i, r) * k(r, j) / k(r, r)
            Next
        Next
        For i = 1 To 6
            k(i, r) = 0 : k(r, i) = 0
        Next
        p(r) = 0
    End Sub

    ''' <summary>
    ''' T, which turns global entries (x, z, θ of both ends) into local ones (axial, transverse, θ).
    ''' </summary>
    Private Function rotation(c As Double, s As Double) As Double(,)
        Dim t(6, 6) As Double
        For n As Integer = 0 To 3 Step 3
            t(n + 1, n + 1) = c : t(n + 1, n + 2) = s
            t(n + 2, n + 1) = -s : t(n + 2, n + 2) = c
            t(n + 3, n + 3) = 1
        Next
        Return t
    End Function

    ''' <summary>
    ''' Assembles the stiffness of elements 1 to nel into sr and their equivalent nodal loads into
    ''' fdist, then solves with the fixed entries held at zero. f is left holding E0 times the
    ''' displacements, since the stiffness is built with E/E0. An entry that no element stiffens
    ''' (an unused node, or θ where every element is hinged) is held at zero as well.
    ''' </summary>
    Public Sub solveit()
        Dim k(6, 6), p(6), t(,), c, s, v As Double, i, j, a, b, m, n(6) As Integer
        nn = 3 * node
        Array.Clear(sr, 0, sr.Length)
        Array.Clear(fdist, 0, fdist.Length)
        For m = 1 To nel
            elementmatrix({0, x(1, nbar(1, m)), x(2, nbar(1, m))}, {0, x(1, nbar(2, m)), x(2, nbar(2, m))}, Re(m), Area(m), SecI(m), gdist(m), Hinge(m), k, p, c, s)
            t = rotation(c, s)
            For i = 1 To 3
                n(i) = 3 * nbar(1, m) - 3 + i
                n(i + 3) = 3 * nbar(2, m) - 3 + i
            Next
            ' Global = Tᵀ·local·T for the stiffness, Tᵀ·local for the loads.
            For i = 1 To 6
                For j = 1 To 6
                    v = 0
                    For a = 1 To 6
                        For b = 1 To 6
                            v += t(a, i) * k(a, b) * t(b, j)
                        Next
                    Next
                    sr(n(i), n(j)) += v
                Next
                For a = 1 To 6
                    fdist(n(i)) += t(a, i) * p(a)
                Next
            Next
        Next

        Dim g(nn, nn) As Double
        For i = 1 To nn
            f(i) = force(i) + fdist(i)
            For j = 1 To nn
                g(i, j) = sr(i, j)
            Next
        Next
        For i = 1 To nn
            If mfixed(i) = 1 Or g(i, i) = 0 Then
                For j = 1 To nn
                    g(i, j) = 0 : g(j, i) = 0
                Next
                g(i, i) = 1 : f(i) = 0
            End If
        Next
        ' Gaussian elimination; the matrix is symmetric positive definite, so no pivoting.
        For i = 1 To nn
            For j = i + 1 To nn
                If g(j, i) = 0 Then Continue For
                v = g(j, i) / g(i, i)
                For a = i To nn
                    g(j, a) -= v * g(i, a)
                Next
                f(j) -= v * f(i)
            Next
        Next
        For i = nn To 1 Step -1
            For a = i + 1 To nn
                f(i) -= g(i, a) * f(a)
            Next
            f(i) /= g(i, i)
        Next
    End Sub

    ''' <summary>
    ''' Element i from n1 (sp) to n2 (ep): fe(1 to 6) gets its end forces in local axes, fixed-end
    ''' forces of gdist included, from ff, the entries of f at both ends. For a hinged element,
    ''' Hngdisp gets E0 times the rotation of its hinged end. The element's two rows go to Form2's
    ''' text and to csvout: N tension positive, M positive when it stretches the local +z side,
    ''' V = dM/ds from n1 to n2.
    ''' </summary>
    Public Sub tendon(sp() As Double, ep() As Double, Re As Double, Area As Double, SecI As Double, ff() As Double, i As Integer,
                      n1 As Integer, n2 As Integer, fe() As Double, gdist As Double, Hinge As Integer, ByRef Hngdisp As Double)
        Dim k(6, 6), p(6), d(6), t(,), c, s As Double, r, a, b As Integer
        elementmatrix(sp, ep, Re, Area, SecI, gdist, 0, k, p, c, s)
        t = rotation(c, s)
        For a = 1 To 6
            d(a) = 0
            For b = 1 To 6
                d(a) += t(a, b) * ff(b)
            Next
        Next
        ' The hinged end turns so that its moment is zero.
        r = 3 * Hinge
        If r > 0 Then
            d(r) = p(r)
            For b = 1 To 6
                If b <> r Then d(r) -= k(r, b) * d(b)
            Next
            d(r) /= k(r, r)
            Hngdisp = d(r)
        End If
        For a = 1 To 6
            fe(a) = -p(a)
            For b = 1 To 6
                fe(a) += k(a, b) * d(b)
            Next
        Next
        Form2.TextBox1.AppendText(vbCrLf & " Element# " & i & ": Node# " & n1 & ": N: " & ccsng(-fe(1)) & ", V: " & ccsng(-fe(2)) & ", M: " & ccsng(fe(3)))
        Form2.TextBox1.AppendText(vbCrLf & " Element# " & i & ": Node# " & n2 & ": N: " & ccsng(fe(4)) & ", V: " & ccsng(fe(5)) & ", M: " & ccsng(-fe(6)))
        csvout.WriteLine(", " & i & ", " & n1 & ", " & ccsng(-fe(1)) & ", " & ccsng(-fe(2)) & ", " & ccsng(fe(3)))
        csvout.WriteLine(", , " & n2 & ", " & ccsng(fe(4)) & ", " & ccsng(fe(5)) & ", " & ccsng(-fe(6)))
    End Sub

End Module
