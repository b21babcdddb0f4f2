<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kzb_gam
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
        Me.LB2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.OP2 = New System.Windows.Forms.RadioButton()
        Me.OP1 = New System.Windows.Forms.RadioButton()
        Me.CmdUpd = New System.Windows.Forms.Button()
        Me.LB1 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.PIC1 = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BT1
        '
        Me.BT1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.BT1.Location = New System.Drawing.Point(15, 12)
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
        Me.BT2.Location = New System.Drawing.Point(15, 55)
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
        Me.BT3.Location = New System.Drawing.Point(15, 102)
        Me.BT3.Name = "BT3"
        Me.BT3.Size = New System.Drawing.Size(88, 25)
        Me.BT3.TabIndex = 2
        Me.BT3.Text = "フォント(&C)"
        Me.ToolTip1.SetToolTip(Me.BT3, "フォントを設定します。")
        Me.BT3.UseVisualStyleBackColor = True
        '
        'LB2
        '
        Me.LB2.AutoSize = True
        Me.LB2.BackColor = System.Drawing.Color.Black
        Me.LB2.ForeColor = System.Drawing.Color.White
        Me.LB2.Location = New System.Drawing.Point(255, 140)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(65, 12)
        Me.LB2.TabIndex = 6
        Me.LB2.Text = "**********"
        Me.LB2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(23, 187)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(61, 15)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "キー説明"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.OP2)
        Me.GroupBox1.Controls.Add(Me.OP1)
        Me.GroupBox1.Location = New System.Drawing.Point(126, 176)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(174, 36)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox1, "使い方の表示を設定します。")
        '
        'OP2
        '
        Me.OP2.AutoSize = True
        Me.OP2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OP2.Location = New System.Drawing.Point(96, 10)
        Me.OP2.Name = "OP2"
        Me.OP2.Size = New System.Drawing.Size(55, 19)
        Me.OP2.TabIndex = 1
        Me.OP2.TabStop = True
        Me.OP2.Text = "表示"
        Me.OP2.UseVisualStyleBackColor = True
        '
        'OP1
        '
        Me.OP1.AutoSize = True
        Me.OP1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OP1.Location = New System.Drawing.Point(10, 11)
        Me.OP1.Name = "OP1"
        Me.OP1.Size = New System.Drawing.Size(70, 19)
        Me.OP1.TabIndex = 0
        Me.OP1.TabStop = True
        Me.OP1.Text = "非表示"
        Me.OP1.UseVisualStyleBackColor = True
        '
        'CmdUpd
        '
        Me.CmdUpd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpd.Location = New System.Drawing.Point(243, 234)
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
        Me.LB1.Location = New System.Drawing.Point(140, 37)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(177, 97)
        Me.LB1.TabIndex = 13
        Me.LB1.Text = "大当"
        Me.LB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PIC1
        '
        Me.PIC1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.PIC1.Location = New System.Drawing.Point(126, 12)
        Me.PIC1.Name = "PIC1"
        Me.PIC1.Size = New System.Drawing.Size(205, 145)
        Me.PIC1.TabIndex = 3
        Me.PIC1.TabStop = False
        '
        'kzb_gam
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(343, 273)
        Me.Controls.Add(Me.LB1)
        Me.Controls.Add(Me.CmdUpd)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LB2)
        Me.Controls.Add(Me.PIC1)
        Me.Controls.Add(Me.BT3)
        Me.Controls.Add(Me.BT2)
        Me.Controls.Add(Me.BT1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kzb_gam"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "抽選1 - 画面設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BT1 As System.Windows.Forms.Button
    Friend WithEvents BT2 As System.Windows.Forms.Button
    Friend WithEvents BT3 As System.Windows.Forms.Button
    Friend WithEvents PIC1 As System.Windows.Forms.PictureBox
    Friend WithEvents LB2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents OP2 As System.Windows.Forms.RadioButton
    Friend WithEvents OP1 As System.Windows.Forms.RadioButton
    Friend WithEvents CmdUpd As System.Windows.Forms.Button
    Friend WithEvents LB1 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
