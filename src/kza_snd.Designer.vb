<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kza_snd
    Inherits System.Windows.Forms.Form

    'Form はコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
        Me.LBS0 = New System.Windows.Forms.Label()
        Me.TxtS0 = New System.Windows.Forms.TextBox()
        Me.CmdSel0 = New System.Windows.Forms.Button()
        Me.CmdPly0 = New System.Windows.Forms.Button()
        Me.LBS1 = New System.Windows.Forms.Label()
        Me.TxtS1 = New System.Windows.Forms.TextBox()
        Me.CmdSel1 = New System.Windows.Forms.Button()
        Me.CmdPly1 = New System.Windows.Forms.Button()
        Me.LBS2 = New System.Windows.Forms.Label()
        Me.TxtS2 = New System.Windows.Forms.TextBox()
        Me.CmdSel2 = New System.Windows.Forms.Button()
        Me.CmdPly2 = New System.Windows.Forms.Button()
        Me.LBS3 = New System.Windows.Forms.Label()
        Me.TxtS3 = New System.Windows.Forms.TextBox()
        Me.CmdSel3 = New System.Windows.Forms.Button()
        Me.CmdPly3 = New System.Windows.Forms.Button()
        Me.LBS4 = New System.Windows.Forms.Label()
        Me.TxtS4 = New System.Windows.Forms.TextBox()
        Me.CmdSel4 = New System.Windows.Forms.Button()
        Me.CmdPly4 = New System.Windows.Forms.Button()
        Me.CmdUpd = New System.Windows.Forms.Button()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'LBS0
        '
        Me.LBS0.AutoSize = True
        Me.LBS0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBS0.Location = New System.Drawing.Point(15, 24)
        Me.LBS0.Name = "LBS0"
        Me.LBS0.Size = New System.Drawing.Size(67, 15)
        Me.LBS0.TabIndex = 0
        Me.LBS0.Text = "抽選開始"
        '
        'TxtS0
        '
        Me.TxtS0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS0.Location = New System.Drawing.Point(95, 20)
        Me.TxtS0.Name = "TxtS0"
        Me.TxtS0.ReadOnly = True
        Me.TxtS0.Size = New System.Drawing.Size(400, 22)
        Me.TxtS0.TabIndex = 1
        '
        'CmdSel0
        '
        Me.CmdSel0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSel0.Location = New System.Drawing.Point(505, 19)
        Me.CmdSel0.Name = "CmdSel0"
        Me.CmdSel0.Size = New System.Drawing.Size(60, 25)
        Me.CmdSel0.TabIndex = 2
        Me.CmdSel0.Text = "参照"
        Me.ToolTip1.SetToolTip(Me.CmdSel0, "サウンドファイルを選択します。")
        Me.CmdSel0.UseVisualStyleBackColor = True
        '
        'CmdPly0
        '
        Me.CmdPly0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdPly0.Location = New System.Drawing.Point(570, 19)
        Me.CmdPly0.Name = "CmdPly0"
        Me.CmdPly0.Size = New System.Drawing.Size(60, 25)
        Me.CmdPly0.TabIndex = 3
        Me.CmdPly0.Text = "再生"
        Me.ToolTip1.SetToolTip(Me.CmdPly0, "サウンドを再生します。")
        Me.CmdPly0.UseVisualStyleBackColor = True
        '
        'LBS1
        '
        Me.LBS1.AutoSize = True
        Me.LBS1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBS1.Location = New System.Drawing.Point(15, 59)
        Me.LBS1.Name = "LBS1"
        Me.LBS1.Size = New System.Drawing.Size(67, 15)
        Me.LBS1.TabIndex = 4
        Me.LBS1.Text = "大当"
        '
        'TxtS1
        '
        Me.TxtS1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS1.Location = New System.Drawing.Point(95, 55)
        Me.TxtS1.Name = "TxtS1"
        Me.TxtS1.ReadOnly = True
        Me.TxtS1.Size = New System.Drawing.Size(400, 22)
        Me.TxtS1.TabIndex = 5
        '
        'CmdSel1
        '
        Me.CmdSel1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSel1.Location = New System.Drawing.Point(505, 54)
        Me.CmdSel1.Name = "CmdSel1"
        Me.CmdSel1.Size = New System.Drawing.Size(60, 25)
        Me.CmdSel1.TabIndex = 6
        Me.CmdSel1.Text = "参照"
        Me.ToolTip1.SetToolTip(Me.CmdSel1, "サウンドファイルを選択します。")
        Me.CmdSel1.UseVisualStyleBackColor = True
        '
        'CmdPly1
        '
        Me.CmdPly1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdPly1.Location = New System.Drawing.Point(570, 54)
        Me.CmdPly1.Name = "CmdPly1"
        Me.CmdPly1.Size = New System.Drawing.Size(60, 25)
        Me.CmdPly1.TabIndex = 7
        Me.CmdPly1.Text = "再生"
        Me.ToolTip1.SetToolTip(Me.CmdPly1, "サウンドを再生します。")
        Me.CmdPly1.UseVisualStyleBackColor = True
        '
        'LBS2
        '
        Me.LBS2.AutoSize = True
        Me.LBS2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBS2.Location = New System.Drawing.Point(15, 94)
        Me.LBS2.Name = "LBS2"
        Me.LBS2.Size = New System.Drawing.Size(67, 15)
        Me.LBS2.TabIndex = 8
        Me.LBS2.Text = "小当"
        '
        'TxtS2
        '
        Me.TxtS2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS2.Location = New System.Drawing.Point(95, 90)
        Me.TxtS2.Name = "TxtS2"
        Me.TxtS2.ReadOnly = True
        Me.TxtS2.Size = New System.Drawing.Size(400, 22)
        Me.TxtS2.TabIndex = 9
        '
        'CmdSel2
        '
        Me.CmdSel2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSel2.Location = New System.Drawing.Point(505, 89)
        Me.CmdSel2.Name = "CmdSel2"
        Me.CmdSel2.Size = New System.Drawing.Size(60, 25)
        Me.CmdSel2.TabIndex = 10
        Me.CmdSel2.Text = "参照"
        Me.ToolTip1.SetToolTip(Me.CmdSel2, "サウンドファイルを選択します。")
        Me.CmdSel2.UseVisualStyleBackColor = True
        '
        'CmdPly2
        '
        Me.CmdPly2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdPly2.Location = New System.Drawing.Point(570, 89)
        Me.CmdPly2.Name = "CmdPly2"
        Me.CmdPly2.Size = New System.Drawing.Size(60, 25)
        Me.CmdPly2.TabIndex = 11
        Me.CmdPly2.Text = "再生"
        Me.ToolTip1.SetToolTip(Me.CmdPly2, "サウンドを再生します。")
        Me.CmdPly2.UseVisualStyleBackColor = True
        '
        'LBS3
        '
        Me.LBS3.AutoSize = True
        Me.LBS3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBS3.Location = New System.Drawing.Point(15, 129)
        Me.LBS3.Name = "LBS3"
        Me.LBS3.Size = New System.Drawing.Size(67, 15)
        Me.LBS3.TabIndex = 12
        Me.LBS3.Text = "ハズレ"
        '
        'TxtS3
        '
        Me.TxtS3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS3.Location = New System.Drawing.Point(95, 125)
        Me.TxtS3.Name = "TxtS3"
        Me.TxtS3.ReadOnly = True
        Me.TxtS3.Size = New System.Drawing.Size(400, 22)
        Me.TxtS3.TabIndex = 13
        '
        'CmdSel3
        '
        Me.CmdSel3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSel3.Location = New System.Drawing.Point(505, 124)
        Me.CmdSel3.Name = "CmdSel3"
        Me.CmdSel3.Size = New System.Drawing.Size(60, 25)
        Me.CmdSel3.TabIndex = 14
        Me.CmdSel3.Text = "参照"
        Me.ToolTip1.SetToolTip(Me.CmdSel3, "サウンドファイルを選択します。")
        Me.CmdSel3.UseVisualStyleBackColor = True
        '
        'CmdPly3
        '
        Me.CmdPly3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdPly3.Location = New System.Drawing.Point(570, 124)
        Me.CmdPly3.Name = "CmdPly3"
        Me.CmdPly3.Size = New System.Drawing.Size(60, 25)
        Me.CmdPly3.TabIndex = 15
        Me.CmdPly3.Text = "再生"
        Me.ToolTip1.SetToolTip(Me.CmdPly3, "サウンドを再生します。")
        Me.CmdPly3.UseVisualStyleBackColor = True
        '
        'LBS4
        '
        Me.LBS4.AutoSize = True
        Me.LBS4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBS4.Location = New System.Drawing.Point(15, 164)
        Me.LBS4.Name = "LBS4"
        Me.LBS4.Size = New System.Drawing.Size(67, 15)
        Me.LBS4.TabIndex = 16
        Me.LBS4.Text = "リーチ"
        '
        'TxtS4
        '
        Me.TxtS4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS4.Location = New System.Drawing.Point(95, 160)
        Me.TxtS4.Name = "TxtS4"
        Me.TxtS4.ReadOnly = True
        Me.TxtS4.Size = New System.Drawing.Size(400, 22)
        Me.TxtS4.TabIndex = 17
        '
        'CmdSel4
        '
        Me.CmdSel4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSel4.Location = New System.Drawing.Point(505, 159)
        Me.CmdSel4.Name = "CmdSel4"
        Me.CmdSel4.Size = New System.Drawing.Size(60, 25)
        Me.CmdSel4.TabIndex = 18
        Me.CmdSel4.Text = "参照"
        Me.ToolTip1.SetToolTip(Me.CmdSel4, "サウンドファイルを選択します。")
        Me.CmdSel4.UseVisualStyleBackColor = True
        '
        'CmdPly4
        '
        Me.CmdPly4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdPly4.Location = New System.Drawing.Point(570, 159)
        Me.CmdPly4.Name = "CmdPly4"
        Me.CmdPly4.Size = New System.Drawing.Size(60, 25)
        Me.CmdPly4.TabIndex = 19
        Me.CmdPly4.Text = "再生"
        Me.ToolTip1.SetToolTip(Me.CmdPly4, "サウンドを再生します。")
        Me.CmdPly4.UseVisualStyleBackColor = True
        '
        'CmdUpd
        '
        Me.CmdUpd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpd.Location = New System.Drawing.Point(542, 200)
        Me.CmdUpd.Name = "CmdUpd"
        Me.CmdUpd.Size = New System.Drawing.Size(88, 25)
        Me.CmdUpd.TabIndex = 20
        Me.CmdUpd.Text = "登録(&U)"
        Me.ToolTip1.SetToolTip(Me.CmdUpd, "設定を登録します。")
        Me.CmdUpd.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "サウンドﾌｧｲﾙ(WAV)|*.WAV|すべてのファイル(*.*)|*.*"
        Me.OpenFileDialog1.Title = "サウンドファイルの選択"
        '
        'kza_snd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(645, 240)
        Me.Controls.Add(Me.CmdUpd)
        Me.Controls.Add(Me.LBS0)
        Me.Controls.Add(Me.TxtS0)
        Me.Controls.Add(Me.CmdSel0)
        Me.Controls.Add(Me.CmdPly0)
        Me.Controls.Add(Me.LBS1)
        Me.Controls.Add(Me.TxtS1)
        Me.Controls.Add(Me.CmdSel1)
        Me.Controls.Add(Me.CmdPly1)
        Me.Controls.Add(Me.LBS2)
        Me.Controls.Add(Me.TxtS2)
        Me.Controls.Add(Me.CmdSel2)
        Me.Controls.Add(Me.CmdPly2)
        Me.Controls.Add(Me.LBS3)
        Me.Controls.Add(Me.TxtS3)
        Me.Controls.Add(Me.CmdSel3)
        Me.Controls.Add(Me.CmdPly3)
        Me.Controls.Add(Me.LBS4)
        Me.Controls.Add(Me.TxtS4)
        Me.Controls.Add(Me.CmdSel4)
        Me.Controls.Add(Me.CmdPly4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kza_snd"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "共通設定 - サウンド"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LBS0 As System.Windows.Forms.Label
    Friend WithEvents TxtS0 As System.Windows.Forms.TextBox
    Friend WithEvents CmdSel0 As System.Windows.Forms.Button
    Friend WithEvents CmdPly0 As System.Windows.Forms.Button
    Friend WithEvents LBS1 As System.Windows.Forms.Label
    Friend WithEvents TxtS1 As System.Windows.Forms.TextBox
    Friend WithEvents CmdSel1 As System.Windows.Forms.Button
    Friend WithEvents CmdPly1 As System.Windows.Forms.Button
    Friend WithEvents LBS2 As System.Windows.Forms.Label
    Friend WithEvents TxtS2 As System.Windows.Forms.TextBox
    Friend WithEvents CmdSel2 As System.Windows.Forms.Button
    Friend WithEvents CmdPly2 As System.Windows.Forms.Button
    Friend WithEvents LBS3 As System.Windows.Forms.Label
    Friend WithEvents TxtS3 As System.Windows.Forms.TextBox
    Friend WithEvents CmdSel3 As System.Windows.Forms.Button
    Friend WithEvents CmdPly3 As System.Windows.Forms.Button
    Friend WithEvents LBS4 As System.Windows.Forms.Label
    Friend WithEvents TxtS4 As System.Windows.Forms.TextBox
    Friend WithEvents CmdSel4 As System.Windows.Forms.Button
    Friend WithEvents CmdPly4 As System.Windows.Forms.Button
    Friend WithEvents CmdUpd As System.Windows.Forms.Button
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
