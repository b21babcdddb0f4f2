<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kza_init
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CK1 = New System.Windows.Forms.CheckBox()
        Me.CmdInit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(21, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "環境設定データと抽選データを出荷時に戻します。"
        '
        'CK1
        '
        Me.CK1.AutoSize = True
        Me.CK1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CK1.Location = New System.Drawing.Point(388, 20)
        Me.CK1.Name = "CK1"
        Me.CK1.Size = New System.Drawing.Size(86, 19)
        Me.CK1.TabIndex = 5
        Me.CK1.Text = "実行ロック"
        Me.CK1.UseVisualStyleBackColor = True
        '
        'CmdInit
        '
        Me.CmdInit.AccessibleDescription = ""
        Me.CmdInit.Enabled = False
        Me.CmdInit.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdInit.Location = New System.Drawing.Point(388, 65)
        Me.CmdInit.Name = "CmdInit"
        Me.CmdInit.Size = New System.Drawing.Size(88, 25)
        Me.CmdInit.TabIndex = 4
        Me.CmdInit.Text = "実行(&U)"
        Me.CmdInit.UseVisualStyleBackColor = True
        '
        'kza_init
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(489, 105)
        Me.Controls.Add(Me.CK1)
        Me.Controls.Add(Me.CmdInit)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kza_init"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ツール - 初期化"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CK1 As System.Windows.Forms.CheckBox
    Friend WithEvents CmdInit As System.Windows.Forms.Button
End Class
