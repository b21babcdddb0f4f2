<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class k_tr1
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナー で生成されたコード "

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing Then
                If Not components Is Nothing Then
                    components.Dispose()
                End If
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents List1 As System.Windows.Forms.ListBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents OP2 As System.Windows.Forms.RadioButton
    Friend WithEvents OP1 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CmdCsv As System.Windows.Forms.Button
    Friend WithEvents CmdUpd As System.Windows.Forms.Button
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents CmdClr As System.Windows.Forms.Button
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.List1 = New System.Windows.Forms.ListBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OP2 = New System.Windows.Forms.RadioButton()
        Me.OP1 = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CmdCsv = New System.Windows.Forms.Button()
        Me.CmdUpd = New System.Windows.Forms.Button()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button()
        Me.CmdClr = New System.Windows.Forms.Button()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'List1
        '
        Me.List1.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.List1.FormattingEnabled = True
        Me.List1.ItemHeight = 15
        Me.List1.Location = New System.Drawing.Point(12, 12)
        Me.List1.Name = "List1"
        Me.List1.Size = New System.Drawing.Size(515, 394)
        Me.List1.TabIndex = 0
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.OP2)
        Me.GroupBox2.Controls.Add(Me.OP1)
        Me.GroupBox2.Location = New System.Drawing.Point(614, 13)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(4)
        Me.GroupBox2.Size = New System.Drawing.Size(105, 85)
        Me.GroupBox2.TabIndex = 17
        Me.GroupBox2.TabStop = False
        '
        'OP2
        '
        Me.OP2.AutoSize = True
        Me.OP2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OP2.Location = New System.Drawing.Point(25, 42)
        Me.OP2.Margin = New System.Windows.Forms.Padding(4)
        Me.OP2.Name = "OP2"
        Me.OP2.Size = New System.Drawing.Size(69, 19)
        Me.OP2.TabIndex = 1
        Me.OP2.TabStop = True
        Me.OP2.Text = "とらない"
        Me.ToolTip1.SetToolTip(Me.OP2, "抽選ログをとりません。")
        Me.OP2.UseVisualStyleBackColor = True
        '
        'OP1
        '
        Me.OP1.AutoSize = True
        Me.OP1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OP1.Location = New System.Drawing.Point(25, 15)
        Me.OP1.Margin = New System.Windows.Forms.Padding(4)
        Me.OP1.Name = "OP1"
        Me.OP1.Size = New System.Drawing.Size(45, 19)
        Me.OP1.TabIndex = 0
        Me.OP1.TabStop = True
        Me.OP1.Text = "とる"
        Me.ToolTip1.SetToolTip(Me.OP1, "抽選ログをとります。")
        Me.OP1.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(534, 34)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(72, 15)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "ログの設定"
        '
        'CmdCsv
        '
        Me.CmdCsv.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdCsv.Location = New System.Drawing.Point(631, 338)
        Me.CmdCsv.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdCsv.Name = "CmdCsv"
        Me.CmdCsv.Size = New System.Drawing.Size(88, 25)
        Me.CmdCsv.TabIndex = 143
        Me.CmdCsv.Text = "ＣＳＶ(&O)"
        Me.ToolTip1.SetToolTip(Me.CmdCsv, "ログをCSVファイルに出力します。")
        Me.CmdCsv.UseVisualStyleBackColor = True
        '
        'CmdUpd
        '
        Me.CmdUpd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpd.Location = New System.Drawing.Point(631, 381)
        Me.CmdUpd.Margin = New System.Windows.Forms.Padding(5)
        Me.CmdUpd.Name = "CmdUpd"
        Me.CmdUpd.Size = New System.Drawing.Size(88, 25)
        Me.CmdUpd.TabIndex = 142
        Me.CmdUpd.Text = "登録(&U)"
        Me.ToolTip1.SetToolTip(Me.CmdUpd, "設定を登録します。")
        Me.CmdUpd.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button1.Location = New System.Drawing.Point(631, 122)
        Me.Button1.Margin = New System.Windows.Forms.Padding(4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(88, 25)
        Me.Button1.TabIndex = 144
        Me.Button1.Text = "再表示(&H)"
        Me.ToolTip1.SetToolTip(Me.Button1, "表示条件を元に再表示します。")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'CmdClr
        '
        Me.CmdClr.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdClr.Location = New System.Drawing.Point(631, 294)
        Me.CmdClr.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdClr.Name = "CmdClr"
        Me.CmdClr.Size = New System.Drawing.Size(88, 25)
        Me.CmdClr.TabIndex = 146
        Me.CmdClr.Text = "クリア(&C)"
        Me.ToolTip1.SetToolTip(Me.CmdClr, "結果をクリアします。")
        Me.CmdClr.UseVisualStyleBackColor = True
        '
        'k_tr1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 420)
        Me.Controls.Add(Me.CmdClr)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.CmdCsv)
        Me.Controls.Add(Me.CmdUpd)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.List1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "k_tr1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ツール－抽選ログ"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region
End Class
