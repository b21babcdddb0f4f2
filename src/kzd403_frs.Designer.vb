<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kzd403_frs
    Inherits System.Windows.Forms.Form

    'フォームがデータを上書きするのを防ぐために Dispose が必要です。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.CmdUpd = New System.Windows.Forms.Button()
        Me.TR1 = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LB1 = New System.Windows.Forms.Label()
        Me.CmdTst3 = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.CmdInit = New System.Windows.Forms.Button()
        Me.TR3 = New System.Windows.Forms.TrackBar()
        Me.TR2 = New System.Windows.Forms.TrackBar()
        Me.CmdTst1 = New System.Windows.Forms.Button()
        Me.CmdTst2 = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LB3 = New System.Windows.Forms.Label()
        Me.LB2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.TR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CmdUpd
        '
        Me.CmdUpd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpd.Location = New System.Drawing.Point(625, 194)
        Me.CmdUpd.Name = "CmdUpd"
        Me.CmdUpd.Size = New System.Drawing.Size(88, 25)
        Me.CmdUpd.TabIndex = 9
        Me.CmdUpd.Text = "登録(&U)"
        Me.ToolTip1.SetToolTip(Me.CmdUpd, "設定を登録します。")
        Me.CmdUpd.UseVisualStyleBackColor = True
        '
        'TR1
        '
        Me.TR1.Location = New System.Drawing.Point(104, 78)
        Me.TR1.Maximum = 100
        Me.TR1.Minimum = 1
        Me.TR1.Name = "TR1"
        Me.TR1.Size = New System.Drawing.Size(183, 45)
        Me.TR1.TabIndex = 17
        Me.TR1.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR1, "動作時の画像の点滅間隔を設定します。")
        Me.TR1.Value = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(19, 78)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "表示間隔"
        '
        'LB1
        '
        Me.LB1.AutoSize = True
        Me.LB1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB1.Location = New System.Drawing.Point(110, 48)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(47, 12)
        Me.LB1.TabIndex = 21
        Me.LB1.Text = "**/**秒"
        '
        'CmdTst3
        '
        Me.CmdTst3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdTst3.Location = New System.Drawing.Point(625, 129)
        Me.CmdTst3.Name = "CmdTst3"
        Me.CmdTst3.Size = New System.Drawing.Size(88, 25)
        Me.CmdTst3.TabIndex = 23
        Me.CmdTst3.Text = "テスト(&S)"
        Me.ToolTip1.SetToolTip(Me.CmdTst3, "設定をテストします。")
        Me.CmdTst3.UseVisualStyleBackColor = True
        '
        'CmdInit
        '
        Me.CmdInit.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdInit.Location = New System.Drawing.Point(516, 194)
        Me.CmdInit.Name = "CmdInit"
        Me.CmdInit.Size = New System.Drawing.Size(88, 25)
        Me.CmdInit.TabIndex = 43
        Me.CmdInit.Text = "初期値(&K)"
        Me.ToolTip1.SetToolTip(Me.CmdInit, "初期値に設定します。")
        Me.CmdInit.UseVisualStyleBackColor = True
        '
        'TR3
        '
        Me.TR3.Location = New System.Drawing.Point(530, 78)
        Me.TR3.Maximum = 100
        Me.TR3.Minimum = 1
        Me.TR3.Name = "TR3"
        Me.TR3.Size = New System.Drawing.Size(183, 45)
        Me.TR3.TabIndex = 47
        Me.TR3.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR3, "フラッシュ時の文字の表示間隔を設定します。")
        Me.TR3.Value = 1
        '
        'TR2
        '
        Me.TR2.Location = New System.Drawing.Point(318, 78)
        Me.TR2.Maximum = 100
        Me.TR2.Minimum = 1
        Me.TR2.Name = "TR2"
        Me.TR2.Size = New System.Drawing.Size(183, 45)
        Me.TR2.TabIndex = 46
        Me.TR2.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR2, "リーチ時の文字の表示間隔を設定します。")
        Me.TR2.Value = 1
        '
        'CmdTst1
        '
        Me.CmdTst1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdTst1.Location = New System.Drawing.Point(199, 129)
        Me.CmdTst1.Name = "CmdTst1"
        Me.CmdTst1.Size = New System.Drawing.Size(88, 25)
        Me.CmdTst1.TabIndex = 68
        Me.CmdTst1.Text = "テスト(&Q)"
        Me.ToolTip1.SetToolTip(Me.CmdTst1, "設定をテストします。")
        Me.CmdTst1.UseVisualStyleBackColor = True
        '
        'CmdTst2
        '
        Me.CmdTst2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdTst2.Location = New System.Drawing.Point(413, 129)
        Me.CmdTst2.Name = "CmdTst2"
        Me.CmdTst2.Size = New System.Drawing.Size(88, 25)
        Me.CmdTst2.TabIndex = 69
        Me.CmdTst2.Text = "テスト(&R)"
        Me.ToolTip1.SetToolTip(Me.CmdTst2, "設定をテストします。")
        Me.CmdTst2.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(536, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 15)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "フラッシュ時"
        '
        'LB3
        '
        Me.LB3.AutoSize = True
        Me.LB3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB3.Location = New System.Drawing.Point(537, 48)
        Me.LB3.Name = "LB3"
        Me.LB3.Size = New System.Drawing.Size(47, 12)
        Me.LB3.TabIndex = 49
        Me.LB3.Text = "**/**秒"
        '
        'LB2
        '
        Me.LB2.AutoSize = True
        Me.LB2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB2.Location = New System.Drawing.Point(325, 48)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(47, 12)
        Me.LB2.TabIndex = 48
        Me.LB2.Text = "**/**秒"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(324, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 15)
        Me.Label1.TabIndex = 52
        Me.Label1.Text = "リーチ時"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(109, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 55
        Me.Label5.Text = "動作時"
        '
        'kzd403_frs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(727, 232)
        Me.Controls.Add(Me.CmdTst2)
        Me.Controls.Add(Me.CmdTst1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LB3)
        Me.Controls.Add(Me.LB2)
        Me.Controls.Add(Me.TR3)
        Me.Controls.Add(Me.TR2)
        Me.Controls.Add(Me.CmdInit)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.CmdTst3)
        Me.Controls.Add(Me.LB1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TR1)
        Me.Controls.Add(Me.CmdUpd)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kzd403_frs"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "抽選4‐動作"
        CType(Me.TR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdUpd As System.Windows.Forms.Button
    Friend WithEvents TR1 As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LB1 As System.Windows.Forms.Label
    Friend WithEvents CmdTst3 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CmdInit As System.Windows.Forms.Button
    Friend WithEvents LB3 As System.Windows.Forms.Label
    Friend WithEvents LB2 As System.Windows.Forms.Label
    Friend WithEvents TR3 As System.Windows.Forms.TrackBar
    Friend WithEvents TR2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CmdTst1 As System.Windows.Forms.Button
    Friend WithEvents CmdTst2 As System.Windows.Forms.Button
End Class
