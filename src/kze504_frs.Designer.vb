<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kze504_frs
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.TR1 = New System.Windows.Forms.TrackBar()
        Me.LBN1 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CmdUpdate = New System.Windows.Forms.Button()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TR2 = New System.Windows.Forms.TrackBar()
        Me.CmdInit = New System.Windows.Forms.Button()
        Me.CmdSet = New System.Windows.Forms.Button()
        Me.TR5 = New System.Windows.Forms.TrackBar()
        Me.TR4 = New System.Windows.Forms.TrackBar()
        Me.TR6 = New System.Windows.Forms.TrackBar()
        Me.LBN2 = New System.Windows.Forms.Label()
        Me.LBN5 = New System.Windows.Forms.Label()
        Me.LBN4 = New System.Windows.Forms.Label()
        Me.LBN6 = New System.Windows.Forms.Label()
        Me.LL4 = New System.Windows.Forms.Label()
        Me.LL5 = New System.Windows.Forms.Label()
        Me.LL6 = New System.Windows.Forms.Label()
        Me.TR3 = New System.Windows.Forms.TrackBar()
        Me.LBN3 = New System.Windows.Forms.Label()
        Me.TR9 = New System.Windows.Forms.TrackBar()
        Me.CmdTst9 = New System.Windows.Forms.Button()
        Me.CmdTst1 = New System.Windows.Forms.Button()
        Me.CmdTst2 = New System.Windows.Forms.Button()
        Me.CmdTst3 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LB3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        CType(Me.TR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TR1
        '
        Me.TR1.Location = New System.Drawing.Point(157, 51)
        Me.TR1.Maximum = 50
        Me.TR1.Name = "TR1"
        Me.TR1.Size = New System.Drawing.Size(183, 45)
        Me.TR1.TabIndex = 1
        Me.TR1.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR1, "抽選中の文字の表示間隔を設定します。")
        Me.TR1.Value = 1
        '
        'LBN1
        '
        Me.LBN1.BackColor = System.Drawing.SystemColors.Control
        Me.LBN1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBN1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBN1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBN1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBN1.Location = New System.Drawing.Point(101, 54)
        Me.LBN1.Name = "LBN1"
        Me.LBN1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBN1.Size = New System.Drawing.Size(36, 19)
        Me.LBN1.TabIndex = 58
        Me.LBN1.Text = "**"
        Me.LBN1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.LBN1, "動作時の画面の回転スピードです。")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(12, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(67, 15)
        Me.Label10.TabIndex = 57
        Me.Label10.Text = "通常回転"
        '
        'CmdUpdate
        '
        Me.CmdUpdate.BackColor = System.Drawing.SystemColors.Control
        Me.CmdUpdate.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdUpdate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdUpdate.Location = New System.Drawing.Point(848, 304)
        Me.CmdUpdate.Name = "CmdUpdate"
        Me.CmdUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdUpdate.Size = New System.Drawing.Size(88, 25)
        Me.CmdUpdate.TabIndex = 2
        Me.CmdUpdate.Text = "登録(&U)"
        Me.ToolTip1.SetToolTip(Me.CmdUpdate, "設定を登録します。")
        Me.CmdUpdate.UseVisualStyleBackColor = False
        '
        'TR2
        '
        Me.TR2.Location = New System.Drawing.Point(157, 90)
        Me.TR2.Maximum = 50
        Me.TR2.Name = "TR2"
        Me.TR2.Size = New System.Drawing.Size(183, 45)
        Me.TR2.TabIndex = 61
        Me.TR2.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR2, "リーチの時の文字の表示間隔を設定します。")
        Me.TR2.Value = 1
        '
        'CmdInit
        '
        Me.CmdInit.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdInit.Location = New System.Drawing.Point(748, 304)
        Me.CmdInit.Name = "CmdInit"
        Me.CmdInit.Size = New System.Drawing.Size(88, 25)
        Me.CmdInit.TabIndex = 68
        Me.CmdInit.Text = "初期値(&K)"
        Me.ToolTip1.SetToolTip(Me.CmdInit, "初期値に設定します。")
        Me.CmdInit.UseVisualStyleBackColor = True
        '
        'CmdSet
        '
        Me.CmdSet.BackColor = System.Drawing.SystemColors.Control
        Me.CmdSet.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdSet.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdSet.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdSet.Location = New System.Drawing.Point(373, 161)
        Me.CmdSet.Name = "CmdSet"
        Me.CmdSet.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdSet.Size = New System.Drawing.Size(88, 25)
        Me.CmdSet.TabIndex = 69
        Me.CmdSet.Text = "自動(&U)"
        Me.ToolTip1.SetToolTip(Me.CmdSet, "回転の自動設定です。")
        Me.CmdSet.UseVisualStyleBackColor = False
        '
        'TR5
        '
        Me.TR5.Location = New System.Drawing.Point(158, 263)
        Me.TR5.Maximum = 100
        Me.TR5.Name = "TR5"
        Me.TR5.Size = New System.Drawing.Size(183, 45)
        Me.TR5.TabIndex = 78
        Me.TR5.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR5, "リーチの時の文字の表示間隔を設定します。")
        Me.TR5.Value = 1
        '
        'TR4
        '
        Me.TR4.Location = New System.Drawing.Point(158, 228)
        Me.TR4.Maximum = 100
        Me.TR4.Name = "TR4"
        Me.TR4.Size = New System.Drawing.Size(183, 45)
        Me.TR4.TabIndex = 73
        Me.TR4.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR4, "抽選中の文字の表示間隔を設定します。")
        Me.TR4.Value = 1
        '
        'TR6
        '
        Me.TR6.Location = New System.Drawing.Point(159, 300)
        Me.TR6.Maximum = 100
        Me.TR6.Name = "TR6"
        Me.TR6.Size = New System.Drawing.Size(183, 45)
        Me.TR6.TabIndex = 81
        Me.TR6.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR6, "リーチの時の文字の表示間隔を設定します。")
        Me.TR6.Value = 1
        '
        'LBN2
        '
        Me.LBN2.BackColor = System.Drawing.SystemColors.Control
        Me.LBN2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBN2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBN2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBN2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBN2.Location = New System.Drawing.Point(101, 89)
        Me.LBN2.Name = "LBN2"
        Me.LBN2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBN2.Size = New System.Drawing.Size(36, 19)
        Me.LBN2.TabIndex = 59
        Me.LBN2.Text = "**"
        Me.LBN2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.LBN2, "リーチ時の画面の回転スピードです。")
        '
        'LBN5
        '
        Me.LBN5.BackColor = System.Drawing.SystemColors.Control
        Me.LBN5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBN5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBN5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBN5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBN5.Location = New System.Drawing.Point(101, 263)
        Me.LBN5.Name = "LBN5"
        Me.LBN5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBN5.Size = New System.Drawing.Size(36, 19)
        Me.LBN5.TabIndex = 76
        Me.LBN5.Text = "**"
        Me.LBN5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.LBN5, "左右に移動するリーチの配分率です。")
        '
        'LBN4
        '
        Me.LBN4.BackColor = System.Drawing.SystemColors.Control
        Me.LBN4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBN4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBN4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBN4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBN4.Location = New System.Drawing.Point(101, 228)
        Me.LBN4.Name = "LBN4"
        Me.LBN4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBN4.Size = New System.Drawing.Size(36, 19)
        Me.LBN4.TabIndex = 75
        Me.LBN4.Text = "**"
        Me.LBN4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.LBN4, "順方向に回転するリーチの配分率です。")
        '
        'LBN6
        '
        Me.LBN6.BackColor = System.Drawing.SystemColors.Control
        Me.LBN6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBN6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBN6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBN6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBN6.Location = New System.Drawing.Point(102, 300)
        Me.LBN6.Name = "LBN6"
        Me.LBN6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBN6.Size = New System.Drawing.Size(36, 19)
        Me.LBN6.TabIndex = 79
        Me.LBN6.Text = "**"
        Me.LBN6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.LBN6, "前後に回転するリーチの配分率です。")
        '
        'LL4
        '
        Me.LL4.AutoSize = True
        Me.LL4.BackColor = System.Drawing.SystemColors.Control
        Me.LL4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LL4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LL4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LL4.Location = New System.Drawing.Point(347, 232)
        Me.LL4.Name = "LL4"
        Me.LL4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LL4.Size = New System.Drawing.Size(33, 12)
        Me.LL4.TabIndex = 82
        Me.LL4.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.LL4, "配分率をクリックするとLOCKされます。")
        '
        'LL5
        '
        Me.LL5.AutoSize = True
        Me.LL5.BackColor = System.Drawing.SystemColors.Control
        Me.LL5.Cursor = System.Windows.Forms.Cursors.Default
        Me.LL5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LL5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LL5.Location = New System.Drawing.Point(347, 270)
        Me.LL5.Name = "LL5"
        Me.LL5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LL5.Size = New System.Drawing.Size(33, 12)
        Me.LL5.TabIndex = 83
        Me.LL5.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.LL5, "配分率をクリックするとLOCKされます。")
        '
        'LL6
        '
        Me.LL6.AutoSize = True
        Me.LL6.BackColor = System.Drawing.SystemColors.Control
        Me.LL6.Cursor = System.Windows.Forms.Cursors.Default
        Me.LL6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LL6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LL6.Location = New System.Drawing.Point(347, 307)
        Me.LL6.Name = "LL6"
        Me.LL6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LL6.Size = New System.Drawing.Size(33, 12)
        Me.LL6.TabIndex = 84
        Me.LL6.Text = "Lock"
        Me.ToolTip1.SetToolTip(Me.LL6, "配分率をクリックするとLOCKされます。")
        '
        'TR3
        '
        Me.TR3.Location = New System.Drawing.Point(157, 126)
        Me.TR3.Maximum = 50
        Me.TR3.Name = "TR3"
        Me.TR3.Size = New System.Drawing.Size(183, 45)
        Me.TR3.TabIndex = 87
        Me.TR3.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR3, "リーチの時の文字の表示間隔を設定します。")
        Me.TR3.Value = 1
        '
        'LBN3
        '
        Me.LBN3.BackColor = System.Drawing.SystemColors.Control
        Me.LBN3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBN3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBN3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBN3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBN3.Location = New System.Drawing.Point(101, 124)
        Me.LBN3.Name = "LBN3"
        Me.LBN3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBN3.Size = New System.Drawing.Size(36, 19)
        Me.LBN3.TabIndex = 85
        Me.LBN3.Text = "**"
        Me.LBN3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip1.SetToolTip(Me.LBN3, "リーチ時の画面の回転スピードです。")
        '
        'TR9
        '
        Me.TR9.Location = New System.Drawing.Point(634, 55)
        Me.TR9.Maximum = 100
        Me.TR9.Minimum = 1
        Me.TR9.Name = "TR9"
        Me.TR9.Size = New System.Drawing.Size(183, 45)
        Me.TR9.TabIndex = 90
        Me.TR9.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR9, "フラッシュ時の文字の表示間隔を設定します。")
        Me.TR9.Value = 1
        '
        'CmdTst9
        '
        Me.CmdTst9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdTst9.Location = New System.Drawing.Point(848, 59)
        Me.CmdTst9.Name = "CmdTst9"
        Me.CmdTst9.Size = New System.Drawing.Size(88, 25)
        Me.CmdTst9.TabIndex = 92
        Me.CmdTst9.Text = "テスト(&S)"
        Me.ToolTip1.SetToolTip(Me.CmdTst9, "設定をテストします。")
        Me.CmdTst9.UseVisualStyleBackColor = True
        '
        'CmdTst1
        '
        Me.CmdTst1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdTst1.Location = New System.Drawing.Point(373, 55)
        Me.CmdTst1.Name = "CmdTst1"
        Me.CmdTst1.Size = New System.Drawing.Size(88, 25)
        Me.CmdTst1.TabIndex = 95
        Me.CmdTst1.Text = "テスト(&Q)"
        Me.ToolTip1.SetToolTip(Me.CmdTst1, "設定をテストします。")
        Me.CmdTst1.UseVisualStyleBackColor = True
        '
        'CmdTst2
        '
        Me.CmdTst2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdTst2.Location = New System.Drawing.Point(373, 89)
        Me.CmdTst2.Name = "CmdTst2"
        Me.CmdTst2.Size = New System.Drawing.Size(88, 25)
        Me.CmdTst2.TabIndex = 96
        Me.CmdTst2.Text = "テスト(&R)"
        Me.ToolTip1.SetToolTip(Me.CmdTst2, "設定をテストします。")
        Me.CmdTst2.UseVisualStyleBackColor = True
        '
        'CmdTst3
        '
        Me.CmdTst3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdTst3.Location = New System.Drawing.Point(373, 125)
        Me.CmdTst3.Name = "CmdTst3"
        Me.CmdTst3.Size = New System.Drawing.Size(88, 25)
        Me.CmdTst3.TabIndex = 97
        Me.CmdTst3.Text = "テスト(&S)"
        Me.ToolTip1.SetToolTip(Me.CmdTst3, "設定をテストします。")
        Me.CmdTst3.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(15, 90)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(75, 15)
        Me.Label1.TabIndex = 60
        Me.Label1.Text = "リーチ前後"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(203, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(137, 15)
        Me.Label2.TabIndex = 62
        Me.Label2.Text = "スピード0が最速です。"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(154, 29)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(22, 15)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "速"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(318, 29)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(22, 15)
        Me.Label5.TabIndex = 71
        Me.Label5.Text = "遅"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(16, 187)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(75, 15)
        Me.Label6.TabIndex = 72
        Me.Label6.Text = "リーチ配分"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(16, 267)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(67, 15)
        Me.Label7.TabIndex = 77
        Me.Label7.Text = "左右移動"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(13, 232)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(82, 15)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "順方向回転"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(17, 304)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(67, 15)
        Me.Label12.TabIndex = 80
        Me.Label12.Text = "前後回転"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(15, 125)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(75, 15)
        Me.Label8.TabIndex = 86
        Me.Label8.Text = "リーチ左右"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(16, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(97, 15)
        Me.Label13.TabIndex = 88
        Me.Label13.Text = "画像動作速度"
        '
        'LB3
        '
        Me.LB3.AutoSize = True
        Me.LB3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB3.Location = New System.Drawing.Point(574, 59)
        Me.LB3.Name = "LB3"
        Me.LB3.Size = New System.Drawing.Size(47, 12)
        Me.LB3.TabIndex = 91
        Me.LB3.Text = "**/**秒"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(495, 9)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 15)
        Me.Label9.TabIndex = 89
        Me.Label9.Text = "フラッシュ時"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(156, 207)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(22, 15)
        Me.Label14.TabIndex = 93
        Me.Label14.Text = "小"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(320, 210)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(22, 15)
        Me.Label15.TabIndex = 94
        Me.Label15.Text = "大"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(495, 56)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(67, 15)
        Me.Label16.TabIndex = 98
        Me.Label16.Text = "表示間隔"
        '
        'kze504_frs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(949, 343)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.CmdTst3)
        Me.Controls.Add(Me.CmdTst2)
        Me.Controls.Add(Me.CmdTst1)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.CmdTst9)
        Me.Controls.Add(Me.LB3)
        Me.Controls.Add(Me.TR9)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.TR3)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LBN3)
        Me.Controls.Add(Me.LL6)
        Me.Controls.Add(Me.LL5)
        Me.Controls.Add(Me.LL4)
        Me.Controls.Add(Me.TR6)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.LBN6)
        Me.Controls.Add(Me.TR5)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.LBN5)
        Me.Controls.Add(Me.TR4)
        Me.Controls.Add(Me.LBN4)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CmdSet)
        Me.Controls.Add(Me.CmdInit)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TR2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.LBN2)
        Me.Controls.Add(Me.CmdUpdate)
        Me.Controls.Add(Me.TR1)
        Me.Controls.Add(Me.LBN1)
        Me.Controls.Add(Me.Label10)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kze504_frs"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "抽選5 - 動作"
        CType(Me.TR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TR1 As System.Windows.Forms.TrackBar
    Public WithEvents LBN1 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents CmdUpdate As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents LBN2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TR2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CmdInit As System.Windows.Forms.Button
    Public WithEvents CmdSet As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TR5 As System.Windows.Forms.TrackBar
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents LBN5 As System.Windows.Forms.Label
    Friend WithEvents TR4 As System.Windows.Forms.TrackBar
    Public WithEvents LBN4 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TR6 As System.Windows.Forms.TrackBar
    Public WithEvents Label12 As System.Windows.Forms.Label
    Public WithEvents LBN6 As System.Windows.Forms.Label
    Public WithEvents LL4 As System.Windows.Forms.Label
    Public WithEvents LL5 As System.Windows.Forms.Label
    Public WithEvents LL6 As System.Windows.Forms.Label
    Friend WithEvents TR3 As System.Windows.Forms.TrackBar
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents LBN3 As System.Windows.Forms.Label
    Public WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LB3 As System.Windows.Forms.Label
    Friend WithEvents TR9 As System.Windows.Forms.TrackBar
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CmdTst9 As System.Windows.Forms.Button
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CmdTst1 As System.Windows.Forms.Button
    Friend WithEvents CmdTst2 As System.Windows.Forms.Button
    Friend WithEvents CmdTst3 As System.Windows.Forms.Button
    Public WithEvents Label16 As System.Windows.Forms.Label
End Class
