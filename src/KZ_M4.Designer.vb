<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class KZ_M4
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
        Me.components = New System.ComponentModel.Container()
        Me.TMR_SLT1 = New System.Windows.Forms.Timer(Me.components)
        Me.TMR_SLT2 = New System.Windows.Forms.Timer(Me.components)
        Me.TMR_BK3 = New System.Windows.Forms.Timer(Me.components)
        Me.DISP_TM = New System.Windows.Forms.Timer(Me.components)
        Me.PIC1 = New System.Windows.Forms.PictureBox()
        Me.LB1 = New System.Windows.Forms.Label()
        Me.LB2 = New System.Windows.Forms.Label()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DISP_TM
        '
        Me.DISP_TM.Interval = 1000
        '
        'PIC1
        '
        Me.PIC1.Location = New System.Drawing.Point(258, 129)
        Me.PIC1.Name = "PIC1"
        Me.PIC1.Size = New System.Drawing.Size(199, 167)
        Me.PIC1.TabIndex = 0
        Me.PIC1.TabStop = False
        '
        'LB1
        '
        Me.LB1.AutoSize = True
        Me.LB1.BackColor = System.Drawing.Color.Transparent
        Me.LB1.Location = New System.Drawing.Point(53, 68)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(70, 12)
        Me.LB1.TabIndex = 1
        Me.LB1.Text = "当たりテキスト"
        '
        'LB2
        '
        Me.LB2.AutoSize = True
        Me.LB2.BackColor = System.Drawing.Color.White
        Me.LB2.Location = New System.Drawing.Point(53, 9)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(83, 12)
        Me.LB2.TabIndex = 2
        Me.LB2.Text = "CHECK用TEXT"
        Me.LB2.Visible = False
        '
        'KZ_M4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(820, 456)
        Me.Controls.Add(Me.LB2)
        Me.Controls.Add(Me.PIC1)
        Me.Controls.Add(Me.LB1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "KZ_M4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TMR_SLT1 As System.Windows.Forms.Timer
    Friend WithEvents TMR_SLT2 As System.Windows.Forms.Timer
    Friend WithEvents TMR_BK3 As System.Windows.Forms.Timer
    Friend WithEvents DISP_TM As System.Windows.Forms.Timer
    Friend WithEvents PIC1 As System.Windows.Forms.PictureBox
    Friend WithEvents LB1 As System.Windows.Forms.Label
    Friend WithEvents LB2 As System.Windows.Forms.Label
End Class
