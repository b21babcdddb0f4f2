<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kzc_gam
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.BT1 = New System.Windows.Forms.Button()
        Me.BT2 = New System.Windows.Forms.Button()
        Me.BT3 = New System.Windows.Forms.Button()
        Me.CmdUpd = New System.Windows.Forms.Button()
        Me.LB1 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.PIC1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BT6 = New System.Windows.Forms.Button()
        Me.BT5 = New System.Windows.Forms.Button()
        Me.BT4 = New System.Windows.Forms.Button()
        Me.BT9 = New System.Windows.Forms.Button()
        Me.BT8 = New System.Windows.Forms.Button()
        Me.BT7 = New System.Windows.Forms.Button()
        Me.LB2 = New System.Windows.Forms.Label()
        Me.PIC2 = New System.Windows.Forms.PictureBox()
        Me.LB3 = New System.Windows.Forms.Label()
        Me.PIC3 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BT1
        '
        Me.BT1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT1.Location = New System.Drawing.Point(12, 38)
        Me.BT1.Name = "BT1"
        Me.BT1.Size = New System.Drawing.Size(88, 25)
        Me.BT1.TabIndex = 0
        Me.BT1.Text = "文字色(&A)"
        Me.ToolTip1.SetToolTip(Me.BT1, "文字色を設定します。")
        Me.BT1.UseVisualStyleBackColor = True
        '
        'BT2
        '
        Me.BT2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT2.Location = New System.Drawing.Point(12, 81)
        Me.BT2.Name = "BT2"
        Me.BT2.Size = New System.Drawing.Size(88, 25)
        Me.BT2.TabIndex = 1
        Me.BT2.Text = "背景色(&B)"
        Me.ToolTip1.SetToolTip(Me.BT2, "背景色を設定します。")
        Me.BT2.UseVisualStyleBackColor = True
        '
        'BT3
        '
        Me.BT3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT3.Location = New System.Drawing.Point(12, 128)
        Me.BT3.Name = "BT3"
        Me.BT3.Size = New System.Drawing.Size(88, 25)
        Me.BT3.TabIndex = 2
        Me.BT3.Text = "フォント(&C)"
        Me.ToolTip1.SetToolTip(Me.BT3, "フォントを設定します。")
        Me.BT3.UseVisualStyleBackColor = True
        '
        'CmdUpd
        '
        Me.CmdUpd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpd.Location = New System.Drawing.Point(596, 356)
        Me.CmdUpd.Name = "CmdUpd"
        Me.CmdUpd.Size = New System.Drawing.Size(88, 25)
        Me.CmdUpd.TabIndex = 7
        Me.CmdUpd.Text = "登録(&U)"
        Me.ToolTip1.SetToolTip(Me.CmdUpd, "設定を登録します。")
        Me.CmdUpd.UseVisualStyleBackColor = True
        '
        'LB1
        '
        Me.LB1.BackColor = System.Drawing.Color.Transparent
        Me.LB1.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB1.ForeColor = System.Drawing.Color.White
        Me.LB1.Location = New System.Drawing.Point(137, 63)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(177, 97)
        Me.LB1.TabIndex = 13
        Me.LB1.Text = "大当"
        Me.LB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIC1
        '
        Me.PIC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PIC1.Location = New System.Drawing.Point(123, 38)
        Me.PIC1.Name = "PIC1"
        Me.PIC1.Size = New System.Drawing.Size(205, 145)
        Me.PIC1.TabIndex = 3
        Me.PIC1.TabStop = False
        '
        'BT6
        '
        Me.BT6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT6.Location = New System.Drawing.Point(368, 128)
        Me.BT6.Name = "BT6"
        Me.BT6.Size = New System.Drawing.Size(88, 25)
        Me.BT6.TabIndex = 16
        Me.BT6.Text = "フォント(&F)"
        Me.ToolTip1.SetToolTip(Me.BT6, "フォントを設定します。")
        Me.BT6.UseVisualStyleBackColor = True
        '
        'BT5
        '
        Me.BT5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT5.Location = New System.Drawing.Point(368, 81)
        Me.BT5.Name = "BT5"
        Me.BT5.Size = New System.Drawing.Size(88, 25)
        Me.BT5.TabIndex = 15
        Me.BT5.Text = "背景色(&E)"
        Me.ToolTip1.SetToolTip(Me.BT5, "背景色を設定します。")
        Me.BT5.UseVisualStyleBackColor = True
        '
        'BT4
        '
        Me.BT4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT4.Location = New System.Drawing.Point(368, 38)
        Me.BT4.Name = "BT4"
        Me.BT4.Size = New System.Drawing.Size(88, 25)
        Me.BT4.TabIndex = 14
        Me.BT4.Text = "文字色(&D)"
        Me.ToolTip1.SetToolTip(Me.BT4, "文字色を設定します。")
        Me.BT4.UseVisualStyleBackColor = True
        '
        'BT9
        '
        Me.BT9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT9.Location = New System.Drawing.Point(12, 326)
        Me.BT9.Name = "BT9"
        Me.BT9.Size = New System.Drawing.Size(88, 25)
        Me.BT9.TabIndex = 21
        Me.BT9.Text = "フォント(&I)"
        Me.ToolTip1.SetToolTip(Me.BT9, "フォントを設定します。")
        Me.BT9.UseVisualStyleBackColor = True
        '
        'BT8
        '
        Me.BT8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT8.Location = New System.Drawing.Point(12, 279)
        Me.BT8.Name = "BT8"
        Me.BT8.Size = New System.Drawing.Size(88, 25)
        Me.BT8.TabIndex = 20
        Me.BT8.Text = "背景色(&H)"
        Me.ToolTip1.SetToolTip(Me.BT8, "背景色を設定します。")
        Me.BT8.UseVisualStyleBackColor = True
        '
        'BT7
        '
        Me.BT7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT7.Location = New System.Drawing.Point(12, 236)
        Me.BT7.Name = "BT7"
        Me.BT7.Size = New System.Drawing.Size(88, 25)
        Me.BT7.TabIndex = 19
        Me.BT7.Text = "文字色(&G)"
        Me.ToolTip1.SetToolTip(Me.BT7, "文字色を設定します。")
        Me.BT7.UseVisualStyleBackColor = True
        '
        'LB2
        '
        Me.LB2.BackColor = System.Drawing.Color.Transparent
        Me.LB2.Font = New System.Drawing.Font("MS UI Gothic", 36.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB2.ForeColor = System.Drawing.Color.White
        Me.LB2.Location = New System.Drawing.Point(493, 63)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(177, 97)
        Me.LB2.TabIndex = 18
        Me.LB2.Text = "はずれ"
        Me.LB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIC2
        '
        Me.PIC2.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PIC2.Location = New System.Drawing.Point(479, 38)
        Me.PIC2.Name = "PIC2"
        Me.PIC2.Size = New System.Drawing.Size(205, 145)
        Me.PIC2.TabIndex = 17
        Me.PIC2.TabStop = False
        '
        'LB3
        '
        Me.LB3.BackColor = System.Drawing.Color.Transparent
        Me.LB3.Font = New System.Drawing.Font("MS UI Gothic", 48.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB3.ForeColor = System.Drawing.Color.White
        Me.LB3.Location = New System.Drawing.Point(137, 261)
        Me.LB3.Name = "LB3"
        Me.LB3.Size = New System.Drawing.Size(177, 97)
        Me.LB3.TabIndex = 23
        Me.LB3.Text = "１等"
        Me.LB3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIC3
        '
        Me.PIC3.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PIC3.Location = New System.Drawing.Point(123, 236)
        Me.PIC3.Name = "PIC3"
        Me.PIC3.Size = New System.Drawing.Size(205, 145)
        Me.PIC3.TabIndex = 22
        Me.PIC3.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 9)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 15)
        Me.Label3.TabIndex = 24
        Me.Label3.Text = "表示"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(365, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(37, 15)
        Me.Label4.TabIndex = 25
        Me.Label4.Text = "選択"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(12, 202)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(37, 15)
        Me.Label5.TabIndex = 26
        Me.Label5.Text = "停止"
        '
        'kzc_gam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(703, 400)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LB3)
        Me.Controls.Add(Me.PIC3)
        Me.Controls.Add(Me.BT9)
        Me.Controls.Add(Me.BT8)
        Me.Controls.Add(Me.BT7)
        Me.Controls.Add(Me.LB2)
        Me.Controls.Add(Me.PIC2)
        Me.Controls.Add(Me.BT6)
        Me.Controls.Add(Me.BT5)
        Me.Controls.Add(Me.BT4)
        Me.Controls.Add(Me.LB1)
        Me.Controls.Add(Me.CmdUpd)
        Me.Controls.Add(Me.PIC1)
        Me.Controls.Add(Me.BT3)
        Me.Controls.Add(Me.BT2)
        Me.Controls.Add(Me.BT1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kzc_gam"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "設定2 - 画面設定"
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BT1 As System.Windows.Forms.Button
    Friend WithEvents BT2 As System.Windows.Forms.Button
    Friend WithEvents BT3 As System.Windows.Forms.Button
    Friend WithEvents PIC1 As System.Windows.Forms.PictureBox
    Friend WithEvents CmdUpd As System.Windows.Forms.Button
    Friend WithEvents LB1 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents LB2 As Label
    Friend WithEvents PIC2 As PictureBox
    Friend WithEvents BT6 As Button
    Friend WithEvents BT5 As Button
    Friend WithEvents BT4 As Button
    Friend WithEvents LB3 As Label
    Friend WithEvents PIC3 As PictureBox
    Friend WithEvents BT9 As Button
    Friend WithEvents BT8 As Button
    Friend WithEvents BT7 As Button
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
End Class
