<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class F_設定1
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_設定1))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabCtrl_設定 = New System.Windows.Forms.TabControl()
        Me.TabP_表示情報 = New System.Windows.Forms.TabPage()
        Me.Bt_初期化 = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Chk_D点 = New System.Windows.Forms.CheckBox()
        Me.Chk_C点 = New System.Windows.Forms.CheckBox()
        Me.Chk_B点 = New System.Windows.Forms.CheckBox()
        Me.Chk_A点 = New System.Windows.Forms.CheckBox()
        Me.Chk_回答者名 = New System.Windows.Forms.CheckBox()
        Me.Chk_タイトル = New System.Windows.Forms.CheckBox()
        Me.Chk_作成者名 = New System.Windows.Forms.CheckBox()
        Me.NumUD_回答者名 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_作成者名 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_D点 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_C点 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_B点 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_A点 = New System.Windows.Forms.NumericUpDown()
        Me.NumUD_タイトル = New System.Windows.Forms.NumericUpDown()
        Me.Text_作成者名 = New System.Windows.Forms.TextBox()
        Me.Text_D点 = New System.Windows.Forms.TextBox()
        Me.Text_C点 = New System.Windows.Forms.TextBox()
        Me.Text_B点 = New System.Windows.Forms.TextBox()
        Me.Text_A点 = New System.Windows.Forms.TextBox()
        Me.Text_タイトル = New System.Windows.Forms.TextBox()
        Me.TabP_画像情報 = New System.Windows.Forms.TabPage()
        Me.Panel_十字 = New System.Windows.Forms.Panel()
        Me.Chk_十字 = New System.Windows.Forms.CheckBox()
        Me.NumUD_十字太さ = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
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
        Me.Bt_線色 = New System.Windows.Forms.Button()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Bt_前景色 = New System.Windows.Forms.Button()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Bt_背景色 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Bt_作成前確認 = New System.Windows.Forms.Button()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Combo_フォント = New System.Windows.Forms.ComboBox()
        Me.Pict_図例 = New System.Windows.Forms.PictureBox()
        Me.Bt_再読み込み = New System.Windows.Forms.Button()
        Me.TabCtrl_設定.SuspendLayout()
        Me.TabP_表示情報.SuspendLayout()
        CType(Me.NumUD_回答者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_作成者名, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_D点, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_C点, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_B点, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_A点, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_タイトル, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabP_画像情報.SuspendLayout()
        Me.Panel_十字.SuspendLayout()
        CType(Me.NumUD_十字太さ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_画像サイズ.SuspendLayout()
        CType(Me.NumUD_横, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_線の太さ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NumUD_縦, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_色.SuspendLayout()
        CType(Me.Pict_図例, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(508, 17)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 21)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "完成図例"
        '
        'TabCtrl_設定
        '
        Me.TabCtrl_設定.Controls.Add(Me.TabP_表示情報)
        Me.TabCtrl_設定.Controls.Add(Me.TabP_画像情報)
        Me.TabCtrl_設定.Location = New System.Drawing.Point(12, 60)
        Me.TabCtrl_設定.Name = "TabCtrl_設定"
        Me.TabCtrl_設定.SelectedIndex = 0
        Me.TabCtrl_設定.Size = New System.Drawing.Size(488, 378)
        Me.TabCtrl_設定.TabIndex = 2
        '
        'TabP_表示情報
        '
        Me.TabP_表示情報.Controls.Add(Me.Bt_初期化)
        Me.TabP_表示情報.Controls.Add(Me.Label15)
        Me.TabP_表示情報.Controls.Add(Me.Label14)
        Me.TabP_表示情報.Controls.Add(Me.Chk_D点)
        Me.TabP_表示情報.Controls.Add(Me.Chk_C点)
        Me.TabP_表示情報.Controls.Add(Me.Chk_B点)
        Me.TabP_表示情報.Controls.Add(Me.Chk_A点)
        Me.TabP_表示情報.Controls.Add(Me.Chk_回答者名)
        Me.TabP_表示情報.Controls.Add(Me.Chk_タイトル)
        Me.TabP_表示情報.Controls.Add(Me.Chk_作成者名)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_回答者名)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_作成者名)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_D点)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_C点)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_B点)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_A点)
        Me.TabP_表示情報.Controls.Add(Me.NumUD_タイトル)
        Me.TabP_表示情報.Controls.Add(Me.Text_作成者名)
        Me.TabP_表示情報.Controls.Add(Me.Text_D点)
        Me.TabP_表示情報.Controls.Add(Me.Text_C点)
        Me.TabP_表示情報.Controls.Add(Me.Text_B点)
        Me.TabP_表示情報.Controls.Add(Me.Text_A点)
        Me.TabP_表示情報.Controls.Add(Me.Text_タイトル)
        Me.TabP_表示情報.Location = New System.Drawing.Point(4, 29)
        Me.TabP_表示情報.Name = "TabP_表示情報"
        Me.TabP_表示情報.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP_表示情報.Size = New System.Drawing.Size(480, 345)
        Me.TabP_表示情報.TabIndex = 0
        Me.TabP_表示情報.Text = "表示情報"
        Me.TabP_表示情報.UseVisualStyleBackColor = True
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
        Me.Label14.Text = "対象の位置に表示する文字列を設定" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "（チェ" &
    "ックを入れる＝対象を表示する）"
        '
        'Chk_D点
        '
        Me.Chk_D点.Checked = True
        Me.Chk_D点.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_D点.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_D点.Location = New System.Drawing.Point(10, 297)
        Me.Chk_D点.Name = "Chk_D点"
        Me.Chk_D点.Size = New System.Drawing.Size(85, 25)
        Me.Chk_D点.TabIndex = 18
        Me.Chk_D点.Text = "D点"
        Me.Chk_D点.UseVisualStyleBackColor = True
        '
        'Chk_C点
        '
        Me.Chk_C点.Checked = True
        Me.Chk_C点.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_C点.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_C点.Location = New System.Drawing.Point(10, 264)
        Me.Chk_C点.Name = "Chk_C点"
        Me.Chk_C点.Size = New System.Drawing.Size(85, 25)
        Me.Chk_C点.TabIndex = 15
        Me.Chk_C点.Text = "C点"
        Me.Chk_C点.UseVisualStyleBackColor = True
        '
        'Chk_B点
        '
        Me.Chk_B点.Checked = True
        Me.Chk_B点.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_B点.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_B点.Location = New System.Drawing.Point(10, 231)
        Me.Chk_B点.Name = "Chk_B点"
        Me.Chk_B点.Size = New System.Drawing.Size(85, 25)
        Me.Chk_B点.TabIndex = 12
        Me.Chk_B点.Text = "B点"
        Me.Chk_B点.UseVisualStyleBackColor = True
        '
        'Chk_A点
        '
        Me.Chk_A点.Checked = True
        Me.Chk_A点.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_A点.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_A点.Location = New System.Drawing.Point(10, 198)
        Me.Chk_A点.Name = "Chk_A点"
        Me.Chk_A点.Size = New System.Drawing.Size(85, 25)
        Me.Chk_A点.TabIndex = 9
        Me.Chk_A点.Text = "A点"
        Me.Chk_A点.UseVisualStyleBackColor = True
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
        'NumUD_D点
        '
        Me.NumUD_D点.DecimalPlaces = 1
        Me.NumUD_D点.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_D点.Location = New System.Drawing.Point(403, 296)
        Me.NumUD_D点.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumUD_D点.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_D点.Name = "NumUD_D点"
        Me.NumUD_D点.Size = New System.Drawing.Size(55, 27)
        Me.NumUD_D点.TabIndex = 20
        Me.NumUD_D点.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_D点.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumUD_C点
        '
        Me.NumUD_C点.DecimalPlaces = 1
        Me.NumUD_C点.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_C点.Location = New System.Drawing.Point(403, 263)
        Me.NumUD_C点.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumUD_C点.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_C点.Name = "NumUD_C点"
        Me.NumUD_C点.Size = New System.Drawing.Size(55, 27)
        Me.NumUD_C点.TabIndex = 17
        Me.NumUD_C点.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_C点.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumUD_B点
        '
        Me.NumUD_B点.DecimalPlaces = 1
        Me.NumUD_B点.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_B点.Location = New System.Drawing.Point(403, 230)
        Me.NumUD_B点.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumUD_B点.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_B点.Name = "NumUD_B点"
        Me.NumUD_B点.Size = New System.Drawing.Size(55, 27)
        Me.NumUD_B点.TabIndex = 14
        Me.NumUD_B点.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_B点.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'NumUD_A点
        '
        Me.NumUD_A点.DecimalPlaces = 1
        Me.NumUD_A点.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_A点.Location = New System.Drawing.Point(403, 197)
        Me.NumUD_A点.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.NumUD_A点.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_A点.Name = "NumUD_A点"
        Me.NumUD_A点.Size = New System.Drawing.Size(55, 27)
        Me.NumUD_A点.TabIndex = 11
        Me.NumUD_A点.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_A点.Value = New Decimal(New Integer() {10, 0, 0, 0})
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
        'Text_D点
        '
        Me.Text_D点.Location = New System.Drawing.Point(97, 296)
        Me.Text_D点.Name = "Text_D点"
        Me.Text_D点.Size = New System.Drawing.Size(298, 27)
        Me.Text_D点.TabIndex = 19
        '
        'Text_C点
        '
        Me.Text_C点.Location = New System.Drawing.Point(97, 263)
        Me.Text_C点.Name = "Text_C点"
        Me.Text_C点.Size = New System.Drawing.Size(298, 27)
        Me.Text_C点.TabIndex = 16
        '
        'Text_B点
        '
        Me.Text_B点.Location = New System.Drawing.Point(97, 230)
        Me.Text_B点.Name = "Text_B点"
        Me.Text_B点.Size = New System.Drawing.Size(298, 27)
        Me.Text_B点.TabIndex = 13
        '
        'Text_A点
        '
        Me.Text_A点.Location = New System.Drawing.Point(97, 197)
        Me.Text_A点.Name = "Text_A点"
        Me.Text_A点.Size = New System.Drawing.Size(298, 27)
        Me.Text_A点.TabIndex = 10
        '
        'Text_タイトル
        '
        Me.Text_タイトル.Location = New System.Drawing.Point(97, 77)
        Me.Text_タイトル.Name = "Text_タイトル"
        Me.Text_タイトル.Size = New System.Drawing.Size(298, 27)
        Me.Text_タイトル.TabIndex = 2
        '
        'TabP_画像情報
        '
        Me.TabP_画像情報.Controls.Add(Me.Panel_十字)
        Me.TabP_画像情報.Controls.Add(Me.Panel_画像サイズ)
        Me.TabP_画像情報.Location = New System.Drawing.Point(4, 29)
        Me.TabP_画像情報.Name = "TabP_画像情報"
        Me.TabP_画像情報.Padding = New System.Windows.Forms.Padding(3)
        Me.TabP_画像情報.Size = New System.Drawing.Size(480, 345)
        Me.TabP_画像情報.TabIndex = 1
        Me.TabP_画像情報.Text = "画像情報"
        Me.TabP_画像情報.UseVisualStyleBackColor = True
        '
        'Panel_十字
        '
        Me.Panel_十字.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel_十字.Controls.Add(Me.Chk_十字)
        Me.Panel_十字.Controls.Add(Me.NumUD_十字太さ)
        Me.Panel_十字.Controls.Add(Me.Label13)
        Me.Panel_十字.Controls.Add(Me.Label12)
        Me.Panel_十字.Location = New System.Drawing.Point(13, 134)
        Me.Panel_十字.Name = "Panel_十字"
        Me.Panel_十字.Size = New System.Drawing.Size(454, 90)
        Me.Panel_十字.TabIndex = 1
        '
        'Chk_十字
        '
        Me.Chk_十字.AutoSize = True
        Me.Chk_十字.Checked = True
        Me.Chk_十字.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk_十字.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chk_十字.Location = New System.Drawing.Point(9, 12)
        Me.Chk_十字.Name = "Chk_十字"
        Me.Chk_十字.Size = New System.Drawing.Size(113, 25)
        Me.Chk_十字.TabIndex = 0
        Me.Chk_十字.Text = "十字線を表示"
        Me.Chk_十字.UseVisualStyleBackColor = True
        '
        'NumUD_十字太さ
        '
        Me.NumUD_十字太さ.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.NumUD_十字太さ.Location = New System.Drawing.Point(106, 43)
        Me.NumUD_十字太さ.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.NumUD_十字太さ.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NumUD_十字太さ.Name = "NumUD_十字太さ"
        Me.NumUD_十字太さ.Size = New System.Drawing.Size(84, 27)
        Me.NumUD_十字太さ.TabIndex = 1
        Me.NumUD_十字太さ.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NumUD_十字太さ.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(195, 49)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(49, 21)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "Pixcel"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(21, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(80, 21)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "十字の太さ"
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
        Me.Panel_色.Controls.Add(Me.Bt_線色)
        Me.Panel_色.Controls.Add(Me.Label9)
        Me.Panel_色.Controls.Add(Me.Bt_前景色)
        Me.Panel_色.Controls.Add(Me.Label8)
        Me.Panel_色.Controls.Add(Me.Bt_背景色)
        Me.Panel_色.Controls.Add(Me.Label7)
        Me.Panel_色.Location = New System.Drawing.Point(508, 303)
        Me.Panel_色.Name = "Panel_色"
        Me.Panel_色.Size = New System.Drawing.Size(338, 65)
        Me.Panel_色.TabIndex = 2
        '
        'Bt_線色
        '
        Me.Bt_線色.BackColor = System.Drawing.Color.Black
        Me.Bt_線色.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_線色.Location = New System.Drawing.Point(280, 10)
        Me.Bt_線色.Name = "Bt_線色"
        Me.Bt_線色.Size = New System.Drawing.Size(52, 46)
        Me.Bt_線色.TabIndex = 8
        Me.Bt_線色.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(240, 10)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 21)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "線色"
        '
        'Bt_前景色
        '
        Me.Bt_前景色.BackColor = System.Drawing.Color.Black
        Me.Bt_前景色.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_前景色.Location = New System.Drawing.Point(176, 10)
        Me.Bt_前景色.Name = "Bt_前景色"
        Me.Bt_前景色.Size = New System.Drawing.Size(52, 46)
        Me.Bt_前景色.TabIndex = 7
        Me.Bt_前景色.UseVisualStyleBackColor = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(122, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(52, 21)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "前景色"
        '
        'Bt_背景色
        '
        Me.Bt_背景色.BackColor = System.Drawing.Color.White
        Me.Bt_背景色.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_背景色.Location = New System.Drawing.Point(57, 10)
        Me.Bt_背景色.Name = "Bt_背景色"
        Me.Bt_背景色.Size = New System.Drawing.Size(52, 46)
        Me.Bt_背景色.TabIndex = 6
        Me.Bt_背景色.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(4, 10)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(52, 21)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "背景色"
        '
        'Bt_作成前確認
        '
        Me.Bt_作成前確認.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bt_作成前確認.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_作成前確認.Location = New System.Drawing.Point(508, 378)
        Me.Bt_作成前確認.Name = "Bt_作成前確認"
        Me.Bt_作成前確認.Size = New System.Drawing.Size(338, 56)
        Me.Bt_作成前確認.TabIndex = 3
        Me.Bt_作成前確認.Text = "作成前確認"
        Me.Bt_作成前確認.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 17)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(66, 21)
        Me.Label16.TabIndex = 0
        Me.Label16.Text = "フォント"
        '
        'Combo_フォント
        '
        Me.Combo_フォント.FormattingEnabled = True
        Me.Combo_フォント.Location = New System.Drawing.Point(84, 14)
        Me.Combo_フォント.Name = "Combo_フォント"
        Me.Combo_フォント.Size = New System.Drawing.Size(253, 28)
        Me.Combo_フォント.TabIndex = 0
        '
        'Pict_図例
        '
        Me.Pict_図例.Location = New System.Drawing.Point(508, 41)
        Me.Pict_図例.Name = "Pict_図例"
        Me.Pict_図例.Size = New System.Drawing.Size(338, 256)
        Me.Pict_図例.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pict_図例.TabIndex = 2
        Me.Pict_図例.TabStop = False
        '
        'Bt_再読み込み
        '
        Me.Bt_再読み込み.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_再読み込み.Location = New System.Drawing.Point(345, 14)
        Me.Bt_再読み込み.Name = "Bt_再読み込み"
        Me.Bt_再読み込み.Size = New System.Drawing.Size(94, 28)
        Me.Bt_再読み込み.TabIndex = 1
        Me.Bt_再読み込み.Text = "再読み込み"
        Me.Bt_再読み込み.UseVisualStyleBackColor = True
        '
        'F_設定1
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
        Me.Name = "F_設定1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "設定"
        Me.TabCtrl_設定.ResumeLayout(False)
        Me.TabP_表示情報.ResumeLayout(False)
        Me.TabP_表示情報.PerformLayout()
        CType(Me.NumUD_回答者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_作成者名, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_D点, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_C点, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_B点, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_A点, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_タイトル, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabP_画像情報.ResumeLayout(False)
        Me.Panel_十字.ResumeLayout(False)
        Me.Panel_十字.PerformLayout()
        CType(Me.NumUD_十字太さ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_画像サイズ.ResumeLayout(False)
        Me.Panel_画像サイズ.PerformLayout()
        CType(Me.NumUD_横, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_線の太さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NumUD_縦, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_色.ResumeLayout(False)
        Me.Panel_色.PerformLayout()
        CType(Me.Pict_図例, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Pict_図例 As PictureBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TabCtrl_設定 As TabControl
    Friend WithEvents TabP_表示情報 As TabPage
    Friend WithEvents Chk_D点 As CheckBox
    Friend WithEvents Chk_C点 As CheckBox
    Friend WithEvents Chk_B点 As CheckBox
    Friend WithEvents Chk_A点 As CheckBox
    Friend WithEvents Chk_回答者名 As CheckBox
    Friend WithEvents Chk_タイトル As CheckBox
    Friend WithEvents Chk_作成者名 As CheckBox
    Friend WithEvents NumUD_作成者名 As NumericUpDown
    Friend WithEvents NumUD_D点 As NumericUpDown
    Friend WithEvents NumUD_C点 As NumericUpDown
    Friend WithEvents NumUD_B点 As NumericUpDown
    Friend WithEvents NumUD_A点 As NumericUpDown
    Friend WithEvents NumUD_タイトル As NumericUpDown
    Friend WithEvents Text_作成者名 As TextBox
    Friend WithEvents Text_D点 As TextBox
    Friend WithEvents Text_C点 As TextBox
    Friend WithEvents Text_B点 As TextBox
    Friend WithEvents Text_A点 As TextBox
    Friend WithEvents Text_タイトル As TextBox
    Friend WithEvents TabP_画像情報 As TabPage
    Friend WithEvents Chk_十字 As CheckBox
    Friend WithEvents NumUD_横 As NumericUpDown
    Friend WithEvents NumUD_縦 As NumericUpDown
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label1 As Label
    Friend WithEvents Panel_十字 As Panel
    Friend WithEvents NumUD_十字太さ As NumericUpDown
    Friend WithEvents Label13 As Label
    Friend WithEvents Label12 As Label
    Friend WithEvents Panel_画像サイズ As Panel
    Friend WithEvents NumUD_線の太さ As NumericUpDown
    Friend WithEvents Label11 As Label
    Friend WithEvents Label10 As Label
    Friend WithEvents Label14 As Label
    Friend WithEvents Panel_色 As Panel
    Friend WithEvents Label15 As Label
    Friend WithEvents Bt_作成前確認 As Button
    Friend WithEvents Label16 As Label
    Friend WithEvents Combo_フォント As ComboBox
    Friend WithEvents NumUD_回答者名 As NumericUpDown
    Friend WithEvents Bt_再読み込み As Button
    Friend WithEvents Bt_初期化 As Button
    Friend WithEvents Bt_線色 As Button
    Friend WithEvents Label9 As Label
    Friend WithEvents Bt_前景色 As Button
    Friend WithEvents Label8 As Label
    Friend WithEvents Bt_背景色 As Button
    Friend WithEvents Label7 As Label
End Class
