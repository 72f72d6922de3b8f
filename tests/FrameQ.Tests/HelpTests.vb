''' <summary>
''' Help (Button6) and About (a click on Label51).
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
    Sub AboutOpensFromTheVersionLabel()
        Dim f As Form1 = Start()
        Assert.Equal("Version 1.0.0", f.Label51.Text)
        Assert.Equal("Stardate 2026.12.15", f.ToolTip1.GetToolTip(f.Label51))
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Label51, {EventArgs.Empty})
        Assert.True(Forms.Form5.Visible)
        Assert.Contains("Version 1.0.0" & vbCrLf & "Stardate 2026.12.15", Forms.Form5.Label1.Text)
    End Sub

End Class
