<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kza_data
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtH1 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtS0 = New System.Windows.Forms.TextBox()
        Me.TxtS1 = New System.Windows.Forms.TextBox()
        Me.TxtS2 = New System.Windows.Forms.TextBox()
        Me.TxtS3 = New System.Windows.Forms.TextBox()
        Me.TxtS4 = New System.Windows.Forms.TextBox()
        Me.TxtS5 = New System.Windows.Forms.TextBox()
        Me.TxtS6 = New System.Windows.Forms.TextBox()
        Me.TxtS7 = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CmdUpd = New System.Windows.Forms.Button()
        Me.ColorDialog1 = New System.Windows.Forms.ColorDialog()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.TxtS15 = New System.Windows.Forms.TextBox()
        Me.TxtS14 = New System.Windows.Forms.TextBox()
        Me.TxtS13 = New System.Windows.Forms.TextBox()
        Me.TxtS12 = New System.Windows.Forms.TextBox()
        Me.TxtS11 = New System.Windows.Forms.TextBox()
        Me.TxtS10 = New System.Windows.Forms.TextBox()
        Me.TxtS9 = New System.Windows.Forms.TextBox()
        Me.TxtS8 = New System.Windows.Forms.TextBox()
        Me.CmdNor = New System.Windows.Forms.Button()
        Me.TxtN0 = New System.Windows.Forms.ComboBox()
        Me.TxtN1 = New System.Windows.Forms.ComboBox()
        Me.TxtN3 = New System.Windows.Forms.ComboBox()
        Me.TxtN2 = New System.Windows.Forms.ComboBox()
        Me.TxtN7 = New System.Windows.Forms.ComboBox()
        Me.TxTN6 = New System.Windows.Forms.ComboBox()
        Me.TxtN5 = New System.Windows.Forms.ComboBox()
        Me.TxtN4 = New System.Windows.Forms.ComboBox()
        Me.TxtN15 = New System.Windows.Forms.ComboBox()
        Me.TxtN14 = New System.Windows.Forms.ComboBox()
        Me.TxtN13 = New System.Windows.Forms.ComboBox()
        Me.TxtN12 = New System.Windows.Forms.ComboBox()
        Me.TxtN11 = New System.Windows.Forms.ComboBox()
        Me.TxtN10 = New System.Windows.Forms.ComboBox()
        Me.TxtN9 = New System.Windows.Forms.ComboBox()
        Me.TxtN8 = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.cka0 = New System.Windows.Forms.CheckBox()
        Me.cka1 = New System.Windows.Forms.CheckBox()
        Me.cka2 = New System.Windows.Forms.CheckBox()
        Me.cka3 = New System.Windows.Forms.CheckBox()
        Me.cka4 = New System.Windows.Forms.CheckBox()
        Me.cka5 = New System.Windows.Forms.CheckBox()
        Me.cka6 = New System.Windows.Forms.CheckBox()
        Me.cka7 = New System.Windows.Forms.CheckBox()
        Me.ckb7 = New System.Windows.Forms.CheckBox()
        Me.ckb6 = New System.Windows.Forms.CheckBox()
        Me.ckb5 = New System.Windows.Forms.CheckBox()
        Me.ckb4 = New System.Windows.Forms.CheckBox()
        Me.ckb3 = New System.Windows.Forms.CheckBox()
        Me.ckb2 = New System.Windows.Forms.CheckBox()
        Me.ckb1 = New System.Windows.Forms.CheckBox()
        Me.ckb0 = New System.Windows.Forms.CheckBox()
        Me.ckb15 = New System.Windows.Forms.CheckBox()
        Me.ckb14 = New System.Windows.Forms.CheckBox()
        Me.ckb13 = New System.Windows.Forms.CheckBox()
        Me.ckb12 = New System.Windows.Forms.CheckBox()
        Me.ckb11 = New System.Windows.Forms.CheckBox()
        Me.ckb10 = New System.Windows.Forms.CheckBox()
        Me.ckb9 = New System.Windows.Forms.CheckBox()
        Me.ckb8 = New System.Windows.Forms.CheckBox()
        Me.cka15 = New System.Windows.Forms.CheckBox()
        Me.cka14 = New System.Windows.Forms.CheckBox()
        Me.cka13 = New System.Windows.Forms.CheckBox()
        Me.cka12 = New System.Windows.Forms.CheckBox()
        Me.cka11 = New System.Windows.Forms.CheckBox()
        Me.cka10 = New System.Windows.Forms.CheckBox()
        Me.cka9 = New System.Windows.Forms.CheckBox()
        Me.cka8 = New System.Windows.Forms.CheckBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.LB1 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(13, 18)
        Me.Label1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(52, 15)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "種類数"
        '
        'TxtH1
        '
        Me.TxtH1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtH1.Location = New System.Drawing.Point(86, 15)
        Me.TxtH1.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtH1.Name = "TxtH1"
        Me.TxtH1.Size = New System.Drawing.Size(42, 22)
        Me.TxtH1.TabIndex = 0
        Me.TxtH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtH1, "当たりの種類数を指定します。")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label3.Location = New System.Drawing.Point(13, 78)
        Me.Label3.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(30, 15)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "№1"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label4.Location = New System.Drawing.Point(13, 104)
        Me.Label4.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(30, 15)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "№2"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(13, 130)
        Me.Label5.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(30, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "№3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(13, 156)
        Me.Label6.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 15)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "№4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(12, 182)
        Me.Label7.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(30, 15)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "№5"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(13, 208)
        Me.Label8.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(30, 15)
        Me.Label8.TabIndex = 10
        Me.Label8.Text = "№6"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(13, 234)
        Me.Label9.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(30, 15)
        Me.Label9.TabIndex = 11
        Me.Label9.Text = "№7"
        '
        'TxtS0
        '
        Me.TxtS0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS0.Location = New System.Drawing.Point(61, 78)
        Me.TxtS0.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS0.Name = "TxtS0"
        Me.TxtS0.Size = New System.Drawing.Size(105, 22)
        Me.TxtS0.TabIndex = 2
        Me.TxtS0.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS0, "各№の名称を設定します。")
        '
        'TxtS1
        '
        Me.TxtS1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS1.Location = New System.Drawing.Point(61, 104)
        Me.TxtS1.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS1.Name = "TxtS1"
        Me.TxtS1.Size = New System.Drawing.Size(105, 22)
        Me.TxtS1.TabIndex = 3
        Me.TxtS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS1, "各№の名称を設定します。")
        '
        'TxtS2
        '
        Me.TxtS2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS2.Location = New System.Drawing.Point(61, 130)
        Me.TxtS2.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS2.Name = "TxtS2"
        Me.TxtS2.Size = New System.Drawing.Size(105, 22)
        Me.TxtS2.TabIndex = 4
        Me.TxtS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS2, "各№の名称を設定します。")
        '
        'TxtS3
        '
        Me.TxtS3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS3.Location = New System.Drawing.Point(61, 156)
        Me.TxtS3.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS3.Name = "TxtS3"
        Me.TxtS3.Size = New System.Drawing.Size(105, 22)
        Me.TxtS3.TabIndex = 5
        Me.TxtS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS3, "各№の名称を設定します。")
        '
        'TxtS4
        '
        Me.TxtS4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS4.Location = New System.Drawing.Point(61, 182)
        Me.TxtS4.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS4.Name = "TxtS4"
        Me.TxtS4.Size = New System.Drawing.Size(105, 22)
        Me.TxtS4.TabIndex = 6
        Me.TxtS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS4, "各№の名称を設定します。")
        '
        'TxtS5
        '
        Me.TxtS5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS5.Location = New System.Drawing.Point(61, 208)
        Me.TxtS5.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS5.Name = "TxtS5"
        Me.TxtS5.Size = New System.Drawing.Size(105, 22)
        Me.TxtS5.TabIndex = 7
        Me.TxtS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS5, "各№の名称を設定します。")
        '
        'TxtS6
        '
        Me.TxtS6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS6.Location = New System.Drawing.Point(61, 234)
        Me.TxtS6.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS6.Name = "TxtS6"
        Me.TxtS6.Size = New System.Drawing.Size(105, 22)
        Me.TxtS6.TabIndex = 8
        Me.TxtS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS6, "各№の名称を設定します。")
        '
        'TxtS7
        '
        Me.TxtS7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS7.Location = New System.Drawing.Point(61, 260)
        Me.TxtS7.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS7.Name = "TxtS7"
        Me.TxtS7.Size = New System.Drawing.Size(105, 22)
        Me.TxtS7.TabIndex = 9
        Me.TxtS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS7, "各№の名称を設定します。")
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(13, 260)
        Me.Label10.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(30, 15)
        Me.Label10.TabIndex = 19
        Me.Label10.Text = "№8"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(92, 52)
        Me.Label11.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(37, 15)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "名称"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.Location = New System.Drawing.Point(475, 52)
        Me.Label13.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(37, 15)
        Me.Label13.TabIndex = 39
        Me.Label13.Text = "名称"
        '
        'CmdUpd
        '
        Me.CmdUpd.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdUpd.Location = New System.Drawing.Point(645, 303)
        Me.CmdUpd.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdUpd.Name = "CmdUpd"
        Me.CmdUpd.Size = New System.Drawing.Size(88, 25)
        Me.CmdUpd.TabIndex = 40
        Me.CmdUpd.Text = "登録(&U)"
        Me.ToolTip1.SetToolTip(Me.CmdUpd, "設定を登録します。")
        Me.CmdUpd.UseVisualStyleBackColor = True
        '
        'TxtS15
        '
        Me.TxtS15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS15.Location = New System.Drawing.Point(445, 260)
        Me.TxtS15.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS15.Name = "TxtS15"
        Me.TxtS15.Size = New System.Drawing.Size(105, 22)
        Me.TxtS15.TabIndex = 64
        Me.TxtS15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS15, "各№の名称を設定します。")
        '
        'TxtS14
        '
        Me.TxtS14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS14.Location = New System.Drawing.Point(445, 234)
        Me.TxtS14.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS14.Name = "TxtS14"
        Me.TxtS14.Size = New System.Drawing.Size(105, 22)
        Me.TxtS14.TabIndex = 63
        Me.TxtS14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS14, "各№の名称を設定します。")
        '
        'TxtS13
        '
        Me.TxtS13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS13.Location = New System.Drawing.Point(445, 208)
        Me.TxtS13.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS13.Name = "TxtS13"
        Me.TxtS13.Size = New System.Drawing.Size(105, 22)
        Me.TxtS13.TabIndex = 62
        Me.TxtS13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS13, "各№の名称を設定します。")
        '
        'TxtS12
        '
        Me.TxtS12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS12.Location = New System.Drawing.Point(445, 182)
        Me.TxtS12.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS12.Name = "TxtS12"
        Me.TxtS12.Size = New System.Drawing.Size(105, 22)
        Me.TxtS12.TabIndex = 61
        Me.TxtS12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS12, "各№の名称を設定します。")
        '
        'TxtS11
        '
        Me.TxtS11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS11.Location = New System.Drawing.Point(445, 156)
        Me.TxtS11.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS11.Name = "TxtS11"
        Me.TxtS11.Size = New System.Drawing.Size(105, 22)
        Me.TxtS11.TabIndex = 60
        Me.TxtS11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS11, "各№の名称を設定します。")
        '
        'TxtS10
        '
        Me.TxtS10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS10.Location = New System.Drawing.Point(445, 130)
        Me.TxtS10.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS10.Name = "TxtS10"
        Me.TxtS10.Size = New System.Drawing.Size(105, 22)
        Me.TxtS10.TabIndex = 59
        Me.TxtS10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS10, "各№の名称を設定します。")
        '
        'TxtS9
        '
        Me.TxtS9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS9.Location = New System.Drawing.Point(445, 104)
        Me.TxtS9.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS9.Name = "TxtS9"
        Me.TxtS9.Size = New System.Drawing.Size(105, 22)
        Me.TxtS9.TabIndex = 58
        Me.TxtS9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS9, "各№の名称を設定します。")
        '
        'TxtS8
        '
        Me.TxtS8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtS8.Location = New System.Drawing.Point(445, 78)
        Me.TxtS8.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtS8.Name = "TxtS8"
        Me.TxtS8.Size = New System.Drawing.Size(105, 22)
        Me.TxtS8.TabIndex = 57
        Me.TxtS8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip1.SetToolTip(Me.TxtS8, "各№の名称を設定します。")
        '
        'CmdNor
        '
        Me.CmdNor.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CmdNor.Location = New System.Drawing.Point(549, 303)
        Me.CmdNor.Margin = New System.Windows.Forms.Padding(4)
        Me.CmdNor.Name = "CmdNor"
        Me.CmdNor.Size = New System.Drawing.Size(88, 25)
        Me.CmdNor.TabIndex = 109
        Me.CmdNor.Text = "規定値(&K)"
        Me.ToolTip1.SetToolTip(Me.CmdNor, "順番に1等、2等...の設定にします。")
        Me.CmdNor.UseVisualStyleBackColor = True
        '
        'TxtN0
        '
        Me.TxtN0.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN0.FormattingEnabled = True
        Me.TxtN0.Location = New System.Drawing.Point(176, 78)
        Me.TxtN0.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN0.Name = "TxtN0"
        Me.TxtN0.Size = New System.Drawing.Size(79, 23)
        Me.TxtN0.TabIndex = 49
        Me.ToolTip1.SetToolTip(Me.TxtN0, "各№の停止サウンドを設定します。")
        '
        'TxtN1
        '
        Me.TxtN1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN1.FormattingEnabled = True
        Me.TxtN1.Location = New System.Drawing.Point(176, 104)
        Me.TxtN1.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN1.Name = "TxtN1"
        Me.TxtN1.Size = New System.Drawing.Size(79, 23)
        Me.TxtN1.TabIndex = 50
        Me.ToolTip1.SetToolTip(Me.TxtN1, "各№の停止サウンドを設定します。")
        '
        'TxtN3
        '
        Me.TxtN3.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN3.FormattingEnabled = True
        Me.TxtN3.Location = New System.Drawing.Point(176, 156)
        Me.TxtN3.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN3.Name = "TxtN3"
        Me.TxtN3.Size = New System.Drawing.Size(79, 23)
        Me.TxtN3.TabIndex = 52
        Me.ToolTip1.SetToolTip(Me.TxtN3, "各№の停止サウンドを設定します。")
        '
        'TxtN2
        '
        Me.TxtN2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN2.FormattingEnabled = True
        Me.TxtN2.Location = New System.Drawing.Point(176, 130)
        Me.TxtN2.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN2.Name = "TxtN2"
        Me.TxtN2.Size = New System.Drawing.Size(79, 23)
        Me.TxtN2.TabIndex = 51
        Me.ToolTip1.SetToolTip(Me.TxtN2, "各№の停止サウンドを設定します。")
        '
        'TxtN7
        '
        Me.TxtN7.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN7.FormattingEnabled = True
        Me.TxtN7.Location = New System.Drawing.Point(176, 260)
        Me.TxtN7.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN7.Name = "TxtN7"
        Me.TxtN7.Size = New System.Drawing.Size(79, 23)
        Me.TxtN7.TabIndex = 56
        Me.ToolTip1.SetToolTip(Me.TxtN7, "各№の停止サウンドを設定します。")
        '
        'TxTN6
        '
        Me.TxTN6.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxTN6.FormattingEnabled = True
        Me.TxTN6.Location = New System.Drawing.Point(176, 234)
        Me.TxTN6.Margin = New System.Windows.Forms.Padding(4)
        Me.TxTN6.Name = "TxTN6"
        Me.TxTN6.Size = New System.Drawing.Size(79, 23)
        Me.TxTN6.TabIndex = 55
        Me.ToolTip1.SetToolTip(Me.TxTN6, "各№の停止サウンドを設定します。")
        '
        'TxtN5
        '
        Me.TxtN5.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN5.FormattingEnabled = True
        Me.TxtN5.Location = New System.Drawing.Point(176, 208)
        Me.TxtN5.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN5.Name = "TxtN5"
        Me.TxtN5.Size = New System.Drawing.Size(79, 23)
        Me.TxtN5.TabIndex = 54
        Me.ToolTip1.SetToolTip(Me.TxtN5, "各№の停止サウンドを設定します。")
        '
        'TxtN4
        '
        Me.TxtN4.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN4.FormattingEnabled = True
        Me.TxtN4.Location = New System.Drawing.Point(176, 182)
        Me.TxtN4.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN4.Name = "TxtN4"
        Me.TxtN4.Size = New System.Drawing.Size(79, 23)
        Me.TxtN4.TabIndex = 53
        Me.ToolTip1.SetToolTip(Me.TxtN4, "各№の停止サウンドを設定します。")
        '
        'TxtN15
        '
        Me.TxtN15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN15.FormattingEnabled = True
        Me.TxtN15.Location = New System.Drawing.Point(560, 260)
        Me.TxtN15.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN15.Name = "TxtN15"
        Me.TxtN15.Size = New System.Drawing.Size(79, 23)
        Me.TxtN15.TabIndex = 72
        Me.ToolTip1.SetToolTip(Me.TxtN15, "各№の停止サウンドを設定します。")
        '
        'TxtN14
        '
        Me.TxtN14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN14.FormattingEnabled = True
        Me.TxtN14.Location = New System.Drawing.Point(560, 234)
        Me.TxtN14.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN14.Name = "TxtN14"
        Me.TxtN14.Size = New System.Drawing.Size(79, 23)
        Me.TxtN14.TabIndex = 71
        Me.ToolTip1.SetToolTip(Me.TxtN14, "各№の停止サウンドを設定します。")
        '
        'TxtN13
        '
        Me.TxtN13.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN13.FormattingEnabled = True
        Me.TxtN13.Location = New System.Drawing.Point(560, 208)
        Me.TxtN13.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN13.Name = "TxtN13"
        Me.TxtN13.Size = New System.Drawing.Size(79, 23)
        Me.TxtN13.TabIndex = 70
        Me.ToolTip1.SetToolTip(Me.TxtN13, "各№の停止サウンドを設定します。")
        '
        'TxtN12
        '
        Me.TxtN12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN12.FormattingEnabled = True
        Me.TxtN12.Location = New System.Drawing.Point(560, 182)
        Me.TxtN12.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN12.Name = "TxtN12"
        Me.TxtN12.Size = New System.Drawing.Size(79, 23)
        Me.TxtN12.TabIndex = 69
        Me.ToolTip1.SetToolTip(Me.TxtN12, "各№の停止サウンドを設定します。")
        '
        'TxtN11
        '
        Me.TxtN11.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN11.FormattingEnabled = True
        Me.TxtN11.Location = New System.Drawing.Point(560, 156)
        Me.TxtN11.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN11.Name = "TxtN11"
        Me.TxtN11.Size = New System.Drawing.Size(79, 23)
        Me.TxtN11.TabIndex = 68
        Me.ToolTip1.SetToolTip(Me.TxtN11, "各№の停止サウンドを設定します。")
        '
        'TxtN10
        '
        Me.TxtN10.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN10.FormattingEnabled = True
        Me.TxtN10.Location = New System.Drawing.Point(560, 130)
        Me.TxtN10.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN10.Name = "TxtN10"
        Me.TxtN10.Size = New System.Drawing.Size(79, 23)
        Me.TxtN10.TabIndex = 67
        Me.ToolTip1.SetToolTip(Me.TxtN10, "各№の停止サウンドを設定します。")
        '
        'TxtN9
        '
        Me.TxtN9.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN9.FormattingEnabled = True
        Me.TxtN9.Location = New System.Drawing.Point(560, 104)
        Me.TxtN9.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN9.Name = "TxtN9"
        Me.TxtN9.Size = New System.Drawing.Size(79, 23)
        Me.TxtN9.TabIndex = 66
        Me.ToolTip1.SetToolTip(Me.TxtN9, "各№の停止サウンドを設定します。")
        '
        'TxtN8
        '
        Me.TxtN8.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TxtN8.FormattingEnabled = True
        Me.TxtN8.Location = New System.Drawing.Point(560, 78)
        Me.TxtN8.Margin = New System.Windows.Forms.Padding(4)
        Me.TxtN8.Name = "TxtN8"
        Me.TxtN8.Size = New System.Drawing.Size(79, 23)
        Me.TxtN8.TabIndex = 65
        Me.ToolTip1.SetToolTip(Me.TxtN8, "各№の停止サウンドを設定します。")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(373, 260)
        Me.Label2.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 15)
        Me.Label2.TabIndex = 48
        Me.Label2.Text = "№16"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.Location = New System.Drawing.Point(373, 234)
        Me.Label14.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(38, 15)
        Me.Label14.TabIndex = 47
        Me.Label14.Text = "№15"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.Location = New System.Drawing.Point(373, 208)
        Me.Label15.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(38, 15)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "№14"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.Location = New System.Drawing.Point(372, 182)
        Me.Label16.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(38, 15)
        Me.Label16.TabIndex = 45
        Me.Label16.Text = "№13"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.Location = New System.Drawing.Point(373, 156)
        Me.Label17.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(38, 15)
        Me.Label17.TabIndex = 44
        Me.Label17.Text = "№12"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.Location = New System.Drawing.Point(373, 130)
        Me.Label18.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 15)
        Me.Label18.TabIndex = 43
        Me.Label18.Text = "№11"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(373, 104)
        Me.Label19.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(38, 15)
        Me.Label19.TabIndex = 42
        Me.Label19.Text = "№10"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label20.Location = New System.Drawing.Point(373, 78)
        Me.Label20.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(30, 15)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "№9"
        '
        'cka0
        '
        Me.cka0.AutoSize = True
        Me.cka0.Location = New System.Drawing.Point(284, 78)
        Me.cka0.Margin = New System.Windows.Forms.Padding(4)
        Me.cka0.Name = "cka0"
        Me.cka0.Size = New System.Drawing.Size(15, 14)
        Me.cka0.TabIndex = 73
        Me.cka0.UseVisualStyleBackColor = True
        '
        'cka1
        '
        Me.cka1.AutoSize = True
        Me.cka1.Location = New System.Drawing.Point(284, 104)
        Me.cka1.Margin = New System.Windows.Forms.Padding(4)
        Me.cka1.Name = "cka1"
        Me.cka1.Size = New System.Drawing.Size(15, 14)
        Me.cka1.TabIndex = 74
        Me.cka1.UseVisualStyleBackColor = True
        '
        'cka2
        '
        Me.cka2.AutoSize = True
        Me.cka2.Location = New System.Drawing.Point(284, 130)
        Me.cka2.Margin = New System.Windows.Forms.Padding(4)
        Me.cka2.Name = "cka2"
        Me.cka2.Size = New System.Drawing.Size(15, 14)
        Me.cka2.TabIndex = 75
        Me.cka2.UseVisualStyleBackColor = True
        '
        'cka3
        '
        Me.cka3.AutoSize = True
        Me.cka3.Location = New System.Drawing.Point(284, 156)
        Me.cka3.Margin = New System.Windows.Forms.Padding(4)
        Me.cka3.Name = "cka3"
        Me.cka3.Size = New System.Drawing.Size(15, 14)
        Me.cka3.TabIndex = 76
        Me.cka3.UseVisualStyleBackColor = True
        '
        'cka4
        '
        Me.cka4.AutoSize = True
        Me.cka4.Location = New System.Drawing.Point(284, 182)
        Me.cka4.Margin = New System.Windows.Forms.Padding(4)
        Me.cka4.Name = "cka4"
        Me.cka4.Size = New System.Drawing.Size(15, 14)
        Me.cka4.TabIndex = 77
        Me.cka4.UseVisualStyleBackColor = True
        '
        'cka5
        '
        Me.cka5.AutoSize = True
        Me.cka5.Location = New System.Drawing.Point(284, 208)
        Me.cka5.Margin = New System.Windows.Forms.Padding(4)
        Me.cka5.Name = "cka5"
        Me.cka5.Size = New System.Drawing.Size(15, 14)
        Me.cka5.TabIndex = 78
        Me.cka5.UseVisualStyleBackColor = True
        '
        'cka6
        '
        Me.cka6.AutoSize = True
        Me.cka6.Location = New System.Drawing.Point(284, 234)
        Me.cka6.Margin = New System.Windows.Forms.Padding(4)
        Me.cka6.Name = "cka6"
        Me.cka6.Size = New System.Drawing.Size(15, 14)
        Me.cka6.TabIndex = 79
        Me.cka6.UseVisualStyleBackColor = True
        '
        'cka7
        '
        Me.cka7.AutoSize = True
        Me.cka7.Location = New System.Drawing.Point(284, 260)
        Me.cka7.Margin = New System.Windows.Forms.Padding(4)
        Me.cka7.Name = "cka7"
        Me.cka7.Size = New System.Drawing.Size(15, 14)
        Me.cka7.TabIndex = 80
        Me.cka7.UseVisualStyleBackColor = True
        '
        'ckb7
        '
        Me.ckb7.AutoSize = True
        Me.ckb7.Location = New System.Drawing.Point(324, 260)
        Me.ckb7.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb7.Name = "ckb7"
        Me.ckb7.Size = New System.Drawing.Size(15, 14)
        Me.ckb7.TabIndex = 88
        Me.ckb7.UseVisualStyleBackColor = True
        '
        'ckb6
        '
        Me.ckb6.AutoSize = True
        Me.ckb6.Location = New System.Drawing.Point(324, 234)
        Me.ckb6.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb6.Name = "ckb6"
        Me.ckb6.Size = New System.Drawing.Size(15, 14)
        Me.ckb6.TabIndex = 87
        Me.ckb6.UseVisualStyleBackColor = True
        '
        'ckb5
        '
        Me.ckb5.AutoSize = True
        Me.ckb5.Location = New System.Drawing.Point(324, 208)
        Me.ckb5.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb5.Name = "ckb5"
        Me.ckb5.Size = New System.Drawing.Size(15, 14)
        Me.ckb5.TabIndex = 86
        Me.ckb5.UseVisualStyleBackColor = True
        '
        'ckb4
        '
        Me.ckb4.AutoSize = True
        Me.ckb4.Location = New System.Drawing.Point(324, 182)
        Me.ckb4.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb4.Name = "ckb4"
        Me.ckb4.Size = New System.Drawing.Size(15, 14)
        Me.ckb4.TabIndex = 85
        Me.ckb4.UseVisualStyleBackColor = True
        '
        'ckb3
        '
        Me.ckb3.AutoSize = True
        Me.ckb3.Location = New System.Drawing.Point(324, 156)
        Me.ckb3.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb3.Name = "ckb3"
        Me.ckb3.Size = New System.Drawing.Size(15, 14)
        Me.ckb3.TabIndex = 84
        Me.ckb3.UseVisualStyleBackColor = True
        '
        'ckb2
        '
        Me.ckb2.AutoSize = True
        Me.ckb2.Location = New System.Drawing.Point(324, 130)
        Me.ckb2.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb2.Name = "ckb2"
        Me.ckb2.Size = New System.Drawing.Size(15, 14)
        Me.ckb2.TabIndex = 83
        Me.ckb2.UseVisualStyleBackColor = True
        '
        'ckb1
        '
        Me.ckb1.AutoSize = True
        Me.ckb1.Location = New System.Drawing.Point(324, 104)
        Me.ckb1.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb1.Name = "ckb1"
        Me.ckb1.Size = New System.Drawing.Size(15, 14)
        Me.ckb1.TabIndex = 82
        Me.ckb1.UseVisualStyleBackColor = True
        '
        'ckb0
        '
        Me.ckb0.AutoSize = True
        Me.ckb0.Location = New System.Drawing.Point(324, 78)
        Me.ckb0.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb0.Name = "ckb0"
        Me.ckb0.Size = New System.Drawing.Size(15, 14)
        Me.ckb0.TabIndex = 81
        Me.ckb0.UseVisualStyleBackColor = True
        '
        'ckb15
        '
        Me.ckb15.AutoSize = True
        Me.ckb15.Location = New System.Drawing.Point(721, 260)
        Me.ckb15.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb15.Name = "ckb15"
        Me.ckb15.Size = New System.Drawing.Size(15, 14)
        Me.ckb15.TabIndex = 104
        Me.ckb15.UseVisualStyleBackColor = True
        '
        'ckb14
        '
        Me.ckb14.AutoSize = True
        Me.ckb14.Location = New System.Drawing.Point(721, 234)
        Me.ckb14.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb14.Name = "ckb14"
        Me.ckb14.Size = New System.Drawing.Size(15, 14)
        Me.ckb14.TabIndex = 103
        Me.ckb14.UseVisualStyleBackColor = True
        '
        'ckb13
        '
        Me.ckb13.AutoSize = True
        Me.ckb13.Location = New System.Drawing.Point(721, 208)
        Me.ckb13.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb13.Name = "ckb13"
        Me.ckb13.Size = New System.Drawing.Size(15, 14)
        Me.ckb13.TabIndex = 102
        Me.ckb13.UseVisualStyleBackColor = True
        '
        'ckb12
        '
        Me.ckb12.AutoSize = True
        Me.ckb12.Location = New System.Drawing.Point(721, 182)
        Me.ckb12.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb12.Name = "ckb12"
        Me.ckb12.Size = New System.Drawing.Size(15, 14)
        Me.ckb12.TabIndex = 101
        Me.ckb12.UseVisualStyleBackColor = True
        '
        'ckb11
        '
        Me.ckb11.AutoSize = True
        Me.ckb11.Location = New System.Drawing.Point(721, 156)
        Me.ckb11.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb11.Name = "ckb11"
        Me.ckb11.Size = New System.Drawing.Size(15, 14)
        Me.ckb11.TabIndex = 100
        Me.ckb11.UseVisualStyleBackColor = True
        '
        'ckb10
        '
        Me.ckb10.AutoSize = True
        Me.ckb10.Location = New System.Drawing.Point(721, 130)
        Me.ckb10.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb10.Name = "ckb10"
        Me.ckb10.Size = New System.Drawing.Size(15, 14)
        Me.ckb10.TabIndex = 99
        Me.ckb10.UseVisualStyleBackColor = True
        '
        'ckb9
        '
        Me.ckb9.AutoSize = True
        Me.ckb9.Location = New System.Drawing.Point(721, 104)
        Me.ckb9.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb9.Name = "ckb9"
        Me.ckb9.Size = New System.Drawing.Size(15, 14)
        Me.ckb9.TabIndex = 98
        Me.ckb9.UseVisualStyleBackColor = True
        '
        'ckb8
        '
        Me.ckb8.AutoSize = True
        Me.ckb8.Location = New System.Drawing.Point(721, 78)
        Me.ckb8.Margin = New System.Windows.Forms.Padding(4)
        Me.ckb8.Name = "ckb8"
        Me.ckb8.Size = New System.Drawing.Size(15, 14)
        Me.ckb8.TabIndex = 97
        Me.ckb8.UseVisualStyleBackColor = True
        '
        'cka15
        '
        Me.cka15.AutoSize = True
        Me.cka15.Location = New System.Drawing.Point(681, 260)
        Me.cka15.Margin = New System.Windows.Forms.Padding(4)
        Me.cka15.Name = "cka15"
        Me.cka15.Size = New System.Drawing.Size(15, 14)
        Me.cka15.TabIndex = 96
        Me.cka15.UseVisualStyleBackColor = True
        '
        'cka14
        '
        Me.cka14.AutoSize = True
        Me.cka14.Location = New System.Drawing.Point(681, 234)
        Me.cka14.Margin = New System.Windows.Forms.Padding(4)
        Me.cka14.Name = "cka14"
        Me.cka14.Size = New System.Drawing.Size(15, 14)
        Me.cka14.TabIndex = 95
        Me.cka14.UseVisualStyleBackColor = True
        '
        'cka13
        '
        Me.cka13.AutoSize = True
        Me.cka13.Location = New System.Drawing.Point(681, 208)
        Me.cka13.Margin = New System.Windows.Forms.Padding(4)
        Me.cka13.Name = "cka13"
        Me.cka13.Size = New System.Drawing.Size(15, 14)
        Me.cka13.TabIndex = 94
        Me.cka13.UseVisualStyleBackColor = True
        '
        'cka12
        '
        Me.cka12.AutoSize = True
        Me.cka12.Location = New System.Drawing.Point(681, 182)
        Me.cka12.Margin = New System.Windows.Forms.Padding(4)
        Me.cka12.Name = "cka12"
        Me.cka12.Size = New System.Drawing.Size(15, 14)
        Me.cka12.TabIndex = 93
        Me.cka12.UseVisualStyleBackColor = True
        '
        'cka11
        '
        Me.cka11.AutoSize = True
        Me.cka11.Location = New System.Drawing.Point(681, 156)
        Me.cka11.Margin = New System.Windows.Forms.Padding(4)
        Me.cka11.Name = "cka11"
        Me.cka11.Size = New System.Drawing.Size(15, 14)
        Me.cka11.TabIndex = 92
        Me.cka11.UseVisualStyleBackColor = True
        '
        'cka10
        '
        Me.cka10.AutoSize = True
        Me.cka10.Location = New System.Drawing.Point(681, 130)
        Me.cka10.Margin = New System.Windows.Forms.Padding(4)
        Me.cka10.Name = "cka10"
        Me.cka10.Size = New System.Drawing.Size(15, 14)
        Me.cka10.TabIndex = 91
        Me.cka10.UseVisualStyleBackColor = True
        '
        'cka9
        '
        Me.cka9.AutoSize = True
        Me.cka9.Location = New System.Drawing.Point(681, 104)
        Me.cka9.Margin = New System.Windows.Forms.Padding(4)
        Me.cka9.Name = "cka9"
        Me.cka9.Size = New System.Drawing.Size(15, 14)
        Me.cka9.TabIndex = 90
        Me.cka9.UseVisualStyleBackColor = True
        '
        'cka8
        '
        Me.cka8.AutoSize = True
        Me.cka8.Location = New System.Drawing.Point(681, 78)
        Me.cka8.Margin = New System.Windows.Forms.Padding(4)
        Me.cka8.Name = "cka8"
        Me.cka8.Size = New System.Drawing.Size(15, 14)
        Me.cka8.TabIndex = 89
        Me.cka8.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(187, 52)
        Me.Label12.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 15)
        Me.Label12.TabIndex = 105
        Me.Label12.Text = "停止音"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label21.Location = New System.Drawing.Point(571, 52)
        Me.Label21.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(52, 15)
        Me.Label21.TabIndex = 106
        Me.Label21.Text = "停止音"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label22.Location = New System.Drawing.Point(264, 52)
        Me.Label22.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(83, 15)
        Me.Label22.TabIndex = 107
        Me.Label22.Text = "ﾌﾗｯｼｭ/ﾘｰﾁ"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label23.Location = New System.Drawing.Point(652, 52)
        Me.Label23.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(83, 15)
        Me.Label23.TabIndex = 108
        Me.Label23.Text = "ﾌﾗｯｼｭ/ﾘｰﾁ"
        '
        'LB1
        '
        Me.LB1.AutoSize = True
        Me.LB1.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.LB1.Location = New System.Drawing.Point(16, 303)
        Me.LB1.Margin = New System.Windows.Forms.Padding(4, 0, 4, 0)
        Me.LB1.Name = "LB1"
        Me.LB1.Size = New System.Drawing.Size(33, 15)
        Me.LB1.TabIndex = 110
        Me.LB1.Text = "LB1"
        '
        'kza_data
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(752, 338)
        Me.Controls.Add(Me.LB1)
        Me.Controls.Add(Me.CmdNor)
        Me.Controls.Add(Me.Label23)
        Me.Controls.Add(Me.Label22)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.ckb15)
        Me.Controls.Add(Me.ckb14)
        Me.Controls.Add(Me.ckb13)
        Me.Controls.Add(Me.ckb12)
        Me.Controls.Add(Me.ckb11)
        Me.Controls.Add(Me.ckb10)
        Me.Controls.Add(Me.ckb9)
        Me.Controls.Add(Me.ckb8)
        Me.Controls.Add(Me.cka15)
        Me.Controls.Add(Me.cka14)
        Me.Controls.Add(Me.cka13)
        Me.Controls.Add(Me.cka12)
        Me.Controls.Add(Me.cka11)
        Me.Controls.Add(Me.cka10)
        Me.Controls.Add(Me.cka9)
        Me.Controls.Add(Me.cka8)
        Me.Controls.Add(Me.ckb7)
        Me.Controls.Add(Me.ckb6)
        Me.Controls.Add(Me.ckb5)
        Me.Controls.Add(Me.ckb4)
        Me.Controls.Add(Me.ckb3)
        Me.Controls.Add(Me.ckb2)
        Me.Controls.Add(Me.ckb1)
        Me.Controls.Add(Me.ckb0)
        Me.Controls.Add(Me.cka7)
        Me.Controls.Add(Me.cka6)
        Me.Controls.Add(Me.cka5)
        Me.Controls.Add(Me.cka4)
        Me.Controls.Add(Me.cka3)
        Me.Controls.Add(Me.cka2)
        Me.Controls.Add(Me.cka1)
        Me.Controls.Add(Me.cka0)
        Me.Controls.Add(Me.TxtN15)
        Me.Controls.Add(Me.TxtN14)
        Me.Controls.Add(Me.TxtN13)
        Me.Controls.Add(Me.TxtN12)
        Me.Controls.Add(Me.TxtN11)
        Me.Controls.Add(Me.TxtN10)
        Me.Controls.Add(Me.TxtN9)
        Me.Controls.Add(Me.TxtN8)
        Me.Controls.Add(Me.TxtS15)
        Me.Controls.Add(Me.TxtS14)
        Me.Controls.Add(Me.TxtS13)
        Me.Controls.Add(Me.TxtS12)
        Me.Controls.Add(Me.TxtS11)
        Me.Controls.Add(Me.TxtS10)
        Me.Controls.Add(Me.TxtS9)
        Me.Controls.Add(Me.TxtS8)
        Me.Controls.Add(Me.TxtN7)
        Me.Controls.Add(Me.TxTN6)
        Me.Controls.Add(Me.TxtN5)
        Me.Controls.Add(Me.TxtN4)
        Me.Controls.Add(Me.TxtN3)
        Me.Controls.Add(Me.TxtN2)
        Me.Controls.Add(Me.TxtN1)
        Me.Controls.Add(Me.TxtN0)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.Label15)
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.Label17)
        Me.Controls.Add(Me.Label18)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.CmdUpd)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.TxtS7)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.TxtS6)
        Me.Controls.Add(Me.TxtS5)
        Me.Controls.Add(Me.TxtS4)
        Me.Controls.Add(Me.TxtS3)
        Me.Controls.Add(Me.TxtS2)
        Me.Controls.Add(Me.TxtS1)
        Me.Controls.Add(Me.TxtS0)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtH1)
        Me.Controls.Add(Me.Label1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Margin = New System.Windows.Forms.Padding(4)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "kza_data"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "共通設定 - 種類/表現"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtH1 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtS0 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS1 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS2 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS3 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS4 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS5 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS6 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS7 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CmdUpd As System.Windows.Forms.Button
    Friend WithEvents ColorDialog1 As System.Windows.Forms.ColorDialog
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TxtN0 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN1 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN3 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN2 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN7 As System.Windows.Forms.ComboBox
    Friend WithEvents TxTN6 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN5 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN4 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN15 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN14 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN13 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN12 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN11 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN10 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN9 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtN8 As System.Windows.Forms.ComboBox
    Friend WithEvents TxtS15 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS14 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS13 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS12 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS11 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS10 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS9 As System.Windows.Forms.TextBox
    Friend WithEvents TxtS8 As System.Windows.Forms.TextBox
    Friend WithEvents cka0 As System.Windows.Forms.CheckBox
    Friend WithEvents cka1 As System.Windows.Forms.CheckBox
    Friend WithEvents cka2 As System.Windows.Forms.CheckBox
    Friend WithEvents cka3 As System.Windows.Forms.CheckBox
    Friend WithEvents cka4 As System.Windows.Forms.CheckBox
    Friend WithEvents cka5 As System.Windows.Forms.CheckBox
    Friend WithEvents cka6 As System.Windows.Forms.CheckBox
    Friend WithEvents cka7 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb7 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb6 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb5 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb4 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb3 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb2 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb1 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb0 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb15 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb14 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb13 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb12 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb11 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb10 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb9 As System.Windows.Forms.CheckBox
    Friend WithEvents ckb8 As System.Windows.Forms.CheckBox
    Friend WithEvents cka15 As System.Windows.Forms.CheckBox
    Friend WithEvents cka14 As System.Windows.Forms.CheckBox
    Friend WithEvents cka13 As System.Windows.Forms.CheckBox
    Friend WithEvents cka12 As System.Windows.Forms.CheckBox
    Friend WithEvents cka11 As System.Windows.Forms.CheckBox
    Friend WithEvents cka10 As System.Windows.Forms.CheckBox
    Friend WithEvents cka9 As System.Windows.Forms.CheckBox
    Friend WithEvents cka8 As System.Windows.Forms.CheckBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CmdNor As System.Windows.Forms.Button
    Friend WithEvents LB1 As System.Windows.Forms.Label
End Class
