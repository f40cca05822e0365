<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class F_作成前確認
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(F_作成前確認))
        Me.Panel_中央 = New System.Windows.Forms.Panel()
        Me.Lab_D点 = New System.Windows.Forms.Label()
        Me.Lab_C点 = New System.Windows.Forms.Label()
        Me.Lab_B点 = New System.Windows.Forms.Label()
        Me.Lab_A点 = New System.Windows.Forms.Label()
        Me.Lab_回答者 = New System.Windows.Forms.Label()
        Me.Lab_作成者 = New System.Windows.Forms.Label()
        Me.Lab_タイトル = New System.Windows.Forms.Label()
        Me.Pict_画像 = New System.Windows.Forms.PictureBox()
        Me.Panel_下部 = New System.Windows.Forms.Panel()
        Me.Bt_作成 = New System.Windows.Forms.Button()
        Me.Panel_中央.SuspendLayout()
        CType(Me.Pict_画像, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_下部.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel_中央
        '
        Me.Panel_中央.AutoScroll = True
        Me.Panel_中央.Controls.Add(Me.Lab_D点)
        Me.Panel_中央.Controls.Add(Me.Lab_C点)
        Me.Panel_中央.Controls.Add(Me.Lab_B点)
        Me.Panel_中央.Controls.Add(Me.Lab_A点)
        Me.Panel_中央.Controls.Add(Me.Lab_回答者)
        Me.Panel_中央.Controls.Add(Me.Lab_作成者)
        Me.Panel_中央.Controls.Add(Me.Lab_タイトル)
        Me.Panel_中央.Controls.Add(Me.Pict_画像)
        Me.Panel_中央.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel_中央.Location = New System.Drawing.Point(0, 0)
        Me.Panel_中央.Name = "Panel_中央"
        Me.Panel_中央.Size = New System.Drawing.Size(698, 458)
        Me.Panel_中央.TabIndex = 0
        '
        'Lab_D点
        '
        Me.Lab_D点.AutoSize = True
        Me.Lab_D点.BackColor = System.Drawing.Color.Transparent
        Me.Lab_D点.Location = New System.Drawing.Point(315, 135)
        Me.Lab_D点.Name = "Lab_D点"
        Me.Lab_D点.Size = New System.Drawing.Size(34, 21)
        Me.Lab_D点.TabIndex = 1
        Me.Lab_D点.Text = "D点"
        Me.Lab_D点.Visible = False
        '
        'Lab_C点
        '
        Me.Lab_C点.AutoSize = True
        Me.Lab_C点.BackColor = System.Drawing.Color.Transparent
        Me.Lab_C点.Location = New System.Drawing.Point(315, 114)
        Me.Lab_C点.Name = "Lab_C点"
        Me.Lab_C点.Size = New System.Drawing.Size(33, 21)
        Me.Lab_C点.TabIndex = 1
        Me.Lab_C点.Text = "C点"
        Me.Lab_C点.Visible = False
        '
        'Lab_B点
        '
        Me.Lab_B点.AutoSize = True
        Me.Lab_B点.BackColor = System.Drawing.Color.Transparent
        Me.Lab_B点.Location = New System.Drawing.Point(315, 93)
        Me.Lab_B点.Name = "Lab_B点"
        Me.Lab_B点.Size = New System.Drawing.Size(33, 21)
        Me.Lab_B点.TabIndex = 1
        Me.Lab_B点.Text = "B点"
        Me.Lab_B点.Visible = False
        '
        'Lab_A点
        '
        Me.Lab_A点.AutoSize = True
        Me.Lab_A点.BackColor = System.Drawing.Color.Transparent
        Me.Lab_A点.Location = New System.Drawing.Point(315, 72)
        Me.Lab_A点.Name = "Lab_A点"
        Me.Lab_A点.Size = New System.Drawing.Size(33, 21)
        Me.Lab_A点.TabIndex = 1
        Me.Lab_A点.Text = "A点"
        Me.Lab_A点.Visible = False
        '
        'Lab_回答者
        '
        Me.Lab_回答者.AutoSize = True
        Me.Lab_回答者.Location = New System.Drawing.Point(315, 51)
        Me.Lab_回答者.Name = "Lab_回答者"
        Me.Lab_回答者.Size = New System.Drawing.Size(52, 21)
        Me.Lab_回答者.TabIndex = 1
        Me.Lab_回答者.Text = "回答者"
        Me.Lab_回答者.Visible = False
        '
        'Lab_作成者
        '
        Me.Lab_作成者.AutoSize = True
        Me.Lab_作成者.Location = New System.Drawing.Point(315, 30)
        Me.Lab_作成者.Name = "Lab_作成者"
        Me.Lab_作成者.Size = New System.Drawing.Size(52, 21)
        Me.Lab_作成者.TabIndex = 1
        Me.Lab_作成者.Text = "作成者"
        Me.Lab_作成者.Visible = False
        '
        'Lab_タイトル
        '
        Me.Lab_タイトル.AutoSize = True
        Me.Lab_タイトル.Location = New System.Drawing.Point(315, 9)
        Me.Lab_タイトル.Name = "Lab_タイトル"
        Me.Lab_タイトル.Size = New System.Drawing.Size(66, 21)
        Me.Lab_タイトル.TabIndex = 1
        Me.Lab_タイトル.Text = "タイトル"
        Me.Lab_タイトル.Visible = False
        '
        'Pict_画像
        '
        Me.Pict_画像.Location = New System.Drawing.Point(0, 3)
        Me.Pict_画像.Name = "Pict_画像"
        Me.Pict_画像.Size = New System.Drawing.Size(300, 300)
        Me.Pict_画像.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.Pict_画像.TabIndex = 0
        Me.Pict_画像.TabStop = False
        '
        'Panel_下部
        '
        Me.Panel_下部.BackColor = System.Drawing.SystemColors.ActiveCaption
        Me.Panel_下部.Controls.Add(Me.Bt_作成)
        Me.Panel_下部.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel_下部.Location = New System.Drawing.Point(0, 458)
        Me.Panel_下部.Name = "Panel_下部"
        Me.Panel_下部.Size = New System.Drawing.Size(698, 47)
        Me.Panel_下部.TabIndex = 1
        '
        'Bt_作成
        '
        Me.Bt_作成.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Bt_作成.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bt_作成.Location = New System.Drawing.Point(22, 3)
        Me.Bt_作成.Name = "Bt_作成"
        Me.Bt_作成.Size = New System.Drawing.Size(175, 39)
        Me.Bt_作成.TabIndex = 0
        Me.Bt_作成.Text = "作成"
        Me.Bt_作成.UseVisualStyleBackColor = False
        '
        'F_作成前確認
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.ClientSize = New System.Drawing.Size(698, 505)
        Me.Controls.Add(Me.Panel_中央)
        Me.Controls.Add(Me.Panel_下部)
        Me.Font = New System.Drawing.Font("メイリオ", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimumSize = New System.Drawing.Size(240, 200)
        Me.Name = "F_作成前確認"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "作成前確認"
        Me.Panel_中央.ResumeLayout(False)
        Me.Panel_中央.PerformLayout()
        CType(Me.Pict_画像, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_下部.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Panel_中央 As Panel
    Friend WithEvents Pict_画像 As PictureBox
    Friend WithEvents Panel_下部 As Panel
    Friend WithEvents Bt_作成 As Button
    Friend WithEvents Lab_タイトル As Label
    Friend WithEvents Lab_D点 As Label
    Friend WithEvents Lab_C点 As Label
    Friend WithEvents Lab_B点 As Label
    Friend WithEvents Lab_A点 As Label
    Friend WithEvents Lab_回答者 As Label
    Friend WithEvents Lab_作成者 As Label
End Class
