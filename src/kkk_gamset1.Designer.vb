<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kkk_gamset1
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
        Me.PIC0 = New System.Windows.Forms.PictureBox()
        Me.PIC1 = New System.Windows.Forms.PictureBox()
        Me.PIC2 = New System.Windows.Forms.PictureBox()
        Me.PIC3 = New System.Windows.Forms.PictureBox()
        Me.PIC4 = New System.Windows.Forms.PictureBox()
        Me.PIC5 = New System.Windows.Forms.PictureBox()
        Me.PIC6 = New System.Windows.Forms.PictureBox()
        Me.PIC7 = New System.Windows.Forms.PictureBox()
        Me.PIC8 = New System.Windows.Forms.PictureBox()
        Me.PIC9 = New System.Windows.Forms.PictureBox()
        Me.PIC10 = New System.Windows.Forms.PictureBox()
        Me.PIC11 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.PIC99 = New System.Windows.Forms.PictureBox()
        Me.LB101 = New System.Windows.Forms.Label()
        Me.LB16 = New System.Windows.Forms.Label()
        Me.LB15 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LB14 = New System.Windows.Forms.Label()
        Me.LB13 = New System.Windows.Forms.Label()
        Me.LB12 = New System.Windows.Forms.Label()
        Me.LB10 = New System.Windows.Forms.Label()
        Me.LB11 = New System.Windows.Forms.Label()
        Me.CmdClr2 = New System.Windows.Forms.Button()
        Me.CmdUpd = New System.Windows.Forms.Button()
        Me.CmdClr1 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LX1 = New System.Windows.Forms.Label()
        Me.LB1 = New System.Windows.Forms.Label()
        Me.PIC15 = New System.Windows.Forms.PictureBox()
        Me.PIC14 = New System.Windows.Forms.PictureBox()
        Me.PIC13 = New System.Windows.Forms.PictureBox()
        Me.PIC12 = New System.Windows.Forms.PictureBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        CType(Me.PIC0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PIC99, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PIC0
        '
        Me.PIC0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC0.Location = New System.Drawing.Point(12, 56)
        Me.PIC0.Name = "PIC0"
        Me.PIC0.Size = New System.Drawing.Size(120, 90)
        Me.PIC0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC0.TabIndex = 0
        Me.PIC0.TabStop = False
        '
        'PIC1
        '
        Me.PIC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC1.Location = New System.Drawing.Point(138, 56)
        Me.PIC1.Name = "PIC1"
        Me.PIC1.Size = New System.Drawing.Size(120, 90)
        Me.PIC1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC1.TabIndex = 1
        Me.PIC1.TabStop = False
        '
        'PIC2
        '
        Me.PIC2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC2.Location = New System.Drawing.Point(264, 56)
        Me.PIC2.Name = "PIC2"
        Me.PIC2.Size = New System.Drawing.Size(120, 90)
        Me.PIC2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC2.TabIndex = 2
        Me.PIC2.TabStop = False
        '
        'PIC3
        '
        Me.PIC3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC3.Location = New System.Drawing.Point(390, 56)
        Me.PIC3.Name = "PIC3"
        Me.PIC3.Size = New System.Drawing.Size(120, 90)
        Me.PIC3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC3.TabIndex = 3
        Me.PIC3.TabStop = False
        '
        'PIC4
        '
        Me.PIC4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC4.Location = New System.Drawing.Point(516, 56)
        Me.PIC4.Name = "PIC4"
        Me.PIC4.Size = New System.Drawing.Size(120, 90)
        Me.PIC4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC4.TabIndex = 4
        Me.PIC4.TabStop = False
        '
        'PIC5
        '
        Me.PIC5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC5.Location = New System.Drawing.Point(642, 56)
        Me.PIC5.Name = "PIC5"
        Me.PIC5.Size = New System.Drawing.Size(120, 90)
        Me.PIC5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC5.TabIndex = 5
        Me.PIC5.TabStop = False
        '
        'PIC6
        '
        Me.PIC6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC6.Location = New System.Drawing.Point(768, 56)
        Me.PIC6.Name = "PIC6"
        Me.PIC6.Size = New System.Drawing.Size(120, 90)
        Me.PIC6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC6.TabIndex = 6
        Me.PIC6.TabStop = False
        '
        'PIC7
        '
        Me.PIC7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC7.Location = New System.Drawing.Point(894, 56)
        Me.PIC7.Name = "PIC7"
        Me.PIC7.Size = New System.Drawing.Size(120, 90)
        Me.PIC7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC7.TabIndex = 7
        Me.PIC7.TabStop = False
        '
        'PIC8
        '
        Me.PIC8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC8.Location = New System.Drawing.Point(11, 213)
        Me.PIC8.Name = "PIC8"
        Me.PIC8.Size = New System.Drawing.Size(120, 90)
        Me.PIC8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC8.TabIndex = 8
        Me.PIC8.TabStop = False
        '
        'PIC9
        '
        Me.PIC9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC9.Location = New System.Drawing.Point(137, 213)
        Me.PIC9.Name = "PIC9"
        Me.PIC9.Size = New System.Drawing.Size(120, 90)
        Me.PIC9.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC9.TabIndex = 9
        Me.PIC9.TabStop = False
        '
        'PIC10
        '
        Me.PIC10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC10.Location = New System.Drawing.Point(263, 213)
        Me.PIC10.Name = "PIC10"
        Me.PIC10.Size = New System.Drawing.Size(120, 90)
        Me.PIC10.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC10.TabIndex = 10
        Me.PIC10.TabStop = False
        '
        'PIC11
        '
        Me.PIC11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC11.Location = New System.Drawing.Point(389, 213)
        Me.PIC11.Name = "PIC11"
        Me.PIC11.Size = New System.Drawing.Size(120, 90)
        Me.PIC11.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC11.TabIndex = 11
        Me.PIC11.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(48, 41)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(33, 12)
        Me.Label1.TabIndex = 14
        Me.Label1.Text = "NO-1"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(178, 41)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(33, 12)
        Me.Label2.TabIndex = 15
        Me.Label2.Text = "NO-2"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(307, 41)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(33, 12)
        Me.Label3.TabIndex = 16
        Me.Label3.Text = "NO-3"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(679, 41)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 12)
        Me.Label4.TabIndex = 19
        Me.Label4.Text = "NO-6"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(557, 41)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 12)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "NO-5"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(435, 41)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(33, 12)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "NO-4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(932, 41)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(33, 12)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "NO-8"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(811, 41)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(33, 12)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "NO-7"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(434, 198)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(39, 12)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "NO-12"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(306, 198)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(39, 12)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "NO-11"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(177, 198)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(39, 12)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "NO-10"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(48, 198)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(33, 12)
        Me.Label12.TabIndex = 22
        Me.Label12.Text = "NO-9"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.PIC99)
        Me.GroupBox1.Controls.Add(Me.LB101)
        Me.GroupBox1.Controls.Add(Me.LB16)
        Me.GroupBox1.Controls.Add(Me.LB15)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.LB14)
        Me.GroupBox1.Controls.Add(Me.LB13)
        Me.GroupBox1.Controls.Add(Me.LB12)
        Me.GroupBox1.Controls.Add(Me.LB10)
        Me.GroupBox1.Controls.Add(Me.LB11)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(12, 360)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(1002, 176)
        Me.GroupBox1.TabIndex = 28
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "画像データ"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(16, 117)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(72, 15)
        Me.Label17.TabIndex = 35
        Me.Label17.Text = "画像サイズ"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(770, 55)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(224, 15)
        Me.Label16.TabIndex = 34
        Me.Label16.Text = "右クリック : 画像の選択と情報表示　"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(770, 28)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(187, 15)
        Me.Label15.TabIndex = 33
        Me.Label15.Text = "左クリック : 画像ファイルの選択"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PIC99
        '
        Me.PIC99.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PIC99.Location = New System.Drawing.Point(387, 88)
        Me.PIC99.Name = "PIC99"
        Me.PIC99.Size = New System.Drawing.Size(111, 82)
        Me.PIC99.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PIC99.TabIndex = 32
        Me.PIC99.TabStop = False
        Me.PIC99.Visible = False
        '
        'LB101
        '
        Me.LB101.Location = New System.Drawing.Point(700, 144)
        Me.LB101.Name = "LB101"
        Me.LB101.Size = New System.Drawing.Size(291, 15)
        Me.LB101.TabIndex = 9
        Me.LB101.Text = "LB101-画面解像度"
        Me.LB101.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'LB16
        '
        Me.LB16.AutoSize = True
        Me.LB16.Location = New System.Drawing.Point(218, 144)
        Me.LB16.Name = "LB16"
        Me.LB16.Size = New System.Drawing.Size(22, 15)
        Me.LB16.TabIndex = 8
        Me.LB16.Text = "縦"
        '
        'LB15
        '
        Me.LB15.AutoSize = True
        Me.LB15.Location = New System.Drawing.Point(117, 144)
        Me.LB15.Name = "LB15"
        Me.LB15.Size = New System.Drawing.Size(22, 15)
        Me.LB15.TabIndex = 7
        Me.LB15.Text = "横"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(16, 144)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(52, 15)
        Me.Label23.TabIndex = 6
        Me.Label23.Text = "伸縮率"
        '
        'LB14
        '
        Me.LB14.AutoSize = True
        Me.LB14.Location = New System.Drawing.Point(218, 117)
        Me.LB14.Name = "LB14"
        Me.LB14.Size = New System.Drawing.Size(22, 15)
        Me.LB14.TabIndex = 5
        Me.LB14.Text = "縦"
        '
        'LB13
        '
        Me.LB13.AutoSize = True
        Me.LB13.Location = New System.Drawing.Point(117, 117)
        Me.LB13.Name = "LB13"
        Me.LB13.Size = New System.Drawing.Size(22, 15)
        Me.LB13.TabIndex = 4
        Me.LB13.Text = "横"
        '
        'LB12
        '
        Me.LB12.AutoSize = True
        Me.LB12.Location = New System.Drawing.Point(16, 90)
        Me.LB12.Name = "LB12"
        Me.LB12.Size = New System.Drawing.Size(89, 15)
        Me.LB12.TabIndex = 3
        Me.LB12.Text = "ファイルサイズ "
        '
        'LB10
        '
        Me.LB10.AutoSize = True
        Me.LB10.Location = New System.Drawing.Point(16, 28)
        Me.LB10.Name = "LB10"
        Me.LB10.Size = New System.Drawing.Size(28, 15)
        Me.LB10.TabIndex = 1
        Me.LB10.Text = "NO"
        '
        'LB11
        '
        Me.LB11.AutoSize = True
        Me.LB11.Location = New System.Drawing.Point(16, 60)
        Me.LB11.Name = "LB11"
        Me.LB11.Size = New System.Drawing.Size(69, 15)
        Me.LB11.TabIndex = 0
        Me.LB11.Text = "ファイル名 "
        '
        'CmdClr2
        '
        Me.CmdClr2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdClr2.Location = New System.Drawing.Point(113, 551)
        Me.CmdClr2.Name = "CmdClr2"
        Me.CmdClr2.Size = New System.Drawing.Size(88, 25)
        Me.CmdClr2.TabIndex = 29
        Me.CmdClr2.TabStop = False
        Me.CmdClr2.Text = "全ｸﾘｱ(&C)"
        Me.CmdClr2.UseVisualStyleBackColor = True
        '
        'CmdUpd
        '
        Me.CmdUpd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpd.Location = New System.Drawing.Point(926, 551)
        Me.CmdUpd.Name = "CmdUpd"
        Me.CmdUpd.Size = New System.Drawing.Size(88, 25)
        Me.CmdUpd.TabIndex = 0
        Me.CmdUpd.Text = "登録(&U)"
        Me.CmdUpd.UseVisualStyleBackColor = True
        '
        'CmdClr1
        '
        Me.CmdClr1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdClr1.Location = New System.Drawing.Point(12, 551)
        Me.CmdClr1.Name = "CmdClr1"
        Me.CmdClr1.Size = New System.Drawing.Size(88, 25)
        Me.CmdClr1.TabIndex = 31
        Me.CmdClr1.TabStop = False
        Me.CmdClr1.Text = "選択ｸﾘｱ(&E)"
        Me.CmdClr1.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label13.Location = New System.Drawing.Point(12, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(50, 18)
        Me.Label13.TabIndex = 45
        Me.Label13.Text = "種類数"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LX1
        '
        Me.LX1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.LX1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LX1.Location = New System.Drawing.Point(61, 9)
        Me.LX1.Name = "LX1"
        Me.LX1.Size = New System.Drawing.Size(30, 18)
        Me.LX1.TabIndex = 46
        Me.LX1.Text = "**"
        Me.LX1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LB1
        '
        Me.LB1.Location = New System.Drawing.Point(640, 15)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(368, 12)
        Me.LB1.TabIndex = 47
        Me.LB1.Text = "表示画像サイズ"
        Me.LB1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'PIC15
        '
        Me.PIC15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC15.Location = New System.Drawing.Point(894, 213)
        Me.PIC15.Name = "PIC15"
        Me.PIC15.Size = New System.Drawing.Size(120, 90)
        Me.PIC15.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC15.TabIndex = 51
        Me.PIC15.TabStop = False
        '
        'PIC14
        '
        Me.PIC14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC14.Location = New System.Drawing.Point(768, 213)
        Me.PIC14.Name = "PIC14"
        Me.PIC14.Size = New System.Drawing.Size(120, 90)
        Me.PIC14.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC14.TabIndex = 50
        Me.PIC14.TabStop = False
        '
        'PIC13
        '
        Me.PIC13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC13.Location = New System.Drawing.Point(642, 213)
        Me.PIC13.Name = "PIC13"
        Me.PIC13.Size = New System.Drawing.Size(120, 90)
        Me.PIC13.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC13.TabIndex = 49
        Me.PIC13.TabStop = False
        '
        'PIC12
        '
        Me.PIC12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC12.Location = New System.Drawing.Point(516, 213)
        Me.PIC12.Name = "PIC12"
        Me.PIC12.Size = New System.Drawing.Size(120, 90)
        Me.PIC12.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PIC12.TabIndex = 48
        Me.PIC12.TabStop = False
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(557, 198)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(39, 12)
        Me.Label14.TabIndex = 52
        Me.Label14.Text = "NO-13"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(682, 198)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(39, 12)
        Me.Label18.TabIndex = 53
        Me.Label18.Text = "NO-14"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(811, 198)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(39, 12)
        Me.Label19.TabIndex = 54
        Me.Label19.Text = "NO-15"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(932, 198)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(39, 12)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "NO-16"
        '
        'kkk_gamset1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1025, 584)
        Me.Controls.Add(Me.PIC15)
        Me.Controls.Add(Me.PIC14)
        Me.Controls.Add(Me.PIC13)
        Me.Controls.Add(Me.PIC12)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.LB1)
        Me.Controls.Add(Me.LX1)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.CmdClr1)
        Me.Controls.Add(Me.CmdClr2)
        Me.Controls.Add(Me.CmdUpd)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.PIC11)
        Me.Controls.Add(Me.PIC10)
        Me.Controls.Add(Me.PIC9)
        Me.Controls.Add(Me.PIC8)
        Me.Controls.Add(Me.PIC7)
        Me.Controls.Add(Me.PIC6)
        Me.Controls.Add(Me.PIC5)
        Me.Controls.Add(Me.PIC4)
        Me.Controls.Add(Me.PIC3)
        Me.Controls.Add(Me.PIC2)
        Me.Controls.Add(Me.PIC1)
        Me.Controls.Add(Me.PIC0)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kkk_gamset1"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "抽選3 - 画像"
        CType(Me.PIC0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PIC99, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PIC0 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC1 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC2 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC3 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC4 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC5 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC6 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC7 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC8 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC9 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC10 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC11 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents LB16 As System.Windows.Forms.Label
    Friend WithEvents LB15 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents LB14 As System.Windows.Forms.Label
    Friend WithEvents LB13 As System.Windows.Forms.Label
    Friend WithEvents LB12 As System.Windows.Forms.Label
    Friend WithEvents LB10 As System.Windows.Forms.Label
    Friend WithEvents LB11 As System.Windows.Forms.Label
    Friend WithEvents CmdClr2 As System.Windows.Forms.Button
    Friend WithEvents CmdUpd As System.Windows.Forms.Button
    Friend WithEvents CmdClr1 As System.Windows.Forms.Button
    Friend WithEvents LB101 As System.Windows.Forms.Label
    Friend WithEvents PIC99 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LX1 As System.Windows.Forms.Label
    Friend WithEvents LB1 As System.Windows.Forms.Label
    Friend WithEvents PIC15 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC14 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC13 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
End Class
