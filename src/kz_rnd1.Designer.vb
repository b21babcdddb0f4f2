<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kz_rnd1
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
        Me.DGV1 = New System.Windows.Forms.DataGridView()
        Me.ColNam = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColHon = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColAta = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColHir = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ColKak = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CK1 = New System.Windows.Forms.CheckBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LBH = New System.Windows.Forms.Label()
        Me.LBZ = New System.Windows.Forms.Label()
        Me.CmdUpd = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DGV1
        '
        Me.DGV1.AllowUserToAddRows = False
        Me.DGV1.AllowUserToDeleteRows = False
        Me.DGV1.AllowUserToResizeRows = False
        Me.DGV1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColNam, Me.ColHon, Me.ColAta, Me.ColHir, Me.ColKak})
        Me.DGV1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.DGV1.Location = New System.Drawing.Point(12, 12)
        Me.DGV1.Name = "DGV1"
        Me.DGV1.RowHeadersVisible = False
        Me.DGV1.RowTemplate.Height = 21
        Me.DGV1.Size = New System.Drawing.Size(520, 380)
        Me.DGV1.TabIndex = 0
        '
        'ColNam
        '
        Me.ColNam.HeaderText = "種類"
        Me.ColNam.Name = "ColNam"
        Me.ColNam.ReadOnly = True
        Me.ColNam.Width = 140
        '
        'ColHon
        '
        Me.ColHon.HeaderText = "本数"
        Me.ColHon.Name = "ColHon"
        Me.ColHon.Width = 90
        '
        'ColAta
        '
        Me.ColAta.HeaderText = "当選数"
        Me.ColAta.Name = "ColAta"
        Me.ColAta.ReadOnly = True
        Me.ColAta.Width = 90
        '
        'ColHir
        '
        Me.ColHir.HeaderText = "比率"
        Me.ColHir.Name = "ColHir"
        Me.ColHir.ReadOnly = True
        Me.ColHir.Width = 90
        '
        'ColKak
        '
        Me.ColKak.HeaderText = "確率"
        Me.ColKak.Name = "ColKak"
        Me.ColKak.Width = 90
        '
        'CK1
        '
        Me.CK1.AutoSize = True
        Me.CK1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CK1.Location = New System.Drawing.Point(550, 20)
        Me.CK1.Name = "CK1"
        Me.CK1.Size = New System.Drawing.Size(101, 19)
        Me.CK1.TabIndex = 1
        Me.CK1.Text = "確率を指定"
        Me.ToolTip1.SetToolTip(Me.CK1, "確率を本数と別に指定します。最後の種類は残りの確率になります。")
        Me.CK1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(550, 70)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "総本数"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(550, 100)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "残り本数"
        '
        'LBH
        '
        Me.LBH.AutoSize = True
        Me.LBH.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBH.Location = New System.Drawing.Point(630, 70)
        Me.LBH.Name = "LBH"
        Me.LBH.Size = New System.Drawing.Size(20, 15)
        Me.LBH.TabIndex = 4
        Me.LBH.Text = "**"
        '
        'LBZ
        '
        Me.LBZ.AutoSize = True
        Me.LBZ.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBZ.Location = New System.Drawing.Point(630, 100)
        Me.LBZ.Name = "LBZ"
        Me.LBZ.Size = New System.Drawing.Size(20, 15)
        Me.LBZ.TabIndex = 5
        Me.LBZ.Text = "**"
        '
        'CmdUpd
        '
        Me.CmdUpd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpd.Location = New System.Drawing.Point(563, 367)
        Me.CmdUpd.Name = "CmdUpd"
        Me.CmdUpd.Size = New System.Drawing.Size(88, 25)
        Me.CmdUpd.TabIndex = 6
        Me.CmdUpd.Text = "登録(&U)"
        Me.ToolTip1.SetToolTip(Me.CmdUpd, "設定を登録します。抽選の当選数はクリアされます。")
        Me.CmdUpd.UseVisualStyleBackColor = True
        '
        'kz_rnd1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(670, 405)
        Me.Controls.Add(Me.CmdUpd)
        Me.Controls.Add(Me.LBZ)
        Me.Controls.Add(Me.LBH)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CK1)
        Me.Controls.Add(Me.DGV1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kz_rnd1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "共通設定 - 本数/確率"
        CType(Me.DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DGV1 As System.Windows.Forms.DataGridView
    Friend WithEvents ColNam As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColHon As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColAta As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColHir As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColKak As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CK1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents LBH As System.Windows.Forms.Label
    Friend WithEvents LBZ As System.Windows.Forms.Label
    Friend WithEvents CmdUpd As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
