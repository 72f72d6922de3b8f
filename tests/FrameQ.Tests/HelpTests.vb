''' <summary>
''' Help (Button6), About (a click on Label51) and the hint on Analyze (Label62).
''' </summary>
Public Class HelpTests

    <Fact>
    Sub HelpOpensInJapaneseAndEnglish()
        Start().Button6.PerformClick()
        Assert.True(Forms.Form4.Visible)
        Assert.Contains("シフト・キー", Forms.Form4.TextBox1.Text)
        Assert.Contains("Shift + Analyze", Forms.Form4.TextBox1.Text)
    End Sub

    <Fact>
    Sub HintShowsItsTextWhileTheMouseIsOverAnalyze()
        Dim f As Form1 = Start()
        Dim raise = Sub(name As String) GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Button1, {EventArgs.Empty})
        raise("OnMouseEnter")
        Assert.True(f.Label62.Visible)
        f.Button1.Text = "Preview"
        raise("OnMouseLeave")
        Assert.False(f.Label62.Visible)
        Assert.Equal("Analyze", f.Button1.Text)
        ' The start's Main hands this on before Form1 is made; Mono draws no text in a label
        ' measured no higher than one line of its font.
        Application.SetCompatibleTextRenderingDefault(GetType(Global.Frame_Q.My.MyApplication).GetProperty("UseCompatibleTextRendering", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).GetValue(Nothing))
        Using started As New Form1
            Assert.True(started.Label62.PreferredSize.Height > started.Label62.Font.Height)
        End Using
    End Sub

    <Fact>
    Sub AboutOpensFromTheVersionLabel()
        Dim f As Form1 = Start()
        Assert.Equal("Version 1.0.0", f.Label51.Text)
        Assert.Equal("Stardate 2026.12.15", f.ToolTip1.GetToolTip(f.Label51))
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Label51, {EventArgs.Empty})
        Assert.True(Forms.Form5.Visible)
        Assert.Contains("Version 1.0.0" & vbCrLf & "Stardate 2026.12.15", Forms.Form5.Label1.Text)
    End Sub

End Class
