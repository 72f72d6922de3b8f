''' <summary>
''' Form2's drawing: the preview and the result diagrams, on the values and points it draws.
''' </summary>
Public Class Form2Tests

    <Fact>
    Sub PreviewDrawsTheFrameAlone()
        Start()
        Drop(SimpleBeam)
        ' What Form1's Analyze sets with Shift held.
        Dpreview = True
        Forms.Form2.Close() : Forms.Form2.Show()
        Dim f2 As Form2 = Forms.Form2
        Assert.Equal(0, f2.drawnkind)
        Dim left As Drawing.PointF = f2.screenpoint(0, 0), right As Drawing.PointF = f2.screenpoint(4, 0)
        Assert.Equal(60.0F, left.X)
        Assert.Equal(f2.PictureBox1.Width - 60.0F, right.X)
        Assert.Equal(left.Y, f2.PictureBox1.Height / 2.0F)
    End Sub

    <Fact>
    Sub DiagramsHaveTheirSignsAndScale()
        Analyze(SimpleBeam)
        Dim f2 As Form2 = Forms.Form2
        Assert.Equal(1, f2.drawnkind)
        ' The deformed shape: midspan 5wL⁴/384EI downward, drawn 40 pixels long.
        Near(5 * 5 * 4 ^ 4 / (384 * 2000), f2.diagramoffset(1, 1)(1))
        Near(40, f2.diagramscale() * f2.diagramoffset(1, 1)(1))
        f2.Button4.PerformClick()
        Assert.Equal(4, f2.drawnkind)
        ' M sags: wL²/8 at midspan, drawn below the beam, and twice as far with the factor 2.
        Near(10, f2.diagramvalue(2, 0))
        Near(7.5, f2.diagramvalue(1, 0.5))
        Near(40, f2.diagrampoint(1, 1, f2.diagramscale()).Y - f2.screenpoint(2, 0).Y)
        f2.NumericUpDown1.Value = 2
        Near(80, f2.diagrampoint(1, 1, f2.diagramscale()).Y - f2.screenpoint(2, 0).Y)
        f2.Button3.PerformClick()
        Near(10, f2.diagramvalue(1, 0))
        Near(-10, f2.diagramvalue(2, 1))
        Assert.StartsWith("軸力とせん断力", f2.TextBox1.SelectedText)
        Assert.Equal(tposforce - tposstress, f2.TextBox1.SelectedText.Length)
        f2.Button1.PerformClick()
        Assert.StartsWith("変位 (m):", f2.TextBox1.SelectedText)
        Assert.Equal(tposstress, f2.TextBox1.SelectedText.Length)

        ' A cantilever's M hogs at the support: drawn above it.
        Analyze(Cantilever)
        Forms.Form2.Button4.PerformClick()
        Assert.True(Forms.Form2.diagrampoint(1, 0, Forms.Form2.diagramscale()).Y < Forms.Form2.screenpoint(0, 0).Y)
        Forms.Form2.Button2.PerformClick()
        Near(0, Forms.Form2.diagramvalue(1, 0))
    End Sub

End Class
