<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kuzi_evn
    Inherits System.Windows.Forms.Form

    'Form は Dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Me.CmdCK = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TXT1 = New System.Windows.Forms.TextBox()
        Me.TXT4 = New System.Windows.Forms.TextBox()
        Me.LB1 = New System.Windows.Forms.Label()
        Me.LB2 = New System.Windows.Forms.Label()
        Me.TXT3 = New System.Windows.Forms.TextBox()
        Me.Cmdsss = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TXT2 = New System.Windows.Forms.TextBox()
        Me.TXT5 = New System.Windows.Forms.TextBox()
        Me.TXT6 = New System.Windows.Forms.TextBox()
        Me.SuspendLayout()
        '
        'CmdCK
        '
        Me.CmdCK.Location = New System.Drawing.Point(15, 266)
        Me.CmdCK.Name = "CmdCK"
        Me.CmdCK.Size = New System.Drawing.Size(85, 25)
        Me.CmdCK.TabIndex = 9
        Me.CmdCK.Text = "識別テスト"
        Me.CmdCK.UseVisualStyleBackColor = True
        Me.CmdCK.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(314, 15)
        Me.Label1.TabIndex = 10
        Me.Label1.Text = "識別コードに対応したユーザーＩＤを登録してください。"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 15)
        Me.Label2.TabIndex = 11
        Me.Label2.Text = "識別コード"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 82)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(70, 15)
        Me.Label3.TabIndex = 12
        Me.Label3.Text = "ユーザーＩＤ"
        '
        'TXT1
        '
        Me.TXT1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.TXT1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXT1.Location = New System.Drawing.Point(110, 48)
        Me.TXT1.Name = "TXT1"
        Me.TXT1.ReadOnly = True
        Me.TXT1.Size = New System.Drawing.Size(211, 22)
        Me.TXT1.TabIndex = 13
        Me.TXT1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.TXT1, "パソコン毎に違う識別コードになります。")
        '
        'TXT4
        '
        Me.TXT4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXT4.Location = New System.Drawing.Point(110, 80)
        Me.TXT4.Name = "TXT4"
        Me.TXT4.Size = New System.Drawing.Size(211, 22)
        Me.TXT4.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TXT4, "識別コードに対応したＩＤを登録してください。")
        '
        'LB1
        '
        Me.LB1.AutoSize = True
        Me.LB1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB1.Location = New System.Drawing.Point(12, 125)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(0, 15)
        Me.LB1.TabIndex = 15
        '
        'LB2
        '
        Me.LB2.AutoSize = True
        Me.LB2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB2.Location = New System.Drawing.Point(16, 230)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(278, 15)
        Me.LB2.TabIndex = 16
        Me.LB2.Text = "※ライト(L3）以前のIDはご使用になれません。"
        '
        'TXT3
        '
        Me.TXT3.BackColor = System.Drawing.SystemColors.Window
        Me.TXT3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXT3.Location = New System.Drawing.Point(15, 125)
        Me.TXT3.Multiline = True
        Me.TXT3.Name = "TXT3"
        Me.TXT3.Size = New System.Drawing.Size(306, 85)
        Me.TXT3.TabIndex = 17
        Me.TXT3.TabStop = False
        Me.TXT3.Text = "本ソフトウェアをご使用になりたい場合は、送金の手続きを行ってﾕｰｻﾞｰIDを取得してください。送金の方法については、添付のREADME.TXTおよびﾍﾙﾌﾟをご参照してください。"
        '
        'Cmdsss
        '
        Me.Cmdsss.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Cmdsss.Location = New System.Drawing.Point(233, 266)
        Me.Cmdsss.Name = "Cmdsss"
        Me.Cmdsss.Size = New System.Drawing.Size(88, 25)
        Me.Cmdsss.TabIndex = 1
        Me.Cmdsss.Text = "登録(&U)"
        Me.ToolTip1.SetToolTip(Me.Cmdsss, "IDの設定を登録します。")
        Me.Cmdsss.UseVisualStyleBackColor = True
        '
        'TXT2
        '
        Me.TXT2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXT2.Location = New System.Drawing.Point(106, 266)
        Me.TXT2.Name = "TXT2"
        Me.TXT2.Size = New System.Drawing.Size(19, 22)
        Me.TXT2.TabIndex = 18
        Me.ToolTip1.SetToolTip(Me.TXT2, "識別コードに対応したＩＤを登録してください。")
        Me.TXT2.Visible = False
        '
        'TXT5
        '
        Me.TXT5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXT5.Location = New System.Drawing.Point(131, 266)
        Me.TXT5.Name = "TXT5"
        Me.TXT5.Size = New System.Drawing.Size(19, 22)
        Me.TXT5.TabIndex = 19
        Me.ToolTip1.SetToolTip(Me.TXT5, "識別コードに対応したＩＤを登録してください。")
        Me.TXT5.Visible = False
        '
        'TXT6
        '
        Me.TXT6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TXT6.Location = New System.Drawing.Point(156, 266)
        Me.TXT6.Name = "TXT6"
        Me.TXT6.Size = New System.Drawing.Size(19, 22)
        Me.TXT6.TabIndex = 20
        Me.ToolTip1.SetToolTip(Me.TXT6, "識別コードに対応したＩＤを登録してください。")
        Me.TXT6.Visible = False
        '
        'kuzi_evn
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.ClientSize = New System.Drawing.Size(333, 306)
        Me.Controls.Add(Me.TXT6)
        Me.Controls.Add(Me.TXT5)
        Me.Controls.Add(Me.TXT2)
        Me.Controls.Add(Me.Cmdsss)
        Me.Controls.Add(Me.TXT3)
        Me.Controls.Add(Me.LB2)
        Me.Controls.Add(Me.LB1)
        Me.Controls.Add(Me.TXT4)
        Me.Controls.Add(Me.TXT1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CmdCK)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kuzi_evn"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ユーザーＩＤ"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmdCK As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TXT1 As System.Windows.Forms.TextBox
    Friend WithEvents TXT4 As System.Windows.Forms.TextBox
    Friend WithEvents LB1 As System.Windows.Forms.Label
    Friend WithEvents LB2 As System.Windows.Forms.Label
    Friend WithEvents TXT3 As System.Windows.Forms.TextBox
    Friend WithEvents Cmdsss As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents TXT2 As System.Windows.Forms.TextBox
    Friend WithEvents TXT5 As System.Windows.Forms.TextBox
    Friend WithEvents TXT6 As System.Windows.Forms.TextBox
End Class
