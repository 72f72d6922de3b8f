Namespace My
    Partial Friend Class MyApplication
        <Global.System.Diagnostics.DebuggerStepThroughAttribute()>
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.Frame_Q.Form1
        End Sub

        ' Main passes this to SetCompatibleTextRenderingDefault; under Mono, False measures the
        ' AutoSize Label62 less than one line high and its text is not drawn.
        Protected Shared Shadows ReadOnly Property UseCompatibleTextRendering As Boolean
            Get
                Return True
            End Get
        End Property
    End Class
End Namespace
