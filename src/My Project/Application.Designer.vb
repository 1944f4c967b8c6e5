Namespace My

    Partial Friend Class MyApplication

        'Opens Form1 as the main form; the program ends when it closes.
        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.COP008_Calculator.Form1
        End Sub

    End Class

End Namespace
