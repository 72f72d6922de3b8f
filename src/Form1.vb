' Drives the main input window of a plane-frame analysis. It collects nodes, supports, loads and
' element data into shared arrays, reads and writes them as .dat text files, runs the solver and
' reports the results. Data arrive through the field handlers or through datainput, which is
' called from the open dialog or when a .dat file is dropped; zapvariables clears them.
' Button1_Click then calls solveit and reads the solved vector f back to fill Form2's text box and
' FrmOut.csv. Each node owns three consecutive degrees of freedom, x, z and rotation, numbered
' 3i-2 to 3i.
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Places the window, opens Form3, resets the shared model with zapvariables and shows the
    ''' resulting node and element counts. Programpath starts as the working directory, so
    ''' FrmOut.csv and the exit file go there until a file is opened or saved elsewhere.
    ''' </summary>
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Left = 10 : Me.Top = 100
        Form3.Show()
        ToolTip1.ToolTipTitle = "Frame-Q からのヒント"
        Label51.Text = version
        ToolTip1.SetToolTip(Label51, stardate)

        zapvariables()
        TextBox114.Text = node
        Form3.TextBox256.Text = nel
        ' 4·atan(1) equals π, since atan(1) is π/4.
        PI = 4 * Math.Atan(1)
        Programpath = IO.Directory.GetCurrentDirectory()
        LastFile = "Frame-Q.dat"
    End Sub

    ''' <summary>
    ''' With Shift held, this only opens Form2 as a preview with its controls disabled and does not
    ''' solve. Otherwise it creates FrmOut.csv before solveit runs. It then writes, in this order,
    ''' the input echo, displacements, member end forces, reactions and any hinge rotations, both to
    ''' Form2.TextBox1 and to the CSV.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim sp(2), ep(2), ff(6), fe(6) As Double
        Dim i As Integer, ii As Integer, iii As Integer, t2 As Integer, j As Integer
        Dim hingesum As Integer
        Dim yesno(1) As String
        ' mfixed entries index this array, so each must be 0 (free, printed blank) or 1 (printed
        ' "fixed").
        yesno = {" ", "fixed"}

        Dpreview = False

        If My.Computer.Keyboard.ShiftKeyDown = True Then
            Dpreview = True
            Form2.Close() : Form2.Show()
            Form2.Button1.Enabled = False
            Form2.Button2.Enabled = False
            Form2.Button3.Enabled = False
            Form2.Button4.Enabled = False
            Form2.NumericUpDown1.Enabled = False
            Exit Sub
        End If

        ' FrmOut.csv in Programpath is overwritten on each analysis; the writer stays open across
        ' solveit and the output below, and is closed at the end of this method.
        csvout = My.Computer.FileSystem.OpenTextFileWriter(Programpath & "\" & "FrmOut.csv", False, System.Text.Encoding.Default)
        csvout.WriteLine("Frame-Q" & ": Output")

        solveit()
        ' Form2 is closed and reopened so it starts empty for the new results; its controls are
        ' re-enabled because the preview branch disables them.
        Form2.Close() : Form2.Show()
        Form2.Button1.Enabled = True
        Form2.Button2.Enabled = True
        Form2.Button3.Enabled = True
        Form2.Button4.Enabled = True
        Form2.NumericUpDown1.Enabled = True
        Form2.TextBox1.Clear()

        ' tposdisp, tposstress and tposforce record where each result section starts in TextBox1;
        ' the displacements start at position 0.
        tposdisp = 0

        csvout.WriteLine(vbCrLf & "問題の設定:")
        csvout.WriteLine(", 節点数: , " & node)
        csvout.WriteLine(", 要素数: , " & nel)
        csvout.WriteLine(", E0 (kN/m^2): , " & ee)
        csvout.WriteLine(", 節点, x (m), z (m), 拘束x, 拘束z, 拘束θ, 荷重x (kN), 荷重z (kN), モーメント荷重 (kN・m)")
        For i = 1 To node
            ' t2 is the zero-based offset of node i's three entries: node 2 gives t2 = 3, so its
            ' entries are 4, 5 and 6.
            t2 = 3 * (i - 1)
            csvout.WriteLine(", " & i & ", " & x(1, i) & ", " & x(2, i) & ", " & yesno(mfixed(t2 + 1)) & ", " & yesno(mfixed(t2 + 2)) & ", " &
                yesno(mfixed(t2 + 3)) & ", " & force(t2 + 1) & ", " & force(t2 + 2) & ", " & force(t2 + 3))
        Next
        csvout.WriteLine(", 要素, 左節点, 右節点, ヒンジ, E/E0, A (m^2), I (m^4), 分布荷重 (kN/m)")
        For i = 1 To nel
            ' Hinge(i) indexes HngLR here and the first dimension of nbar further down, so 0 means
            ' no hinge, 1 the left node and 2 the right node.
            csvout.WriteLine(", " & i & ", " & nbar(1, i) & ", " & nbar(2, i) & ", " & HngLR(Hinge(i)) & ", " & Re(i) & ", " & Area(i) & ", " & SecI(i) & ", " & gdist(i))
        Next

        Form2.TextBox1.AppendText("変位 (m):")
        csvout.WriteLine(vbCrLf & "変位:")
        hingesum = 0
        ' hingesum becomes nonzero when any Hinge entry is set. It gates both the note below and
        ' the hinge-rotation section at the end.
        For i = 1 To Hinge.Length - 1
            hingesum += Hinge(i)
        Next
        If hingesum <> 0 Then
            Form2.TextBox1.AppendText(vbCrLf & " ヒンジ側の断面の回転角（たわみ角）はこのリストの一番下にある")
            csvout.WriteLine("ヒンジ側の断面の回転角（たわみ角）はこのリストの一番下にある")
        End If
        csvout.WriteLine(", 節点, u (m), w (m), θ")
        For i = 1 To node
            t2 = 3 * i - 2
            ' f holds solved values scaled by E0, so each is divided by ee to give a displacement.
            ' For example, node 3 uses f(7), f(8) and f(9).
            Form2.TextBox1.AppendText(vbCrLf & " Node#" & " " & i & ": x: " & ccsng(f(t2) / ee) & ", " & "z: " & ccsng(f(t2 + 1) / ee) & ", " & "θ: " & ccsng(f(t2 + 2) / ee))
            csvout.WriteLine(", " & i & ", " & ccsng(f(t2) / ee) & ", " & ccsng(f(t2 + 1) / ee) & ", " & ccsng(f(t2 + 2) / ee))
        Next

        ' The +4 skips the two vbCrLf pairs appended next, so the stored position points at the
        ' heading text itself.
        tposstress = Form2.TextBox1.Text.Length + 4
        Form2.TextBox1.AppendText(vbCrLf & vbCrLf & "軸力とせん断力 (kN) および曲げモーメント (kN・m):")
        csvout.WriteLine(vbCrLf & "軸力とせん断力および曲げモーメント:")
        csvout.WriteLine(", 要素, 節点, N (kN), V (kN), M (kN・m)")
        For i = 1 To nel
            ' Gathers the six solved values of the element's left and right nodes into ff, and
            ' both end coordinates into sp and ep, for tendon to turn into the element's end
            ' forces fe.
            t2 = 3 * nbar(1, i) - 2
            ff(1) = f(t2)
            ff(2) = f(t2 + 1)
            ff(3) = f(t2 + 2)
            t2 = 3 * nbar(2, i) - 2
            ff(4) = f(t2)
            ff(5) = f(t2 + 1)
            ff(6) = f(t2 + 2)

            sp(1) = x(1, nbar(1, i))
            sp(2) = x(2, nbar(1, i))
            ep(1) = x(1, nbar(2, i))
            ep(2) = x(2, nbar(2, i))
            tendon(sp, ep, Re(i), Area(i), SecI(i), ff, i, nbar(1, i), nbar(2, i), fe, gdist(i), Hinge(i), Hngdisp(i))
            For ii = 1 To 6
                Res(ii, i) = fe(ii)
            Next ii

            ' The first end-force component, negated, is kept as the element's tension.
            Tension(i) = -fe(1)
        Next i

        tposforce = Form2.TextBox1.Text.Length + 4
        Form2.TextBox1.AppendText(vbCrLf & vbCrLf & "外力と反力 (kN) およびモーメント反力 (kN・m):")
        csvout.WriteLine(vbCrLf & "外力と反力およびモーメント反力:")
        csvout.WriteLine(", 節点, Fx (kN), Fz (kN), C (kN・m)")
        ' Reactions over all nn degrees of freedom: fr = sr·f minus fdist. Each value is passed
        ' through ccsng before it is listed.
        For ii = 1 To nn
            fr(ii) = -fdist(ii)
            For iii = 1 To nn
                fr(ii) = fr(ii) + sr(ii, iii) * f(iii)
            Next iii
            fr(ii) = ccsng(fr(ii))
        Next ii
        For i = 1 To node
            t2 = 3 * i - 2
            Form2.TextBox1.AppendText(vbCrLf & " Node#" & " " & i & ": Fx: " & ccsng(fr(t2)) & ", " & "Fz: " & ccsng(fr(t2 + 1)) & ", " & "C: " & ccsng(fr(t2 + 2)))
            csvout.WriteLine(", " & i & ", " & ccsng(fr(t2)) & ", " & ccsng(fr(t2 + 1)) & ", " & ccsng(fr(t2 + 2)))
        Next

        If hingesum <> 0 Then
            Form2.TextBox1.AppendText(vbCrLf & vbCrLf)
            Form2.TextBox1.AppendText("ヒンジ側の断面の回転角（たわみ角）:")
            csvout.WriteLine(vbCrLf & "ヒンジ側の断面の回転角（たわみ角）:")
            csvout.WriteLine(", 要素,  ヒンジ節点, θ")
            For i = 1 To nel
                If Hinge(i) = 0 Then Continue For
                ' j is the hinged node: nbar(1, i) when Hinge(i) = 1 and nbar(2, i) when Hinge(i)
                ' = 2. Hngdisp is divided by ee in the same way as f.
                j = nbar(Hinge(i), i)
                Form2.TextBox1.AppendText(vbCrLf & " Element# " & i & ": Hinged Node# " & j & ": θ: " & ccsng(Hngdisp(i) / ee))
                csvout.WriteLine(", " & i & ", " & j & ", " & ccsng(Hngdisp(i) / ee))
            Next
        End If

        ' Fifty trailing blank lines leave room to scroll the last section up to the top of the
        ' box.
        For i = 1 To 50
            Form2.TextBox1.AppendText(vbCrLf)
        Next

        Form2.TextBox1.Focus()
        ' Moving the caret back to 0 makes the box open at the displacement list.
        Form2.TextBox1.SelectionStart = 0
        Form2.TextBox1.ScrollToCaret()

        csvout.Close()
    End Sub

    ''' <summary>
    ''' Label62 is shown only while the pointer is over the button. The caption reads "Preview" when
    ''' Shift is held, matching the preview branch of Button1_Click; MouseMove keeps it current as
    ''' Shift is pressed or released.
    ''' </summary>
    Private Sub Button1_MouseEnter(sender As Object, e As EventArgs) Handles Button1.MouseEnter
        Label62.Visible = True
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            Button1.Text = "Preview"
        End If
    End Sub

    Private Sub Button1_MouseLeave(sender As Object, e As EventArgs) Handles Button1.MouseLeave
        Label62.Visible = False
        Button1.Text = "Analyze"
    End Sub

    Private Sub Button1_MouseMove(sender As Object, e As MouseEventArgs) Handles Button1.MouseMove
        If My.Computer.Keyboard.ShiftKeyDown = True Then
            Button1.Text = "Preview"
        Else
            Button1.Text = "Analyze"
        End If
    End Sub

    ''' <summary>
    ''' Saves the current model to FrmQ-$$$.dat in Programpath, in the same layout that datainput
    ''' reads, and then ends the application with End.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Dim i As Integer, kkk As Integer
        Dim DatFile As TextWriter
        DatFile = My.Computer.FileSystem.OpenTextFileWriter(Programpath & "\" & "FrmQ-$$$.dat", False, System.Text.Encoding.Default)
        DatFile.WriteLine(node)
        DatFile.WriteLine(nel)
        DatFile.WriteLine(ee)
        For i = 1 To node
            DatFile.WriteLine(x(1, i) & ", " & x(2, i))
        Next
        kkk = 3 * node
        For i = 1 To kkk
            DatFile.WriteLine(mfixed(i) & ", " & force(i))
        Next
        For i = 1 To nel
            DatFile.WriteLine(nbar(1, i) & ", " & nbar(2, i) & ", " & Re(i) & ", " & Area(i) & ", " & SecI(i) & ", " & Hinge(i))
        Next
        For i = 1 To nel
            DatFile.WriteLine(gdist(i))
        Next
        DatFile.Close()
        End
    End Sub

    ''' <summary>
    ''' Draws fixed line art: two black arrows from (30, 40), one pointing right and one pointing
    ''' down, plus four blue segments. The blue pen is created on every paint and so is disposed
    ''' here, whereas Pens.Black is a shared stock pen.
    ''' </summary>
    Private Sub Form1_Paint(sender As Object, e As PaintEventArgs) Handles MyBase.Paint
        Dim blueline As Pen = New Pen(Color.Blue, 3)
        e.Graphics.DrawLine(Pens.Black, 30, 40, 160, 40)
        e.Graphics.DrawLine(Pens.Black, 150, 37, 160, 40)
        e.Graphics.DrawLine(Pens.Black, 150, 43, 160, 40)
        e.Graphics.DrawLine(Pens.Black, 30, 40, 30, 100)
        e.Graphics.DrawLine(Pens.Black, 33, 90, 30, 100)
        e.Graphics.DrawLine(Pens.Black, 27, 90, 30, 100)
        e.Graphics.DrawLine(blueline, 30, 80, 30, 20)
        e.Graphics.DrawLine(blueline, 30, 80, 90, 20)
        e.Graphics.DrawLine(blueline, 90, 80, 90, 20)
        e.Graphics.DrawLine(blueline, 30, 20, 150, 20)
        blueline.Dispose()
    End Sub

    ''' <summary>
    ''' A drop is accepted only when the first dropped path has a .dat extension, compared
    ''' case-insensitively; any other data or extension shows no drop effect.
    ''' </summary>
    Private Sub Form1_DragEnter(sender As Object, e As DragEventArgs) Handles MyBase.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            If LCase(Path.GetExtension(e.Data.GetData(DataFormats.FileDrop)(0))) = ".dat" Then
                e.Effect = DragDropEffects.Copy
            Else
                e.Effect = DragDropEffects.None
            End If
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    ''' <summary>
    ''' Only the first dropped file is used. Its folder and name replace Programpath and LastFile,
    ''' so later dialogs open there.
    ''' </summary>
    Private Sub Form1_DragDrop(sender As Object, e As DragEventArgs) Handles MyBase.DragDrop
        Dim s As String = e.Data.GetData(DataFormats.FileDrop)(0)

        If LCase(Path.GetExtension(s)) = ".dat" Then
            Programpath = Path.GetDirectoryName(s)
            LastFile = Path.GetFileName(s)
            Label59.Text = "[" & LastFile & "]"
            rfilename = s
            datainput()
        End If
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        OpenFileDialog1.InitialDirectory = Programpath
        OpenFileDialog1.FileName = LastFile
        OpenFileDialog1.Filter = "Data files (*.dat) | *.dat"
        OpenFileDialog1.FilterIndex = 1
        OpenFileDialog1.Title = "Enter or choose data file of Frame-Q!"
        If OpenFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            rfilename = OpenFileDialog1.FileName
            Programpath = Path.GetDirectoryName(rfilename)
            LastFile = Path.GetFileName(OpenFileDialog1.FileName)
            Label59.Text = "[" & LastFile & "]"
            datainput()
        End If
    End Sub

    ''' <summary>
    ''' Reads a model file in this order: node count, element count and E0; one "x, z" line per
    ''' node; 3·node lines of "mfixed, force", one per degree of freedom; one line per element of
    ''' "left node, right node, E/E0, A, I, hinge"; then one distributed load per element.
    ''' zapvariables runs first, and setvariables and setf3variables run only after the whole file
    ''' has been read.
    ''' </summary>
    Private Sub datainput()
        Dim i As Integer, kkk As Integer
        Dim n As String
        Dim DatFile As TextReader
        Dim comma As Integer

        DatFile = My.Computer.FileSystem.OpenTextFileReader(rfilename, System.Text.Encoding.Default)

        zapvariables()
        node = Val(DatFile.ReadLine())
        nel = Val(DatFile.ReadLine())
        ee = Val(DatFile.ReadLine())
        For i = 1 To node
            n = DatFile.ReadLine()
            ' Val reads the leading number and skips spaces. For example, "2.5, 0" gives 2.5 from
            ' the text before the comma and 0 from the text after it.
            comma = InStr(n, ",", CompareMethod.Binary)
            x(1, i) = Val(Microsoft.VisualBasic.Left(n, comma - 1))
            x(2, i) = Val(Microsoft.VisualBasic.Mid(n, comma + 1))
        Next
        kkk = 3 * node
        For i = 1 To kkk
            n = DatFile.ReadLine()
            comma = InStr(n, ",", CompareMethod.Binary)
            mfixed(i) = Val(Microsoft.VisualBasic.Left(n, comma - 1))
            force(i) = Val(Microsoft.VisualBasic.Mid(n, comma + 1))
        Next
        For i = 1 To nel
            n = DatFile.ReadLine()
            ' Each field is cut off in turn: the text before the comma is parsed, and the rest
            ' becomes n. For "1, 2, 1, 0.01, 0.0001, 0" this gives nodes 1 and 2, E/E0 1, A 0.01,
            ' I 0.0001 and hinge 0, with the last field taking whatever remains.
            comma = InStr(n, ",", CompareMethod.Binary)
            nbar(1, i) = Val(Microsoft.VisualBasic.Left(n, comma - 1))
            n = Microsoft.VisualBasic.Mid(n, comma + 1)
            comma = InStr(n, ",", CompareMethod.Binary)
            nbar(2, i) = Val(Microsoft.VisualBasic.Left(n, comma - 1))
            n = Microsoft.VisualBasic.Mid(n, comma + 1)
            comma = InStr(n, ",", CompareMethod.Binary)
            Re(i) = Val(Microsoft.VisualBasic.Left(n, comma - 1))
            n = Microsoft.VisualBasic.Mid(n, comma + 1)
            comma = InStr(n, ",", CompareMethod.Binary)
            Area(i) = Val(Microsoft.VisualBasic.Left(n, comma - 1))
            n = Microsoft.VisualBasic.Mid(n, comma + 1)
            comma = InStr(n, ",", CompareMethod.Binary)
            SecI(i) = Val(Microsoft.VisualBasic.Left(n, comma - 1))
            n = Microsoft.VisualBasic.Mid(n, comma + 1)
            Hinge(i) = Val(n)
        Next
        For i = 1 To nel
            gdist(i) = Val(DatFile.ReadLine())
        Next

        DatFile.Close()
        setvariables()
        setf3variables()
    End Sub

    ''' <summary>
    ''' Writes the same layout as Button2_Click, which datainput reads back, to the chosen file.
    ''' Programpath and LastFile follow the chosen file, so the next dialog opens there.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        Dim i As Integer, kkk As Integer
        SaveFileDialog1.InitialDirectory = Programpath
        SaveFileDialog1.FileName = LastFile
        SaveFileDialog1.Filter = "Data files (*.dat) | *.dat"
        SaveFileDialog1.FilterIndex = 1
        SaveFileDialog1.Title = "Choose one data file for Frame-Q!"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            Dim DatFile As TextWriter
            DatFile = My.Computer.FileSystem.OpenTextFileWriter(SaveFileDialog1.FileName, False, System.Text.Encoding.Default)
            Programpath = Path.GetDirectoryName(SaveFileDialog1.FileName)
            LastFile = Path.GetFileName(SaveFileDialog1.FileName)
            Label59.Text = "[" & LastFile & "]"

            DatFile.WriteLine(node)
            DatFile.WriteLine(nel)
            DatFile.WriteLine(ee)
            For i = 1 To node
                DatFile.WriteLine(x(1, i) & ", " & x(2, i))
            Next
            kkk = 3 * node
            For i = 1 To kkk
                DatFile.WriteLine(mfixed(i) & ", " & force(i))
            Next
            For i = 1 To nel
                DatFile.WriteLine(nbar(1, i) & ", " & nbar(2, i) & ", " & Re(i) & ", " & Area(i) & ", " & SecI(i) & ", " & Hinge(i))
            Next
            For i = 1 To nel
                DatFile.WriteLine(gdist(i))
            Next
            DatFile.Close()
        End If
    End Sub

    ''' <summary>
    ''' Clears the model and restores the default file name that the dialogs offer.
    ''' </summary>
    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        zapvariables()
        LastFile = "Frame-Q.dat"
    End Sub

    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        Form4.Show()
    End Sub

    ''' <summary>
    ''' E0 must be positive: zero, negative or non-numeric text is replaced by the current ee.
    ''' </summary>
    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged
        If Val(TextBox1.Text) > 0 Then
            ee = Val(TextBox1.Text)
        Else
            TextBox1.Text = ee
        End If
    End Sub

    ''' <summary>
    ''' Node 1's x must be non-negative. Text that starts with "-" but which Val reads as zero, such
    ''' as "-" alone, is neither stored nor reverted, so typing can continue; a negative number
    ''' reverts the box to the stored value.
    ''' </summary>
    Private Sub TextBox5_TextChanged(sender As Object, e As EventArgs) Handles TextBox5.TextChanged
        If Val(TextBox5.Text) >= 0 Then
            If TextBox5.Text.StartsWith("-") Then Exit Sub
            x(1, 1) = Val(TextBox5.Text)
        Else
            TextBox5.Text = CSng(x(1, 1))
        End If
    End Sub

    Private Sub TextBox4_TextChanged(sender As Object, e As EventArgs) Handles TextBox4.TextChanged
        ' These node-1 handlers ignore edits while x(1, 1) is negative, the same sign TextBox9
        ' gives a node slot it removes from the model.
        If x(1, 1) < 0 Then Exit Sub
        x(2, 1) = Val(TextBox4.Text)
    End Sub

    Private Sub TextBox3_TextChanged(sender As Object, e As EventArgs) Handles TextBox3.TextChanged
        If x(1, 1) < 0 Then Exit Sub
        force(1) = Val(TextBox3.Text)
    End Sub

    Private Sub TextBox2_TextChanged(sender As Object, e As EventArgs) Handles TextBox2.TextChanged
        If x(1, 1) < 0 Then Exit Sub
        force(2) = Val(TextBox2.Text)
    End Sub

    Private Sub TextBox115_TextChanged(sender As Object, e As EventArgs) Handles TextBox115.TextChanged
        If x(1, 1) < 0 Then Exit Sub
        force(3) = Val(TextBox115.Text)
    End Sub

    ''' <summary>
    ''' mfixed(1) to mfixed(3) are node 1's x, z and rotation restraints, stored as 1 when fixed and
    ''' 0 when free.
    ''' </summary>
    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If x(1, 1) < 0 Then Exit Sub
        If CheckBox2.Checked Then
            mfixed(1) = 1
        Else
            mfixed(1) = 0
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If x(1, 1) < 0 Then Exit Sub
        If CheckBox1.Checked Then
            mfixed(2) = 1
        Else
            mfixed(2) = 0
        End If
    End Sub

    Private Sub CheckBox68_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox68.CheckedChanged
        If x(1, 1) < 0 Then Exit Sub
        If CheckBox68.Checked Then
            mfixed(3) = 1
        Else
            mfixed(3) = 0
        End If
    End Sub

    ''' <summary>
    ''' Handles node 2's x. While x(1, 1) is negative, the box is forced back to "-10". A
    ''' non-negative value is stored and raises node to at least 2. A negative entry is refused
    ''' while node 3 is present (x(1, 3) &gt;= 0). Otherwise node 2 is dropped: node becomes 1 and
    ''' x(1, 2) becomes -10.
    ''' </summary>
    Private Sub TextBox9_TextChanged(sender As Object, e As EventArgs) Handles TextBox9.TextChanged
        If x(1, 1) < 0 Then
            TextBox9.Text = "-10"
            Exit Sub
        End If
        If Val(TextBox9.Text) >= 0 Then
            If TextBox9.Text.StartsWith("-") Then Exit Sub
            x(1, 2) = Val(TextBox9.Text)
            If node < 2 Then node = 2
            TextBox114.Text = node
        ElseIf x(1, 3) >= 0 Then
            TextBox9.Text = CSng(x(1, 2))
        Else
            node = 1
            TextBox9.Text = "-10"
            TextBox114.Text = node
            x(1, 2) = -10
        End If
    End Sub

End Class
