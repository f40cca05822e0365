' Holds the program-wide state that the modules share: paths under the startup folder, the colour,
' save and font objects, the drawing surfaces and many scratch values. The common module fills
' several of them: GetColor starts its dialog from RedValue, GreenValue and BlueValue and leaves
' the pick in MyColor, GetFonts fills AllFonts and ComboArray, and SaveAct leaves the chosen path
' in MyFile.
Imports System.Drawing.Drawing2D
Module M_1変数一覧
    Public DefoPath As String = Application.StartupPath & "\"
    ''' <summary>
    ''' DefoPath already ends with a backslash, so this path ends with one too and a file name can
    ''' be appended to it directly.
    ''' </summary>
    Public DataPath As String = DefoPath & "data\TemplateMaker\"
    Public CD As New ColorDialog                     '色選択ダイアログ
    ''' <summary>
    ''' VB array bounds are upper limits, so this holds five colours, indexes 0 to 4.
    ''' </summary>
    Public Colors(4) As Color                        '変換前後の色と縁取りの色を収納
    Public SaveFD As New SaveFileDialog              '保存ダイアログ
    Public IFC As New Drawing.Text.InstalledFontCollection           'インストールされているフォント用の情報集積場所
    Public ComboArray As New ArrayList            'フォント名を入れるところ
    ''' <summary>
    ''' Shared scratch values; the loading form reuses Int1 for both top and left.
    ''' </summary>
    Public Int1 As Integer, Int2 As Integer, K As Integer        '使い捨て
    Public RedValue As Integer, GreenValue As Integer, BlueValue As Integer, IntBox() As Integer     '色情報
    Public Tate As Integer, Yoko As Integer                     '高さと幅の情報
    Public SenWeight As Integer, CrossWeight As Integer         '1マス1字で線の太さ(SenWeight)と縦幅(TateNum(自動計算))
    Public TateNum As Integer, YokoNum As Integer               '1マス1字の行数(TateNum)と列数
    Public WakuTate As Integer, WakuYoko As Integer             '書き換え可能な最大サイズ
    Public KakikomiTate As Integer                              '1マスの書き込み位置の行数
    Public Pos_X As Integer, Pos_Y As Integer                   '書き込み（必要なら線画）位置
    Public Pos_X01 As Integer, Pos_Y01 As Integer               '書き込み位置x,y
    ''' <summary>
    ''' GetColor sets this to True when its dialog is cancelled, and the loading form refuses a user
    ''' close while it is False.
    ''' </summary>
    Public EndFG As Boolean                                  '終了フラグ
    Public Chk1 As CheckBox, NumUD1 As NumericUpDown, Bt1 As Button, Text1 As TextBox, Lab1 As Label
    Public F1 As Form, Ctrl1 As Control, Ctrls() As Control, MyColor As Color
    Public Dbl1 As Double, Str1 As String, Str2 As String, StrBox() As String
    Public Fnt As Font
    Public FontName As String                          'フォント名
    Public FontSizes(10) As Integer                    '文字サイズ
    Public FLG As Boolean                              'フラグ
    Public MyFile As String, AllFonts() As FontFamily  'ファイル名，保存
    Public MakeType As String                          'メーカーの種別
    Public Title As String, Sakusya As String, Kaitou As String       '項目データ
    Public TempBox() As String, Vals() As String                  'データを挿入
    Public Canvas As Bitmap, g As System.Drawing.Graphics, Pen1 As Pen, Brs As SolidBrush   '描画回り
    Public BMP As Bitmap                                            '予備のキャンバス
    Public Const SRCCOPY As Int32 = &HCC0020     '結合
End Module
