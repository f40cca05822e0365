''' <summary>
''' Checks the frame template's settings form F_設定2 and its preview. It covers how the image size
''' caps the row and column counts and how the write-in text boxes are regenerated while keeping
''' typed text. It also checks how the preview draws frames, write-in areas and their labels.
''' OpenFrameForm sets up 100 by 200 cells with a 50-high write-in area on a 660 by 500 image, and
''' the tests read every expected position off that layout.
''' </summary>
Public Class FrameTests
    ''' <summary>Opens the frame form with the title alone above the grid, so the frames start at y 60.</summary>
    Private Shared Function OpenFrameForm(writeIn As Boolean) As F_設定2
        OpenTemplate(Function(m) m.Bt_テンプレ枠)
        Dim f = Program.Forms.F_設定2
        Assert.Equal("枠", MakeType)
        f.Chk_タイトル.Checked = True : f.Chk_回答者名.Checked = False
        f.Chk_書き込み欄.Checked = writeIn
        f.NumUD_縦個数.Value = 1 : f.NumUD_横個数.Value = 1
        ' Stepping NumUD_縦 through 501 makes the final 500 a change even when it already held 500,
        ' because NumericUpDown raises ValueChanged only when the value changes.
        f.NumUD_縦個枠.Value = 100 : f.NumUD_書き込み欄高さ.Value = 50 : f.NumUD_縦.Value = 501 : f.NumUD_縦.Value = 500
        f.NumUD_横個枠.Value = 200 : f.NumUD_横.Value = 660
        f.Bt_線色.BackColor = Color.Red
        Return f
    End Function

    <Fact>
    Sub CountsAreCappedTypedTextsSurviveAndThePreviewDrawsTheGridWithEachCellsText()
        OnUiThread(
            Sub()
                Dim f = OpenFrameForm(True)
                ' 500 \ (100 + 50 + 10) rows and 660 \ 200 columns fit.
                Assert.Equal(3D, f.NumUD_縦個数.Maximum)
                Assert.Equal(3D, f.NumUD_横個数.Maximum)
                ' The write-in width follows the frame width of 200.
                Assert.Equal(200D, f.NumUD_書き込み欄幅.Value)
                f.NumUD_横個数.Value = 2
                ' VB strings have no escapes, so this text holds a literal backslash followed by
                ' r; the preview turns it into a line break. Boxes are named by a two-digit row
                ' and then a two-digit column.
                f.Panel_書き込み内容.Controls("Text_書き込み内容_01_02").Text = "one\rtwo"
                f.NumUD_縦個数.Value = 2
                ' Adding a row regenerates the panel's boxes but keeps the text of a box that
                ' already existed.
                Assert.Equal("one\rtwo", f.Panel_書き込み内容.Controls("Text_書き込み内容_01_02").Text)
                f.Panel_書き込み内容.Controls("Text_書き込み内容_02_01").Text = "three"
                f.NumUD_タイトル.Value = 18
                f.Bt_前景色.BackColor = Color.Blue

                With Preview(f.Bt_作成前確認)
                    Assert.Equal(18.0F, .Lab_タイトル.Font.Size)
                    Assert.Equal(Color.Blue.ToArgb(), .Lab_タイトル.ForeColor.ToArgb())
                    Dim cell = .Pict_画像.Controls("Lab_書き込み内容_01_02")
                    Assert.Equal("one" & vbCrLf & "two", cell.Text)
                    ' Column 2 starts at 20 + 200 + 10; the write-in area 10 below the frame.
                    Assert.Equal(New Point(231, 60 + 100 + 11), cell.Location)
                    Assert.Equal("three", .Pict_画像.Controls("Lab_書き込み内容_02_01").Text)
                    ' Two rows by two columns give four write-in labels.
                    Assert.Equal(4, .Pict_画像.Controls.OfType(Of Label)().Count(Function(l) l.Name Like "Lab_書き込み内容_*"))
                    Dim image = .Pict_画像.Image
                    ' Row 1 frames span 20 to 220 and 230 to 430, so the outer left and right
                    ' sides are sampled at y 110.
                    Assert.True(LineAt(image, 20, 60 + 50) And LineAt(image, 230 + 200, 60 + 50), "frames of row 1")
                    Assert.True(LineAt(image, 230 + 50, 170) And LineAt(image, 230 + 50, 220), "write-in area of row 1")
                    ' The next row starts 100 + 50 + 10 + 50 lower.
                    Assert.True(LineAt(image, 20, 270 + 50), "frame of row 2")
                    ' The insides of the frames are not filled.
                    Assert.False(LineAt(image, 20 + 50, 60 + 50))
                End With
            End Sub)
    End Sub

    <Fact>
    Sub WithTheWriteInHiddenMoreRowsFitAndThePreviewDrawsFramesAlone()
        OnUiThread(
            Sub()
                Dim f = OpenFrameForm(False)
                ' Hiding the write-in area raises the row cap from 3 to 5.
                Assert.Equal(5D, f.NumUD_縦個数.Maximum)
                f.NumUD_縦個数.Value = 2
                With Preview(f.Bt_作成前確認)
                    Assert.False(.Pict_画像.Controls.OfType(Of Label)().Any(Function(l) l.Name Like "Lab_書き込み内容_*"))
                    Dim image = .Pict_画像.Image
                    Assert.False(LineAt(image, 20 + 50, 170), "no write-in area")
                    ' Rows are 100 + 10 + 50 apart.
                    Assert.True(LineAt(image, 20 + 50, 60 + 160) And LineAt(image, 20, 60 + 160 + 50))
                End With
            End Sub)
    End Sub
End Class
