''' <summary>
''' Main menu form: on load it creates the data folder if needed, and each template button sets the
''' shared MakeType value, then opens a settings form and hides this one.
''' </summary>
Public Class F_メイン

    Private Sub F_メイン_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'データフォルダがない場合、作成する
        If Not IO.Directory.Exists(DataPath) Then IO.Directory.CreateDirectory(DataPath)

    End Sub

    '*********************************************
    '各ページへ
    '*********************************************
    Private Sub Bt_テンプレ十字散布図_Click(sender As Object, e As EventArgs) Handles Bt_テンプレ十字.Click, Bt_テンプレ散布図.Click

        ' Both buttons share this handler, so the late-bound sender name picks the type, and
        ' MakeType is set before the next form is shown.
        If sender.name = "Bt_テンプレ十字" Then MakeType = "十字"
        If sender.name = "Bt_テンプレ散布図" Then MakeType = "散布図"

        F_設定1.Show()
        ' Hide keeps this form alive rather than closing it.
        Me.Hide()

    End Sub
    Private Sub Bt_テンプレ枠_Click(sender As Object, e As EventArgs) Handles Bt_テンプレ枠.Click

        MakeType = "枠"

        F_設定2.Show()
        Me.Hide()

    End Sub

    '*********************************************
    'コマンドバー
    '*********************************************
    Private Sub TSSLab_リンク_Click(sender As Object, e As EventArgs) Handles TSSLab_リンク.Click

        ' Opens the link through the shell's default handler.
        System.Diagnostics.Process.Start("http://devnotes.example/")

    End Sub

End Class
