' Drives a settings form for building a chart, either a cross layout ("十字") or a scatter plot
' ("散布図"), as chosen by the shared MakeType. On Load it shows a loading form, fills the controls
' from My.Settings through DispSettingDataForCtrl, disables the cross panel and the B and C point
' inputs for the scatter type, and fills the font list. Activated then closes the loading form and
' hides the main form, which FormClosing shows again. The confirm button copies control values
' into shared variables, opens the confirmation form modally, and afterwards writes the values
' back to My.Settings. Str1 is a shared scratch variable that also acts as a mode flag, with
' "OnlyDisp" telling DispSettingDataForCtrl to skip sizes and colours.
Option Explicit On

Public Class F_設定1

    Private Sub F_設定1_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        ' DoEvents before and after Show lets pending window messages run, so the loading form can
        ' paint before the slower work below.
        Application.DoEvents()
        F1 = Me
        F_読み込み中.Show()
        Application.DoEvents()

        '図例の表示
        If MakeType = "十字" Then Pict_図例.Image = My.Resources.テンプレート1
        If MakeType = "散布図" Then Pict_図例.Image = My.Resources.テンプレート2

        'コントロールに設定値を表示
        DispSettingDataForCtrl()
        'コントロールの初期状態作り
        Select Case MakeType
            ' FLG is True only for the cross type and enables the cross-only inputs; if MakeType
            ' matches neither case, FLG keeps whatever value it last held.
            Case "十字" : FLG = True
            Case "散布図" : FLG = False
        End Select
        Panel_十字.Enabled = FLG
        ' Setting Checked can raise Chk_CheckedChanged, which toggles the same controls; the
        ' explicit Enabled assignments give the same result even when the checked state does not
        ' change.
        Chk_B点.Checked = FLG : Chk_B点.Enabled = FLG
        Text_B点.Enabled = FLG : NumUD_B点.Enabled = FLG
        Chk_C点.Checked = FLG : Chk_C点.Enabled = FLG
        Text_C点.Enabled = FLG : NumUD_C点.Enabled = FLG

        'フォントデータの初回取得・表示
        If Combo_フォント.Items.Count = 0 Then
            Call GetFonts()
            ' Str1 holds "FirstChange" while the items are added and the saved font is selected.
            Str1 = "FirstChange"
            Combo_フォント.Items.AddRange(ComboArray.ToArray)
        End If
        Combo_フォント.SelectedItem = My.Settings.FontName
        ' The selection is collapsed to the start so the font name is not shown highlighted.
        Combo_フォント.SelectionStart = 0
        Combo_フォント.SelectionLength = 0

    End Sub

    Private Sub F_設定1_Activated(sender As Object, e As EventArgs) Handles Me.Activated
        'unload

        If F_読み込み中.Visible Then
            ' EndFG is True only while Close runs and is reset straight after, so it does not
            ' linger into later checks such as the one in Bt_色_Click.
            EndFG = True
            F_読み込み中.Close()
            EndFG = False
        End If

        ' The main form stays hidden while this form is active; FormClosing shows it again.
        If F_メイン.Visible Then F_メイン.Hide()

    End Sub

    Private Sub F_設定1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        F_メイン.Show()
    End Sub

    ''' <summary>
    ''' Rebuilds the font list the same way as Load, reselects the saved font, and closes the
    ''' loading form itself with the same EndFG bracketing as Activated.
    ''' </summary>
    Private Sub Bt_再読み込み_Click(sender As Object, e As EventArgs) Handles Bt_再読み込み.Click

        Application.DoEvents()
        F1 = Me
        F_読み込み中.Show()
        Application.DoEvents()

        With Combo_フォント
            .Items.Clear()
            Call GetFonts()
            Str1 = "FirstChange"
            .Items.AddRange(ComboArray.ToArray)
            .SelectedItem = My.Settings.FontName
            .SelectionStart = 0
            .SelectionLength = 0

            EndFG = True
            F_読み込み中.Close()
            EndFG = False

        End With

    End Sub

    Private Sub Chk_CheckedChanged(sender As Object, e As EventArgs) Handles Chk_タイトル.CheckedChanged, Chk_D点.CheckedChanged, Chk_C点.CheckedChanged, Chk_B点.CheckedChanged, Chk_A点.CheckedChanged, Chk_回答者名.CheckedChanged, Chk_作成者名.CheckedChanged, Chk_十字.CheckedChanged
        'チェックボックスがクリックされた時の処理
        Chk1 = sender
        ' The box's Name selects which input pair follows its checked state; the respondent box
        ' has no text field, and the cross box controls only the thickness spinner.
        FLG = Chk1.Checked
        Select Case Chk1.Name
            Case "Chk_タイトル"
                Text_タイトル.Enabled = FLG
                NumUD_タイトル.Enabled = FLG
            Case "Chk_作成者名"
                Text_作成者名.Enabled = FLG
                NumUD_作成者名.Enabled = FLG
            Case "Chk_回答者名"
                NumUD_回答者名.Enabled = FLG
            Case "Chk_A点"
                Text_A点.Enabled = FLG
                NumUD_A点.Enabled = FLG
            Case "Chk_B点"
                Text_B点.Enabled = FLG
                NumUD_B点.Enabled = FLG
            Case "Chk_C点"
                Text_C点.Enabled = FLG
                NumUD_C点.Enabled = FLG
            Case "Chk_D点"
                Text_D点.Enabled = FLG
                NumUD_D点.Enabled = FLG
            Case "Chk_十字"
                NumUD_十字太さ.Enabled = FLG
        End Select
    End Sub

    Private Sub Text_Enter(sender As Object, e As EventArgs) Handles Text_タイトル.Enter, Text_D点.Enter, Text_C点.Enter, Text_B点.Enter, Text_A点.Enter, Text_作成者名.Enter
        'テキストボックスに入った時にコピー後貼り付けを想定して文字選択
        sender.selectall()
    End Sub

    Private Sub Text_KeyDown(sender As Object, e As KeyEventArgs) Handles Text_タイトル.KeyDown, Text_D点.KeyDown, Text_C点.KeyDown, Text_B点.KeyDown, Text_A点.KeyDown, Text_作成者名.KeyDown
        '上下キーでテキストボックス移動してる
        If e.KeyCode <> Keys.Down And e.KeyCode <> Keys.Up Then Exit Sub
        Text1 = sender
        ' Up and Down walk a ring: タイトル, 作成者名, A, B, C, D and back to タイトル; when B and C are
        ' disabled for the scatter type, Down on A jumps to D and Up on D jumps to A.
        Select Case Text1.Name
            Case Text_タイトル.Name
                If e.KeyCode = Keys.Up Then Text_D点.Select()
                If e.KeyCode = Keys.Down Then Text_作成者名.Select()
            Case Text_作成者名.Name
                If e.KeyCode = Keys.Up Then Text_タイトル.Select()
                If e.KeyCode = Keys.Down Then Text_A点.Select()
            Case Text_A点.Name
                If e.KeyCode = Keys.Up Then Text_作成者名.Select()
                ' These two Down checks are exclusive, since selecting B does not change its
                ' Enabled state.
                If e.KeyCode = Keys.Down Then If Text_B点.Enabled Then Text_B点.Select()
                If e.KeyCode = Keys.Down Then If Not Text_B点.Enabled Then Text_D点.Select()
            Case Text_B点.Name
                If e.KeyCode = Keys.Up Then Text_A点.Select()
                If e.KeyCode = Keys.Down Then Text_C点.Select()
            Case Text_C点.Name
                If e.KeyCode = Keys.Up Then Text_B点.Select()
                If e.KeyCode = Keys.Down Then Text_D点.Select()
            Case Text_D点.Name
                If e.KeyCode = Keys.Up Then If Text_C点.Enabled Then Text_C点.Select()
                If e.KeyCode = Keys.Up Then If Not Text_C点.Enabled Then Text_A点.Select()
                If e.KeyCode = Keys.Down Then Text_タイトル.Select()
        End Select
    End Sub

    Private Sub NumUD_Enter(sender As Object, e As EventArgs) Handles _
    NumUD_タイトル.Enter, NumUD_作成者名.Enter, NumUD_回答者名.Enter _
    , NumUD_A点.Enter, NumUD_B点.Enter, NumUD_C点.Enter, NumUD_D点.Enter _
    , NumUD_十字太さ.Enter, NumUD_線の太さ.Enter, NumUD_横.Enter, NumUD_縦.Enter

        'コピー後貼り付けを想定してテキストを選択
        NumUD1 = sender
        NumUD1.Select(0, Len(NumUD1.Value))

    End Sub

    Private Sub NumUD_Leave(sender As Object, e As EventArgs) Handles _
    NumUD_タイトル.Leave, NumUD_作成者名.Leave, NumUD_回答者名.Leave _
    , NumUD_A点.Leave, NumUD_B点.Leave, NumUD_C点.Leave, NumUD_D点.Leave _
    , NumUD_十字太さ.Leave, NumUD_線の太さ.Leave, NumUD_横.Leave, NumUD_縦.Leave

        NumUD1 = sender
        ' An emptied box would show blank while Value keeps its old number; writing Value back
        ' makes the text match it again.
        If NumUD1.Text = "" Then NumUD1.Text = NumUD1.Value

    End Sub

    Private Sub Bt_色_Click(sender As Object, e As EventArgs) Handles _
    Bt_背景色.Click, Bt_前景色.Click, Bt_線色.Click
        '色指定のボタンがクリックされたときの処理
        Bt1 = sender
        ' The button's current colour becomes the starting values for GetColor.
        RedValue = Bt1.BackColor.R
        GreenValue = Bt1.BackColor.G
        BlueValue = Bt1.BackColor.B
        Call GetColor()
        ' When GetColor leaves EndFG set, the flag is cleared and both the button and the settings
        ' stay unchanged.
        If EndFG Then EndFG = False : Exit Sub
        Bt1.BackColor = Color.FromArgb(MyColor.R, MyColor.G, MyColor.B)

        'マイ設定の保存
        With MyColor
            ' Stored as "R,G,B", e.g. "255,128,0", the form DispSettingDataForCtrl splits on
            ' commas.
            If Bt1 Is Bt_背景色 Then My.Settings.BC1 = .R & "," & .G & "," & .B
            If Bt1 Is Bt_前景色 Then My.Settings.FC1 = .R & "," & .G & "," & .B
            If Bt1 Is Bt_線色 Then My.Settings.SC1 = .R & "," & .G & "," & .B
        End With
        ' Saved at once, so the colour persists even if the confirm button is never pressed.
        My.Settings.Save()
    End Sub

    Private Sub Bt_作成前確認_Click(sender As Object, e As EventArgs) Handles Bt_作成前確認.Click

        FontName = Combo_フォント.Text
        ' FontSizes slots: 0 title, 1 creator, 2 respondent, and 3 to 6 for points A to D, filled
        ' in the loop as 2 + I.
        FontSizes(0) = NumUD_タイトル.Value
        FontSizes(1) = NumUD_作成者名.Value
        FontSizes(2) = NumUD_回答者名.Value
        If Chk_タイトル.Checked Then
            ' A checked but empty title falls back to the placeholder text; an unchecked one gives
            ' an empty string.
            If Text_タイトル.Text <> "" Then Title = Text_タイトル.Text
            If Text_タイトル.Text = "" Then Title = "タイトル"
        Else
            Title = ""
        End If
        If Chk_作成者名.Checked Then
            If Text_作成者名.Text <> "" Then Sakusya = Text_作成者名.Text
            If Text_作成者名.Text = "" Then Sakusya = "作成者名"
        Else
            Sakusya = ""
        End If
        If Chk_回答者名.Checked Then
            ' Kaitou only signals whether the respondent name is shown: "ari" or an empty string.
            Kaitou = "ari"
        Else
            Kaitou = ""
        End If

        ' Vals gets indexes 0 to 4, but only 1 to 4 are filled, one per point.
        ReDim Vals(4)
        For I = 1 To 4
            If I = 1 Then Str1 = "A"
            If I = 2 Then Str1 = "B"
            If I = 3 Then Str1 = "C"
            If I = 4 Then Str1 = "D"
            ' Controls are looked up by built name, e.g. I = 3 gives "Chk_C点", so they must sit
            ' directly on TabP_表示情報 under these exact names.
            Chk1 = TabP_表示情報.Controls("Chk_" & Str1 & "点")
            Text1 = TabP_表示情報.Controls("Text_" & Str1 & "点")
            NumUD1 = TabP_表示情報.Controls("NumUD_" & Str1 & "点")
            FontSizes(2 + I) = NumUD1.Value
            If Chk1.Checked Then
                If Text1.Text <> "" Then Vals(I) = Text1.Text
                ' An empty label defaults to the point letter itself, e.g. "B".
                If Text1.Text = "" Then Vals(I) = Str1
            Else
                Vals(I) = ""
            End If
        Next
        Tate = NumUD_縦.Value
        Yoko = NumUD_横.Value
        SenWeight = NumUD_線の太さ.Value
        ' When the cross box is unchecked, CrossWeight is 0 whatever the spinner shows.
        If Chk_十字.Checked Then CrossWeight = NumUD_十字太さ.Value Else CrossWeight = 0
        '1背景色、2前景色、3線色
        Colors(1) = Bt_背景色.BackColor
        Colors(2) = Bt_前景色.BackColor
        Colors(3) = Bt_線色.BackColor

        '作成前確認フォーム表示
        F_作成前確認.ShowDialog()

        'マイ設定
        With My.Settings
            ' This runs after the modal dialog closes, however it was closed, and saves the raw
            ' text boxes rather than the defaulted values, so empty boxes are saved empty.
            .TitleVal = Text_タイトル.Text
            .MakerVal = Text_作成者名.Text
            ' Saved under the names that DispSettingDataForCtrl reads for this MakeType.
            Select Case MakeType
                Case "十字"
                    .AVal = Text_A点.Text
                    .BVal = Text_B点.Text
                    .CVal = Text_C点.Text
                    .DVal = Text_D点.Text
                Case "散布図"
                    .AVal2 = Text_A点.Text
                    .DVal2 = Text_D点.Text
            End Select
            .FontName = Combo_フォント.Text
            .TitleFS1 = NumUD_タイトル.Value
            .SakuseisyaFS1 = NumUD_作成者名.Value
            .KaitouFS1 = NumUD_回答者名.Value
            .AtenFS = NumUD_A点.Value
            .BtenFS = NumUD_B点.Value
            .CtenFS = NumUD_C点.Value
            .DtenFS = NumUD_D点.Value
            .Tate1 = NumUD_縦.Value
            .Yoko1 = NumUD_横.Value
            .SenHaba1 = NumUD_線の太さ.Value
            .JujiHaba = NumUD_十字太さ.Value
            '色設定
            For j = 1 To 3
                If j = 1 Then Bt1 = Bt_背景色
                If j = 2 Then Bt1 = Bt_前景色
                If j = 3 Then Bt1 = Bt_線色
                ' Saved again in the same "R,G,B" form that Bt_色_Click writes.
                Str1 = Bt1.BackColor.R & "," & Bt1.BackColor.G & "," & Bt1.BackColor.B
                If j = 1 Then .BC1 = Str1
                If j = 2 Then .FC1 = Str1
                If j = 3 Then .SC1 = Str1
            Next
            .Save()
        End With

    End Sub

    Private Sub Bt_初期化_Click(sender As Object, e As EventArgs) Handles Bt_初期化.Click

        '全初期化
        '(前回設定が完全初期化してもある・・・)
        Str1 = MsgBox("完全初期化する場合は「はい」を、" & vbCrLf & _
                    "前回設定で初期化する場合は「いいえ」を押下してください", MsgBoxStyle.YesNoCancel, "【確認】")
        ' The MsgBox result is held in Str1 and compared with the result constants; Yes resets the
        ' tab's controls but saves nothing, so My.Settings still holds the last values.
        If Str1 = vbYes Then
            ' Only direct children of TabP_表示情報 are reached; checkboxes, font and colours are left
            ' as they are.
            For Each Ctrl As Control In TabP_表示情報.Controls
                If Ctrl.Name Like "Text_*" Then
                    Ctrl.Text = ""
                ElseIf Ctrl.Name Like "NumUD_*" Then
                    NumUD1 = Ctrl
                    NumUD1.Value = 10
                End If
            Next
            Exit Sub
        End If
        ' Cancel ends here with nothing changed.
        If Str1 <> vbNo Then Exit Sub

        '設定ファイルから前回設定を読み込む…的な動き
        Str1 = "OnlyDisp"
        ' With "OnlyDisp" set, only the texts and font sizes are reloaded; dimensions, line widths
        ' and colours keep their current values.
        DispSettingDataForCtrl()
        ' Cleared so that the next Load shows the image tab and the colours again.
        Str1 = ""
    End Sub

    ''' <summary>
    ''' Copies My.Settings into the controls: texts and font sizes always, and dimensions, line
    ''' widths and colours only when Str1 is not "OnlyDisp".
    ''' </summary>
    Sub DispSettingDataForCtrl()
        With My.Settings

            '量の多い情報から順番に
            Text_タイトル.Text = .TitleVal
            Text_作成者名.Text = .MakerVal

            Select Case MakeType
                Case "十字"
                    Text_A点.Text = .AVal
                    Text_B点.Text = .BVal
                    Text_C点.Text = .CVal
                    Text_D点.Text = .DVal
                ' Scatter mode has no B and C points, so those boxes are cleared and its own A and
                ' D settings are used.
                Case "散布図"
                    Text_A点.Text = .AVal2
                    Text_B点.Text = ""
                    Text_C点.Text = ""
                    Text_D点.Text = .DVal2
            End Select

            NumUD_タイトル.Value = .TitleFS1
            NumUD_作成者名.Value = .SakuseisyaFS1
            NumUD_回答者名.Value = .KaitouFS1
            NumUD_A点.Value = .AtenFS
            NumUD_B点.Value = .BtenFS
            NumUD_C点.Value = .CtenFS
            NumUD_D点.Value = .DtenFS

            If Str1 <> "OnlyDisp" Then

                NumUD_縦.Value = .Tate1
                NumUD_横.Value = .Yoko1
                NumUD_線の太さ.Value = .SenHaba1
                NumUD_十字太さ.Value = .JujiHaba

                '色の初期化
                For I = 1 To 3
                    ' Each colour setting must hold three comma-separated numbers, e.g. "0,0,255"
                    ' splits into 0, 0 and 255 for R, G and B.
                    If I = 1 Then TempBox = Split(.BC1, ",") : Bt1 = Bt_背景色
                    If I = 2 Then TempBox = Split(.FC1, ",") : Bt1 = Bt_前景色
                    If I = 3 Then TempBox = Split(.SC1, ",") : Bt1 = Bt_線色
                    Bt1.BackColor = Color.FromArgb(TempBox(0), TempBox(1), TempBox(2))
                Next

            End If

        End With
    End Sub


End Class
