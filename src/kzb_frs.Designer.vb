<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kzb_frs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(kzb_frs))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.CmdUpd = New System.Windows.Forms.Button()
        Me.LX1 = New System.Windows.Forms.Label()
        Me.TR1 = New System.Windows.Forms.TrackBar()
        Me.TR2 = New System.Windows.Forms.TrackBar()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.LB1 = New System.Windows.Forms.Label()
        Me.LB2 = New System.Windows.Forms.Label()
        Me.CmdTst1 = New System.Windows.Forms.Button()
        Me.TMR1 = New System.Windows.Forms.Timer(Me.components)
        Me.TMR2 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TR3 = New System.Windows.Forms.TrackBar()
        Me.CmdTst2 = New System.Windows.Forms.Button()
        Me.CmdTst3 = New System.Windows.Forms.Button()
        Me.CmdInit = New System.Windows.Forms.Button()
        Me.TR5 = New System.Windows.Forms.TrackBar()
        Me.TR6 = New System.Windows.Forms.TrackBar()
        Me.Pidx8 = New System.Windows.Forms.PictureBox()
        Me.Pidx6 = New System.Windows.Forms.PictureBox()
        Me.Pidx7 = New System.Windows.Forms.PictureBox()
        Me.Pidx5 = New System.Windows.Forms.PictureBox()
        Me.Pidx0 = New System.Windows.Forms.PictureBox()
        Me.Pidx1 = New System.Windows.Forms.PictureBox()
        Me.Pidx4 = New System.Windows.Forms.PictureBox()
        Me.Pidx2 = New System.Windows.Forms.PictureBox()
        Me.Pidx3 = New System.Windows.Forms.PictureBox()
        Me.Picx8 = New System.Windows.Forms.PictureBox()
        Me.Picx6 = New System.Windows.Forms.PictureBox()
        Me.Picx7 = New System.Windows.Forms.PictureBox()
        Me.Picx5 = New System.Windows.Forms.PictureBox()
        Me.Picx0 = New System.Windows.Forms.PictureBox()
        Me.Picx1 = New System.Windows.Forms.PictureBox()
        Me.Picx4 = New System.Windows.Forms.PictureBox()
        Me.Picx2 = New System.Windows.Forms.PictureBox()
        Me.Picx3 = New System.Windows.Forms.PictureBox()
        Me.LX2 = New System.Windows.Forms.Label()
        Me.LX3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.LB3 = New System.Windows.Forms.Label()
        Me.TMR3 = New System.Windows.Forms.Timer(Me.components)
        Me.TMR5 = New System.Windows.Forms.Timer(Me.components)
        Me.TMR6 = New System.Windows.Forms.Timer(Me.components)
        Me.LB5 = New System.Windows.Forms.Label()
        Me.LB6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LB10 = New System.Windows.Forms.Label()
        Me.LB11 = New System.Windows.Forms.Label()
        Me.PIC2 = New System.Windows.Forms.PictureBox()
        Me.PIC1 = New System.Windows.Forms.PictureBox()
        Me.LB12 = New System.Windows.Forms.Label()
        Me.LB13 = New System.Windows.Forms.Label()
        CType(Me.TR1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TR6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pidx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pidx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pidx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pidx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pidx0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pidx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pidx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pidx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pidx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picx8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picx6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picx7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picx5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picx0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picx1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picx4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picx2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Picx3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 228)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "背景色"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 188)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(52, 15)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "文字色"
        '
        'CmdUpd
        '
        Me.CmdUpd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpd.Location = New System.Drawing.Point(580, 482)
        Me.CmdUpd.Name = "CmdUpd"
        Me.CmdUpd.Size = New System.Drawing.Size(88, 25)
        Me.CmdUpd.TabIndex = 8
        Me.CmdUpd.Text = "登録(&U)"
        Me.ToolTip1.SetToolTip(Me.CmdUpd, "設定を登録します。")
        Me.CmdUpd.UseVisualStyleBackColor = True
        '
        'LX1
        '
        Me.LX1.BackColor = System.Drawing.Color.Blue
        Me.LX1.Font = New System.Drawing.Font("MS UI Gothic", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LX1.ForeColor = System.Drawing.Color.Red
        Me.LX1.Location = New System.Drawing.Point(103, 51)
        Me.LX1.Name = "LX1"
        Me.LX1.Size = New System.Drawing.Size(164, 115)
        Me.LX1.TabIndex = 16
        Me.LX1.Text = "大当"
        Me.LX1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TR1
        '
        Me.TR1.Location = New System.Drawing.Point(98, 383)
        Me.TR1.Maximum = 100
        Me.TR1.Minimum = 1
        Me.TR1.Name = "TR1"
        Me.TR1.Size = New System.Drawing.Size(183, 45)
        Me.TR1.TabIndex = 3
        Me.TR1.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR1, "動作時の背景の色の表示間隔を設定します。")
        Me.TR1.Value = 1
        '
        'TR2
        '
        Me.TR2.Location = New System.Drawing.Point(297, 383)
        Me.TR2.Maximum = 100
        Me.TR2.Minimum = 1
        Me.TR2.Name = "TR2"
        Me.TR2.Size = New System.Drawing.Size(183, 45)
        Me.TR2.TabIndex = 4
        Me.TR2.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR2, "リーチ時の背景の色の表示間隔を設定します。")
        Me.TR2.Value = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(12, 383)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(67, 15)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "背景間隔"
        '
        'LB1
        '
        Me.LB1.AutoSize = True
        Me.LB1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB1.Location = New System.Drawing.Point(113, 355)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(47, 12)
        Me.LB1.TabIndex = 21
        Me.LB1.Text = "**/**秒"
        '
        'LB2
        '
        Me.LB2.AutoSize = True
        Me.LB2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB2.Location = New System.Drawing.Point(315, 355)
        Me.LB2.Name = "LB2"
        Me.LB2.Size = New System.Drawing.Size(47, 12)
        Me.LB2.TabIndex = 22
        Me.LB2.Text = "**/**秒"
        '
        'CmdTst1
        '
        Me.CmdTst1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdTst1.Location = New System.Drawing.Point(179, 434)
        Me.CmdTst1.Name = "CmdTst1"
        Me.CmdTst1.Size = New System.Drawing.Size(88, 25)
        Me.CmdTst1.TabIndex = 6
        Me.CmdTst1.Text = "テスト(&Q)"
        Me.ToolTip1.SetToolTip(Me.CmdTst1, "設定をテストします。")
        Me.CmdTst1.UseVisualStyleBackColor = True
        '
        'TMR1
        '
        '
        'TMR2
        '
        '
        'TR3
        '
        Me.TR3.Location = New System.Drawing.Point(497, 383)
        Me.TR3.Maximum = 100
        Me.TR3.Minimum = 1
        Me.TR3.Name = "TR3"
        Me.TR3.Size = New System.Drawing.Size(183, 45)
        Me.TR3.TabIndex = 5
        Me.TR3.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR3, "フラッシュ時の背景の色の表示間隔を設定します。")
        Me.TR3.Value = 1
        '
        'CmdTst2
        '
        Me.CmdTst2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdTst2.Location = New System.Drawing.Point(381, 434)
        Me.CmdTst2.Name = "CmdTst2"
        Me.CmdTst2.Size = New System.Drawing.Size(88, 25)
        Me.CmdTst2.TabIndex = 7
        Me.CmdTst2.Text = "テスト(&R)"
        Me.ToolTip1.SetToolTip(Me.CmdTst2, "設定をテストします。")
        Me.CmdTst2.UseVisualStyleBackColor = True
        '
        'CmdTst3
        '
        Me.CmdTst3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdTst3.Location = New System.Drawing.Point(580, 434)
        Me.CmdTst3.Name = "CmdTst3"
        Me.CmdTst3.Size = New System.Drawing.Size(88, 25)
        Me.CmdTst3.TabIndex = 8
        Me.CmdTst3.Text = "テスト(&S)"
        Me.ToolTip1.SetToolTip(Me.CmdTst3, "設定をテストします。")
        Me.CmdTst3.UseVisualStyleBackColor = True
        '
        'CmdInit
        '
        Me.CmdInit.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdInit.Location = New System.Drawing.Point(469, 482)
        Me.CmdInit.Name = "CmdInit"
        Me.CmdInit.Size = New System.Drawing.Size(88, 25)
        Me.CmdInit.TabIndex = 7
        Me.CmdInit.Text = "初期値(&K)"
        Me.ToolTip1.SetToolTip(Me.CmdInit, "初期値に設定します。")
        Me.CmdInit.UseVisualStyleBackColor = True
        '
        'TR5
        '
        Me.TR5.Location = New System.Drawing.Point(98, 307)
        Me.TR5.Maximum = 100
        Me.TR5.Minimum = 1
        Me.TR5.Name = "TR5"
        Me.TR5.Size = New System.Drawing.Size(183, 45)
        Me.TR5.TabIndex = 1
        Me.TR5.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR5, "動作時の文字の表示間隔を設定します。")
        Me.TR5.Value = 1
        '
        'TR6
        '
        Me.TR6.Location = New System.Drawing.Point(297, 307)
        Me.TR6.Maximum = 100
        Me.TR6.Minimum = 1
        Me.TR6.Name = "TR6"
        Me.TR6.Size = New System.Drawing.Size(183, 45)
        Me.TR6.TabIndex = 2
        Me.TR6.TickFrequency = 10
        Me.ToolTip1.SetToolTip(Me.TR6, "リーチ時の文字の表示間隔を設定します。")
        Me.TR6.Value = 1
        '
        'Pidx8
        '
        Me.Pidx8.BackColor = System.Drawing.Color.Black
        Me.Pidx8.Location = New System.Drawing.Point(608, 225)
        Me.Pidx8.Name = "Pidx8"
        Me.Pidx8.Size = New System.Drawing.Size(32, 28)
        Me.Pidx8.TabIndex = 35
        Me.Pidx8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pidx8, "クリックで動作時の文字の点滅色の設定ができます")
        '
        'Pidx6
        '
        Me.Pidx6.BackColor = System.Drawing.Color.Black
        Me.Pidx6.Location = New System.Drawing.Point(534, 226)
        Me.Pidx6.Name = "Pidx6"
        Me.Pidx6.Size = New System.Drawing.Size(30, 27)
        Me.Pidx6.TabIndex = 33
        Me.Pidx6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pidx6, "クリックで動作時の文字の点滅色の設定ができます")
        '
        'Pidx7
        '
        Me.Pidx7.BackColor = System.Drawing.Color.Black
        Me.Pidx7.Location = New System.Drawing.Point(570, 226)
        Me.Pidx7.Name = "Pidx7"
        Me.Pidx7.Size = New System.Drawing.Size(32, 28)
        Me.Pidx7.TabIndex = 32
        Me.Pidx7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pidx7, "クリックで動作時の文字の点滅色の設定ができます")
        '
        'Pidx5
        '
        Me.Pidx5.BackColor = System.Drawing.Color.Black
        Me.Pidx5.Location = New System.Drawing.Point(411, 228)
        Me.Pidx5.Name = "Pidx5"
        Me.Pidx5.Size = New System.Drawing.Size(32, 27)
        Me.Pidx5.TabIndex = 31
        Me.Pidx5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pidx5, "クリックで動作時の文字の点滅色の設定ができます")
        '
        'Pidx0
        '
        Me.Pidx0.BackColor = System.Drawing.Color.Black
        Me.Pidx0.Location = New System.Drawing.Point(131, 227)
        Me.Pidx0.Name = "Pidx0"
        Me.Pidx0.Size = New System.Drawing.Size(32, 27)
        Me.Pidx0.TabIndex = 30
        Me.Pidx0.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pidx0, "クリックで動作時の背景の点滅色の設定ができます。")
        '
        'Pidx1
        '
        Me.Pidx1.BackColor = System.Drawing.Color.Black
        Me.Pidx1.Location = New System.Drawing.Point(170, 227)
        Me.Pidx1.Name = "Pidx1"
        Me.Pidx1.Size = New System.Drawing.Size(31, 27)
        Me.Pidx1.TabIndex = 26
        Me.Pidx1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pidx1, "クリックで動作時の背景の点滅色の設定ができます。")
        '
        'Pidx4
        '
        Me.Pidx4.BackColor = System.Drawing.Color.Black
        Me.Pidx4.Location = New System.Drawing.Point(373, 227)
        Me.Pidx4.Name = "Pidx4"
        Me.Pidx4.Size = New System.Drawing.Size(32, 27)
        Me.Pidx4.TabIndex = 29
        Me.Pidx4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pidx4, "クリックで動作時の背景の点滅色の設定ができます。")
        '
        'Pidx2
        '
        Me.Pidx2.BackColor = System.Drawing.Color.Black
        Me.Pidx2.Location = New System.Drawing.Point(207, 227)
        Me.Pidx2.Name = "Pidx2"
        Me.Pidx2.Size = New System.Drawing.Size(31, 28)
        Me.Pidx2.TabIndex = 27
        Me.Pidx2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pidx2, "クリックで動作時の背景の点滅色の設定ができます。")
        '
        'Pidx3
        '
        Me.Pidx3.BackColor = System.Drawing.Color.Black
        Me.Pidx3.Location = New System.Drawing.Point(334, 227)
        Me.Pidx3.Name = "Pidx3"
        Me.Pidx3.Size = New System.Drawing.Size(32, 28)
        Me.Pidx3.TabIndex = 28
        Me.Pidx3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Pidx3, "クリックで動作時の背景の点滅色の設定ができます。")
        '
        'Picx8
        '
        Me.Picx8.BackColor = System.Drawing.Color.Black
        Me.Picx8.Location = New System.Drawing.Point(608, 185)
        Me.Picx8.Name = "Picx8"
        Me.Picx8.Size = New System.Drawing.Size(32, 28)
        Me.Picx8.TabIndex = 14
        Me.Picx8.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picx8, "クリックで動作時の文字の点滅色の設定ができます")
        '
        'Picx6
        '
        Me.Picx6.BackColor = System.Drawing.Color.Black
        Me.Picx6.Location = New System.Drawing.Point(534, 186)
        Me.Picx6.Name = "Picx6"
        Me.Picx6.Size = New System.Drawing.Size(30, 27)
        Me.Picx6.TabIndex = 12
        Me.Picx6.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picx6, "クリックで動作時の文字の点滅色の設定ができます")
        '
        'Picx7
        '
        Me.Picx7.BackColor = System.Drawing.Color.Black
        Me.Picx7.Location = New System.Drawing.Point(570, 186)
        Me.Picx7.Name = "Picx7"
        Me.Picx7.Size = New System.Drawing.Size(32, 28)
        Me.Picx7.TabIndex = 11
        Me.Picx7.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picx7, "クリックで動作時の文字の点滅色の設定ができます")
        '
        'Picx5
        '
        Me.Picx5.BackColor = System.Drawing.Color.Black
        Me.Picx5.Location = New System.Drawing.Point(411, 188)
        Me.Picx5.Name = "Picx5"
        Me.Picx5.Size = New System.Drawing.Size(32, 27)
        Me.Picx5.TabIndex = 10
        Me.Picx5.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picx5, "クリックで動作時の文字の点滅色の設定ができます")
        '
        'Picx0
        '
        Me.Picx0.BackColor = System.Drawing.Color.Black
        Me.Picx0.Location = New System.Drawing.Point(131, 187)
        Me.Picx0.Name = "Picx0"
        Me.Picx0.Size = New System.Drawing.Size(32, 27)
        Me.Picx0.TabIndex = 7
        Me.Picx0.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picx0, "クリックで動作時の背景の点滅色の設定ができます。")
        '
        'Picx1
        '
        Me.Picx1.BackColor = System.Drawing.Color.Black
        Me.Picx1.Location = New System.Drawing.Point(170, 187)
        Me.Picx1.Name = "Picx1"
        Me.Picx1.Size = New System.Drawing.Size(31, 27)
        Me.Picx1.TabIndex = 3
        Me.Picx1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picx1, "クリックで動作時の背景の点滅色の設定ができます。")
        '
        'Picx4
        '
        Me.Picx4.BackColor = System.Drawing.Color.Black
        Me.Picx4.Location = New System.Drawing.Point(373, 187)
        Me.Picx4.Name = "Picx4"
        Me.Picx4.Size = New System.Drawing.Size(32, 27)
        Me.Picx4.TabIndex = 6
        Me.Picx4.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picx4, "クリックで動作時の背景の点滅色の設定ができます。")
        '
        'Picx2
        '
        Me.Picx2.BackColor = System.Drawing.Color.Black
        Me.Picx2.Location = New System.Drawing.Point(207, 187)
        Me.Picx2.Name = "Picx2"
        Me.Picx2.Size = New System.Drawing.Size(31, 28)
        Me.Picx2.TabIndex = 4
        Me.Picx2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picx2, "クリックで動作時の背景の点滅色の設定ができます。")
        '
        'Picx3
        '
        Me.Picx3.BackColor = System.Drawing.Color.Black
        Me.Picx3.Location = New System.Drawing.Point(334, 187)
        Me.Picx3.Name = "Picx3"
        Me.Picx3.Size = New System.Drawing.Size(32, 28)
        Me.Picx3.TabIndex = 5
        Me.Picx3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Picx3, "クリックで動作時の背景の点滅色の設定ができます。")
        '
        'LX2
        '
        Me.LX2.BackColor = System.Drawing.Color.Black
        Me.LX2.Font = New System.Drawing.Font("MS UI Gothic", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LX2.ForeColor = System.Drawing.Color.White
        Me.LX2.Location = New System.Drawing.Point(305, 51)
        Me.LX2.Name = "LX2"
        Me.LX2.Size = New System.Drawing.Size(164, 115)
        Me.LX2.TabIndex = 24
        Me.LX2.Text = "大当"
        Me.LX2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LX3
        '
        Me.LX3.BackColor = System.Drawing.Color.Black
        Me.LX3.Font = New System.Drawing.Font("MS UI Gothic", 50.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LX3.ForeColor = System.Drawing.Color.White
        Me.LX3.Location = New System.Drawing.Point(504, 51)
        Me.LX3.Name = "LX3"
        Me.LX3.Size = New System.Drawing.Size(164, 115)
        Me.LX3.TabIndex = 25
        Me.LX3.Text = "大当"
        Me.LX3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(149, 18)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(52, 15)
        Me.Label5.TabIndex = 36
        Me.Label5.Text = "動作時"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(353, 18)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 15)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "リーチ時"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(547, 18)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(73, 15)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "フラッシュ時"
        '
        'LB3
        '
        Me.LB3.AutoSize = True
        Me.LB3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB3.Location = New System.Drawing.Point(514, 355)
        Me.LB3.Name = "LB3"
        Me.LB3.Size = New System.Drawing.Size(47, 12)
        Me.LB3.TabIndex = 40
        Me.LB3.Text = "**/**秒"
        '
        'TMR3
        '
        '
        'TMR5
        '
        Me.TMR5.Interval = 500
        '
        'TMR6
        '
        '
        'LB5
        '
        Me.LB5.AutoSize = True
        Me.LB5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB5.Location = New System.Drawing.Point(113, 275)
        Me.LB5.Name = "LB5"
        Me.LB5.Size = New System.Drawing.Size(47, 12)
        Me.LB5.TabIndex = 43
        Me.LB5.Text = "**/**秒"
        '
        'LB6
        '
        Me.LB6.AutoSize = True
        Me.LB6.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB6.Location = New System.Drawing.Point(315, 275)
        Me.LB6.Name = "LB6"
        Me.LB6.Size = New System.Drawing.Size(47, 12)
        Me.LB6.TabIndex = 44
        Me.LB6.Text = "**/**秒"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(12, 307)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 45
        Me.Label4.Text = "文字間隔"
        '
        'LB10
        '
        Me.LB10.AutoSize = True
        Me.LB10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB10.Location = New System.Drawing.Point(140, 383)
        Me.LB10.Name = "LB10"
        Me.LB10.Size = New System.Drawing.Size(98, 15)
        Me.LB10.TabIndex = 46
        Me.LB10.Text = "[抽選1 ONLY]"
        Me.LB10.Visible = False
        '
        'LB11
        '
        Me.LB11.AutoSize = True
        Me.LB11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB11.Location = New System.Drawing.Point(345, 383)
        Me.LB11.Name = "LB11"
        Me.LB11.Size = New System.Drawing.Size(98, 15)
        Me.LB11.TabIndex = 47
        Me.LB11.Text = "[抽選1 ONLY]"
        Me.LB11.Visible = False
        '
        'PIC2
        '
        Me.PIC2.BackColor = System.Drawing.Color.White
        Me.PIC2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PIC2.Image = CType(resources.GetObject("PIC2.Image"), System.Drawing.Image)
        Me.PIC2.Location = New System.Drawing.Point(0, 460)
        Me.PIC2.Name = "PIC2"
        Me.PIC2.Size = New System.Drawing.Size(164, 115)
        Me.PIC2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PIC2.TabIndex = 49
        Me.PIC2.TabStop = False
        Me.PIC2.Visible = False
        '
        'PIC1
        '
        Me.PIC1.BackColor = System.Drawing.Color.White
        Me.PIC1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PIC1.Image = CType(resources.GetObject("PIC1.Image"), System.Drawing.Image)
        Me.PIC1.Location = New System.Drawing.Point(170, 460)
        Me.PIC1.Name = "PIC1"
        Me.PIC1.Size = New System.Drawing.Size(164, 115)
        Me.PIC1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PIC1.TabIndex = 48
        Me.PIC1.TabStop = False
        Me.PIC1.Visible = False
        '
        'LB12
        '
        Me.LB12.AutoSize = True
        Me.LB12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB12.Location = New System.Drawing.Point(140, 209)
        Me.LB12.Name = "LB12"
        Me.LB12.Size = New System.Drawing.Size(98, 15)
        Me.LB12.TabIndex = 50
        Me.LB12.Text = "[抽選1 ONLY]"
        Me.LB12.Visible = False
        '
        'LB13
        '
        Me.LB13.AutoSize = True
        Me.LB13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB13.Location = New System.Drawing.Point(345, 209)
        Me.LB13.Name = "LB13"
        Me.LB13.Size = New System.Drawing.Size(98, 15)
        Me.LB13.TabIndex = 51
        Me.LB13.Text = "[抽選1 ONLY]"
        Me.LB13.Visible = False
        '
        'kzb_frs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(688, 525)
        Me.Controls.Add(Me.LB13)
        Me.Controls.Add(Me.LB12)
        Me.Controls.Add(Me.LB11)
        Me.Controls.Add(Me.LB10)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.LB6)
        Me.Controls.Add(Me.LB5)
        Me.Controls.Add(Me.TR6)
        Me.Controls.Add(Me.TR5)
        Me.Controls.Add(Me.CmdInit)
        Me.Controls.Add(Me.CmdTst3)
        Me.Controls.Add(Me.CmdTst2)
        Me.Controls.Add(Me.LB3)
        Me.Controls.Add(Me.TR3)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Pidx8)
        Me.Controls.Add(Me.Pidx6)
        Me.Controls.Add(Me.Pidx7)
        Me.Controls.Add(Me.Pidx5)
        Me.Controls.Add(Me.Pidx0)
        Me.Controls.Add(Me.Pidx1)
        Me.Controls.Add(Me.Pidx4)
        Me.Controls.Add(Me.Pidx2)
        Me.Controls.Add(Me.Pidx3)
        Me.Controls.Add(Me.LX3)
        Me.Controls.Add(Me.LX2)
        Me.Controls.Add(Me.CmdTst1)
        Me.Controls.Add(Me.LB2)
        Me.Controls.Add(Me.LB1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TR2)
        Me.Controls.Add(Me.TR1)
        Me.Controls.Add(Me.LX1)
        Me.Controls.Add(Me.Picx8)
        Me.Controls.Add(Me.Picx6)
        Me.Controls.Add(Me.Picx7)
        Me.Controls.Add(Me.Picx5)
        Me.Controls.Add(Me.Picx0)
        Me.Controls.Add(Me.Picx1)
        Me.Controls.Add(Me.Picx4)
        Me.Controls.Add(Me.Picx2)
        Me.Controls.Add(Me.Picx3)
        Me.Controls.Add(Me.CmdUpd)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PIC2)
        Me.Controls.Add(Me.PIC1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kzb_frs"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "抽選1‐動作"
        CType(Me.TR1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TR6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pidx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pidx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pidx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pidx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pidx0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pidx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pidx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pidx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Pidx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picx8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picx6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picx7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picx5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picx0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picx1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picx4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picx2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Picx3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents Picx1 As System.Windows.Forms.PictureBox
    Friend WithEvents Picx2 As System.Windows.Forms.PictureBox
    Friend WithEvents Picx3 As System.Windows.Forms.PictureBox
    Friend WithEvents Picx4 As System.Windows.Forms.PictureBox
    Friend WithEvents Picx0 As System.Windows.Forms.PictureBox
    Friend WithEvents CmdUpd As System.Windows.Forms.Button
    Friend WithEvents Picx5 As System.Windows.Forms.PictureBox
    Friend WithEvents Picx7 As System.Windows.Forms.PictureBox
    Friend WithEvents Picx6 As System.Windows.Forms.PictureBox
    Friend WithEvents Picx8 As System.Windows.Forms.PictureBox
    Friend WithEvents LX1 As System.Windows.Forms.Label
    Friend WithEvents TR1 As System.Windows.Forms.TrackBar
    Friend WithEvents TR2 As System.Windows.Forms.TrackBar
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents LB1 As System.Windows.Forms.Label
    Friend WithEvents LB2 As System.Windows.Forms.Label
    Friend WithEvents CmdTst1 As System.Windows.Forms.Button
    Friend WithEvents TMR1 As System.Windows.Forms.Timer
    Friend WithEvents TMR2 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LX2 As System.Windows.Forms.Label
    Friend WithEvents LX3 As System.Windows.Forms.Label
    Friend WithEvents Pidx8 As System.Windows.Forms.PictureBox
    Friend WithEvents Pidx6 As System.Windows.Forms.PictureBox
    Friend WithEvents Pidx7 As System.Windows.Forms.PictureBox
    Friend WithEvents Pidx5 As System.Windows.Forms.PictureBox
    Friend WithEvents Pidx0 As System.Windows.Forms.PictureBox
    Friend WithEvents Pidx1 As System.Windows.Forms.PictureBox
    Friend WithEvents Pidx4 As System.Windows.Forms.PictureBox
    Friend WithEvents Pidx2 As System.Windows.Forms.PictureBox
    Friend WithEvents Pidx3 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TR3 As System.Windows.Forms.TrackBar
    Friend WithEvents LB3 As System.Windows.Forms.Label
    Friend WithEvents CmdTst2 As System.Windows.Forms.Button
    Friend WithEvents CmdTst3 As System.Windows.Forms.Button
    Friend WithEvents CmdInit As System.Windows.Forms.Button
    Friend WithEvents TMR3 As System.Windows.Forms.Timer
    Friend WithEvents TMR5 As System.Windows.Forms.Timer
    Friend WithEvents TMR6 As System.Windows.Forms.Timer
    Friend WithEvents TR5 As System.Windows.Forms.TrackBar
    Friend WithEvents TR6 As System.Windows.Forms.TrackBar
    Friend WithEvents LB5 As System.Windows.Forms.Label
    Friend WithEvents LB6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LB10 As System.Windows.Forms.Label
    Friend WithEvents LB11 As System.Windows.Forms.Label
    Friend WithEvents PIC1 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC2 As System.Windows.Forms.PictureBox
    Friend WithEvents LB12 As System.Windows.Forms.Label
    Friend WithEvents LB13 As System.Windows.Forms.Label
End Class
