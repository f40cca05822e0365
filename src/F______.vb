''' <summary>
''' Shows a loading window centred over the form held in F1, then turns off its topmost state once
''' it is active; a user's attempt to close it is cancelled until the shared EndFG flag is True.
''' </summary>
Public Class F_読み込み中
    Private Sub F_読み込み中_Load(sender As Object, e As EventArgs) Handles Me.Load
        '中央に合わせる
        Int1 = F1.Top : Int2 = (F1.Height - Me.Height) / 2 : Me.Top = Int1 + Int2
        Int1 = F1.Left : Int2 = (F1.Width - Me.Width) / 2 : Me.Left = Int1 + Int2
    End Sub
    Private Sub F_読み込み中_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        Me.TopMost = False
    End Sub
    Private Sub F_読み込み中_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason = CloseReason.UserClosing Then
            If EndFG = False Then
                e.Cancel = True
            End If
        End If
    End Sub
End Class
