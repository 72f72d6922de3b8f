''' <summary>
''' Analyze (Form1.Button1, solveit, tendon) against textbook values. f/ee are displacements,
''' fr reactions, Res the end forces in local axes.
''' </summary>
Public Class AnalyzeTests

    <Fact>
    Sub CantileverWithATipLoad()
        Analyze(Cantilever)
        ' PL³/3EI, PL²/2EI; the support holds -P and -PL; M hogs at the support.
        Near(0.045, f(5) / ee)
        Near(0.0225, f(6) / ee)
        Near(-10, fr(2))
        Near(-30, fr(3))
        Near(-30, Res(3, 1))
        Near(10, -Res(2, 1))
    End Sub

    <Fact>
    Sub SimplySupportedBeamUnderADistributedLoad()
        Analyze(SimpleBeam)
        ' wL/2 at each support, wL²/8 and 5wL⁴/384EI at midspan.
        Near(-10, fr(2))
        Near(-10, fr(8))
        Near(0, fr(5))
        Near(10, -Res(6, 1))
        Near(10, Res(3, 2))
        Near(5 * 5 * 4 ^ 4 / (384 * 2000), f(5) / ee)
    End Sub

    <Fact>
    Sub InclinedCantileverIsTransformed()
        ' Along (3, 4), length 5: of the 10 kN in +z, 8 kN pull along it and 6 kN bend it.
        Analyze("2", "1", "20000000", "0, 0", "3, 4", "1, 0", "1, 0", "1, 0", "0, 0", "0, 10", "0, 0", "1, 2, 1, 0.01, 0.0001, 0", "0")
        Dim along As Double = 8 * 5 / 200000.0, across As Double = 6 * 5 ^ 3 / (3 * 2000)
        Near(0.6 * along - 0.8 * across, f(4) / ee)
        Near(0.8 * along + 0.6 * across, f(5) / ee)
        Near(8, Tension(1))
        Near(-30, Res(3, 1))
    End Sub

    <Fact>
    Sub ElementHingedAtASupportAndTheResultsText()
        ' Fixed at node 1, hinged to the pin at node 2, span 4 under 5 kN/m: a propped cantilever.
        Analyze("2", "1", "20000000", "0, 0", "4, 0", "1, 0", "1, 0", "1, 0", "1, 0", "1, 0", "0, 0", "1, 2, 1, 0.01, 0.0001, 2", "5")
        Near(-12.5, fr(2))
        Near(-7.5, fr(5))
        Near(-10, fr(3))
        Near(0, Res(6, 1))
        Near(-5 * 4 ^ 3 / (48 * 2000), Hngdisp(1) / ee)

        Dim text As String = Forms.Form2.TextBox1.Text
        Assert.StartsWith("変位 (m):", text)
        Assert.StartsWith("軸力とせん断力", text.Substring(tposstress))
        Assert.StartsWith("外力と反力", text.Substring(tposforce))
        Assert.Contains(" Element# 1: Node# 1: N: 0, V: 12.5, M: -10" & vbCrLf & " Element# 1: Node# 2: N: 0, V: -7.5, M: 0", text)
        Assert.Contains(" Element# 1: Hinged Node# 2: θ: " & CSng(-1 / 300), text)
        Assert.True(Forms.Form2.Button4.Enabled)
        Dim csv As String = IO.File.ReadAllText(Path.Combine(Programpath, "FrmOut.csv"), System.Text.Encoding.Default)
        Assert.Contains(", 1, 1, 0, 12.5, -10" & Environment.NewLine & ", , 2, 0, -7.5, 0", csv)
        Assert.Contains(", 1, 1, 2, right, 1, 0.01, 0.0001, 5", csv)
        Assert.Contains(", 2, 0, -7.5, 0" & Environment.NewLine & vbCrLf & "ヒンジ側", csv)
    End Sub

End Class
