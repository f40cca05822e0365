Public Class F_読み込み中
    ''' <summary>
    ''' F1 must be set before this loads. Example: F1 height 600, this 134, offset 233.
    ''' </summary>
    Private Sub F_読み込み中_Load(sender As Object, e As EventArgs) Handles Me.Load
        '中央に合わせる
        ParentTop = F1.Top : CenterOffset = (F1.Height - Me.Height) / 2 : Me.Top = ParentTop + CenterOffset
        ParentTop = F1.Left : CenterOffset = (F1.Width - Me.Width) / 2 : Me.Left = ParentTop + CenterOffset
    End Sub
    Private Sub F_読み込み中_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        ' TopMost is only needed for the first show.
        Me.TopMost = False
    End Sub
    Private Sub F_読み込み中_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' User closes are refused until EndFG is True.
        If e.CloseReason = CloseReason.UserClosing Then
            If EndFG = False Then
                e.Cancel = True
            End If
        End If
    End Sub
End Class
