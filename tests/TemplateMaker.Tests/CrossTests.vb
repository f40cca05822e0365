''' <summary>
''' Drives the settings form of the cross and scatter templates on a UI thread and checks what the
''' preview form draws. Each test opens a template from the main form, fills in F_設定1 and clicks
''' Bt_作成前確認. It then reads label texts and positions on F_作成前確認 and samples the preview image
''' through LineAt. Expected line positions come from the label edges: the frame sits 10 pixels
''' inside the A, B, C and D labels, and at fixed 40-pixel margins when those labels are hidden. The
''' line colour is set to red so that LineAt's default colour finds the drawn lines.
''' </summary>
Public Class CrossTests
    <Fact>
    Sub CrossPreviewDrawsTheFrameAndCrossPlacesTheLabelsAndCreateSavesTheSheet()
        OnUiThread(
            Sub()
                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                Dim f = Program.Forms.F_設定1
                Assert.False(Program.Forms.F_メイン.Visible)
                Assert.Equal("十字", MakeType)
                f.Text_タイトル.Text = "Title" : f.Text_作成者名.Text = "Maker"
                f.Text_A点.Text = "Alpha" : f.Text_B点.Text = "Beta" : f.Text_C点.Text = "Gamma" : f.Text_D点.Text = "Delta"
                f.NumUD_A点.Value = 20
                f.NumUD_縦.Value = 500 : f.NumUD_横.Value = 600
                f.Chk_十字.Checked = True
                f.Bt_線色.BackColor = Color.Red
                Dim file = IO.Path.Combine(IO.Path.GetTempPath(), "cross-" & Guid.NewGuid().ToString("N") & ".png")
                Dim shown = Program.Forms.F_作成前確認
                Dim createFailure As Exception = Nothing
                ' The timer fires inside the preview's modal loop once the image is drawn. It
                ' first queues the Save answer, then clicks Bt_作成 so that the save dialog opens
                ' and takes the file name. Last, it closes the preview so that the click on
                ' Bt_作成前確認 below returns.
                AnswerWhen(Function() shown.Pict_画像.Image IsNot Nothing,
                           Sub()
                               ' The exact type match and the DropDown style pick the editable
                               ' file-name box from the dialog's combo boxes, leaving out derived
                               ' and drop-down-list ones.
                               AnswerDialog("Save", Sub(d) d.Controls.OfType(Of ComboBox)().First(
                                   Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown).Text = file)
                               ' Recording the exception instead of letting it escape lets the
                               ' preview still be closed and the saved file checked after the
                               ' assertions on the preview.
                               createFailure = Record.Exception(Sub() shown.Bt_作成.PerformClick())
                               shown.Close()
                           End Sub)
                f.Bt_作成前確認.PerformClick()

                With shown
                    ' The picture takes its width from NumUD_横 (600) and its height from NumUD_縦
                    ' (500).
                    Assert.Equal(New Size(600, 500), .Pict_画像.Size)
                    Assert.Equal("Title", .Lab_タイトル.Text)
                    ' The title starts at (30, 20). The author and B labels both end 10 pixels
                    ' from the right edge, at 590.
                    Assert.Equal(New Point(30, 20), .Lab_タイトル.Location)
                    Assert.Equal("作成者：Maker", .Lab_作成者.Text)
                    Assert.Equal(600 - 10, .Lab_作成者.Right)
                    Assert.Equal("回答者＿＿＿＿＿＿＿＿＿＿＿＿＿", .Lab_回答者.Text)
                    Assert.Equal({"Alpha", "Beta", "Gamma", "Delta"}, {.Lab_A点.Text, .Lab_B点.Text, .Lab_C点.Text, .Lab_D点.Text})
                    Assert.Equal(20.0F, .Lab_A点.Font.Size)
                    Assert.Equal(30, .Lab_A点.Left)
                    Assert.Equal(600 - 10, .Lab_B点.Right)
                    ' The D label ends 10 pixels above the author line.
                    Assert.Equal(.Lab_作成者.Top - 10, .Lab_D点.Bottom)
                    ' The frame lies 10 pixels inside the labels: A on its left, B on its right, C
                    ' above and D below.
                    Dim left = .Lab_A点.Right + 10, right = .Lab_B点.Left - 10
                    Dim top = .Lab_C点.Bottom + 10, bottom = .Lab_D点.Top - 10
                    ' The quarter points fall on the frame edges but away from the cross lines,
                    ' which run through the middle.
                    Dim quarterX = left + (right - left) \ 4, quarterY = top + (bottom - top) \ 4
                    Dim image = .Pict_画像.Image
                    ' Each sampled point on a frame edge must be red within one pixel.
                    Assert.True(LineAt(image, left, quarterY) And LineAt(image, right, quarterY))
                    Assert.True(LineAt(image, quarterX, top) And LineAt(image, quarterX, bottom))
                    ' Midpoints between opposite edges, taken at quarter height or width, hit the
                    ' cross lines only.
                    Assert.True(LineAt(image, (left + right) \ 2, quarterY), "vertical cross line")
                    Assert.True(LineAt(image, quarterX, (top + bottom) \ 2), "horizontal cross line")
                    ' The inside of each quadrant stays unpainted, so neither the frame nor the
                    ' cross is filled.
                    Assert.False(LineAt(image, quarterX, quarterY))
                End With

                ' On Mono the open after the save throws (see the README).
                Assert.True(createFailure Is Nothing OrElse TypeOf createFailure Is ComponentModel.Win32Exception, createFailure?.ToString())
                Using saved = Image.FromFile(file)
                    Assert.Equal(600, saved.Width)
                    ' The saved sheet keeps the width of 600 but is 50 pixels taller than the
                    ' 500-pixel preview picture.
                    Assert.Equal(500 + 50, saved.Height)
                End Using
                IO.File.Delete(file)

                ' Closing the settings form shows the main form again; it was hidden while the
                ' settings form was open.
                f.Close()
                Assert.True(Program.Forms.F_メイン.Visible)
            End Sub)
    End Sub

    <Fact>
    Sub ScatterDisablesBAndCAndItsPreviewDrawsTwoAxesWithoutACross()
        OnUiThread(
            Sub()
                OpenTemplate(Function(m) m.Bt_テンプレ散布図)
                Dim f = Program.Forms.F_設定1
                Assert.Equal("散布図", MakeType)
                ' The scatter template leaves B and C unchecked and disables both their check
                ' boxes and their text boxes.
                Assert.False(f.Chk_B点.Checked Or f.Chk_B点.Enabled Or f.Text_B点.Enabled)
                Assert.False(f.Chk_C点.Checked Or f.Chk_C点.Enabled Or f.Text_C点.Enabled)
                f.Chk_A点.Checked = True : f.Chk_D点.Checked = True : f.Chk_作成者名.Checked = True
                f.NumUD_縦.Value = 500 : f.NumUD_横.Value = 600
                f.Bt_線色.BackColor = Color.Red
                With Preview(f.Bt_作成前確認)
                    Assert.False(.Lab_B点.Visible Or .Lab_C点.Visible)
                    ' With B hidden, the axes end at a fixed right margin of 40, that is at 560.
                    ' The vertical axis runs at left and the horizontal axis at bottom.
                    Dim left = .Lab_A点.Right + 10, right = 600 - 40, bottom = .Lab_D点.Top - 10
                    Dim image = .Pict_画像.Image
                    ' Points 20 pixels along each axis from their corner are red, and the bottom
                    ' axis reaches x 559.
                    Assert.True(LineAt(image, left, bottom - 20) And LineAt(image, left + 20, bottom) And LineAt(image, right - 1, bottom))
                    Assert.False(LineAt(image, (left + right) \ 2, bottom - 20), "no cross")
                    ' At x 560 nothing is drawn 20 pixels above the bottom, so no right edge
                    ' closes the axes into a frame.
                    Assert.False(LineAt(image, right, bottom - 20), "no frame")
                End With
            End Sub)
    End Sub

    <Fact>
    Sub WithoutTheAToDLabelsAndTheAuthorTheFrameAndCrossKeepFixedMargins()
        OnUiThread(
            Sub()
                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                Dim f = Program.Forms.F_設定1
                f.Chk_タイトル.Checked = True : f.Chk_回答者名.Checked = True
                ' All four point labels and the author are turned off, which leaves only the title
                ' and answerer labels above the frame.
                f.Chk_A点.Checked = False : f.Chk_B点.Checked = False : f.Chk_C点.Checked = False : f.Chk_D点.Checked = False : f.Chk_作成者名.Checked = False
                f.Chk_十字.Checked = True
                f.NumUD_縦.Value = 500 : f.NumUD_横.Value = 600
                f.Bt_線色.BackColor = Color.Red
                With Preview(f.Bt_作成前確認)
                    Assert.False(.Lab_A点.Visible Or .Lab_B点.Visible Or .Lab_C点.Visible Or .Lab_D点.Visible Or .Lab_作成者.Visible)
                    ' With no point labels, the frame takes fixed margins: 40 on the left and
                    ' right (from 40 to 560) and 40 below the answerer label's top.
                    Dim left = 40, top = .Lab_回答者.Top + 40, right = 600 - 40
                    Dim middleX = (left + right) \ 2
                    Dim image = .Pict_画像.Image
                    Assert.True(LineAt(image, left, top + 20) And LineAt(image, left + 20, top))
                    Assert.True(LineAt(image, right, top + 20))
                    ' Without D and the author the frame and the cross end 40 above the bottom.
                    Assert.True(LineAt(image, left + 20, 500 - 40), "frame bottom")
                    ' The vertical cross line is red at 458, but nothing within a pixel of 465 is
                    ' red. So the line stops at the frame's bottom edge at 460.
                    Assert.True(LineAt(image, middleX, 500 - 42))
                    Assert.False(LineAt(image, middleX, 500 - 35))
                    ' The horizontal cross line runs midway between the frame top and its bottom
                    ' at 460.
                    Assert.True(LineAt(image, left + 20, (top + 500 - 40) \ 2))
                End With
            End Sub)
    End Sub

    <Fact>
    Sub CrossWidthZeroDrawsNoCrossAndCheckedEmptyTextsFallBackToTheirCaption()
        OnUiThread(
            Sub()
                OpenTemplate(Function(m) m.Bt_テンプレ十字)
                Dim f = Program.Forms.F_設定1
                ' Every text is checked, while the title, author and A texts are emptied.
                For Each check In {f.Chk_タイトル, f.Chk_作成者名, f.Chk_A点, f.Chk_B点, f.Chk_C点, f.Chk_D点}
                    check.Checked = True
                Next
                f.Text_タイトル.Text = "" : f.Text_作成者名.Text = "" : f.Text_A点.Text = "" : f.Text_B点.Text = "Beta"
                f.Chk_十字.Checked = False
                f.Bt_線色.BackColor = Color.Red
                With Preview(f.Bt_作成前確認)
                    ' An empty checked text falls back to its caption: タイトル for the title, 作成者名
                    ' after the 作成者： prefix for the author, and A for point A. A filled text such
                    ' as Beta is kept.
                    Assert.Equal("タイトル", .Lab_タイトル.Text)
                    Assert.Equal("作成者：作成者名", .Lab_作成者.Text)
                    Assert.Equal("A", .Lab_A点.Text)
                    Assert.Equal("Beta", .Lab_B点.Text)
                    Dim left = .Lab_A点.Right + 10, right = .Lab_B点.Left - 10
                    Dim top = .Lab_C点.Bottom + 10, bottom = .Lab_D点.Top - 10
                    Dim image = .Pict_画像.Image
                    ' The frame is still drawn; its left edge is red 20 pixels below the top.
                    Assert.True(LineAt(image, left, top + 20))
                    ' With Chk_十字 cleared, the centre lines of the frame stay blank.
                    Assert.False(LineAt(image, (left + right) \ 2, top + 20), "no vertical cross line")
                    Assert.False(LineAt(image, left + 20, (top + bottom) \ 2), "no horizontal cross line")
                End With
            End Sub)
    End Sub
End Class
