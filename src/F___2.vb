''' <summary>
''' Settings form that fills its controls from My.Settings, keeps the row and column count spinners
''' within what the image and cell sizes allow, and rebuilds a grid of numbered text boxes in
''' Panel_書き込み内容 whenever a count changes. Text typed into the grid is carried across a rebuild
''' through Vals, which GetTextValueFromPanel fills and the rebuild reads back by box name. Str1 is
''' shared scratch text and also a mode flag: DispSettingDataForCtrl restores only text and font
''' sizes while it holds "OnlyDisp". The confirm button copies every value into shared variables,
''' opens F_作成前確認 modally and then saves the values to My.Settings. While this form is open the main
''' form is hidden, and closing the form shows it again.
''' </summary>
Public Class F_設定2

    '---------------------------------------------------------------------
    '  画面ロード（設定内容表示）
    '---------------------------------------------------------------------
    Private Sub F_設定2_Load(sender As Object, e As EventArgs) Handles Me.Load

        ' Lets pending window messages run before the loading form is shown, so that form can
        ' paint.
        Application.DoEvents()

        F1 = Me
        ' The loading form is closed in the Activated handler once this form is on screen, not
        ' here.
        F_読み込み中.Show()
        Application.DoEvents()

        '完成図例の画像設定
        Pict_図例.Image = My.Resources.テンプレート3       '完成図例

        ' Runs before the font list is filled. Sizes are assigned before the counts, so a changed
        ' count raises ValueChanged and builds the panel grid during load.
        DispSettingDataForCtrl()    'フォント以外の表示値(数値、色など)設定

        ' The list is filled only when it is empty. A form instance that is shown again keeps its
        ' old font list until the reload button is pressed.
        If Combo_フォント.Items.Count = 0 Then  'フォント一覧項目がなければ設定
            GetFonts()  'フォントデータのコレクション(ComboArray)取得
            Str1 = "FirstChange"
            Combo_フォント.Items.AddRange(ComboArray.ToArray)
        End If
        Combo_フォント.SelectedItem = My.Settings.FontName  'フォント表示項目設定
        ' Collapses the text selection so the chosen font name is not shown highlighted.
        Combo_フォント.SelectionStart = 0
        Combo_フォント.SelectionLength = 0

    End Sub

    '---------------------------------------------------------------------
    '  アクティブ化（ロード画面終了と、本体画面非表示）
    '---------------------------------------------------------------------
    Private Sub F_設定2_Activated(sender As Object, e As EventArgs) Handles Me.Activated

        ' The form is activated again after every dialog it opens, so the loading form is closed
        ' only the first time, while it is still visible. EndFG is reset at once, because
        ' Bt_色_Click treats a True EndFG as a cancelled colour pick.
        If F_読み込み中.Visible Then
            EndFG = True
            F_読み込み中.Close()
            EndFG = False
        End If

        ' Hidden on each activation while it is visible. FormClosing shows it again on every close
        ' path.
        If F_メイン.Visible Then
            F_メイン.Hide()
        End If

    End Sub

    '---------------------------------------------------------------------
    '  クローズ（本体画面を再表示）
    '---------------------------------------------------------------------
    Private Sub F_設定2_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing

        F_メイン.Show()

    End Sub

    '---------------------------------------------------------------------
    '  フォント再読み込みボタン
    '---------------------------------------------------------------------
    Private Sub Bt_再読み込み_Click(sender As Object, e As EventArgs) Handles Bt_再読み込み.Click

        ' Same sequence as in Load, but the loading form is closed at the end of this handler
        ' instead of in Activated.
        Application.DoEvents()
        F1 = Me
        F_読み込み中.Show()
        Application.DoEvents()

        '現在のコンボボックス項目を全て削除
        With Combo_フォント
            ' Clearing before calling GetFonts again replaces the list instead of appending a
            ' second copy of every font.
            .Items.Clear()

            GetFonts()  'フォントデータのコレクション(ComboArray)取得
            Str1 = "FirstChange"
            .Items.AddRange(ComboArray.ToArray)
            .SelectedItem = My.Settings.FontName  'フォント表示項目設定
            .SelectionStart = 0
            .SelectionLength = 0
        End With

        EndFG = True
        F_読み込み中.Close()
        EndFG = False

    End Sub

    '---------------------------------------------------------------------
    '  チェックボックスの値が変更された時（有効/無効用の処理）
    '---------------------------------------------------------------------
    Private Sub Chk_CheckedChanged(sender As Object, e As EventArgs _
                   ) Handles Chk_タイトル.CheckedChanged, Chk_作成者名.CheckedChanged, _
                             Chk_回答者名.CheckedChanged, Chk_書き込み欄.CheckedChanged

        ' One handler serves four check boxes. The sender's Name decides which controls follow its
        ' checked state.
        Chk1 = CType(sender, CheckBox)  '今回値変更があったチェックボックスを定義
        FLG = Chk1.Checked  'チェック有無のBoolean値セット
        Select Case Chk1.Name
            Case "Chk_タイトル"        'タイトルチェックボックスの場合
                Text_タイトル.Enabled = FLG
                NumUD_タイトル.Enabled = FLG
            Case "Chk_作成者名"        '作成者名チェックボックスの場合
                Text_作成者名.Enabled = FLG
                NumUD_作成者名.Enabled = FLG
            Case "Chk_回答者名"        '回答者名チェックボックスの場合
                ' The respondent entry has no text box, so only its font size is switched.
                NumUD_回答者名.Enabled = FLG
            Case "Chk_書き込み欄"        '書き込み欄チェックボックスの場合
                ' Disabling the panel also disables every generated text box inside it. The
                ' row-count maximum depends on this check box, but it is recalculated only when 縦,
                ' 縦個枠 or 書き込み欄高さ next changes.
                Panel_書き込み内容.Enabled = FLG
                NumUD_書き込み欄.Enabled = FLG
                NumUD_書き込み欄高さ.Enabled = FLG
        End Select

    End Sub

    '---------------------------------------------------------------------
    '  テキストボックスの全選択
    '---------------------------------------------------------------------
    Private Sub Text_Enter(sender As Object, e As EventArgs) _
                   Handles Text_タイトル.Enter, Text_作成者名.Enter

        ' Late-bound call on Object. The generated grid boxes are wired to this handler as well,
        ' so they also select all text on entry.
        sender.selectall()

    End Sub

    '---------------------------------------------------------------------
    '  上下キー押下でテキストボックス間の移動
    '---------------------------------------------------------------------
    Private Sub Text_KeyDown(sender As Object, e As KeyEventArgs) _
                Handles Text_タイトル.KeyDown, Text_作成者名.KeyDown

        ' Any key other than Up or Down is left to the text box.
        If e.KeyCode <> Keys.Down And e.KeyCode <> Keys.Up Then Exit Sub
        Text1 = CType(sender, TextBox)  '変更があったコントロールを取得

        ' Name of the bottom-right grid box. For example, 縦個数 3 and 横個数 2 give
        ' "Text_書き込み内容_03_02".
        Str1 = "Text_書き込み内容_" & Format(NumUD_縦個数.Value, "00") _
               & "_" & Format(NumUD_横個数.Value, "00")
        ' The first true case wins, so order matters. In a 1×1 grid the box is both 01_01 and the
        ' last box, and the 01_01 case handles it.
        Select Case True    '各ボックスごとに移動先を設定
            Case Text1.Name = Text_タイトル.Name  'タイトル欄の場合

                'タイトルボックスを最上部とし、キーにより移動→一番下の書き込みボックス
                '　一番下の書き込みボックスから移動（↓）→作成者名ボックス
                If e.KeyCode = Keys.Up Then '上キーが押された場合
                    ' ContainsKey looks the box up by name. When the counts produce no box, focus
                    ' falls back to the author box.
                    If Panel_書き込み内容.Controls.ContainsKey(Str1) Then
                        Panel_書き込み内容.Controls(Str1).Select() 'パネル下最後のテキストを選択
                    Else
                        Text_作成者名.Select()  '書き込みボックスが無い場合は作成者名を選択
                    End If
                End If

                If e.KeyCode = Keys.Down Then   '下キーが押された場合
                    Text_作成者名.Select()  '作成者名を選択
                End If

            Case Text1.Name = Text_作成者名.Name    '作成者名の場合

                'タイトル→作成者名→書き込みボックスの順で移動
                If e.KeyCode = Keys.Up Then '上キーが押された場合
                    Text_タイトル.Select()  'タイトルボックスを選択
                End If

                If e.KeyCode = Keys.Down Then   '下キーが押された場合

                    ' Steps forward in tab order from the write-area size spinner, so the next tab
                    ' stop after it is taken. When the control that ends up active is not named
                    ' Text_*, focus goes to the title box.
                    SelectNextControl(NumUD_書き込み欄, True,
                        True, True, True)  'パネル内の一番上の書き込み内容（一番上のテキスト欄）
                    If Not ActiveControl.Name Like "Text_*" Then
                        Text_タイトル.Select()  'タイトルボックスを選択
                    End If
                End If

            Case Text1.Name = "Text_書き込み内容_01_01"    'パネル下最上部欄の場合

                'タイトルボックスを最上部とし、キーにより移動 → 一番下の書き込みボックス
                '　一番下の書き込みボックスから移動（↓）→ 作成者名ボックス→書き込み欄下(左上)
                If e.KeyCode = Keys.Up Then '上キーが押された場合
                    ' Up from the first grid box goes to the author box rather than to the
                    ' previous control in tab order.
                    Text_作成者名.Select()

                End If

                If e.KeyCode = Keys.Down Then   '下キーが押された場合
                    ' Down moves to the next tab stop. Labels are not selectable, so the next grid
                    ' box is reached, and a non-text landing goes back to the title.
                    SelectNextControl(Text1, True, True, True, True)
                    If Not ActiveControl.Name Like "Text_*" Then
                        Text_タイトル.Select()
                    End If
                End If

            Case Text1.Name = Str1      ' 一番下のテキストの場合

                ' タイトルボックスを最上部とし、キーにより移動 ← 一番下の書き込みボックス
                If e.KeyCode = Keys.Up Then '上キーが押された場合
                    ' Up from the last box steps back in tab order. If it leaves the text boxes,
                    ' the author box is chosen.
                    SelectNextControl(Text1, False, True, True, True)
                    If Not ActiveControl.Name Like "Text_*" Then
                        Text_作成者名.Select()

                    End If
                End If

                'タイトルボックス ← （↓）一番下の書き込みボックスの場合
                If e.KeyCode = Keys.Down Then   '下キーが押された場合
                    ' Down from the last box wraps round to the title box, which closes the loop
                    ' title → author → grid → title.
                    Text_タイトル.Select()  'タイトルボックスを選択

                End If

            ' Middle grid boxes move by tab order, which follows the order the boxes were added:
            ' row by row, then column by column.
            Case Text1.Name Like "Text_書き込み内容_*"

                If e.KeyCode = Keys.Up Then '上キーが押された場合

                    '一つ上のコントロールに移動
                    SelectNextControl(Text1, False, True, True, True)

                    'その位置からさらに上に移動可能なコントロールがなかった場合は
                    '「作成者名」ボックスを選択
                    If Not ActiveControl.Name Like "Text_*" Then
                        Text_作成者名.Select()  '作成者名ボックスを選択
                    End If

                ElseIf e.KeyCode = Keys.Down Then   '下キーが押された場合

                    '一つ下のコントロールに移動
                    SelectNextControl(Text1, True, True, True, True)

                    'その位置からさらに下に移動可能なテキストボックスが無かった場合
                    'タイトルボックスを選択
                    If Not ActiveControl.Name Like "Text_*" Then
                        Text_タイトル.Select()  'タイトルボックスを選択
                    End If
                End If

        End Select

    End Sub

    '---------------------------------------------------------------------
    '  各数値フォームの選択時
    '---------------------------------------------------------------------
    Private Sub NumUD_Enter(sender As Object, e As EventArgs
                                                  ) Handles _
                                                  NumUD_横.Enter, NumUD_縦.Enter, NumUD_縦個数.Enter, NumUD_横個数.Enter,
                                                  NumUD_縦個枠.Enter, NumUD_横個枠.Enter,
                                                  NumUD_線の太さ.Enter, NumUD_書き込み欄.Enter,
                                                  NumUD_書き込み欄幅.Enter, NumUD_書き込み欄高さ.Enter,
                                                  NumUD_作成者名.Enter, NumUD_回答者名.Enter,
                                                  NumUD_タイトル.Enter
        ' Selecting from position 0 lets typed digits replace the current value instead of being
        ' inserted into it.
        NumUD1 = CType(sender, NumericUpDown)
        '全選択
        NumUD1.Select(0, Len(NumUD1.Value))

    End Sub

    '---------------------------------------------------------------------
    '  各数値フォームの失効時（値が空なら現在値を設定）
    '---------------------------------------------------------------------
    Private Sub NumUD_Leave(sender As Object, e As EventArgs
                                          ) Handles _
                                          NumUD_横.Leave, NumUD_縦.Leave, NumUD_縦個数.Leave, NumUD_横個数.Leave,
                                          NumUD_縦個枠.Leave, NumUD_横個枠.Leave,
                                          NumUD_線の太さ.Leave, NumUD_書き込み欄.Leave,
                                          NumUD_書き込み欄幅.Leave, NumUD_書き込み欄高さ.Leave,
                                          NumUD_作成者名.Leave, NumUD_回答者名.Leave,
                                          NumUD_タイトル.Leave
        NumUD1 = CType(sender, NumericUpDown)
        ' A NumericUpDown keeps its last Value while its text is cleared. Writing that Value back
        ' makes the display match the number that will actually be used.
        If NumUD1.Text = "" Then
            NumUD1.Text = NumUD1.Value
        End If
    End Sub

    '---------------------------------------------------------------------
    '  テキスト、数値、サイズ表示が変わった時
    '---------------------------------------------------------------------
    Private Sub NumUD_各サイズ_ValueChanged(sender As Object, e As EventArgs) _
                                            Handles NumUD_縦.ValueChanged,
                                            NumUD_横.ValueChanged,
                                            NumUD_縦個数.ValueChanged,
                                            NumUD_横個数.ValueChanged,
                                            NumUD_横個枠.ValueChanged,
                                            NumUD_縦個枠.ValueChanged,
                                            NumUD_書き込み欄高さ.ValueChanged

        ' One handler serves the size spinners and the count spinners, and the Name decides which
        ' result is recalculated.
        NumUD1 = CType(sender, NumericUpDown)   '変更があったコントロールを取得

        Select Case NumUD1.Name

            ' Row maximum = image height \ (cell height + write-area height + 10). For example,
            ' 600 \ (100 + 40 + 10) = 4 rows. With the write area off it is 600 \ 100 = 6.
            Case "NumUD_縦", "NumUD_縦個枠", "NumUD_書き込み欄高さ"

                '縦か縦個枠の値がゼロの場合終了
                '（割り算時のエラー防止）
                If NumUD_縦.Value = 0 Or NumUD_縦個枠.Value = 0 Then Exit Sub

                '枠選択時のマージンを10として範囲設定
                Int1 = CInt(NumUD_縦個枠.Value + NumUD_書き込み欄高さ.Value + 10)

                '書き込み欄非表示の場合
                If Chk_書き込み欄.Checked = False Then
                    ' Removes the write-area height and the margin again, leaving only the cell
                    ' height as the divisor.
                    Int1 = CInt(Int1 - (NumUD_書き込み欄高さ.Value + 10))
                End If

                ' Integer division truncates. If the new Maximum is below the current count, the
                ' spinner lowers its Value, which raises ValueChanged for 縦個数 and rebuilds the
                ' grid.
                Int1 = CLng(NumUD_縦.Value) \ Int1

                NumUD_縦個数.Maximum = Int1

            Case "NumUD_横", "NumUD_横個枠"

                '横か横個枠がゼロの場合終了
                '（割り算エラー防止のため）
                If NumUD_横.Value = 0 Or NumUD_横個枠.Value = 0 Then Exit Sub

                ' Column maximum = image width \ cell width, with no margin; 500 \ 120 = 4. When
                ' the cell width itself changed, the write-area width is set to the same value.
                Int1 = CLng(NumUD_横.Value) \ CLng(NumUD_横個枠.Value)
                NumUD_横個数.Maximum = Int1

                '選択されたコントロールが「横個枠」の場合、枠下部書き込み欄の幅を連動
                If NumUD1 Is NumUD_横個枠 Then NumUD_書き込み欄幅.Value = NumUD_横個枠.Value

            Case "NumUD_縦個数", "NumUD_横個数"
                ' The count includes both the label and the text box of every cell.
                Int1 = Panel_書き込み内容.Controls.Count
                ' Resets Vals to one empty slot. When nothing is saved, Vals(0) stays Nothing,
                ' which compares equal to "", so the restore loop is skipped.
                ReDim Vals(0)    '書き込み内容で入力していた全情報格納用配列
                If Int1 > 0 Then
                    ' Saves every box as "name[@]text" before the boxes are removed.
                    GetTextValueFromPanel("Auto")
                End If

                Panel_書き込み内容.Controls.Clear()
                ' Each cell gets its own row 33 px lower than the last, so a 2×3 grid is six
                ' stacked rows at Y 7, 40, 73 and so on. The columns are not laid out side by
                ' side.
                Pos_X = 6    'テキスト欄Ｘ座標
                Pos_Y = 7    'テキスト欄Ｙ座標

                For J1 = 1 To NumUD_縦個数.Value
                    For J2 = 1 To NumUD_横個数.Value

                        'コントロールの高さ幅位置指定
                        Lab1 = New Label
                        With Lab1
                            .Name = "Lab_書き込み内容_" & Format(J1, "00") _
                                    & "_" & Format(J2, "00")
                            ' StrConv with vbWide gives full-width digits, so row 1, column 2
                            ' reads "１－２ ： ".
                            .Text = StrConv(J1, vbWide) & "－" _
                                    & StrConv(J2, vbWide) & " ： "    '文字（１－１：）
                            .AutoSize = False
                            .Height = 21
                            .Width = 85
                            .Location = New Point(Pos_X, Pos_Y)
                        End With

                        Text1 = New TextBox '縦個数の値によってコントロールの数を変更
                        With Text1
                            .Name = "Text_書き込み内容_" & Format(J1, "00") _
                                    & "_" & Format(J2, "00")
                            .Height = 27
                            .Width = 230
                            ' The box sits 94 px right of its label and 3 px higher, so the two
                            ' line up on one row.
                            .Location = New Point(Pos_X + 94, Pos_Y - 3)
                            ' Generated boxes share the title boxes' Enter and KeyDown handlers,
                            ' so select-all and arrow navigation work in them too.
                            AddHandler .Enter, AddressOf Text_Enter
                            AddHandler .KeyDown, AddressOf Text_KeyDown
                        End With

                        Panel_書き込み内容.Controls.Add(Lab1)
                        Panel_書き込み内容.Controls.Add(Text1)
                        Pos_Y += 33
                    Next
                Next

                ' Texts are matched back by name. Cells that no longer exist find no box and keep
                ' their entry in Vals.
                If Vals(0) <> "" Then
                    For J1 = 0 To UBound(Vals)   ' 配列数だけループ
                        TempBox = Split(Vals(J1), "[@]")
                        ' Searches by name, including nested controls. The first match is taken.
                        Ctrls = Panel_書き込み内容.Controls.Find(TempBox(0), True)
                        If Ctrls.Length > 0 Then
                            Text1 = CType(Ctrls(0), TextBox)
                            Text1.Text = TempBox(1)
                            ' An entry that has been put back is blanked, so only entries for
                            ' cells that no longer exist keep their text.
                            Vals(J1) = ""
                        End If
                    Next
                End If
        End Select
    End Sub

    '---------------------------------------------------------------------
    '  色のボタンをクリックした時
    '---------------------------------------------------------------------
    Private Sub Bt_色_Click(sender As Object, e As EventArgs) _
                                    Handles Bt_背景色.Click, Bt_前景色.Click,
                                            Bt_線色.Click, Bt_枠背景.Click

        ' The button's current colour is copied into RedValue, GreenValue and BlueValue before
        ' GetColor is called. The chosen colour is then read from MyColor.
        Bt1 = CType(sender, Button)     '変更があったコントロールを取得
        RedValue = Bt1.BackColor.R      'コントロールのカラー情報を元に設定
        GreenValue = Bt1.BackColor.G      'コントロールのカラー情報を元に設定
        BlueValue = Bt1.BackColor.B      'コントロールのカラー情報を元に設定

        GetColor()      '色取得ダイアログへ

        If EndFG Then   '色設定ダイアログでキャンセルした場合
            EndFG = False
            Exit Sub    'EndFGがTrueのままだと、ロード時、色取得が出来ない
        End If

        '色を変更した色に変更
        Bt1.BackColor = Color.FromArgb(MyColor.R, MyColor.G, MyColor.B)

        ' Stored as "R,G,B", the format DispSettingDataForCtrl splits on commas. Alpha is not
        ' kept.
        With MyColor
            If Bt1 Is Bt_背景色 Then My.Settings.BC2 = CStr(.R) & "," & CStr(.G) & "," & CStr(.B)
            If Bt1 Is Bt_前景色 Then My.Settings.FC2 = CStr(.R) & "," & CStr(.G) & "," & CStr(.B)
            If Bt1 Is Bt_線色 Then My.Settings.SC2 = CStr(.R) & "," & CStr(.G) & "," & CStr(.B)
            If Bt1 Is Bt_枠背景 Then My.Settings.WBC = CStr(.R) & "," & CStr(.G) & "," & CStr(.B)
        End With

        ' Saved at once, so a colour change persists even if the form is closed without
        ' confirming.
        My.Settings.Save()

    End Sub

    '---------------------------------------------------------------------
    '  作成前確認ボタンをクリックした時
    '---------------------------------------------------------------------
    Private Sub Bt_作成前確認_Click(sender As Object, e As EventArgs) Handles Bt_作成前確認.Click

        '画像作成に必要な変数を作成前確認フォームへわたす
        'コンボボックスの値取得
        FontName = Combo_フォント.Text

        'フォントサイズの取得
        FontSizes(0) = CInt(NumUD_タイトル.Value)
        ' FontSizes order: 0 title, 1 author, 2 respondent, 3 write area.
        FontSizes(1) = CInt(NumUD_作成者名.Value)
        FontSizes(2) = CInt(NumUD_回答者名.Value)
        FontSizes(3) = CInt(NumUD_書き込み欄.Value)

        'タイトル、名前の値取得
        If Chk_タイトル.Checked Then
            ' An empty title is replaced by the placeholder "タイトル". An unchecked title becomes "".
            If Text_タイトル.Text <> "" Then Title = Text_タイトル.Text
            If Text_タイトル.Text = "" Then Title = "タイトル"

        Else : Title = "" : End If

        If Chk_作成者名.Checked Then
            If Text_作成者名.Text <> "" Then Sakusya = Text_作成者名.Text
            If Text_作成者名.Text = "" Then Sakusya = "作成者名"

        Else : Sakusya = "" : End If

        If Chk_回答者名.Checked Then
            ' The respondent is passed on only as the flag "ari" or "".
            Kaitou = "ari"
        Else : Kaitou = "" : End If
        ' Half the panel count is the number of boxes. For example, 6 controls give Vals(0 To 3),
        ' and GetTextValueFromPanel then trims the array to the boxes it actually finds.
        ReDim Vals(Panel_書き込み内容.Controls.Count / 2)
        GetTextValueFromPanel("Make")

        '各数値をグローバル変数に設定
        Tate = CInt(NumUD_縦.Value)   'フォーム上の値を元に余白や行数など数値設定
        Yoko = CInt(NumUD_横.Value)
        SenWeight = CInt(NumUD_線の太さ.Value)
        TateNum = CInt(NumUD_縦個数.Value)
        YokoNum = CInt(NumUD_横個数.Value)
        WakuTate = CInt(NumUD_縦個枠.Value)
        WakuYoko = CInt(NumUD_横個枠.Value)

        ' A height of 0 is passed on when the write area is turned off.
        If Chk_書き込み欄.Checked Then
            KakikomiTate = CInt(NumUD_書き込み欄高さ.Value)
        End If
        If Chk_書き込み欄.Checked = False Then
            KakikomiTate = 0
        End If

        '色の設定値取得
        Colors(1) = Bt_背景色.BackColor
        Colors(2) = Bt_前景色.BackColor
        Colors(3) = Bt_線色.BackColor
        Colors(4) = Bt_枠背景.BackColor

        ' Modal. The settings below are saved after the dialog closes, whatever its result.
        F_作成前確認.ShowDialog()

        With My.Settings
            '現在入力されているテキストボックス内の値取得
            .TitleVal2 = Text_タイトル.Text
            .MakerVal = Text_作成者名.Text
            .FontName = Combo_フォント.Text

            'フォームに入力されているサイズの取得
            .TitleFS2 = NumUD_タイトル.Value
            .SakuseisyaFS2 = NumUD_作成者名.Value
            .KaitouFS2 = NumUD_回答者名.Value
            ' The write-area font size and height are kept as strings and turned back into numbers
            ' with CDec in DispSettingDataForCtrl.
            .KakikomiFS = CStr(NumUD_書き込み欄.Value)

            'タブ「画像情報」のサイズ取得
            .Tate2 = CLng(NumUD_縦.Value)
            .Yoko2 = CLng(NumUD_横.Value)
            .SenHaba2 = CInt(NumUD_線の太さ.Value)
            .TateSuu = CInt(NumUD_縦個数.Value)
            .YokoSuu = CInt(NumUD_横個数.Value)
            .Tate3 = CLng(NumUD_縦個枠.Value)
            .Yoko3 = CLng(NumUD_横個枠.Value)
            .KakikomiranH = CStr(NumUD_書き込み欄高さ.Value)


            ' Writes all four button colours in the same "R,G,B" form used by Bt_色_Click.
            For Idx As Integer = 1 To 4  'Idx=1:背景色、2：前景色、3：線色、4：枠背景

                If Idx = 1 Then Bt1 = Bt_背景色
                If Idx = 2 Then Bt1 = Bt_前景色
                If Idx = 3 Then Bt1 = Bt_線色
                If Idx = 4 Then Bt1 = Bt_枠背景

                Str1 = CStr(Bt1.BackColor.R) & ","
                Str1 &= CStr(Bt1.BackColor.G) & ","
                Str1 &= CStr(Bt1.BackColor.B)

                If Idx = 1 Then .BC2 = Str1
                If Idx = 2 Then .FC2 = Str1
                If Idx = 3 Then .SC2 = Str1
                If Idx = 4 Then .WBC = Str1

            Next
            .Save()

        End With

    End Sub
    '---------------------------------------------------------------------
    '  初期化ボタン押下
    '---------------------------------------------------------------------
    Private Sub Bt_初期化_Click(sender As Object, e As EventArgs) Handles Bt_初期化.Click

        ' The MsgBox result is kept as text, and VB converts it back when comparing.
        Str1 = CStr(MsgBox("完全初期化する場合は「はい」を、" & vbCrLf _
                           & "前回設定で初期化する場合は「いいえ」を押下してください" _
                 & vbCrLf & vbCrLf & "（書き込み欄の値は全て空になります）", vbYesNoCancel, "【確認】"))

        ' Cancel leaves every control unchanged.
        If Str1 = vbCancel Then Exit Sub  'キャンセル押下

        '全初期化する場合
        If Str1 = vbYes Then
            ' Only controls placed directly on the display tab are visited, so the image-size
            ' values and the colours are not reset here.
            For Each Ctrl1 As Control In TabP_表示情報.Controls

                If Ctrl1.Name Like "Text_*" Then   'テキストのコントロール名
                    Ctrl1.Text = ""
                Else
                    '文字が入り、入力値がチェックされているコントロール名
                    If Ctrl1.Name Like "NumUD_*" Then
                        NumUD1 = CType(Ctrl1, NumericUpDown)
                        NumUD1.Value = 10
                    End If
                End If
            Next

            '全初期化しない場合（値を前回設定時Settingに戻す）
        Else
            ' "OnlyDisp" makes DispSettingDataForCtrl restore only the text and font sizes from
            ' the last saved settings.
            Str1 = "OnlyDisp"
            DispSettingDataForCtrl()
            ' Cleared so that the next Load shows the image tab and the colours again.
            Str1 = ""
        End If

        'パネル内部の文字をすべて「無し」に
        'ループで文字が入れられたコントロールは空に
        For Each var In Panel_書き込み内容.Controls
            ' The grid boxes are cleared on both the Yes and No paths. The labels are skipped by
            ' the name test.
            If var.name Like "Text_*" Then
                Text1 = var
                Text1.Text = ""
            End If
        Next

    End Sub

    '---------------------------------------------------------------------
    '  各Settingと表示コントロールの設定および色の設定
    '　Str1 = OnlyDisp なら色・文字のみ設定
    '---------------------------------------------------------------------
    Sub DispSettingDataForCtrl()

        'タブ「表示情報」設定値の取得
        With My.Settings

            '文字値の取得
            Text_タイトル.Text = .TitleVal2
            Text_作成者名.Text = .MakerVal

            'フォームに入力されているサイズの取得
            NumUD_タイトル.Value = .TitleFS2
            NumUD_作成者名.Value = .SakuseisyaFS2
            NumUD_回答者名.Value = .KaitouFS2
            NumUD_書き込み欄.Value = CDec(.KakikomiFS)

            ' Sizes are assigned before the counts, so the count maxima are already recalculated
            ' when the counts arrive. The write-area width copies the saved cell width.
            If Str1 <> "OnlyDisp" Then
                'タブ「画像情報」のサイズ取得
                NumUD_縦.Value = .Tate2
                NumUD_横.Value = .Yoko2
                NumUD_線の太さ.Value = .SenHaba2
                NumUD_縦個枠.Value = .Tate3
                NumUD_横個枠.Value = .Yoko3
                NumUD_書き込み欄高さ.Value = CDec(.KakikomiranH)
                NumUD_書き込み欄幅.Value = .Yoko3

                ' A changed count raises ValueChanged and rebuilds the panel grid.
                NumUD_縦個数.Value = .TateSuu
                NumUD_横個数.Value = .YokoSuu

                'タブ「画像情報」の色4種の取得
                For Idx As Integer = 1 To 4

                    If Idx = 1 Then
                        TempBox = Split(.BC2, ",")
                        Bt1 = Bt_背景色
                    End If
                    If Idx = 2 Then
                        TempBox = Split(.FC2, ",")
                        Bt1 = Bt_前景色
                    End If
                    If Idx = 3 Then
                        TempBox = Split(.SC2, ",")
                        Bt1 = Bt_線色
                    End If
                    If Idx = 4 Then
                        TempBox = Split(.WBC, ",")
                        Bt1 = Bt_枠背景
                    End If

                    ' Each colour setting must hold three comma-separated integers from 0 to 255;
                    ' "255,255,255" gives white.
                    Bt1.BackColor = Color.FromArgb(CInt(TempBox(0)), CInt(TempBox(1)), CInt(TempBox(2)))
                Next
            End If
        End With

    End Sub

    '---------------------------------------------------------------------
    '  書き込み内容スクロールパネルから値を取り出して配列に格納
    ' 　Type1="Auto" : 自動格納   Type1="Make" : 作成用
    '---------------------------------------------------------------------
    Sub GetTextValueFromPanel(ByVal Type1 As String)

        ' K counts the grid boxes. Vals grows one slot after each box, so it always ends with one
        ' empty slot, which the trim after the loop removes.
        K = 0
        For Each Ctrl1 As Control In Panel_書き込み内容.Controls
            If Ctrl1.Name Like "Text_書き込み内容_*" Then
                ' Keeps only the cell part of the name, so "Text_書き込み内容_02_03" becomes "02_03".
                Str1 = Replace(Ctrl1.Name, "Text_書き込み内容_", "")

                '配列変数「Vals()」に、文字列を配置
                'Type1 = "Auto" の場合：テキストボックス名[@]テキストボックス内容
                If Type1 = "Auto" Then Vals(K) = Ctrl1.Name & "[@]" & Ctrl1.Text

                'Type1 = "Make" の場合：番号[@]テキストボックス内容
                If Type1 = "Make" Then Vals(K) = Str1 & "[@]" & Ctrl1.Text

                K += 1  '配列が進む数値

                '配列の番号だけ容量を拡張
                ReDim Preserve Vals(K)

            End If
        Next
        '配列の最終要素（値が入っていない状態のもの）を削除
        ReDim Preserve Vals(K - 1)
        ' The zero-padded row and column numbers make the text sort row by row: "01_02" comes
        ' before "02_01".
        Array.Sort(Vals)

    End Sub

    ''' <summary>
    ''' Works out, from the box name held in Str1, the name of the grid box before it in row-major
    ''' order and stores it in Str2.
    ''' </summary>
    Sub ControlJudgment()

        '書き込み欄枠左上からの順番にフォーカスを移動
        '現在の位置を取得
        Int1 = InStr(6, Str1, "_")
        ' Searching for "_" from the sixth character skips the one after "Text", so
        ' "Text_書き込み内容_02_03" yields "02_03".
        Str2 = Mid$(Str1, Int1 + 1)
        TempBox = Split(Str2, "_")
        ReDim IntBox(0 To 1)
        IntBox(0) = CInt(TempBox(0))
        IntBox(1) = CInt(TempBox(1))

        '一つ前のnumに移る　１－１の場合１－０へ
        On Error Resume Next
        ' Steps one column back; from 02_03 the result is 02_02.
        IntBox(1) -= 1

        If IntBox(1) <> 0 Then
            Str2 = "Text_書き込み内容_" & Format(IntBox(0), "00") _
                   & "_" & Format(IntBox(1), "00")
        Else
            ' Column 0 means the start of a row, so the previous row's last column is used. With
            ' 横個数 4, 02_01 gives 01_04.
            IntBox(0) -= 1
            IntBox(1) = NumUD_横個数.Value
            If IntBox(0) <> 0 Then
                Str2 = "Text_書き込み内容_" & Format(IntBox(0), "00") _
                       & "_" & Format(IntBox(1), "00")
            Else
                ' Before 01_01 there is no grid box, so the author box comes next.
                Str2 = "Text_作成者名" '作成者名へ移動
            End If
        End If

    End Sub
End Class
