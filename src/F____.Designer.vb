<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_メイン
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_メイン))
        Me.Bt_テンプレ十字 = New System.Windows.Forms.Button()
        Me.Bt_テンプレ散布図 = New System.Windows.Forms.Button()
        Me.Bt_テンプレ枠 = New System.Windows.Forms.Button()
        Me.Pict_十字 = New System.Windows.Forms.PictureBox()
        Me.Pict_散布図式 = New System.Windows.Forms.PictureBox()
        Me.Pict_枠 = New System.Windows.Forms.PictureBox()
        Me.SS_ツールバー = New System.Windows.Forms.StatusStrip()
        Me.TSSLab_リンク = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolTip_説明 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.Pict_十字, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pict_散布図式, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pict_枠, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SS_ツールバー.SuspendLayout()
        Me.SuspendLayout()
        '
        'Bt_テンプレ十字
        '
        Me.Bt_テンプレ十字.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bt_テンプレ十字.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_テンプレ十字.Location = New System.Drawing.Point(26, 38)
        Me.Bt_テンプレ十字.Name = "Bt_テンプレ十字"
        Me.Bt_テンプレ十字.Size = New System.Drawing.Size(264, 76)
        Me.Bt_テンプレ十字.TabIndex = 0
        Me.Bt_テンプレ十字.Text = "十字型テンプレート"
        Me.Bt_テンプレ十字.UseVisualStyleBackColor = False
        '
        'Bt_テンプレ散布図
        '
        Me.Bt_テンプレ散布図.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Bt_テンプレ散布図.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_テンプレ散布図.Location = New System.Drawing.Point(26, 154)
        Me.Bt_テンプレ散布図.Name = "Bt_テンプレ散布図"
        Me.Bt_テンプレ散布図.Size = New System.Drawing.Size(264, 76)
        Me.Bt_テンプレ散布図.TabIndex = 1
        Me.Bt_テンプレ散布図.Text = "散布図型テンプレート"
        Me.Bt_テンプレ散布図.UseVisualStyleBackColor = False
        '
        'Bt_テンプレ枠
        '
        Me.Bt_テンプレ枠.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bt_テンプレ枠.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_テンプレ枠.Location = New System.Drawing.Point(26, 270)
        Me.Bt_テンプレ枠.Name = "Bt_テンプレ枠"
        Me.Bt_テンプレ枠.Size = New System.Drawing.Size(264, 76)
        Me.Bt_テンプレ枠.TabIndex = 2
        Me.Bt_テンプレ枠.Text = "枠型テンプレート"
        Me.Bt_テンプレ枠.UseVisualStyleBackColor = False
        '
        'Pict_十字
        '
        Me.Pict_十字.Image = CType(resources.GetObject("Pict_十字.Image"), System.Drawing.Image)
        Me.Pict_十字.Location = New System.Drawing.Point(310, 22)
        Me.Pict_十字.Name = "Pict_十字"
        Me.Pict_十字.Size = New System.Drawing.Size(146, 108)
        Me.Pict_十字.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pict_十字.TabIndex = 1
        Me.Pict_十字.TabStop = False
        '
        'Pict_散布図式
        '
        Me.Pict_散布図式.Image = CType(resources.GetObject("Pict_散布図式.Image"), System.Drawing.Image)
        Me.Pict_散布図式.Location = New System.Drawing.Point(310, 138)
        Me.Pict_散布図式.Name = "Pict_散布図式"
        Me.Pict_散布図式.Size = New System.Drawing.Size(146, 108)
        Me.Pict_散布図式.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pict_散布図式.TabIndex = 1
        Me.Pict_散布図式.TabStop = False
        '
        'Pict_枠
        '
        Me.Pict_枠.Image = CType(resources.GetObject("Pict_枠.Image"), System.Drawing.Image)
        Me.Pict_枠.Location = New System.Drawing.Point(310, 254)
        Me.Pict_枠.Name = "Pict_枠"
        Me.Pict_枠.Size = New System.Drawing.Size(146, 108)
        Me.Pict_枠.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.Pict_枠.TabIndex = 1
        Me.Pict_枠.TabStop = False
        '
        'SS_ツールバー
        '
        Me.SS_ツールバー.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TSSLab_リンク})
        Me.SS_ツールバー.Location = New System.Drawing.Point(0, 377)
        Me.SS_ツールバー.Name = "SS_ツールバー"
        Me.SS_ツールバー.Size = New System.Drawing.Size(483, 22)
        Me.SS_ツールバー.SizingGrip = False
        Me.SS_ツールバー.TabIndex = 3
        Me.SS_ツールバー.Text = "SS_下部"
        '
        'TSSLab_リンク
        '
        Me.TSSLab_リンク.IsLink = True
        Me.TSSLab_リンク.Name = "TSSLab_リンク"
        Me.TSSLab_リンク.Size = New System.Drawing.Size(289, 17)
        Me.TSSLab_リンク.Tag = "https://www.google.co.jp/"
        Me.TSSLab_リンク.Text = "開発ノート：http://devnotes.example/"
        '
        'F_メイン
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(483, 399)
        Me.Controls.Add(Me.SS_ツールバー)
        Me.Controls.Add(Me.Pict_枠)
        Me.Controls.Add(Me.Pict_散布図式)
        Me.Controls.Add(Me.Pict_十字)
        Me.Controls.Add(Me.Bt_テンプレ枠)
        Me.Controls.Add(Me.Bt_テンプレ散布図)
        Me.Controls.Add(Me.Bt_テンプレ十字)
        Me.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "F_メイン"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "テンプレートメーカー"
        CType(Me.Pict_十字, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pict_散布図式, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pict_枠, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SS_ツールバー.ResumeLayout(False)
        Me.SS_ツールバー.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Bt_テンプレ十字 As Button
    Friend WithEvents Bt_テンプレ散布図 As Button
    Friend WithEvents Bt_テンプレ枠 As Button
    Friend WithEvents Pict_十字 As PictureBox
    Friend WithEvents Pict_散布図式 As PictureBox
    Friend WithEvents Pict_枠 As PictureBox
    Friend WithEvents SS_ツールバー As StatusStrip
    Friend WithEvents TSSLab_リンク As ToolStripStatusLabel
    Friend WithEvents ToolTip_説明 As ToolTip
End Class
