''' <summary>
''' Checks arrow-key movement between the text boxes of both settings forms. It raises KeyDown
''' directly through PressKey and then reads ActiveControl. Up and Down wrap between the title and
''' the last box and skip disabled boxes. On the frame form they also pass through the generated
''' write-in boxes in row-then-column order.
''' </summary>
Public Class KeyTests
    <Fact>
    Sub ArrowKeysWrapSkipDisabledBoxesAndRunThroughTheGeneratedBoxes()
        OnUiThread(
            Sub()
                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                Dim f = Program.Forms.F_設定1
                f.Text_タイトル.Select()
                PressKey(f.Text_タイトル, Keys.Up)
                ' Up from the first box, the title, wraps round to the last box, D.
                Assert.Same(f.Text_D点, f.ActiveControl)
                PressKey(f.Text_D点, Keys.Down)
                Assert.Same(f.Text_タイトル, f.ActiveControl)
                f.Close()

                OpenTemplate(Function(m) m.Bt_テンプレ散布図)
                f = Program.Forms.F_設定1
                f.Text_A点.Select()
                ' In the scatter template B and C are disabled, so Down from A goes straight to D.
                PressKey(f.Text_A点, Keys.Down)
                Assert.Same(f.Text_D点, f.ActiveControl)
                PressKey(f.Text_D点, Keys.Up)
                Assert.Same(f.Text_A点, f.ActiveControl)
                f.Close()

                OpenTemplate(Function(m) m.Bt_テンプレ枠)
                Dim frame = Program.Forms.F_設定2
                frame.Chk_書き込み欄.Checked = True
                frame.NumUD_縦個数.Value = 1 : frame.NumUD_横個数.Value = 1
                frame.NumUD_横個数.Value = 2
                Dim boxes = frame.Panel_書き込み内容.Controls
                frame.Text_作成者名.Select()
                ' After the author box, Down runs into the generated boxes 01_01 and 01_02 and
                ' then wraps to the title.
                PressKey(frame.Text_作成者名, Keys.Down)
                Assert.Same(boxes("Text_書き込み内容_01_01"), frame.ActiveControl)
                PressKey(boxes("Text_書き込み内容_01_01"), Keys.Down)
                Assert.Same(boxes("Text_書き込み内容_01_02"), frame.ActiveControl)
                PressKey(boxes("Text_書き込み内容_01_02"), Keys.Down)
                Assert.Same(frame.Text_タイトル, frame.ActiveControl)
                PressKey(frame.Text_タイトル, Keys.Up)
                Assert.Same(boxes("Text_書き込み内容_01_02"), frame.ActiveControl)
                PressKey(boxes("Text_書き込み内容_01_02"), Keys.Up)
                Assert.Same(boxes("Text_書き込み内容_01_01"), frame.ActiveControl)

                ' An image lower than one cell leaves no rows and no boxes: Up from the title wraps to the author box.
                frame.NumUD_縦.Value = 100
                Assert.Equal(0, boxes.Count)
                frame.Text_タイトル.Select()
                PressKey(frame.Text_タイトル, Keys.Up)
                Assert.Same(frame.Text_作成者名, frame.ActiveControl)
            End Sub)
    End Sub
End Class
