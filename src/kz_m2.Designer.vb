<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class kz_m2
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
        Me.PIC1 = New System.Windows.Forms.PictureBox()
        Me.PIC2 = New System.Windows.Forms.PictureBox()
        Me.PIC3 = New System.Windows.Forms.PictureBox()
        Me.PIC4 = New System.Windows.Forms.PictureBox()
        Me.PIC5 = New System.Windows.Forms.PictureBox()
        Me.PIC6 = New System.Windows.Forms.PictureBox()
        Me.PIC0 = New System.Windows.Forms.PictureBox()
        Me.PIC11 = New System.Windows.Forms.PictureBox()
        Me.PIC10 = New System.Windows.Forms.PictureBox()
        Me.PIC9 = New System.Windows.Forms.PictureBox()
        Me.PIC8 = New System.Windows.Forms.PictureBox()
        Me.PIC7 = New System.Windows.Forms.PictureBox()
        Me.PIC15 = New System.Windows.Forms.PictureBox()
        Me.PIC14 = New System.Windows.Forms.PictureBox()
        Me.PIC13 = New System.Windows.Forms.PictureBox()
        Me.PIC12 = New System.Windows.Forms.PictureBox()
        Me.lb0 = New System.Windows.Forms.Label()
        Me.lb1 = New System.Windows.Forms.Label()
        Me.lb2 = New System.Windows.Forms.Label()
        Me.lb5 = New System.Windows.Forms.Label()
        Me.lb4 = New System.Windows.Forms.Label()
        Me.lb3 = New System.Windows.Forms.Label()
        Me.lb9 = New System.Windows.Forms.Label()
        Me.lb8 = New System.Windows.Forms.Label()
        Me.lb7 = New System.Windows.Forms.Label()
        Me.lb6 = New System.Windows.Forms.Label()
        Me.lb15 = New System.Windows.Forms.Label()
        Me.lb14 = New System.Windows.Forms.Label()
        Me.lb13 = New System.Windows.Forms.Label()
        Me.lb12 = New System.Windows.Forms.Label()
        Me.lb11 = New System.Windows.Forms.Label()
        Me.lb10 = New System.Windows.Forms.Label()
        Me.DISP_TM = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PIC12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TMR_SLT1
        '
        '
        'TMR_SLT2
        '
        '
        'TMR_BK3
        '
        '
        'PIC1
        '
        Me.PIC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC1.Location = New System.Drawing.Point(105, 195)
        Me.PIC1.Name = "PIC1"
        Me.PIC1.Size = New System.Drawing.Size(52, 44)
        Me.PIC1.TabIndex = 22
        Me.PIC1.TabStop = False
        '
        'PIC2
        '
        Me.PIC2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC2.Location = New System.Drawing.Point(163, 195)
        Me.PIC2.Name = "PIC2"
        Me.PIC2.Size = New System.Drawing.Size(52, 44)
        Me.PIC2.TabIndex = 23
        Me.PIC2.TabStop = False
        '
        'PIC3
        '
        Me.PIC3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC3.Location = New System.Drawing.Point(221, 195)
        Me.PIC3.Name = "PIC3"
        Me.PIC3.Size = New System.Drawing.Size(52, 44)
        Me.PIC3.TabIndex = 24
        Me.PIC3.TabStop = False
        '
        'PIC4
        '
        Me.PIC4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC4.Location = New System.Drawing.Point(279, 195)
        Me.PIC4.Name = "PIC4"
        Me.PIC4.Size = New System.Drawing.Size(52, 44)
        Me.PIC4.TabIndex = 25
        Me.PIC4.TabStop = False
        '
        'PIC5
        '
        Me.PIC5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC5.Location = New System.Drawing.Point(337, 195)
        Me.PIC5.Name = "PIC5"
        Me.PIC5.Size = New System.Drawing.Size(52, 44)
        Me.PIC5.TabIndex = 26
        Me.PIC5.TabStop = False
        '
        'PIC6
        '
        Me.PIC6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC6.Location = New System.Drawing.Point(47, 245)
        Me.PIC6.Name = "PIC6"
        Me.PIC6.Size = New System.Drawing.Size(52, 44)
        Me.PIC6.TabIndex = 27
        Me.PIC6.TabStop = False
        '
        'PIC0
        '
        Me.PIC0.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC0.Location = New System.Drawing.Point(47, 195)
        Me.PIC0.Name = "PIC0"
        Me.PIC0.Size = New System.Drawing.Size(52, 44)
        Me.PIC0.TabIndex = 33
        Me.PIC0.TabStop = False
        '
        'PIC11
        '
        Me.PIC11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC11.Location = New System.Drawing.Point(337, 245)
        Me.PIC11.Name = "PIC11"
        Me.PIC11.Size = New System.Drawing.Size(52, 44)
        Me.PIC11.TabIndex = 32
        Me.PIC11.TabStop = False
        '
        'PIC10
        '
        Me.PIC10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC10.Location = New System.Drawing.Point(279, 245)
        Me.PIC10.Name = "PIC10"
        Me.PIC10.Size = New System.Drawing.Size(52, 44)
        Me.PIC10.TabIndex = 31
        Me.PIC10.TabStop = False
        '
        'PIC9
        '
        Me.PIC9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC9.Location = New System.Drawing.Point(221, 245)
        Me.PIC9.Name = "PIC9"
        Me.PIC9.Size = New System.Drawing.Size(52, 44)
        Me.PIC9.TabIndex = 30
        Me.PIC9.TabStop = False
        '
        'PIC8
        '
        Me.PIC8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC8.Location = New System.Drawing.Point(163, 245)
        Me.PIC8.Name = "PIC8"
        Me.PIC8.Size = New System.Drawing.Size(52, 44)
        Me.PIC8.TabIndex = 29
        Me.PIC8.TabStop = False
        '
        'PIC7
        '
        Me.PIC7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC7.Location = New System.Drawing.Point(105, 245)
        Me.PIC7.Name = "PIC7"
        Me.PIC7.Size = New System.Drawing.Size(52, 44)
        Me.PIC7.TabIndex = 28
        Me.PIC7.TabStop = False
        '
        'PIC15
        '
        Me.PIC15.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC15.Location = New System.Drawing.Point(570, 245)
        Me.PIC15.Name = "PIC15"
        Me.PIC15.Size = New System.Drawing.Size(52, 44)
        Me.PIC15.TabIndex = 37
        Me.PIC15.TabStop = False
        '
        'PIC14
        '
        Me.PIC14.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC14.Location = New System.Drawing.Point(512, 245)
        Me.PIC14.Name = "PIC14"
        Me.PIC14.Size = New System.Drawing.Size(52, 44)
        Me.PIC14.TabIndex = 36
        Me.PIC14.TabStop = False
        '
        'PIC13
        '
        Me.PIC13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC13.Location = New System.Drawing.Point(454, 245)
        Me.PIC13.Name = "PIC13"
        Me.PIC13.Size = New System.Drawing.Size(52, 44)
        Me.PIC13.TabIndex = 35
        Me.PIC13.TabStop = False
        '
        'PIC12
        '
        Me.PIC12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PIC12.Location = New System.Drawing.Point(396, 245)
        Me.PIC12.Name = "PIC12"
        Me.PIC12.Size = New System.Drawing.Size(52, 44)
        Me.PIC12.TabIndex = 34
        Me.PIC12.TabStop = False
        '
        'lb0
        '
        Me.lb0.AutoSize = True
        Me.lb0.BackColor = System.Drawing.Color.Transparent
        Me.lb0.Location = New System.Drawing.Point(45, 306)
        Me.lb0.Name = "lb0"
        Me.lb0.Size = New System.Drawing.Size(38, 12)
        Me.lb0.TabIndex = 38
        Me.lb0.Text = "Label1"
        Me.lb0.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb1
        '
        Me.lb1.AutoSize = True
        Me.lb1.BackColor = System.Drawing.Color.Transparent
        Me.lb1.Location = New System.Drawing.Point(106, 306)
        Me.lb1.Name = "lb1"
        Me.lb1.Size = New System.Drawing.Size(38, 12)
        Me.lb1.TabIndex = 39
        Me.lb1.Text = "Label1"
        Me.lb1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb2
        '
        Me.lb2.AutoSize = True
        Me.lb2.BackColor = System.Drawing.Color.Transparent
        Me.lb2.Location = New System.Drawing.Point(165, 306)
        Me.lb2.Name = "lb2"
        Me.lb2.Size = New System.Drawing.Size(38, 12)
        Me.lb2.TabIndex = 40
        Me.lb2.Text = "Label1"
        Me.lb2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb5
        '
        Me.lb5.AutoSize = True
        Me.lb5.BackColor = System.Drawing.Color.Transparent
        Me.lb5.Location = New System.Drawing.Point(352, 306)
        Me.lb5.Name = "lb5"
        Me.lb5.Size = New System.Drawing.Size(38, 12)
        Me.lb5.TabIndex = 43
        Me.lb5.Text = "Label1"
        Me.lb5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb4
        '
        Me.lb4.AutoSize = True
        Me.lb4.BackColor = System.Drawing.Color.Transparent
        Me.lb4.Location = New System.Drawing.Point(293, 306)
        Me.lb4.Name = "lb4"
        Me.lb4.Size = New System.Drawing.Size(38, 12)
        Me.lb4.TabIndex = 42
        Me.lb4.Text = "Label1"
        Me.lb4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb3
        '
        Me.lb3.AutoSize = True
        Me.lb3.BackColor = System.Drawing.Color.Transparent
        Me.lb3.Location = New System.Drawing.Point(235, 306)
        Me.lb3.Name = "lb3"
        Me.lb3.Size = New System.Drawing.Size(38, 12)
        Me.lb3.TabIndex = 41
        Me.lb3.Text = "Label1"
        Me.lb3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb9
        '
        Me.lb9.AutoSize = True
        Me.lb9.BackColor = System.Drawing.Color.Transparent
        Me.lb9.Location = New System.Drawing.Point(232, 336)
        Me.lb9.Name = "lb9"
        Me.lb9.Size = New System.Drawing.Size(38, 12)
        Me.lb9.TabIndex = 47
        Me.lb9.Text = "Label1"
        Me.lb9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb8
        '
        Me.lb8.AutoSize = True
        Me.lb8.BackColor = System.Drawing.Color.Transparent
        Me.lb8.Location = New System.Drawing.Point(173, 336)
        Me.lb8.Name = "lb8"
        Me.lb8.Size = New System.Drawing.Size(38, 12)
        Me.lb8.TabIndex = 46
        Me.lb8.Text = "Label1"
        Me.lb8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb7
        '
        Me.lb7.AutoSize = True
        Me.lb7.BackColor = System.Drawing.Color.Transparent
        Me.lb7.Location = New System.Drawing.Point(115, 336)
        Me.lb7.Name = "lb7"
        Me.lb7.Size = New System.Drawing.Size(38, 12)
        Me.lb7.TabIndex = 45
        Me.lb7.Text = "Label1"
        Me.lb7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb6
        '
        Me.lb6.AutoSize = True
        Me.lb6.BackColor = System.Drawing.Color.Transparent
        Me.lb6.Location = New System.Drawing.Point(45, 336)
        Me.lb6.Name = "lb6"
        Me.lb6.Size = New System.Drawing.Size(38, 12)
        Me.lb6.TabIndex = 44
        Me.lb6.Text = "Label1"
        Me.lb6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb15
        '
        Me.lb15.AutoSize = True
        Me.lb15.BackColor = System.Drawing.Color.Transparent
        Me.lb15.Location = New System.Drawing.Point(585, 336)
        Me.lb15.Name = "lb15"
        Me.lb15.Size = New System.Drawing.Size(38, 12)
        Me.lb15.TabIndex = 53
        Me.lb15.Text = "Label1"
        Me.lb15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb14
        '
        Me.lb14.AutoSize = True
        Me.lb14.BackColor = System.Drawing.Color.Transparent
        Me.lb14.Location = New System.Drawing.Point(526, 336)
        Me.lb14.Name = "lb14"
        Me.lb14.Size = New System.Drawing.Size(38, 12)
        Me.lb14.TabIndex = 52
        Me.lb14.Text = "Label1"
        Me.lb14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb13
        '
        Me.lb13.AutoSize = True
        Me.lb13.BackColor = System.Drawing.Color.Transparent
        Me.lb13.Location = New System.Drawing.Point(468, 336)
        Me.lb13.Name = "lb13"
        Me.lb13.Size = New System.Drawing.Size(38, 12)
        Me.lb13.TabIndex = 51
        Me.lb13.Text = "Label1"
        Me.lb13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb12
        '
        Me.lb12.AutoSize = True
        Me.lb12.BackColor = System.Drawing.Color.Transparent
        Me.lb12.Location = New System.Drawing.Point(398, 336)
        Me.lb12.Name = "lb12"
        Me.lb12.Size = New System.Drawing.Size(38, 12)
        Me.lb12.TabIndex = 50
        Me.lb12.Text = "Label1"
        Me.lb12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb11
        '
        Me.lb11.AutoSize = True
        Me.lb11.BackColor = System.Drawing.Color.Transparent
        Me.lb11.Location = New System.Drawing.Point(339, 336)
        Me.lb11.Name = "lb11"
        Me.lb11.Size = New System.Drawing.Size(38, 12)
        Me.lb11.TabIndex = 49
        Me.lb11.Text = "Label1"
        Me.lb11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lb10
        '
        Me.lb10.AutoSize = True
        Me.lb10.BackColor = System.Drawing.Color.Transparent
        Me.lb10.Location = New System.Drawing.Point(281, 336)
        Me.lb10.Name = "lb10"
        Me.lb10.Size = New System.Drawing.Size(38, 12)
        Me.lb10.TabIndex = 48
        Me.lb10.Text = "Label1"
        Me.lb10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DISP_TM
        '
        Me.DISP_TM.Interval = 1000
        '
        'kz_m2
        '
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.None
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(704, 404)
        Me.Controls.Add(Me.lb15)
        Me.Controls.Add(Me.lb14)
        Me.Controls.Add(Me.lb13)
        Me.Controls.Add(Me.lb12)
        Me.Controls.Add(Me.lb11)
        Me.Controls.Add(Me.lb10)
        Me.Controls.Add(Me.lb9)
        Me.Controls.Add(Me.lb8)
        Me.Controls.Add(Me.lb7)
        Me.Controls.Add(Me.lb6)
        Me.Controls.Add(Me.lb5)
        Me.Controls.Add(Me.lb4)
        Me.Controls.Add(Me.lb3)
        Me.Controls.Add(Me.lb2)
        Me.Controls.Add(Me.lb1)
        Me.Controls.Add(Me.lb0)
        Me.Controls.Add(Me.PIC15)
        Me.Controls.Add(Me.PIC14)
        Me.Controls.Add(Me.PIC13)
        Me.Controls.Add(Me.PIC12)
        Me.Controls.Add(Me.PIC0)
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
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "kz_m2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Form1"
        CType(Me.PIC1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PIC12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TMR_SLT1 As System.Windows.Forms.Timer
    Friend WithEvents TMR_SLT2 As System.Windows.Forms.Timer
    Friend WithEvents TMR_BK3 As System.Windows.Forms.Timer
    Friend WithEvents PIC1 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC2 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC3 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC4 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC5 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC6 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC0 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC11 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC10 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC9 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC8 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC7 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC15 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC14 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC13 As System.Windows.Forms.PictureBox
    Friend WithEvents PIC12 As System.Windows.Forms.PictureBox
    Friend WithEvents lb0 As System.Windows.Forms.Label
    Friend WithEvents lb1 As System.Windows.Forms.Label
    Friend WithEvents lb2 As System.Windows.Forms.Label
    Friend WithEvents lb5 As System.Windows.Forms.Label
    Friend WithEvents lb4 As System.Windows.Forms.Label
    Friend WithEvents lb3 As System.Windows.Forms.Label
    Friend WithEvents lb9 As System.Windows.Forms.Label
    Friend WithEvents lb8 As System.Windows.Forms.Label
    Friend WithEvents lb7 As System.Windows.Forms.Label
    Friend WithEvents lb6 As System.Windows.Forms.Label
    Friend WithEvents lb15 As System.Windows.Forms.Label
    Friend WithEvents lb14 As System.Windows.Forms.Label
    Friend WithEvents lb13 As System.Windows.Forms.Label
    Friend WithEvents lb12 As System.Windows.Forms.Label
    Friend WithEvents lb11 As System.Windows.Forms.Label
    Friend WithEvents lb10 As System.Windows.Forms.Label
    Friend WithEvents DISP_TM As System.Windows.Forms.Timer
End Class
