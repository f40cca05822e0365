''' <summary>
''' Checks what the settings forms keep: colours picked in the colour dialog, the reset button's
''' three answers, the font list reload, and values stored for the next opening. The tests store
''' texts, sizes, colours and the font by running a preview. Program.Settings.Reload rereads the
''' settings from disk, so a test that reloads shows the values were written and not only held in
''' memory. The cross and scatter templates share F_設定1 but keep separate texts, and the author name
''' carries over to the frame template.
''' </summary>
Public Class SettingsTests
    <Fact>
    Sub OkRecoloursTheButtonAndSavesItAndCancelKeepsBoth()
        OnUiThread(
            Sub()
                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                Dim f = Program.Forms.F_設定1
                f.Bt_背景色.BackColor = Color.FromArgb(1, 2, 3)
                Dim openedOn As Color
                ' The dialog's colour is read before it is answered, which shows that the dialog
                ' opens on the button's current colour of 1,2,3.
                AnswerDialog("OK", Sub(dialog)
                                       openedOn = CD.Color
                                       CD.Color = Color.FromArgb(200, 100, 50)
                                   End Sub)
                f.Bt_背景色.PerformClick()
                Assert.Equal(Color.FromArgb(1, 2, 3).ToArgb(), openedOn.ToArgb())
                Assert.Equal(Color.FromArgb(200, 100, 50).ToArgb(), f.Bt_背景色.BackColor.ToArgb())
                ' Reloading from disk shows that OK stored the colour as the text "200,100,50".
                Program.Settings.Reload()
                Assert.Equal("200,100,50", Program.Settings.BC1)

                f.Bt_背景色.BackColor = Color.FromArgb(4, 5, 6)
                ' Cancel discards the green picked in the dialog, so the button and the stored
                ' value both keep their colours.
                AnswerDialog("Cancel", Sub(dialog) CD.Color = Color.Green)
                f.Bt_背景色.PerformClick()
                Assert.Equal(Color.FromArgb(4, 5, 6).ToArgb(), f.Bt_背景色.BackColor.ToArgb())
                Assert.Equal("200,100,50", Program.Settings.BC1)
                f.Close()

                OpenTemplate(Function(m) m.Bt_テンプレ枠)
                AnswerDialog("OK", Sub(dialog) CD.Color = Color.FromArgb(10, 20, 30))
                ' The frame form's Bt_枠背景 stores its colour in WBC in the same way.
                Program.Forms.F_設定2.Bt_枠背景.PerformClick()
                Assert.Equal(Color.FromArgb(10, 20, 30).ToArgb(), Program.Forms.F_設定2.Bt_枠背景.BackColor.ToArgb())
                Assert.Equal("10,20,30", Program.Settings.WBC)
            End Sub)
    End Sub

    <Fact>
    Sub ResetYesEmptiesNoRestoresTheSavedTextsAndSizesAndCancelKeeps()
        OnUiThread(
            Sub()
                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                Dim f = Program.Forms.F_設定1
                f.Text_タイトル.Text = "Saved" : f.NumUD_タイトル.Value = 12 : f.NumUD_縦.Value = 480
                ' The preview stores the title "Saved", the size 12 and the height 480 before they
                ' are changed.
                Preview(f.Bt_作成前確認)
                f.Text_タイトル.Text = "Changed" : f.NumUD_タイトル.Value = 30 : f.NumUD_縦.Value = 700

                ' Cancel on the reset question changes nothing.
                AnswerDialog("Cancel")
                f.Bt_初期化.PerformClick()
                Assert.Equal("Changed", f.Text_タイトル.Text)
                Assert.Equal(30D, f.NumUD_タイトル.Value)

                ' Yes empties all six texts and sets every NumericUpDown on TabP_表示情報 to 10, but
                ' leaves the image height at 700.
                AnswerDialog("Yes")
                f.Bt_初期化.PerformClick()
                Assert.Equal({"", "", "", "", "", ""}, {f.Text_タイトル.Text, f.Text_作成者名.Text, f.Text_A点.Text, f.Text_B点.Text, f.Text_C点.Text, f.Text_D点.Text})
                Assert.True(f.TabP_表示情報.Controls.OfType(Of NumericUpDown)().All(Function(n) n.Value = 10))
                Assert.Equal(700D, f.NumUD_縦.Value)

                ' No brings back the stored text Saved and the size 12 but, like Yes, leaves the
                ' height at 700.
                AnswerDialog("No")
                f.Bt_初期化.PerformClick()
                Assert.Equal("Saved", f.Text_タイトル.Text)
                Assert.Equal(12D, f.NumUD_タイトル.Value)
                Assert.Equal(700D, f.NumUD_縦.Value)
                f.Close()
                ' The next opening shows the saved image size again.
                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                Assert.Equal(480D, Program.Forms.F_設定1.NumUD_縦.Value)
                Program.Forms.F_設定1.Close()

                OpenTemplate(Function(m) m.Bt_テンプレ枠)
                Dim frame = Program.Forms.F_設定2
                Dim cell = frame.Panel_書き込み内容.Controls("Text_書き込み内容_01_01")
                frame.Text_タイトル.Text = "Frame" : cell.Text = "cell"
                AnswerDialog("Cancel")
                frame.Bt_初期化.PerformClick()
                Assert.Equal("cell", cell.Text)
                AnswerDialog("Yes")
                ' On the frame form, Yes also empties the write-in boxes.
                frame.Bt_初期化.PerformClick()
                Assert.Equal("", frame.Text_タイトル.Text)
                Assert.Equal("", cell.Text)
                Assert.True(frame.TabP_表示情報.Controls.OfType(Of NumericUpDown)().All(Function(n) n.Value = 10))
                cell.Text = "cell"
                ' No restores the title from TitleVal2 but does not restore the write-in box,
                ' which stays empty.
                AnswerDialog("No")
                frame.Bt_初期化.PerformClick()
                Assert.Equal(Program.Settings.TitleVal2, frame.Text_タイトル.Text)
                Assert.Equal("", cell.Text)
                frame.Close()
                OpenTemplate(Function(m) m.Bt_テンプレ枠)
                ' Reopening the frame form gives the stored width Yoko2.
                Assert.Equal(CDec(Program.Settings.Yoko2), Program.Forms.F_設定2.NumUD_横.Value)
            End Sub)
    End Sub

    <Fact>
    Sub FontReloadListsTheInstalledFontsAgain()
        OnUiThread(
            Sub()
                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                Dim f = Program.Forms.F_設定1
                ' The list is emptied first so that only the reload can fill it; the check needs
                ' DejaVu Sans to be installed.
                f.Combo_フォント.Items.Clear()
                f.Bt_再読み込み.PerformClick()
                Assert.Contains("DejaVu Sans", f.Combo_フォント.Items.Cast(Of String)())
                ' The loading window F_読み込み中 must be gone once the click returns.
                Assert.False(Application.OpenForms.OfType(Of F_読み込み中)().Any())
                f.Close()

                OpenTemplate(Function(m) m.Bt_テンプレ枠)
                Dim frame = Program.Forms.F_設定2
                frame.Combo_フォント.Items.Clear()
                frame.Bt_再読み込み.PerformClick()
                Assert.Contains("DejaVu Sans", frame.Combo_フォント.Items.Cast(Of String)())
                Assert.False(Application.OpenForms.OfType(Of F_読み込み中)().Any())
            End Sub)
    End Sub

    <Fact>
    Sub CrossAndScatterKeepTheirOwnTextsAndTheFontForTheNextOpening()
        OnUiThread(
            Sub()
                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                Dim f = Program.Forms.F_設定1
                f.Text_タイトル.Text = "Kept" : f.Text_A点.Text = "CrossA" : f.Text_B点.Text = "CrossB"
                f.NumUD_A点.Value = 14 : f.NumUD_縦.Value = 480
                f.Bt_線色.BackColor = Color.FromArgb(1, 2, 3)
                ' The font, colour and sizes chosen here are stored by the preview and shown again
                ' at the next opening of the cross template.
                f.Combo_フォント.SelectedItem = "DejaVu Serif"
                Preview(f.Bt_作成前確認)
                f.Close()

                OpenTemplate(Function(m) m.Bt_テンプレ散布図)
                f = Program.Forms.F_設定1
                ' Scatter texts are stored apart from the cross texts, so they don't overwrite
                ' them.
                f.Text_A点.Text = "ScatterA" : f.Text_D点.Text = "ScatterD"
                Preview(f.Bt_作成前確認)
                f.Close()

                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                f = Program.Forms.F_設定1
                Assert.Equal({"Kept", "CrossA", "CrossB"}, {f.Text_タイトル.Text, f.Text_A点.Text, f.Text_B点.Text})
                Assert.Equal(14D, f.NumUD_A点.Value)
                Assert.Equal(480D, f.NumUD_縦.Value)
                Assert.Equal(Color.FromArgb(1, 2, 3).ToArgb(), f.Bt_線色.BackColor.ToArgb())
                Assert.Equal("DejaVu Serif", f.Combo_フォント.Text)
                f.Close()

                OpenTemplate(Function(m) m.Bt_テンプレ散布図)
                f = Program.Forms.F_設定1
                ' The scatter template's B and C texts stay empty.
                Assert.Equal({"ScatterA", "", "", "ScatterD"}, {f.Text_A点.Text, f.Text_B点.Text, f.Text_C点.Text, f.Text_D点.Text})
            End Sub)
    End Sub

    <Fact>
    Sub SavedValuesComeBackAfterTheSettingsAreReloadedFromDisk()
        OnUiThread(
            Sub()
                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                Dim f = Program.Forms.F_設定1
                f.Text_作成者名.Text = "Author"
                Preview(f.Bt_作成前確認)
                f.Close()
                ' Reload rereads the settings from disk. The author typed on the cross form must
                ' therefore have been written, and it then shows on the frame form.
                Program.Settings.Reload()

                OpenTemplate(Function(m) m.Bt_テンプレ枠)
                Dim frame = Program.Forms.F_設定2
                Assert.Equal("Author", frame.Text_作成者名.Text)
                frame.Chk_書き込み欄.Checked = True
                ' These cells on a 660 by 500 image leave room for 3 rows and 3 columns, so the 2
                ' by 3 set below is kept.
                frame.NumUD_縦個枠.Value = 100 : frame.NumUD_書き込み欄高さ.Value = 50 : frame.NumUD_縦.Value = 500
                frame.NumUD_横個枠.Value = 200 : frame.NumUD_横.Value = 660
                frame.NumUD_縦個数.Value = 2 : frame.NumUD_横個数.Value = 3
                frame.Text_タイトル.Text = "Frame title" : frame.NumUD_書き込み欄.Value = 16
                frame.Combo_フォント.SelectedItem = "DejaVu Sans Mono"
                Preview(frame.Bt_作成前確認)
                frame.Close()
                Program.Settings.Reload()

                OpenTemplate(Function(m) m.Bt_テンプレ枠)
                frame = Program.Forms.F_設定2
                Assert.Equal("Frame title", frame.Text_タイトル.Text)
                Assert.Equal("DejaVu Sans Mono", frame.Combo_フォント.Text)
                Assert.Equal({2D, 3D, 100D, 16D}, {frame.NumUD_縦個数.Value, frame.NumUD_横個数.Value, frame.NumUD_縦個枠.Value, frame.NumUD_書き込み欄.Value})
                ' Reopening regenerates one box per cell: 2 rows by 3 columns give 6.
                Assert.Equal(6, frame.Panel_書き込み内容.Controls.OfType(Of TextBox)().Count())
            End Sub)
    End Sub
End Class
