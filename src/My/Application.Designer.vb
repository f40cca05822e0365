Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Sub OnCreateMainForm()
            Me.MainForm = Global.TemplateMaker.F_メイン
        End Sub
    End Class
End Namespace
