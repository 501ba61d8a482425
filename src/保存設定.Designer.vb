<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 保存設定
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(保存設定))
        Me.RadioButton_ROM_TITLE = New System.Windows.Forms.RadioButton()
        Me.RadioButton_DB_TITLE = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton_MSG_OFF = New System.Windows.Forms.RadioButton()
        Me.RadioButton_MSG_ON = New System.Windows.Forms.RadioButton()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.CheckBox_EEPクロック = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton_ROM_TITLE
        '
        Me.RadioButton_ROM_TITLE.AutoSize = True
        Me.RadioButton_ROM_TITLE.Checked = True
        Me.RadioButton_ROM_TITLE.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_ROM_TITLE.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton_ROM_TITLE.Name = "RadioButton_ROM_TITLE"
        Me.RadioButton_ROM_TITLE.Size = New System.Drawing.Size(149, 16)
        Me.RadioButton_ROM_TITLE.TabIndex = 0
        Me.RadioButton_ROM_TITLE.TabStop = True
        Me.RadioButton_ROM_TITLE.Text = "ROM TITLE名で保存する"
        Me.RadioButton_ROM_TITLE.UseVisualStyleBackColor = True
        '
        'RadioButton_DB_TITLE
        '
        Me.RadioButton_DB_TITLE.AutoSize = True
        Me.RadioButton_DB_TITLE.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.RadioButton_DB_TITLE.Location = New System.Drawing.Point(6, 40)
        Me.RadioButton_DB_TITLE.Name = "RadioButton_DB_TITLE"
        Me.RadioButton_DB_TITLE.Size = New System.Drawing.Size(143, 16)
        Me.RadioButton_DB_TITLE.TabIndex = 0
        Me.RadioButton_DB_TITLE.Text = "DB TITLE名で保存する"
        Me.RadioButton_DB_TITLE.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton_ROM_TITLE)
        Me.GroupBox1.Controls.Add(Me.RadioButton_DB_TITLE)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(421, 63)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "ファイル保存名"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.RadioButton_MSG_OFF)
        Me.GroupBox2.Controls.Add(Me.RadioButton_MSG_ON)
        Me.GroupBox2.Location = New System.Drawing.Point(12, 81)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(421, 89)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "SRAM/FRAM 読書時の電源/ダイオードスイッチ ON/OFF メッセージ"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 59)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(410, 24)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "※SRAM/FRAMの読書は電源/ダイオードスイッチを「③ダイオードOFF」にしてください。" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "　読書完了後は「①ダイオードON」にしてください。"
        '
        'RadioButton_MSG_OFF
        '
        Me.RadioButton_MSG_OFF.AutoSize = True
        Me.RadioButton_MSG_OFF.Location = New System.Drawing.Point(6, 40)
        Me.RadioButton_MSG_OFF.Name = "RadioButton_MSG_OFF"
        Me.RadioButton_MSG_OFF.Size = New System.Drawing.Size(76, 16)
        Me.RadioButton_MSG_OFF.TabIndex = 0
        Me.RadioButton_MSG_OFF.Text = "表示しない"
        Me.RadioButton_MSG_OFF.UseVisualStyleBackColor = True
        '
        'RadioButton_MSG_ON
        '
        Me.RadioButton_MSG_ON.AutoSize = True
        Me.RadioButton_MSG_ON.Checked = True
        Me.RadioButton_MSG_ON.Location = New System.Drawing.Point(6, 18)
        Me.RadioButton_MSG_ON.Name = "RadioButton_MSG_ON"
        Me.RadioButton_MSG_ON.Size = New System.Drawing.Size(66, 16)
        Me.RadioButton_MSG_ON.TabIndex = 0
        Me.RadioButton_MSG_ON.TabStop = True
        Me.RadioButton_MSG_ON.Text = "表示する"
        Me.RadioButton_MSG_ON.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.CheckBox_EEPクロック)
        Me.GroupBox3.Location = New System.Drawing.Point(12, 176)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(421, 74)
        Me.GroupBox3.TabIndex = 3
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "EEP-ROM 読み込み クロック"
        '
        'CheckBox_EEPクロック
        '
        Me.CheckBox_EEPクロック.AutoSize = True
        Me.CheckBox_EEPクロック.Location = New System.Drawing.Point(8, 18)
        Me.CheckBox_EEPクロック.Name = "CheckBox_EEPクロック"
        Me.CheckBox_EEPクロック.Size = New System.Drawing.Size(102, 16)
        Me.CheckBox_EEPクロック.TabIndex = 0
        Me.CheckBox_EEPクロック.Text = "読み込みクロック"
        Me.CheckBox_EEPクロック.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(6, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(227, 24)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "EEP-ROMの読み込みが、正常でない場合は、" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "「読み込みクロック」にチェックを入れてください"
        '
        '保存設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(443, 261)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "保存設定"
        Me.Text = "設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadioButton_ROM_TITLE As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_DB_TITLE As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton_MSG_OFF As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_MSG_ON As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_EEPクロック As System.Windows.Forms.CheckBox
End Class
