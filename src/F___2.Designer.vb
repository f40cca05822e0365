<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_設定2
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_設定2))
        Me.Bt_再読み込み = New System.Windows.Forms.Button()
        Me.Combo_フォント = New System.Windows.Forms.ComboBox()
        Me.Bt_作成前確認 = New System.Windows.Forms.Button()
        Me.Pict_図例 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabP_画像情報 = New System.Windows.Forms.TabPage()
        Me.Panel_個別枠 = New System.Windows.Forms.Panel()
        Me.NumUD_書き込み欄幅 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_横個枠 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_横個数 = New System.Windows.Forms.NumericUpDown()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.NumUD_書き込み欄高さ = New System.Windows.Forms.NumericUpDown()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.NumUD_縦個枠 = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.NumUD_縦個数 = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Panel_画像サイズ = New System.Windows.Forms.Panel()
        Me.NumUD_横 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_線の太さ = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_縦 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Panel_色 = New System.Windows.Forms.Panel()
        Me.Bt_枠背景 = New System.Windows.Forms.Button()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Bt_線色 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Bt_前景色 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Bt_背景色 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TabP_表示情報 = New System.Windows.Forms.TabPage()
        Me.Panel_書き込み内容 = New System.Windows.Forms.Panel()
        Me.Bt_初期化 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Chk_書き込み欄 = New System.Windows.Forms.CheckBox()
        Me.Chk_回答者名 = New System.Windows.Forms.CheckBox()
        Me.Chk_タイトル = New System.Windows.Forms.CheckBox()
        Me.NumUD_書き込み欄 = New System.Windows.Forms.NumericUpDown()
        Me.Chk_作成者名 = New System.Windows.Forms.CheckBox()
        Me.NumUD_回答者名 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_作成者名 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_タイトル = New System.Windows.Forms.NumericUpDown()
        Me.Text_作成者名 = New System.Windows.Forms.TextBox()
        Me.Text_タイトル = New System.Windows.Forms.TextBox()
        Me.TabCtrl_設定 = New System.Windows.Forms.TabControl()
        Me.ToolTip_説明 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.Pict_図例, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabP_画像情報.SuspendLayout()
        Me.Panel_個別枠.SuspendLayout()
        CType(Me.NumUD_書き込み欄幅, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_横個枠, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_横個数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_書き込み欄高さ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_縦個枠, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_縦個数, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_画像サイズ.SuspendLayout()
        CType(Me.NumUD_横, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_線の太さ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_縦, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_色.SuspendLayout()
        Me.TabP_表示情報.SuspendLayout()
        CType(Me.NumUD_書き込み欄, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_回答者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_作成者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_タイトル, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCtrl_設定.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bt_再読み込み
        '
        Me.Bt_再読み込み.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_再読み込み.Location = New System.Drawing.Point(345, 14)
        Me.Bt_再読み込み.Name = "Bt_再読み込み"
        Me.Bt_再読み込み.Size = New System.Drawing.Size(94, 28)
        Me.Bt_再読み込み.TabIndex = 3
        Me.Bt_再読み込み.Text = "再読み込み"
        Me.Bt_再読み込み.UseVisualStyleBackColor = True
        '
        'Combo_フォント
        '
        Me.Combo_フォント.FormattingEnabled = True
        Me.Combo_フォント.Location = New System.Drawing.Point(84, 14)
        Me.Combo_フォント.Name = "Combo_フォント"
        Me.Combo_フォント.Size = New System.Drawing.Size(253, 28)
        Me.Combo_フォント.TabIndex = 2
        '
        'Bt_作成前確認
        '
        Me.Bt_作成前確認.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bt_作成前確認.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_作成前確認.Location = New System.Drawing.Point(508, 378)
        Me.Bt_作成前確認.Name = "Bt_作成前確認"
        Me.Bt_作成前確認.Size = New System.Drawing.Size(338, 56)
        Me.Bt_作成前確認.TabIndex = 1
        Me.Bt_作成前確認.Text = "作成前確認"
        Me.Bt_作成前確認.UseVisualStyleBackColor = False
        '
        'Pict_図例
        '
        Me.Pict_図例.Location = New System.Drawing.Point(508, 41)
        Me.Pict_図例.Name = "Pict_図例"
        Me.Pict_図例.Size = New System.Drawing.Size(338, 256)
        Me.Pict_図例.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pict_図例.TabIndex = 9
        Me.Pict_図例.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 21)
        Me.Label16.TabIndex = 5
        Me.Label16.Text = "フォント"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(508, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 21)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "完成図例"
        '
        'TabP_画像情報
        '
        Me.TabP_画像情報.Controls.Add(Me.Panel_個別枠)
        Me.TabP_画像情報.Controls.Add(Me.Panel_画像サイズ)
        Me.TabP_画像情報.Location = New System.Drawing.Point(4, 29)
        Me.TabP_画像情報.Name = "TabP_画像情報"
        Me.TabP_画像情報.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP_画像情報.Size = New System.Drawing.Size(480, 345)
        Me.TabP_画像情報.TabIndex = 1
        Me.TabP_画像情報.Text = "画像情報"
        Me.TabP_画像情報.UseVisualStyleBackColor = True
        '
        'Panel_個別枠
        '
        Me.Panel_個別枠.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_個別枠.Controls.Add(Me.NumUD_書き込み欄幅)
        Me.Panel_個別枠.Controls.Add(Me.NumUD_横個枠)
        Me.Panel_個別枠.Controls.Add(Me.NumUD_横個数)
        Me.Panel_個別枠.Controls.Add(Me.Label28)
        Me.Panel_個別枠.Controls.Add(Me.Label12)
        Me.Panel_個別枠.Controls.Add(Me.NumUD_書き込み欄高さ)
        Me.Panel_個別枠.Controls.Add(Me.Label27)
        Me.Panel_個別枠.Controls.Add(Me.NumUD_縦個枠)
        Me.Panel_個別枠.Controls.Add(Me.Label23)
        Me.Panel_個別枠.Controls.Add(Me.Label26)
        Me.Panel_個別枠.Controls.Add(Me.NumUD_縦個数)
        Me.Panel_個別枠.Controls.Add(Me.Label22)
        Me.Panel_個別枠.Controls.Add(Me.Label25)
        Me.Panel_個別枠.Controls.Add(Me.Label13)
        Me.Panel_個別枠.Controls.Add(Me.Label21)
        Me.Panel_個別枠.Controls.Add(Me.Label24)
        Me.Panel_個別枠.Controls.Add(Me.Label19)
        Me.Panel_個別枠.Controls.Add(Me.Label20)
        Me.Panel_個別枠.Controls.Add(Me.Label17)
        Me.Panel_個別枠.Controls.Add(Me.Label18)
        Me.Panel_個別枠.Location = New System.Drawing.Point(13, 134)
        Me.Panel_個別枠.Name = "Panel_個別枠"
        Me.Panel_個別枠.Size = New System.Drawing.Size(454, 205)
        Me.Panel_個別枠.TabIndex = 1
        '
        'NumUD_書き込み欄幅
        '
        Me.NumUD_書き込み欄幅.Enabled = False
        Me.NumUD_書き込み欄幅.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_書き込み欄幅.Location = New System.Drawing.Point(302, 145)
        Me.NumUD_書き込み欄幅.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumUD_書き込み欄幅.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumUD_書き込み欄幅.Name = "NumUD_書き込み欄幅"
        Me.NumUD_書き込み欄幅.Size = New System.Drawing.Size(84, 27)
        Me.NumUD_書き込み欄幅.TabIndex = 3
        Me.NumUD_書き込み欄幅.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_書き込み欄幅.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'NumUD_横個枠
        '
        Me.NumUD_横個枠.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_横個枠.Location = New System.Drawing.Point(302, 72)
        Me.NumUD_横個枠.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumUD_横個枠.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumUD_横個枠.Name = "NumUD_横個枠"
        Me.NumUD_横個枠.Size = New System.Drawing.Size(84, 27)
        Me.NumUD_横個枠.TabIndex = 3
        Me.NumUD_横個枠.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_横個枠.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'NumUD_横個数
        '
        Me.NumUD_横個数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_横個数.Location = New System.Drawing.Point(302, 39)
        Me.NumUD_横個数.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_横個数.Name = "NumUD_横個数"
        Me.NumUD_横個数.Size = New System.Drawing.Size(84, 27)
        Me.NumUD_横個数.TabIndex = 1
        Me.NumUD_横個数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_横個数.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(4, 116)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(192, 21)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "枠の下の書き込み欄のサイズ"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(4, 10)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(164, 21)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "作成する枠の数とサイズ"
        '
        'NumUD_書き込み欄高さ
        '
        Me.NumUD_書き込み欄高さ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_書き込み欄高さ.Location = New System.Drawing.Point(105, 145)
        Me.NumUD_書き込み欄高さ.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumUD_書き込み欄高さ.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumUD_書き込み欄高さ.Name = "NumUD_書き込み欄高さ"
        Me.NumUD_書き込み欄高さ.Size = New System.Drawing.Size(84, 27)
        Me.NumUD_書き込み欄高さ.TabIndex = 2
        Me.NumUD_書き込み欄高さ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_書き込み欄高さ.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(76, 148)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(24, 21)
        Me.Label27.TabIndex = 0
        Me.Label27.Text = "縦"
        '
        'NumUD_縦個枠
        '
        Me.NumUD_縦個枠.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_縦個枠.Location = New System.Drawing.Point(105, 72)
        Me.NumUD_縦個枠.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumUD_縦個枠.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumUD_縦個枠.Name = "NumUD_縦個枠"
        Me.NumUD_縦個枠.Size = New System.Drawing.Size(84, 27)
        Me.NumUD_縦個枠.TabIndex = 2
        Me.NumUD_縦個枠.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_縦個枠.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(76, 75)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(24, 21)
        Me.Label23.TabIndex = 0
        Me.Label23.Text = "縦"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(273, 148)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(24, 21)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "横"
        '
        'NumUD_縦個数
        '
        Me.NumUD_縦個数.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_縦個数.Location = New System.Drawing.Point(105, 39)
        Me.NumUD_縦個数.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_縦個数.Name = "NumUD_縦個数"
        Me.NumUD_縦個数.Size = New System.Drawing.Size(84, 27)
        Me.NumUD_縦個数.TabIndex = 0
        Me.NumUD_縦個数.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_縦個数.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(273, 75)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(24, 21)
        Me.Label22.TabIndex = 0
        Me.Label22.Text = "横"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(194, 148)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(74, 21)
        Me.Label25.TabIndex = 0
        Me.Label25.Text = "Pixcel　×"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(76, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(24, 21)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "縦"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(194, 75)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 21)
        Me.Label21.TabIndex = 0
        Me.Label21.Text = "Pixcel　×"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(391, 148)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(49, 21)
        Me.Label24.TabIndex = 0
        Me.Label24.Text = "Pixcel"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(273, 42)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(24, 21)
        Me.Label19.TabIndex = 0
        Me.Label19.Text = "横"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(391, 75)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(49, 21)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "Pixcel"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(194, 42)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(77, 21)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "個　　　×"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(391, 42)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(24, 21)
        Me.Label18.TabIndex = 0
        Me.Label18.Text = "個"
        '
        'Panel_画像サイズ
        '
        Me.Panel_画像サイズ.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_画像サイズ.Controls.Add(Me.NumUD_横)
        Me.Panel_画像サイズ.Controls.Add(Me.NumUD_線の太さ)
        Me.Panel_画像サイズ.Controls.Add(Me.NumUD_縦)
        Me.Panel_画像サイズ.Controls.Add(Me.Label5)
        Me.Panel_画像サイズ.Controls.Add(Me.Label6)
        Me.Panel_画像サイズ.Controls.Add(Me.Label11)
        Me.Panel_画像サイズ.Controls.Add(Me.Label4)
        Me.Panel_画像サイズ.Controls.Add(Me.Label10)
        Me.Panel_画像サイズ.Controls.Add(Me.Label3)
        Me.Panel_画像サイズ.Controls.Add(Me.Label1)
        Me.Panel_画像サイズ.Location = New System.Drawing.Point(13, 18)
        Me.Panel_画像サイズ.Name = "Panel_画像サイズ"
        Me.Panel_画像サイズ.Size = New System.Drawing.Size(454, 109)
        Me.Panel_画像サイズ.TabIndex = 0
        '
        'NumUD_横
        '
        Me.NumUD_横.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_横.Location = New System.Drawing.Point(302, 30)
        Me.NumUD_横.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumUD_横.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumUD_横.Name = "NumUD_横"
        Me.NumUD_横.Size = New System.Drawing.Size(84, 27)
        Me.NumUD_横.TabIndex = 1
        Me.NumUD_横.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_横.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'NumUD_線の太さ
        '
        Me.NumUD_線の太さ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_線の太さ.Location = New System.Drawing.Point(105, 66)
        Me.NumUD_線の太さ.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumUD_線の太さ.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_線の太さ.Name = "NumUD_線の太さ"
        Me.NumUD_線の太さ.Size = New System.Drawing.Size(84, 27)
        Me.NumUD_線の太さ.TabIndex = 2
        Me.NumUD_線の太さ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_線の太さ.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'NumUD_縦
        '
        Me.NumUD_縦.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_縦.Location = New System.Drawing.Point(105, 30)
        Me.NumUD_縦.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumUD_縦.Minimum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NumUD_縦.Name = "NumUD_縦"
        Me.NumUD_縦.Size = New System.Drawing.Size(84, 27)
        Me.NumUD_縦.TabIndex = 0
        Me.NumUD_縦.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_縦.Value = New Decimal(New Integer() {500, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(273, 33)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(24, 21)
        Me.Label5.TabIndex = 0
        Me.Label5.Text = "横"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(391, 36)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 21)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Pixcel"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(194, 72)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(49, 21)
        Me.Label11.TabIndex = 0
        Me.Label11.Text = "Pixcel"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(194, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(74, 21)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Pixcel　×"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(34, 72)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(66, 21)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "線の太さ"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(76, 33)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(24, 21)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "縦"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(4, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 21)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "作成する画像のサイズ"
        '
        'Panel_色
        '
        Me.Panel_色.Controls.Add(Me.Bt_枠背景)
        Me.Panel_色.Controls.Add(Me.Label29)
        Me.Panel_色.Controls.Add(Me.Bt_線色)
        Me.Panel_色.Controls.Add(Me.Label9)
        Me.Panel_色.Controls.Add(Me.Bt_前景色)
        Me.Panel_色.Controls.Add(Me.Label8)
        Me.Panel_色.Controls.Add(Me.Bt_背景色)
        Me.Panel_色.Controls.Add(Me.Label7)
        Me.Panel_色.Location = New System.Drawing.Point(508, 303)
        Me.Panel_色.Name = "Panel_色"
        Me.Panel_色.Size = New System.Drawing.Size(338, 68)
        Me.Panel_色.TabIndex = 2
        '
        'Bt_枠背景
        '
        Me.Bt_枠背景.BackColor = System.Drawing.Color.White
        Me.Bt_枠背景.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_枠背景.Location = New System.Drawing.Point(268, 22)
        Me.Bt_枠背景.Name = "Bt_枠背景"
        Me.Bt_枠背景.Size = New System.Drawing.Size(40, 40)
        Me.Bt_枠背景.TabIndex = 2
        Me.Bt_枠背景.UseVisualStyleBackColor = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(262, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(52, 21)
        Me.Label29.TabIndex = 2
        Me.Label29.Text = "枠背景"
        '
        'Bt_線色
        '
        Me.Bt_線色.BackColor = System.Drawing.Color.Black
        Me.Bt_線色.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_線色.Location = New System.Drawing.Point(188, 22)
        Me.Bt_線色.Name = "Bt_線色"
        Me.Bt_線色.Size = New System.Drawing.Size(40, 40)
        Me.Bt_線色.TabIndex = 2
        Me.Bt_線色.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(189, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 21)
        Me.Label9.TabIndex = 2
        Me.Label9.Text = "線色"
        '
        'Bt_前景色
        '
        Me.Bt_前景色.BackColor = System.Drawing.Color.Black
        Me.Bt_前景色.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_前景色.Location = New System.Drawing.Point(108, 22)
        Me.Bt_前景色.Name = "Bt_前景色"
        Me.Bt_前景色.Size = New System.Drawing.Size(40, 40)
        Me.Bt_前景色.TabIndex = 1
        Me.Bt_前景色.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(102, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 21)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "前景色"
        '
        'Bt_背景色
        '
        Me.Bt_背景色.BackColor = System.Drawing.Color.White
        Me.Bt_背景色.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_背景色.Location = New System.Drawing.Point(28, 22)
        Me.Bt_背景色.Name = "Bt_背景色"
        Me.Bt_背景色.Size = New System.Drawing.Size(40, 40)
        Me.Bt_背景色.TabIndex = 0
        Me.Bt_背景色.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(22, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 21)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "背景色"
        '
        'TabP_表示情報
        '
        Me.TabP_表示情報.Controls.Add(Me.Panel_書き込み内容)
        Me.TabP_表示情報.Controls.Add(Me.Bt_初期化)
        Me.TabP_表示情報.Controls.Add(Me.Label15)
        Me.TabP_表示情報.Controls.Add(Me.Label14)
        Me.TabP_表示情報.Controls.Add(Me.Chk_書き込み欄)
        Me.TabP_表示情報.Controls.Add(Me.Chk_回答者名)
        Me.TabP_表示情報.Controls.Add(Me.Chk_タイトル)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_書き込み欄)
        Me.TabP_表示情報.Controls.Add(Me.Chk_作成者名)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_回答者名)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_作成者名)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_タイトル)
        Me.TabP_表示情報.Controls.Add(Me.Text_作成者名)
        Me.TabP_表示情報.Controls.Add(Me.Text_タイトル)
        Me.TabP_表示情報.Location = New System.Drawing.Point(4, 29)
        Me.TabP_表示情報.Name = "TabP_表示情報"
        Me.TabP_表示情報.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP_表示情報.Size = New System.Drawing.Size(480, 345)
        Me.TabP_表示情報.TabIndex = 0
        Me.TabP_表示情報.Text = "表示情報"
        Me.TabP_表示情報.UseVisualStyleBackColor = True
        '
        'Panel_書き込み内容
        '
        Me.Panel_書き込み内容.AutoScroll = True
        Me.Panel_書き込み内容.Location = New System.Drawing.Point(31, 223)
        Me.Panel_書き込み内容.Name = "Panel_書き込み内容"
        Me.Panel_書き込み内容.Size = New System.Drawing.Size(363, 105)
        Me.Panel_書き込み内容.TabIndex = 11
        '
        'Bt_初期化
        '
        Me.Bt_初期化.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_初期化.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Bt_初期化.Location = New System.Drawing.Point(400, 10)
        Me.Bt_初期化.Name = "Bt_初期化"
        Me.Bt_初期化.Size = New System.Drawing.Size(57, 24)
        Me.Bt_初期化.TabIndex = 0
        Me.Bt_初期化.TabStop = False
        Me.Bt_初期化.Text = "初期化"
        Me.Bt_初期化.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("メイリオ", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(397, 43)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(68, 18)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "文字サイズ"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(26, 16)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(262, 42)
        Me.Label14.TabIndex = 4
        Me.Label14.Text = "対象の位置に表示する文字列を設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（チェックを入れる＝対象を表示する）"
        '
        'Chk_書き込み欄
        '
        Me.Chk_書き込み欄.AutoSize = True
        Me.Chk_書き込み欄.Checked = True
        Me.Chk_書き込み欄.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_書き込み欄.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_書き込み欄.Location = New System.Drawing.Point(10, 199)
        Me.Chk_書き込み欄.Name = "Chk_書き込み欄"
        Me.Chk_書き込み欄.Size = New System.Drawing.Size(365, 25)
        Me.Chk_書き込み欄.TabIndex = 9
        Me.Chk_書き込み欄.Text = "枠の下の書き込み欄（枠数は画像情報タブで設定）※"
        Me.ToolTip_説明.SetToolTip(Me.Chk_書き込み欄, "＜改行＞" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「\r」（半角の￥マークと小文字のｒ）")
        Me.Chk_書き込み欄.UseVisualStyleBackColor = True
        '
        'Chk_回答者名
        '
        Me.Chk_回答者名.AutoSize = True
        Me.Chk_回答者名.Checked = True
        Me.Chk_回答者名.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_回答者名.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_回答者名.Location = New System.Drawing.Point(10, 162)
        Me.Chk_回答者名.Name = "Chk_回答者名"
        Me.Chk_回答者名.Size = New System.Drawing.Size(85, 25)
        Me.Chk_回答者名.TabIndex = 7
        Me.Chk_回答者名.Text = "回答者名"
        Me.Chk_回答者名.UseVisualStyleBackColor = True
        '
        'Chk_タイトル
        '
        Me.Chk_タイトル.AutoSize = True
        Me.Chk_タイトル.Checked = True
        Me.Chk_タイトル.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_タイトル.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_タイトル.Location = New System.Drawing.Point(10, 78)
        Me.Chk_タイトル.Name = "Chk_タイトル"
        Me.Chk_タイトル.Size = New System.Drawing.Size(85, 25)
        Me.Chk_タイトル.TabIndex = 1
        Me.Chk_タイトル.Text = "タイトル"
        Me.Chk_タイトル.UseVisualStyleBackColor = True
        '
        'NumUD_書き込み欄
        '
        Me.NumUD_書き込み欄.DecimalPlaces = 1
        Me.NumUD_書き込み欄.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_書き込み欄.Location = New System.Drawing.Point(403, 197)
        Me.NumUD_書き込み欄.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumUD_書き込み欄.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_書き込み欄.Name = "NumUD_書き込み欄"
        Me.NumUD_書き込み欄.Size = New System.Drawing.Size(55, 27)
        Me.NumUD_書き込み欄.TabIndex = 10
        Me.NumUD_書き込み欄.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_書き込み欄.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Chk_作成者名
        '
        Me.Chk_作成者名.AutoSize = True
        Me.Chk_作成者名.Checked = True
        Me.Chk_作成者名.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_作成者名.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_作成者名.Location = New System.Drawing.Point(10, 123)
        Me.Chk_作成者名.Name = "Chk_作成者名"
        Me.Chk_作成者名.Size = New System.Drawing.Size(85, 25)
        Me.Chk_作成者名.TabIndex = 4
        Me.Chk_作成者名.Text = "作成者名"
        Me.Chk_作成者名.UseVisualStyleBackColor = True
        '
        'NumUD_回答者名
        '
        Me.NumUD_回答者名.DecimalPlaces = 1
        Me.NumUD_回答者名.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_回答者名.Location = New System.Drawing.Point(403, 160)
        Me.NumUD_回答者名.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumUD_回答者名.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_回答者名.Name = "NumUD_回答者名"
        Me.NumUD_回答者名.Size = New System.Drawing.Size(55, 27)
        Me.NumUD_回答者名.TabIndex = 8
        Me.NumUD_回答者名.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_回答者名.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumUD_作成者名
        '
        Me.NumUD_作成者名.DecimalPlaces = 1
        Me.NumUD_作成者名.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_作成者名.Location = New System.Drawing.Point(403, 122)
        Me.NumUD_作成者名.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumUD_作成者名.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_作成者名.Name = "NumUD_作成者名"
        Me.NumUD_作成者名.Size = New System.Drawing.Size(55, 27)
        Me.NumUD_作成者名.TabIndex = 6
        Me.NumUD_作成者名.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_作成者名.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumUD_タイトル
        '
        Me.NumUD_タイトル.DecimalPlaces = 1
        Me.NumUD_タイトル.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_タイトル.Location = New System.Drawing.Point(403, 77)
        Me.NumUD_タイトル.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumUD_タイトル.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_タイトル.Name = "NumUD_タイトル"
        Me.NumUD_タイトル.Size = New System.Drawing.Size(55, 27)
        Me.NumUD_タイトル.TabIndex = 3
        Me.NumUD_タイトル.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_タイトル.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Text_作成者名
        '
        Me.Text_作成者名.Location = New System.Drawing.Point(97, 122)
        Me.Text_作成者名.Name = "Text_作成者名"
        Me.Text_作成者名.Size = New System.Drawing.Size(298, 27)
        Me.Text_作成者名.TabIndex = 5
        '
        'Text_タイトル
        '
        Me.Text_タイトル.Location = New System.Drawing.Point(97, 77)
        Me.Text_タイトル.Name = "Text_タイトル"
        Me.Text_タイトル.Size = New System.Drawing.Size(298, 27)
        Me.Text_タイトル.TabIndex = 2
        '
        'TabCtrl_設定
        '
        Me.TabCtrl_設定.Controls.Add(Me.TabP_表示情報)
        Me.TabCtrl_設定.Controls.Add(Me.TabP_画像情報)
        Me.TabCtrl_設定.Location = New System.Drawing.Point(12, 60)
        Me.TabCtrl_設定.Name = "TabCtrl_設定"
        Me.TabCtrl_設定.SelectedIndex = 0
        Me.TabCtrl_設定.Size = New System.Drawing.Size(488, 378)
        Me.TabCtrl_設定.TabIndex = 0
        '
        'F_設定2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(857, 450)
        Me.Controls.Add(Me.Panel_色)
        Me.Controls.Add(Me.Bt_再読み込み)
        Me.Controls.Add(Me.Combo_フォント)
        Me.Controls.Add(Me.Bt_作成前確認)
        Me.Controls.Add(Me.TabCtrl_設定)
        Me.Controls.Add(Me.Pict_図例)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label2)
        Me.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_設定2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "設定"
        CType(Me.Pict_図例, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabP_画像情報.ResumeLayout(False)
        Me.Panel_個別枠.ResumeLayout(False)
        Me.Panel_個別枠.PerformLayout()
        CType(Me.NumUD_書き込み欄幅, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_横個枠, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_横個数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_書き込み欄高さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_縦個枠, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_縦個数, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_画像サイズ.ResumeLayout(False)
        Me.Panel_画像サイズ.PerformLayout()
        CType(Me.NumUD_横, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_線の太さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_縦, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_色.ResumeLayout(False)
        Me.Panel_色.PerformLayout()
        Me.TabP_表示情報.ResumeLayout(False)
        Me.TabP_表示情報.PerformLayout()
        CType(Me.NumUD_書き込み欄, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_回答者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_作成者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_タイトル, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCtrl_設定.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Bt_再読み込み As Button
    Friend WithEvents Combo_フォント As ComboBox
    Friend WithEvents Bt_作成前確認 As Button
    Friend WithEvents Pict_図例 As PictureBox
    Friend WithEvents Label16 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TabP_画像情報 As TabPage
    Friend WithEvents Panel_色 As Panel
    Friend WithEvents Bt_線色 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Bt_前景色 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Bt_背景色 As Button
    Friend WithEvents Label7 As Label
    Friend WithEvents Panel_個別枠 As Panel
    Friend WithEvents NumUD_横個枠 As NumericUpDown
    Friend WithEvents NumUD_横個数 As NumericUpDown
    Friend WithEvents Label12 As Label
    Friend WithEvents NumUD_縦個枠 As NumericUpDown
    Friend WithEvents Label23 As Label
    Friend WithEvents NumUD_縦個数 As NumericUpDown
    Friend WithEvents Label22 As Label
    Friend WithEvents Label13 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents Label17 As Label
    Friend WithEvents Label18 As Label
    Friend WithEvents Panel_画像サイズ As Panel
    Friend WithEvents NumUD_横 As NumericUpDown
    Friend WithEvents NumUD_線の太さ As NumericUpDown
    Friend WithEvents NumUD_縦 As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents TabP_表示情報 As TabPage
    Friend WithEvents Panel_書き込み内容 As Panel
    Friend WithEvents Bt_初期化 As Button
    Friend WithEvents Label15 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Chk_書き込み欄 As CheckBox
    Friend WithEvents Chk_回答者名 As CheckBox
    Friend WithEvents Chk_タイトル As CheckBox
    Friend WithEvents NumUD_書き込み欄 As NumericUpDown
    Friend WithEvents Chk_作成者名 As CheckBox
    Friend WithEvents NumUD_回答者名 As NumericUpDown
    Friend WithEvents NumUD_作成者名 As NumericUpDown
    Friend WithEvents NumUD_タイトル As NumericUpDown
    Friend WithEvents Text_作成者名 As TextBox
    Friend WithEvents Text_タイトル As TextBox
    Friend WithEvents TabCtrl_設定 As TabControl
    Friend WithEvents NumUD_書き込み欄幅 As NumericUpDown
    Friend WithEvents Label28 As Label
    Friend WithEvents NumUD_書き込み欄高さ As NumericUpDown
    Friend WithEvents Label27 As Label
    Friend WithEvents Label26 As Label
    Friend WithEvents Label25 As Label
    Friend WithEvents Label24 As Label
    Friend WithEvents Bt_枠背景 As Button
    Friend WithEvents Label29 As Label
    Friend WithEvents ToolTip_説明 As ToolTip
End Class
