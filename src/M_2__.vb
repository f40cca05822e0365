' Wraps the shared dialogs and the font lookup, and hands results back through module-wide
' variables instead of return values: GetColor reports a pick in MyColor or a cancel through
' EndFG, GetFonts lists family names in ComboArray, and SaveAct stores the chosen path in MyFile.
Imports System.Drawing.Drawing2D
Module M_2共通
    Public Sub GetColor()
        ' Cleared first so that a True left by an earlier cancel does not last past a successful
        ' pick.
        EndFG = False
        CD.Color = Color.FromArgb(RedValue, GreenValue, BlueValue)
        CD.FullOpen = True
        CD.AnyColor = True
        If CD.ShowDialog() = System.Windows.Forms.DialogResult.OK Then
            MyColor = CD.Color
        Else
            EndFG = True
        End If
        CD.Dispose()
    End Sub
    Public Sub GetFonts()
        AllFonts = IFC.Families
        ComboArray.Clear()
        For Each Family1 As FontFamily In AllFonts
            ' Families without a Regular style are skipped.
            If Family1.IsStyleAvailable(FontStyle.Regular) Then
                ComboArray.Add(Family1.Name)
            End If
        Next
    End Sub
    Public Sub SaveAct()
        With SaveFD
            .Title = "保存先を決めてください"
            .FileName = ""
            .RestoreDirectory = True
            .Filter = "JPGファイル(*.jpeg)|*.jpeg"
            .Filter += "|PNGファイル(*.png)|*.png"
            .Filter += "|GIFファイル(*.gif)|*.gif"
            .Filter += "|BMPファイル(*.bmp)|*.bmp"
            If .ShowDialog() = System.Windows.Forms.DialogResult.OK Then
                '別名で保存
                On Error Resume Next
                MyFile = .FileName
                ' Only reading the file name is guarded; on failure MyFile is blanked, and error
                ' trapping is reset before leaving. If the dialog is cancelled, MyFile keeps its
                ' earlier value.
                If Err.Number <> 0 Then
                    MsgBox("エラーが発生しました" & vbCrLf & vbCrLf & Err.Description, MsgBoxStyle.Exclamation, "エラー報告")
                    MyFile = ""
                    ' エラー処理を終了する
                    On Error GoTo 0
                    Exit Sub
                End If
                On Error GoTo 0
            End If
        End With
        SaveFD.Dispose()
    End Sub
End Module
