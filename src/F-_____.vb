' Builds a preview image of a form sheet on Pict_画像 and saves it as an image file. Load removes
' the writing labels left from an earlier run, resets the seven fixed labels, sizes the picture to
' Yoko by Tate and sets Str1 to "Start". Activated runs only while that flag is set. It places the
' labels, then draws the frame on Canvas: a rectangle with a centre cross for "十字", two axes for
' "散布図", or otherwise a grid of boxes whose labels are filled from Vals. It then clears the flag.
' Bt_作成 asks SaveAct for MyFile, captures the whole panel into a bitmap, saves it and opens it
' with Process.Start.
Imports System.Diagnostics.Process

Public Class F_作成前確認
    Private Sub F_作成前確認_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Pict_画像.Image = Nothing
        Pict_画像.Height = 10
        Pict_画像.Width = 10

        ' Matching names are collected first and the controls removed afterwards, because removing
        ' from Pict_画像.Controls inside its own For Each would break the enumeration. StrBox always
        ' keeps one spare slot: with two matches Int1 ends at 2 and StrBox at 0..2, then both are
        ' trimmed to 1 and 0..1.
        ReDim StrBox(0)
        Int1 = 0
        For Each Ctrl1 As Control In Pict_画像.Controls
            If Ctrl1.Name Like "Lab_書き込み内容_*" Then
                StrBox(Int1) = Ctrl1.Name
                Int1 += 1
                ReDim Preserve StrBox(Int1)
            End If
        Next
        If Int1 > 0 Then
            Int1 -= 1
            ReDim Preserve StrBox(Int1)
            For J As Integer = 0 To Int1
                ' Controls(String) finds the label by the name collected above.
                Ctrl1 = Pict_画像.Controls(StrBox(J))
                Pict_画像.Controls.Remove(Ctrl1)
                Ctrl1.Dispose()
            Next
        End If

        Panel_中央.BackColor = Color.White
        Panel_中央.AutoScrollPosition = New Point(0, 0)

        ' LabIndex also indexes FontSizes, so FontSizes(0) to FontSizes(6) must exist.
        For LabIndex As Integer = 0 To 6
            If LabIndex = 0 Then Lab1 = Lab_タイトル
            If LabIndex = 1 Then Lab1 = Lab_作成者
            If LabIndex = 2 Then Lab1 = Lab_回答者
            If LabIndex = 3 Then Lab1 = Lab_A点
            If LabIndex = 4 Then Lab1 = Lab_B点
            If LabIndex = 5 Then Lab1 = Lab_C点
            If LabIndex = 6 Then Lab1 = Lab_D点

            Lab1.Text = ""
            Lab1.Visible = False
            Lab1.BackColor = Colors(1)

            ' The title, author and respondent labels (0 to 2) take their size and colour in
            ' every mode; the A-D labels only in the cross and scatter modes.
            If MakeType = "十字" Or MakeType = "散布図" Or LabIndex <= 2 Then
                Lab1.Font = New Font(FontName, FontSizes(LabIndex))
                Lab1.ForeColor = Colors(2)

                If Lab1.Name Like "Lab_*点" Then
                    ' Only the A-D labels match this pattern, so LabIndex 3 to 6 maps to Vals(1)
                    ' to Vals(4), the same slots that Activated tests.
                    Lab1.Text = Vals(LabIndex - 2)
                End If
            End If
            ' Reparenting makes each label's Top and Left relative to Pict_画像.
            Lab1.Parent = Pict_画像
        Next

        ' The final size is set last because Activated builds Canvas from Pict_画像's current size.
        Pict_画像.Height = Tate
        Pict_画像.Width = Yoko

        Str1 = "Start"
    End Sub

    Private Sub F_作成前確認_Activated(sender As Object, e As EventArgs) Handles MyBase.Activated
        ' Activated fires each time the form regains focus, so this flag limits drawing to once
        ' per Load.
        If Not Str1 = "Start" Then Exit Sub

        Pict_画像.BackColor = Colors(1)
        Pen1 = New Pen(Colors(3), SenWeight)
        Canvas = New Bitmap(Pict_画像.Width, Pict_画像.Height)
        g = Graphics.FromImage(Canvas)
        Pos_X = 0
        Pos_Y = 0

        ' Pos_X and Pos_Y act as a layout cursor, and Pos_Y ends at the top of the lowest header
        ' label placed.
        If Not Title = "" Then
            Lab_タイトル.Visible = True
            Pos_X = 30
            Pos_Y = 20
            Lab_タイトル.Top = Pos_Y
            Lab_タイトル.Left = Pos_X
            Lab_タイトル.Text = Title
        End If

        If Not Kaitou = "" Then
            Lab_回答者.Visible = True
            Pos_X = 50

            If Lab_タイトル.Visible = True Then
                ' With both header labels, the respondent sits at 20 + title height + 20.
                Pos_Y += (Lab_タイトル.Height + 20)
            Else
                Pos_Y = 20
            End If
            Lab_回答者.Top = Pos_Y
            Lab_回答者.Left = Pos_X
            Lab_回答者.Text = "回答者＿＿＿＿＿＿＿＿＿＿＿＿＿"
        End If

        If Not Sakusya = "" Then
            Lab_作成者.Text = "作成者：" & Sakusya
            Lab_作成者.Visible = True
            ' The author label is anchored to the bottom-right corner, 10 from the right edge and
            ' 20 from the bottom.
            Pos_X = Pict_画像.Width - Lab_作成者.Width - 10
            Pos_Y01 = Pict_画像.Height - Lab_作成者.Height - 20
            Lab_作成者.Top = Pos_Y01
            Lab_作成者.Left = Pos_X
        End If

        If MakeType = "十字" Or MakeType = "散布図" Then
            Pos_X01 = 0
            Pos_Y01 = 0

            For i As Integer = 1 To 4
                If Not Vals(i) = "" Then
                    If i = 1 Then Lab1 = Lab_A点
                    If i = 2 Then Lab1 = Lab_B点
                    If i = 3 Then Lab1 = Lab_C点
                    If i = 4 Then Lab1 = Lab_D点

                    If i = 1 Or i = 2 Then
                        ' A and B are centred vertically in the space below the header. With no
                        ' title, respondent or author, the offsets below net to +20 +20 -33 = +7.
                        Pos_Y01 = Tate / 2 - Lab1.Height / 2 + Pos_Y

                        ' And binds tighter than Or, so this test comes down to whether Lab_回答者 is
                        ' visible.
                        If Lab_タイトル.Visible = True And Lab_回答者.Visible = True Or Lab_タイトル.Visible = False And Lab_回答者.Visible = True Then
                            Pos_Y01 = (Tate - (Lab_回答者.Top + Lab_回答者.Height) + 10) / 2 + Pos_Y - 8
                        ElseIf Lab_タイトル.Visible = True And Lab_回答者.Visible = False Then
                            Pos_Y01 = (Tate - (Lab_タイトル.Top + Lab_タイトル.Height) + 10) / 2 + Pos_Y - 8
                        ElseIf Lab_タイトル.Visible = False And Lab_回答者.Visible = False Then
                            Pos_Y01 += 20
                        End If
                        If Lab_作成者.Visible = False Then Pos_Y01 += 20
                        If Lab_タイトル.Visible = False And Lab_回答者.Visible = False And Lab_作成者.Visible = False Then Pos_Y01 -= 33

                        ' A sits 30 from the left edge, and B is right-aligned 10 from the right
                        ' edge.
                        If i = 1 Then Pos_X01 = 30
                        If i = 2 Then Pos_X01 = Yoko - (Lab1.Width + 10)

                    ElseIf i = 3 Or i = 4 Then
                        If i = 3 Then
                            If Lab_タイトル.Visible = False And Lab_回答者.Visible = False Then
                                Pos_Y01 = 20
                            Else
                                Pos_Y01 = Pos_Y + 40
                            End If

                        ElseIf i = 4 Then
                            ' D sits 10 above the author label, or 10 above the bottom edge when
                            ' there is no author.
                            If Lab_作成者.Visible = True Then Pos_Y01 = Lab_作成者.Top - (Lab1.Height + 10)
                            If Lab_作成者.Visible = False Then Pos_Y01 = Tate - (Lab1.Height + 10)
                        End If

                        ' C and D are centred horizontally with a 10-pixel shift.
                        Pos_X01 = Yoko / 2 - Lab1.Width / 2 + 10
                    End If

                    Lab1.Visible = True
                    Lab1.Top = Pos_Y01
                    Lab1.Left = Pos_X01
                End If
            Next

            Pen1.Dispose()
            Pen1 = New Pen(Colors(3), SenWeight)

            ' The frame starts 10 right of A and 10 below C, or at fixed margins when those labels
            ' are hidden.
            If Lab_A点.Visible = True Then Pos_X = Lab_A点.Left + Lab_A点.Width + 10
            If Lab_A点.Visible = False Then Pos_X = 40

            If Lab_C点.Visible = True Then Pos_Y = Lab_C点.Top + Lab_C点.Height + 10
            If Lab_C点.Visible = False Then Pos_Y += 40

            If MakeType = "十字" Then
                'やや大きめの四角

                If Lab_D点.Visible = True Then Int1 = Lab_D点.Top - 10 - Pos_Y
                If Lab_D点.Visible = False Then
                    If Lab_作成者.Visible = True Then Int1 = Lab_作成者.Top - 10 - Pos_Y
                    If Lab_作成者.Visible = False Then Int1 = Tate - 40 - Pos_Y
                End If

                If Lab_B点.Visible = True Then Int2 = Lab_B点.Left - 10 - Pos_X
                If Lab_B点.Visible = False Then Int2 = Pict_画像.Width - 40 - Pos_X

                ' Here Int2 and Int1 are width and height measured from Pos_X and
                ' Pos_Y. The cross lines below recompute them as absolute end coordinates.
                g.DrawRectangle(Pen1, Pos_X, Pos_Y, Int2, Int1)

                'やや小さめの十文字
                If CrossWeight > 0 Then
                    Pen1.Dispose()
                    Pen1 = New Pen(Colors(3), CrossWeight)
                    ' Midpoint of the rectangle: with Pos_X 100 and width 400, the vertical line
                    ' sits at x 300.
                    Pos_X01 = (Pos_X + Pos_X + Int2) / 2 '横に半分

                    If Lab_D点.Visible = True Then Int1 = Lab_D点.Top - 10
                    If Lab_D点.Visible = False Then
                        If Lab_作成者.Visible = True Then Int1 = Lab_作成者.Top - 10
                        If Lab_作成者.Visible = False Then Int1 = Tate - 40
                    End If

                    ' The vertical line ends on the same bottom edge that the rectangle's height
                    ' was taken from.
                    g.DrawLine(Pen1, Pos_X01, Pos_Y, Pos_X01, Int1)

                    Pos_Y01 = (Pos_Y + Int1) / 2 '縦に半分

                    If Lab_B点.Visible = True Then Int2 = Lab_B点.Left - 10
                    If Lab_B点.Visible = False Then Int2 = Pict_画像.Width - 40

                    g.DrawLine(Pen1, Pos_X, Pos_Y01, Int2, Pos_Y01)

                End If
            ElseIf MakeType = "散布図" Then
                ' The scatter axes form an L whose corner is at (Pos_X, Int1). The x axis always
                ' ends 40 from the right edge, whether or not B is shown.
                If Lab_D点.Visible = True Then Int1 = Lab_D点.Top - 10
                If Lab_D点.Visible = False Then
                    If Lab_作成者.Visible = True Then Int1 = Lab_作成者.Top - 10
                    If Lab_作成者.Visible = False Then Int1 = Tate - 40
                End If

                Int2 = Pict_画像.Width - 40

                g.DrawLine(Pen1, Pos_X, Pos_Y, Pos_X, Int1)

                g.DrawLine(Pen1, Pos_X, Int1, Int2, Int1)
            End If

        Else '文章だった場合

            Brs = New SolidBrush(Colors(4))
            Pos_Y += 40    '上部の空欄スペース

            ' TateNum rows by YokoNum columns. With WakuTate 100 and KakikomiTate 30, each row
            ' advances by 100 + 30 + 10 + 50 = 190.
            For I As Integer = 1 To TateNum
                Pos_X = 20

                For J As Integer = 1 To YokoNum
                    g.FillRectangle(Brs, Pos_X, Pos_Y, WakuYoko, WakuTate)
                    g.DrawRectangle(Pen1, Pos_X, Pos_Y, WakuYoko, WakuTate)

                    If Not KakikomiTate = 0 Then
                        g.FillRectangle(Brs, Pos_X, Pos_Y + WakuTate + 10, WakuYoko, KakikomiTate)
                        g.DrawRectangle(Pen1, Pos_X, Pos_Y + WakuTate + 10, WakuYoko, KakikomiTate)

                        'Lab_書き込み内容
                        Lab1 = New Label
                        With Lab1
                        ' Str2 is "01_02" for row 1, column 2; the resulting name is what Load
                        ' matches and removes on the next run.
                        Str2 = Format(I, "00") & "_" & Format(J, "00")
                        .Name = "Lab_書き込み内容_" & Str2
                        .Height = KakikomiTate - 2
                        .Width = WakuYoko - 2
                        ' The label is inset by one pixel so the drawn border stays visible around
                        ' it.
                        .Location = New Point(Pos_X + 1, Pos_Y + WakuTate + 11)
                        .Font = New Font(FontName, FontSizes(3))
                        .ForeColor = Colors(2)
                        .BackColor = Colors(4)

                        For k As Integer = 0 To UBound(Vals)
                            ' DoEvents lets the form process pending messages while Vals is
                            ' scanned.
                            Application.DoEvents()
                            ' "[[]@[]]" matches a literal "[@]", so an entry such as
                            ' "01_02[@]text" fills this cell. The first match wins, and the text
                            ' runs only up to any further "[@]". A literal "\r" becomes a line
                            ' break.
                            If Vals(k) Like (Str2 & "[[]@[]]*") Then
                                TempBox = Split(Vals(k), "[@]")
                                TempBox(1) = Replace(TempBox(1), "\r", vbCrLf)
                                .Text = TempBox(1)
                                Exit For
                            End If
                        Next

                        .TextAlign = ContentAlignment.MiddleCenter

                        ' The label ends up parented to Pict_画像 so that it scrolls and renders
                        ' with the picture.
                        Panel_中央.Controls.Add(Lab1)
                        Lab1.Parent = Pict_画像
                        End With
                    End If

                    Pos_X += (WakuYoko + 10)
                Next

                Pos_Y += (WakuTate + KakikomiTate + 10 + 50)
            Next
        End If

        ' Brs is only created for the grid layout, so it may be Nothing here.
        If Not Brs Is Nothing Then Brs.Dispose()
        Pen1.Dispose()
        g.Dispose()
        ' Canvas stays alive as the picture's image after its Graphics is disposed.
        Pict_画像.Image = Canvas

        Str1 = ""
    End Sub

    Private Sub Bt_作成_Click(sender As Object, e As EventArgs) Handles Bt_作成.Click
        ' MyFile is cleared first so that a value still empty after SaveAct stops the export.
        MyFile = ""
        SaveAct()

        If MyFile = "" Then Exit Sub

        With Panel_中央
            ' Dbl1 holds the form height for restoring. The panel is undocked and stretched to the
            ' full picture so that DrawToBitmap captures the whole image, not just the scrolled
            ' view.
            Dbl1 = Me.Height
            .Dock = DockStyle.None
            .Height = Pict_画像.Height + 3
            .Width = Pict_画像.Width
            .Top = 0
            .Left = 0
            Me.Height = Pict_画像.Height + 50

            BMP = New Bitmap(.Width, Me.Height)

            .DrawToBitmap(BMP, New Rectangle(0, 0, .Width, Me.Height))

            Me.Height = Dbl1
            .Left = 0
            .Top = 0
            ' Restores the panel's fixed height before it is docked back to fill.
            .Height = 329
            .Dock = DockStyle.Fill
        End With
        ' Finally disposes the bitmap even when Save throws.
        Try
            BMP.Save(MyFile)
        Finally
            BMP.Dispose()
        End Try
        ' Start comes from the imported Process class and is passed the saved file's path.
        Start(MyFile)
    End Sub
End Class
