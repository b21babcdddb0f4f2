<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kza_kan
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(kza_kan))
        Me.Frame4 = New System.Windows.Forms.GroupBox()
        Me.OPE5 = New System.Windows.Forms.RadioButton()
        Me.OPE6 = New System.Windows.Forms.RadioButton()
        Me.OPE3 = New System.Windows.Forms.RadioButton()
        Me.OPE4 = New System.Windows.Forms.RadioButton()
        Me.OPE1 = New System.Windows.Forms.RadioButton()
        Me.OPE2 = New System.Windows.Forms.RadioButton()
        Me.Frame3 = New System.Windows.Forms.GroupBox()
        Me.OPC2 = New System.Windows.Forms.RadioButton()
        Me.OPC1 = New System.Windows.Forms.RadioButton()
        Me.Frame2 = New System.Windows.Forms.GroupBox()
        Me.OPB3 = New System.Windows.Forms.RadioButton()
        Me.OPB2 = New System.Windows.Forms.RadioButton()
        Me.OPB1 = New System.Windows.Forms.RadioButton()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.OPA2 = New System.Windows.Forms.RadioButton()
        Me.OPA1 = New System.Windows.Forms.RadioButton()
        Me.CmdUpdate = New System.Windows.Forms.Button()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.LBN2 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.LBN1 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TrackBar1 = New System.Windows.Forms.TrackBar()
        Me.TrackBar2 = New System.Windows.Forms.TrackBar()
        Me.PIC2 = New System.Windows.Forms.PictureBox()
        Me.PIC1 = New System.Windows.Forms.PictureBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.OPG2 = New System.Windows.Forms.RadioButton()
        Me.OPG1 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TrackBar3 = New System.Windows.Forms.TrackBar()
        Me.TrackBar4 = New System.Windows.Forms.TrackBar()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LBN3 = New System.Windows.Forms.Label()
        Me.LBN4 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Frame4.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.SystemColors.Control
        Me.Frame4.Controls.Add(Me.OPE5)
        Me.Frame4.Controls.Add(Me.OPE6)
        Me.Frame4.Controls.Add(Me.OPE3)
        Me.Frame4.Controls.Add(Me.OPE4)
        Me.Frame4.Controls.Add(Me.OPE1)
        Me.Frame4.Controls.Add(Me.OPE2)
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(148, 188)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(571, 36)
        Me.Frame4.TabIndex = 8
        Me.Frame4.TabStop = False
        '
        'OPE5
        '
        Me.OPE5.BackColor = System.Drawing.SystemColors.Control
        Me.OPE5.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPE5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPE5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPE5.Location = New System.Drawing.Point(386, 12)
        Me.OPE5.Name = "OPE5"
        Me.OPE5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPE5.Size = New System.Drawing.Size(81, 19)
        Me.OPE5.TabIndex = 26
        Me.OPE5.TabStop = True
        Me.OPE5.Text = "抽選４"
        Me.ToolTip1.SetToolTip(Me.OPE5, "直接、抽選４を起動")
        Me.OPE5.UseVisualStyleBackColor = False
        '
        'OPE6
        '
        Me.OPE6.BackColor = System.Drawing.SystemColors.Control
        Me.OPE6.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPE6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPE6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPE6.Location = New System.Drawing.Point(473, 12)
        Me.OPE6.Name = "OPE6"
        Me.OPE6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPE6.Size = New System.Drawing.Size(85, 19)
        Me.OPE6.TabIndex = 25
        Me.OPE6.TabStop = True
        Me.OPE6.Text = "抽選５"
        Me.ToolTip1.SetToolTip(Me.OPE6, "直接、抽選５を起動")
        Me.OPE6.UseVisualStyleBackColor = False
        '
        'OPE3
        '
        Me.OPE3.BackColor = System.Drawing.SystemColors.Control
        Me.OPE3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPE3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPE3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPE3.Location = New System.Drawing.Point(206, 12)
        Me.OPE3.Name = "OPE3"
        Me.OPE3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPE3.Size = New System.Drawing.Size(81, 19)
        Me.OPE3.TabIndex = 24
        Me.OPE3.TabStop = True
        Me.OPE3.Text = "抽選２"
        Me.ToolTip1.SetToolTip(Me.OPE3, "直接、抽選２を起動")
        Me.OPE3.UseVisualStyleBackColor = False
        '
        'OPE4
        '
        Me.OPE4.BackColor = System.Drawing.SystemColors.Control
        Me.OPE4.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPE4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPE4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPE4.Location = New System.Drawing.Point(295, 12)
        Me.OPE4.Name = "OPE4"
        Me.OPE4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPE4.Size = New System.Drawing.Size(85, 19)
        Me.OPE4.TabIndex = 23
        Me.OPE4.TabStop = True
        Me.OPE4.Text = "抽選３"
        Me.ToolTip1.SetToolTip(Me.OPE4, "直接、抽選３を起動")
        Me.OPE4.UseVisualStyleBackColor = False
        '
        'OPE1
        '
        Me.OPE1.BackColor = System.Drawing.SystemColors.Control
        Me.OPE1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPE1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPE1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPE1.Location = New System.Drawing.Point(20, 12)
        Me.OPE1.Name = "OPE1"
        Me.OPE1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPE1.Size = New System.Drawing.Size(81, 19)
        Me.OPE1.TabIndex = 22
        Me.OPE1.TabStop = True
        Me.OPE1.Text = "メニュー"
        Me.ToolTip1.SetToolTip(Me.OPE1, "メニューからスタート")
        Me.OPE1.UseVisualStyleBackColor = False
        '
        'OPE2
        '
        Me.OPE2.BackColor = System.Drawing.SystemColors.Control
        Me.OPE2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPE2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPE2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPE2.Location = New System.Drawing.Point(112, 12)
        Me.OPE2.Name = "OPE2"
        Me.OPE2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPE2.Size = New System.Drawing.Size(85, 19)
        Me.OPE2.TabIndex = 21
        Me.OPE2.TabStop = True
        Me.OPE2.Text = "抽選１"
        Me.ToolTip1.SetToolTip(Me.OPE2, "直接、抽選１を起動")
        Me.OPE2.UseVisualStyleBackColor = False
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.OPC2)
        Me.Frame3.Controls.Add(Me.OPC1)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(586, 100)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(245, 36)
        Me.Frame3.TabIndex = 5
        Me.Frame3.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame3, "抽選方法を設定します。")
        '
        'OPC2
        '
        Me.OPC2.BackColor = System.Drawing.SystemColors.Control
        Me.OPC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPC2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPC2.Location = New System.Drawing.Point(112, 12)
        Me.OPC2.Name = "OPC2"
        Me.OPC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPC2.Size = New System.Drawing.Size(127, 19)
        Me.OPC2.TabIndex = 8
        Me.OPC2.TabStop = True
        Me.OPC2.Text = "任意停止併用"
        Me.ToolTip1.SetToolTip(Me.OPC2, "Enterキーまたはマウスの左クリックでも停止します。")
        Me.OPC2.UseVisualStyleBackColor = False
        '
        'OPC1
        '
        Me.OPC1.BackColor = System.Drawing.SystemColors.Control
        Me.OPC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPC1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPC1.Location = New System.Drawing.Point(20, 12)
        Me.OPC1.Name = "OPC1"
        Me.OPC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPC1.Size = New System.Drawing.Size(86, 19)
        Me.OPC1.TabIndex = 7
        Me.OPC1.TabStop = True
        Me.OPC1.Text = "時間停止"
        Me.ToolTip1.SetToolTip(Me.OPC1, "停止時間でのみ停止")
        Me.OPC1.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.OPB3)
        Me.Frame2.Controls.Add(Me.OPB2)
        Me.Frame2.Controls.Add(Me.OPB1)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(148, 144)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(245, 36)
        Me.Frame2.TabIndex = 6
        Me.Frame2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame2, "動作中の背景の点滅の使用を設定します。")
        '
        'OPB3
        '
        Me.OPB3.BackColor = System.Drawing.SystemColors.Control
        Me.OPB3.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPB3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPB3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPB3.Location = New System.Drawing.Point(170, 12)
        Me.OPB3.Name = "OPB3"
        Me.OPB3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPB3.Size = New System.Drawing.Size(69, 19)
        Me.OPB3.TabIndex = 8
        Me.OPB3.TabStop = True
        Me.OPB3.Text = "なし"
        Me.OPB3.UseVisualStyleBackColor = False
        '
        'OPB2
        '
        Me.OPB2.BackColor = System.Drawing.SystemColors.Control
        Me.OPB2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPB2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPB2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPB2.Location = New System.Drawing.Point(87, 12)
        Me.OPB2.Name = "OPB2"
        Me.OPB2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPB2.Size = New System.Drawing.Size(77, 19)
        Me.OPB2.TabIndex = 7
        Me.OPB2.TabStop = True
        Me.OPB2.Text = "2or３択"
        Me.ToolTip1.SetToolTip(Me.OPB2, "2or３択リーチをします、抽選5では無視されます。")
        Me.OPB2.UseVisualStyleBackColor = False
        '
        'OPB1
        '
        Me.OPB1.BackColor = System.Drawing.SystemColors.Control
        Me.OPB1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPB1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPB1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPB1.Location = New System.Drawing.Point(20, 12)
        Me.OPB1.Name = "OPB1"
        Me.OPB1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPB1.Size = New System.Drawing.Size(61, 19)
        Me.OPB1.TabIndex = 6
        Me.OPB1.TabStop = True
        Me.OPB1.Text = "２択"
        Me.ToolTip1.SetToolTip(Me.OPB1, "２択リーチをします。")
        Me.OPB1.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.OPA2)
        Me.Frame1.Controls.Add(Me.OPA1)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(148, 100)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(214, 36)
        Me.Frame1.TabIndex = 4
        Me.Frame1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.Frame1, "サウンドの使用を設定です。")
        '
        'OPA2
        '
        Me.OPA2.BackColor = System.Drawing.SystemColors.Control
        Me.OPA2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPA2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPA2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPA2.Location = New System.Drawing.Point(112, 12)
        Me.OPA2.Name = "OPA2"
        Me.OPA2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPA2.Size = New System.Drawing.Size(73, 19)
        Me.OPA2.TabIndex = 4
        Me.OPA2.TabStop = True
        Me.OPA2.Text = "しない"
        Me.ToolTip1.SetToolTip(Me.OPA2, "サウンドを使用しません。")
        Me.OPA2.UseVisualStyleBackColor = False
        '
        'OPA1
        '
        Me.OPA1.BackColor = System.Drawing.SystemColors.Control
        Me.OPA1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPA1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPA1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPA1.Location = New System.Drawing.Point(20, 12)
        Me.OPA1.Name = "OPA1"
        Me.OPA1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPA1.Size = New System.Drawing.Size(73, 19)
        Me.OPA1.TabIndex = 3
        Me.OPA1.TabStop = True
        Me.OPA1.Text = "する"
        Me.ToolTip1.SetToolTip(Me.OPA1, "サウンドを使用します。")
        Me.OPA1.UseVisualStyleBackColor = False
        '
        'CmdUpdate
        '
        Me.CmdUpdate.BackColor = System.Drawing.SystemColors.Control
        Me.CmdUpdate.Cursor = System.Windows.Forms.Cursors.Default
        Me.CmdUpdate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpdate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.CmdUpdate.Location = New System.Drawing.Point(782, 257)
        Me.CmdUpdate.Name = "CmdUpdate"
        Me.CmdUpdate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.CmdUpdate.Size = New System.Drawing.Size(88, 25)
        Me.CmdUpdate.TabIndex = 9
        Me.CmdUpdate.Text = "登録(&U)"
        Me.ToolTip1.SetToolTip(Me.CmdUpdate, "設定を登録します。")
        Me.CmdUpdate.UseVisualStyleBackColor = False
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(267, 249)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(57, 17)
        Me.Label7.TabIndex = 59
        Me.Label7.Text = "ストップ"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(147, 249)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(57, 17)
        Me.Label6.TabIndex = 58
        Me.Label6.Text = "スタート"
        '
        'LBN2
        '
        Me.LBN2.BackColor = System.Drawing.SystemColors.Control
        Me.LBN2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBN2.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBN2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBN2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBN2.Location = New System.Drawing.Point(590, 20)
        Me.LBN2.Name = "LBN2"
        Me.LBN2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBN2.Size = New System.Drawing.Size(36, 19)
        Me.LBN2.TabIndex = 55
        Me.LBN2.Text = "**"
        Me.LBN2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(450, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(97, 15)
        Me.Label10.TabIndex = 54
        Me.Label10.Text = "静止時間 (秒)"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(450, 112)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(67, 15)
        Me.Label8.TabIndex = 50
        Me.Label8.Text = "停止方法"
        '
        'LBN1
        '
        Me.LBN1.BackColor = System.Drawing.SystemColors.Control
        Me.LBN1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBN1.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBN1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBN1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBN1.Location = New System.Drawing.Point(152, 20)
        Me.LBN1.Name = "LBN1"
        Me.LBN1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBN1.Size = New System.Drawing.Size(36, 19)
        Me.LBN1.TabIndex = 45
        Me.LBN1.Text = "**"
        Me.LBN1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(12, 200)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(67, 15)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "起動選択"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(12, 156)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(75, 15)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "リーチ方式"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(12, 112)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(105, 15)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "サウンドの使用"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(97, 15)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "動作時間 (秒)"
        '
        'TrackBar1
        '
        Me.TrackBar1.Location = New System.Drawing.Point(194, 16)
        Me.TrackBar1.Maximum = 60
        Me.TrackBar1.Minimum = 1
        Me.TrackBar1.Name = "TrackBar1"
        Me.TrackBar1.Size = New System.Drawing.Size(240, 45)
        Me.TrackBar1.TabIndex = 0
        Me.ToolTip1.SetToolTip(Me.TrackBar1, "抽選の点滅時間を設定します。(1-60秒)")
        Me.TrackBar1.Value = 1
        '
        'TrackBar2
        '
        Me.TrackBar2.Location = New System.Drawing.Point(632, 16)
        Me.TrackBar2.Minimum = 1
        Me.TrackBar2.Name = "TrackBar2"
        Me.TrackBar2.Size = New System.Drawing.Size(240, 45)
        Me.TrackBar2.TabIndex = 1
        Me.ToolTip1.SetToolTip(Me.TrackBar2, "抽選結果の静止時間を設定します。(1-10秒)")
        Me.TrackBar2.Value = 1
        '
        'PIC2
        '
        Me.PIC2.BackColor = System.Drawing.SystemColors.Control
        Me.PIC2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC2.Cursor = System.Windows.Forms.Cursors.Default
        Me.PIC2.ErrorImage = Nothing
        Me.PIC2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PIC2.Image = CType(resources.GetObject("PIC2.Image"), System.Drawing.Image)
        Me.PIC2.Location = New System.Drawing.Point(323, 249)
        Me.PIC2.Name = "PIC2"
        Me.PIC2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PIC2.Size = New System.Drawing.Size(36, 36)
        Me.PIC2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PIC2.TabIndex = 57
        Me.PIC2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PIC2, "インストール先の「stop.ico」ファイルになります。")
        '
        'PIC1
        '
        Me.PIC1.BackColor = System.Drawing.SystemColors.Control
        Me.PIC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC1.Cursor = System.Windows.Forms.Cursors.Default
        Me.PIC1.ErrorImage = CType(resources.GetObject("PIC1.ErrorImage"), System.Drawing.Image)
        Me.PIC1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.PIC1.Image = CType(resources.GetObject("PIC1.Image"), System.Drawing.Image)
        Me.PIC1.Location = New System.Drawing.Point(219, 249)
        Me.PIC1.Name = "PIC1"
        Me.PIC1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.PIC1.Size = New System.Drawing.Size(36, 36)
        Me.PIC1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PIC1.TabIndex = 56
        Me.PIC1.TabStop = False
        Me.ToolTip1.SetToolTip(Me.PIC1, "インストール先の「go.ico」ファイルになります。")
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.SystemColors.Control
        Me.GroupBox2.Controls.Add(Me.OPG2)
        Me.GroupBox2.Controls.Add(Me.OPG1)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(586, 144)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.GroupBox2.Size = New System.Drawing.Size(214, 36)
        Me.GroupBox2.TabIndex = 7
        Me.GroupBox2.TabStop = False
        Me.ToolTip1.SetToolTip(Me.GroupBox2, "停止後に、マウスのクリックまたはキーで、確認してから次に進行するかどうかの設定です。")
        '
        'OPG2
        '
        Me.OPG2.BackColor = System.Drawing.SystemColors.Control
        Me.OPG2.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPG2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPG2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPG2.Location = New System.Drawing.Point(112, 12)
        Me.OPG2.Name = "OPG2"
        Me.OPG2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPG2.Size = New System.Drawing.Size(85, 19)
        Me.OPG2.TabIndex = 26
        Me.OPG2.TabStop = True
        Me.OPG2.Text = "未使用"
        Me.OPG2.UseVisualStyleBackColor = False
        '
        'OPG1
        '
        Me.OPG1.BackColor = System.Drawing.SystemColors.Control
        Me.OPG1.Cursor = System.Windows.Forms.Cursors.Default
        Me.OPG1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.OPG1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OPG1.Location = New System.Drawing.Point(20, 12)
        Me.OPG1.Name = "OPG1"
        Me.OPG1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OPG1.Size = New System.Drawing.Size(86, 19)
        Me.OPG1.TabIndex = 25
        Me.OPG1.TabStop = True
        Me.OPG1.Text = "本数表示"
        Me.ToolTip1.SetToolTip(Me.OPG1, "本数表示をします。")
        Me.OPG1.UseVisualStyleBackColor = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(450, 156)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(68, 15)
        Me.Label5.TabIndex = 70
        Me.Label5.Text = "右クリック"
        '
        'TrackBar3
        '
        Me.TrackBar3.Location = New System.Drawing.Point(194, 58)
        Me.TrackBar3.Maximum = 20
        Me.TrackBar3.Minimum = 1
        Me.TrackBar3.Name = "TrackBar3"
        Me.TrackBar3.Size = New System.Drawing.Size(240, 45)
        Me.TrackBar3.TabIndex = 2
        Me.ToolTip1.SetToolTip(Me.TrackBar3, "リーチの動作時間を設定します。(1-20秒)")
        Me.TrackBar3.Value = 1
        '
        'TrackBar4
        '
        Me.TrackBar4.Location = New System.Drawing.Point(632, 58)
        Me.TrackBar4.Minimum = 1
        Me.TrackBar4.Name = "TrackBar4"
        Me.TrackBar4.Size = New System.Drawing.Size(240, 45)
        Me.TrackBar4.TabIndex = 3
        Me.ToolTip1.SetToolTip(Me.TrackBar4, "当選時に画面をフラッシュさせる時間を設定します。(1-10秒)")
        Me.TrackBar4.Value = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(12, 58)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(105, 15)
        Me.Label13.TabIndex = 73
        Me.Label13.Text = "リーチ時間 (秒)"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(450, 58)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(126, 15)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "フラッシュ時間 (秒)"
        '
        'LBN3
        '
        Me.LBN3.BackColor = System.Drawing.SystemColors.Control
        Me.LBN3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBN3.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBN3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBN3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBN3.Location = New System.Drawing.Point(152, 58)
        Me.LBN3.Name = "LBN3"
        Me.LBN3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBN3.Size = New System.Drawing.Size(36, 19)
        Me.LBN3.TabIndex = 75
        Me.LBN3.Text = "**"
        Me.LBN3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'LBN4
        '
        Me.LBN4.BackColor = System.Drawing.SystemColors.Control
        Me.LBN4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LBN4.Cursor = System.Windows.Forms.Cursors.Default
        Me.LBN4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LBN4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.LBN4.Location = New System.Drawing.Point(590, 58)
        Me.LBN4.Name = "LBN4"
        Me.LBN4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.LBN4.Size = New System.Drawing.Size(36, 19)
        Me.LBN4.TabIndex = 76
        Me.LBN4.Text = "**"
        Me.LBN4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(13, 247)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(102, 15)
        Me.Label15.TabIndex = 79
        Me.Label15.Text = "アイコンの設定"
        '
        'kza_kan
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(882, 294)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.TrackBar4)
        Me.Controls.Add(Me.TrackBar3)
        Me.Controls.Add(Me.LBN4)
        Me.Controls.Add(Me.LBN3)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TrackBar2)
        Me.Controls.Add(Me.TrackBar1)
        Me.Controls.Add(Me.PIC2)
        Me.Controls.Add(Me.PIC1)
        Me.Controls.Add(Me.Frame4)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.CmdUpdate)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.LBN2)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.LBN1)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kza_kan"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "共通設定 - 動作"
        Me.Frame4.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        CType(Me.TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents PIC2 As System.Windows.Forms.PictureBox
    Public WithEvents PIC1 As System.Windows.Forms.PictureBox
    Public WithEvents Frame4 As System.Windows.Forms.GroupBox
    Public WithEvents OPE1 As System.Windows.Forms.RadioButton
    Public WithEvents OPE2 As System.Windows.Forms.RadioButton
    Public WithEvents Frame3 As System.Windows.Forms.GroupBox
    Public WithEvents OPC2 As System.Windows.Forms.RadioButton
    Public WithEvents OPC1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents OPB2 As System.Windows.Forms.RadioButton
    Public WithEvents OPB1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents OPA2 As System.Windows.Forms.RadioButton
    Public WithEvents OPA1 As System.Windows.Forms.RadioButton
    Public WithEvents CmdUpdate As System.Windows.Forms.Button
    Public WithEvents Label7 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents LBN2 As System.Windows.Forms.Label
    Public WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents Label8 As System.Windows.Forms.Label
    Public WithEvents LBN1 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TrackBar1 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar2 As System.Windows.Forms.TrackBar
    Public WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Public WithEvents OPG2 As System.Windows.Forms.RadioButton
    Public WithEvents OPG1 As System.Windows.Forms.RadioButton
    Public WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents LBN3 As System.Windows.Forms.Label
    Public WithEvents LBN4 As System.Windows.Forms.Label
    Friend WithEvents TrackBar3 As System.Windows.Forms.TrackBar
    Friend WithEvents TrackBar4 As System.Windows.Forms.TrackBar
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents OPB3 As System.Windows.Forms.RadioButton
    Public WithEvents OPE5 As System.Windows.Forms.RadioButton
    Public WithEvents OPE6 As System.Windows.Forms.RadioButton
    Public WithEvents OPE3 As System.Windows.Forms.RadioButton
    Public WithEvents OPE4 As System.Windows.Forms.RadioButton
End Class
