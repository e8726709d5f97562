<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class MELNERIXMainForm
	Inherits System.Windows.Forms.Form

	<System.Diagnostics.DebuggerNonUserCode()> _
	Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub

	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
            Static _sub_Form_Terminate_Renamed As Boolean
            If _sub_Form_Terminate_Renamed = False Then
                Call Form_Terminate_Renamed()
                _sub_Form_Terminate_Renamed = True
            End If
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub

	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer

	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmd_end As System.Windows.Forms.Button
	Public WithEvents Frame7 As System.Windows.Forms.GroupBox
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Frame7 = New System.Windows.Forms.GroupBox
        Me.cmd_end = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.cmd_n9100 = New System.Windows.Forms.Button
        Me.cmd_n0270 = New System.Windows.Forms.Button
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.Panel7 = New System.Windows.Forms.Panel
        Me.cmd_nr0210 = New System.Windows.Forms.Button
        Me.cmd_nr0230 = New System.Windows.Forms.Button
        Me.cmd_nr0777 = New System.Windows.Forms.Button
        Me.cmd_nr0220 = New System.Windows.Forms.Button
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.cmd_nr0280 = New System.Windows.Forms.Button
        Me.cmd_nr0290 = New System.Windows.Forms.Button
        Me.cmd_nr0300 = New System.Windows.Forms.Button
        Me.cmd_nr0370 = New System.Windows.Forms.Button
        Me.cmd_nr0310 = New System.Windows.Forms.Button
        Me.cmd_nr0350 = New System.Windows.Forms.Button
        Me.cmd_r0100 = New System.Windows.Forms.Button
        Me.cmd_r0040 = New System.Windows.Forms.Button
        Me.cmd_r0060 = New System.Windows.Forms.Button
        Me.cmd_r0070 = New System.Windows.Forms.Button
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.cmd_0080 = New System.Windows.Forms.Button
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.cmd_n0240 = New System.Windows.Forms.Button
        Me.cmd_n0260 = New System.Windows.Forms.Button
        Me.cmd_n0210 = New System.Windows.Forms.Button
        Me.cmd_0060 = New System.Windows.Forms.Button
        Me.cmd_0090 = New System.Windows.Forms.Button
        Me.cmd_0070 = New System.Windows.Forms.Button
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.cmd_0090g = New System.Windows.Forms.Button
        Me.cmd_0020 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.cmd_n0230 = New System.Windows.Forms.Button
        Me.cmd_n0220 = New System.Windows.Forms.Button
        Me.cmd_0010 = New System.Windows.Forms.Button
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Panel6 = New System.Windows.Forms.Panel
        Me.cmd_nr0380 = New System.Windows.Forms.Button
        Me.Panel4 = New System.Windows.Forms.Panel
        Me.cmd_nr0360 = New System.Windows.Forms.Button
        Me.cmd_nr0340 = New System.Windows.Forms.Button
        Me.cmd_nr0330 = New System.Windows.Forms.Button
        Me.cmd_nr0320 = New System.Windows.Forms.Button
        Me.cmd_r0010 = New System.Windows.Forms.Button
        Me.cmd_r0080 = New System.Windows.Forms.Button
        Me.cmd_r0020 = New System.Windows.Forms.Button
        Me.cmd_r0030 = New System.Windows.Forms.Button
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.cmd_r0040g = New System.Windows.Forms.Button
        Me.cmd_r0030g = New System.Windows.Forms.Button
        Me.cmd_r0110 = New System.Windows.Forms.Button
        Me.cmd_r0090 = New System.Windows.Forms.Button
        Me.cmd_r0050 = New System.Windows.Forms.Button
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.cmd_0050g = New System.Windows.Forms.Button
        Me.cmd_0100g = New System.Windows.Forms.Button
        Me.cmd_0040g = New System.Windows.Forms.Button
        Me.cmd_0030g = New System.Windows.Forms.Button
        Me.tbctrl = New System.Windows.Forms.TabControl
        Me.Frame7.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.Panel7.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.Panel6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.tbctrl.SuspendLayout()
        Me.SuspendLayout()
        'Frame7
        Me.Frame7.BackColor = System.Drawing.SystemColors.Control
        Me.Frame7.Controls.Add(Me.cmd_end)
        Me.Frame7.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame7.Location = New System.Drawing.Point(298, -3)
        Me.Frame7.Name = "Frame7"
        Me.Frame7.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame7.Size = New System.Drawing.Size(145, 61)
        Me.Frame7.TabIndex = 26
        Me.Frame7.TabStop = False
        'cmd_end
        Me.cmd_end.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_end.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_end.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_end.Location = New System.Drawing.Point(60, 14)
        Me.cmd_end.Name = "cmd_end"
        Me.cmd_end.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_end.Size = New System.Drawing.Size(79, 37)
        Me.cmd_end.TabIndex = 21
        Me.cmd_end.Text = "終了"
        Me.cmd_end.UseVisualStyleBackColor = False
        'Frame1
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 9!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(3, -3)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(291, 61)
        Me.Frame1.TabIndex = 22
        Me.Frame1.TabStop = False
        'Label1
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("ＭＳ ゴシック", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(6, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(282, 43)
        Me.Label1.TabIndex = 23
        Me.Label1.Text = "メインメニュー"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'TabPage4
        Me.TabPage4.Controls.Add(Me.GroupBox4)
        Me.TabPage4.Controls.Add(Me.GroupBox7)
        Me.TabPage4.Location = New System.Drawing.Point(4, 25)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(434, 501)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "原価"
        Me.TabPage4.UseVisualStyleBackColor = True
        'GroupBox4
        Me.GroupBox4.Controls.Add(Me.Panel3)
        Me.GroupBox4.Location = New System.Drawing.Point(5, 3)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(426, 88)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "画面"
        'Panel3
        Me.Panel3.BackColor = System.Drawing.SystemColors.Info
        Me.Panel3.Controls.Add(Me.cmd_n9100)
        Me.Panel3.Controls.Add(Me.cmd_n0270)
        Me.Panel3.Location = New System.Drawing.Point(6, 21)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(414, 54)
        Me.Panel3.TabIndex = 2
        'cmd_n9100
        Me.cmd_n9100.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_n9100.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_n9100.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_n9100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_n9100.Location = New System.Drawing.Point(87, 52)
        Me.cmd_n9100.Name = "cmd_n9100"
        Me.cmd_n9100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_n9100.Size = New System.Drawing.Size(235, 37)
        Me.cmd_n9100.TabIndex = 2
        Me.cmd_n9100.Text = "金額調整"
        Me.cmd_n9100.UseVisualStyleBackColor = False
        Me.cmd_n9100.Visible = False
        'cmd_n0270
        Me.cmd_n0270.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_n0270.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_n0270.Enabled = False
        Me.cmd_n0270.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_n0270.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_n0270.Location = New System.Drawing.Point(87, 9)
        Me.cmd_n0270.Name = "cmd_n0270"
        Me.cmd_n0270.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_n0270.Size = New System.Drawing.Size(235, 37)
        Me.cmd_n0270.TabIndex = 1
        Me.cmd_n0270.Text = "MSF製造原価入力"
        Me.cmd_n0270.UseVisualStyleBackColor = False
        'GroupBox7
        Me.GroupBox7.Controls.Add(Me.Panel7)
        Me.GroupBox7.Location = New System.Drawing.Point(5, 94)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(426, 113)
        Me.GroupBox7.TabIndex = 2
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "帳票"
        'Panel7
        Me.Panel7.BackColor = System.Drawing.SystemColors.Info
        Me.Panel7.Controls.Add(Me.cmd_nr0210)
        Me.Panel7.Controls.Add(Me.cmd_nr0230)
        Me.Panel7.Controls.Add(Me.cmd_nr0777)
        Me.Panel7.Controls.Add(Me.cmd_nr0220)
        Me.Panel7.Location = New System.Drawing.Point(6, 14)
        Me.Panel7.Name = "Panel7"
        Me.Panel7.Size = New System.Drawing.Size(414, 93)
        Me.Panel7.TabIndex = 5
        'cmd_nr0210
        Me.cmd_nr0210.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0210.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0210.Enabled = False
        Me.cmd_nr0210.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0210.Location = New System.Drawing.Point(6, 50)
        Me.cmd_nr0210.Name = "cmd_nr0210"
        Me.cmd_nr0210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0210.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0210.TabIndex = 4
        Me.cmd_nr0210.Text = "原料仕入高集計表"
        Me.cmd_nr0210.UseVisualStyleBackColor = False
        'cmd_nr0230
        Me.cmd_nr0230.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0230.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0230.Enabled = False
        Me.cmd_nr0230.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0230.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0230.Location = New System.Drawing.Point(209, 50)
        Me.cmd_nr0230.Name = "cmd_nr0230"
        Me.cmd_nr0230.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0230.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0230.TabIndex = 1
        Me.cmd_nr0230.Text = "原材料受払表"
        Me.cmd_nr0230.UseVisualStyleBackColor = False
        Me.cmd_nr0230.Visible = False
        'cmd_nr0777
        Me.cmd_nr0777.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0777.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0777.Enabled = False
        Me.cmd_nr0777.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0777.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0777.Location = New System.Drawing.Point(209, 7)
        Me.cmd_nr0777.Name = "cmd_nr0777"
        Me.cmd_nr0777.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0777.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0777.TabIndex = 3
        Me.cmd_nr0777.Text = "製造原価帳票"
        Me.cmd_nr0777.UseVisualStyleBackColor = False
        'cmd_nr0220
        Me.cmd_nr0220.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0220.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0220.Enabled = False
        Me.cmd_nr0220.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0220.Location = New System.Drawing.Point(6, 7)
        Me.cmd_nr0220.Name = "cmd_nr0220"
        Me.cmd_nr0220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0220.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0220.TabIndex = 2
        Me.cmd_nr0220.Text = "原料在庫明細表"
        Me.cmd_nr0220.UseVisualStyleBackColor = False
        'TabPage2
        Me.TabPage2.Controls.Add(Me.GroupBox8)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.TabPage2.Location = New System.Drawing.Point(4, 25)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(434, 501)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "出荷・売上"
        Me.TabPage2.UseVisualStyleBackColor = True
        'GroupBox8
        Me.GroupBox8.Controls.Add(Me.Panel5)
        Me.GroupBox8.Controls.Add(Me.cmd_r0100)
        Me.GroupBox8.Controls.Add(Me.cmd_r0040)
        Me.GroupBox8.Controls.Add(Me.cmd_r0060)
        Me.GroupBox8.Controls.Add(Me.cmd_r0070)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 256)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(422, 242)
        Me.GroupBox8.TabIndex = 2
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "帳票"
        'Panel5
        Me.Panel5.BackColor = System.Drawing.SystemColors.Info
        Me.Panel5.Controls.Add(Me.cmd_nr0280)
        Me.Panel5.Controls.Add(Me.cmd_nr0290)
        Me.Panel5.Controls.Add(Me.cmd_nr0300)
        Me.Panel5.Controls.Add(Me.cmd_nr0370)
        Me.Panel5.Controls.Add(Me.cmd_nr0310)
        Me.Panel5.Controls.Add(Me.cmd_nr0350)
        Me.Panel5.Location = New System.Drawing.Point(6, 105)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(411, 130)
        Me.Panel5.TabIndex = 10
        'cmd_nr0280
        Me.cmd_nr0280.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0280.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0280.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0280.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0280.Location = New System.Drawing.Point(208, 46)
        Me.cmd_nr0280.Name = "cmd_nr0280"
        Me.cmd_nr0280.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0280.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0280.TabIndex = 8
        Me.cmd_nr0280.Text = "請求書"
        Me.cmd_nr0280.UseVisualStyleBackColor = False
        'cmd_nr0290
        Me.cmd_nr0290.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0290.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0290.Enabled = False
        Me.cmd_nr0290.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0290.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0290.Location = New System.Drawing.Point(7, 3)
        Me.cmd_nr0290.Name = "cmd_nr0290"
        Me.cmd_nr0290.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0290.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0290.TabIndex = 5
        Me.cmd_nr0290.Text = "売掛金集計表"
        Me.cmd_nr0290.UseVisualStyleBackColor = False
        'cmd_nr0300
        Me.cmd_nr0300.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0300.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0300.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0300.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0300.Location = New System.Drawing.Point(208, 3)
        Me.cmd_nr0300.Name = "cmd_nr0300"
        Me.cmd_nr0300.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0300.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0300.TabIndex = 6
        Me.cmd_nr0300.Text = "販売一覧"
        Me.cmd_nr0300.UseVisualStyleBackColor = False
        'cmd_nr0370
        Me.cmd_nr0370.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0370.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0370.Enabled = False
        Me.cmd_nr0370.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0370.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0370.Location = New System.Drawing.Point(207, 89)
        Me.cmd_nr0370.Name = "cmd_nr0370"
        Me.cmd_nr0370.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0370.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0370.TabIndex = 10
        Me.cmd_nr0370.Text = "製品売上高集計表"
        Me.cmd_nr0370.UseVisualStyleBackColor = False
        'cmd_nr0310
        Me.cmd_nr0310.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0310.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0310.Enabled = False
        Me.cmd_nr0310.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0310.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0310.Location = New System.Drawing.Point(7, 46)
        Me.cmd_nr0310.Name = "cmd_nr0310"
        Me.cmd_nr0310.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0310.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0310.TabIndex = 7
        Me.cmd_nr0310.Text = "製品在庫表 "
        Me.cmd_nr0310.UseVisualStyleBackColor = False
        'cmd_nr0350
        Me.cmd_nr0350.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0350.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0350.Enabled = False
        Me.cmd_nr0350.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0350.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0350.Location = New System.Drawing.Point(7, 89)
        Me.cmd_nr0350.Name = "cmd_nr0350"
        Me.cmd_nr0350.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0350.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0350.TabIndex = 9
        Me.cmd_nr0350.Text = "FSC認証製品取りまとめ表"
        Me.cmd_nr0350.UseVisualStyleBackColor = False
        'cmd_r0100
        Me.cmd_r0100.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0100.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0100.Enabled = False
        Me.cmd_r0100.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0100.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0100.Location = New System.Drawing.Point(213, 64)
        Me.cmd_r0100.Name = "cmd_r0100"
        Me.cmd_r0100.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0100.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0100.TabIndex = 4
        Me.cmd_r0100.Text = "タイプ別製品受払一覧"
        Me.cmd_r0100.UseVisualStyleBackColor = False
        'cmd_r0040
        Me.cmd_r0040.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0040.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0040.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0040.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0040.Location = New System.Drawing.Point(12, 21)
        Me.cmd_r0040.Name = "cmd_r0040"
        Me.cmd_r0040.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0040.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0040.TabIndex = 1
        Me.cmd_r0040.Text = "製品生産日報"
        Me.cmd_r0040.UseVisualStyleBackColor = False
        'cmd_r0060
        Me.cmd_r0060.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0060.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0060.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0060.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0060.Location = New System.Drawing.Point(213, 21)
        Me.cmd_r0060.Name = "cmd_r0060"
        Me.cmd_r0060.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0060.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0060.TabIndex = 2
        Me.cmd_r0060.Text = "水分報告書/出荷伝票"
        Me.cmd_r0060.UseVisualStyleBackColor = False
        'cmd_r0070
        Me.cmd_r0070.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0070.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0070.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0070.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0070.Location = New System.Drawing.Point(12, 64)
        Me.cmd_r0070.Name = "cmd_r0070"
        Me.cmd_r0070.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0070.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0070.TabIndex = 3
        Me.cmd_r0070.Text = "得意先別売上高"
        Me.cmd_r0070.UseVisualStyleBackColor = False
        'GroupBox3
        Me.GroupBox3.Controls.Add(Me.cmd_0080)
        Me.GroupBox3.Controls.Add(Me.Panel2)
        Me.GroupBox3.Controls.Add(Me.cmd_0060)
        Me.GroupBox3.Controls.Add(Me.cmd_0090)
        Me.GroupBox3.Controls.Add(Me.cmd_0070)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(422, 249)
        Me.GroupBox3.TabIndex = 1
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "画面"
        'cmd_0080
        Me.cmd_0080.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0080.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0080.Enabled = False
        Me.cmd_0080.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0080.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0080.Location = New System.Drawing.Point(14, 107)
        Me.cmd_0080.Name = "cmd_0080"
        Me.cmd_0080.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0080.Size = New System.Drawing.Size(197, 37)
        Me.cmd_0080.TabIndex = 4
        Me.cmd_0080.Text = "入金入力"
        Me.cmd_0080.UseVisualStyleBackColor = False
        'Panel2
        Me.Panel2.BackColor = System.Drawing.SystemColors.Info
        Me.Panel2.Controls.Add(Me.cmd_n0240)
        Me.Panel2.Controls.Add(Me.cmd_n0260)
        Me.Panel2.Controls.Add(Me.cmd_n0210)
        Me.Panel2.Location = New System.Drawing.Point(6, 150)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(407, 87)
        Me.Panel2.TabIndex = 9
        'cmd_n0240
        Me.cmd_n0240.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_n0240.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_n0240.Enabled = False
        Me.cmd_n0240.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_n0240.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_n0240.Location = New System.Drawing.Point(207, 3)
        Me.cmd_n0240.Name = "cmd_n0240"
        Me.cmd_n0240.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_n0240.Size = New System.Drawing.Size(197, 37)
        Me.cmd_n0240.TabIndex = 6
        Me.cmd_n0240.Text = "年間売上計画入力"
        Me.cmd_n0240.UseVisualStyleBackColor = False
        'cmd_n0260
        Me.cmd_n0260.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_n0260.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_n0260.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_n0260.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_n0260.Location = New System.Drawing.Point(6, 46)
        Me.cmd_n0260.Name = "cmd_n0260"
        Me.cmd_n0260.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_n0260.Size = New System.Drawing.Size(197, 37)
        Me.cmd_n0260.TabIndex = 7
        Me.cmd_n0260.Text = "締め処理"
        Me.cmd_n0260.UseVisualStyleBackColor = False
        'cmd_n0210
        Me.cmd_n0210.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_n0210.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_n0210.Enabled = False
        Me.cmd_n0210.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_n0210.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_n0210.Location = New System.Drawing.Point(6, 3)
        Me.cmd_n0210.Name = "cmd_n0210"
        Me.cmd_n0210.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_n0210.Size = New System.Drawing.Size(197, 37)
        Me.cmd_n0210.TabIndex = 5
        Me.cmd_n0210.Text = "製品入出庫入力"
        Me.cmd_n0210.UseVisualStyleBackColor = False
        'cmd_0060
        Me.cmd_0060.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0060.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0060.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0060.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0060.Location = New System.Drawing.Point(13, 21)
        Me.cmd_0060.Name = "cmd_0060"
        Me.cmd_0060.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0060.Size = New System.Drawing.Size(197, 37)
        Me.cmd_0060.TabIndex = 1
        Me.cmd_0060.Text = "出荷日報入力"
        Me.cmd_0060.UseVisualStyleBackColor = False
        'cmd_0090
        Me.cmd_0090.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0090.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0090.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0090.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0090.Location = New System.Drawing.Point(12, 64)
        Me.cmd_0090.Name = "cmd_0090"
        Me.cmd_0090.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0090.Size = New System.Drawing.Size(399, 37)
        Me.cmd_0090.TabIndex = 3
        Me.cmd_0090.Text = "製品・原料　棚卸・調整入力"
        Me.cmd_0090.UseVisualStyleBackColor = False
        'cmd_0070
        Me.cmd_0070.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0070.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0070.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0070.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0070.Location = New System.Drawing.Point(216, 21)
        Me.cmd_0070.Name = "cmd_0070"
        Me.cmd_0070.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0070.Size = New System.Drawing.Size(197, 37)
        Me.cmd_0070.TabIndex = 2
        Me.cmd_0070.Text = "製品売上入力"
        Me.cmd_0070.UseVisualStyleBackColor = False
        'TabPage1
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox5)
        Me.TabPage1.Location = New System.Drawing.Point(4, 25)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(434, 501)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "原料・薬品"
        Me.TabPage1.UseVisualStyleBackColor = True
        'GroupBox1
        Me.GroupBox1.Controls.Add(Me.cmd_0090g)
        Me.GroupBox1.Controls.Add(Me.cmd_0020)
        Me.GroupBox1.Controls.Add(Me.Panel1)
        Me.GroupBox1.Controls.Add(Me.cmd_0010)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(422, 156)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "画面"
        'cmd_0090g
        Me.cmd_0090g.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0090g.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0090g.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0090g.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0090g.Location = New System.Drawing.Point(13, 63)
        Me.cmd_0090g.Name = "cmd_0090g"
        Me.cmd_0090g.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0090g.Size = New System.Drawing.Size(392, 37)
        Me.cmd_0090g.TabIndex = 3
        Me.cmd_0090g.Text = "製品・原料　棚卸・調整入力"
        Me.cmd_0090g.UseVisualStyleBackColor = False
        'cmd_0020
        Me.cmd_0020.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0020.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0020.Enabled = False
        Me.cmd_0020.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0020.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0020.Location = New System.Drawing.Point(215, 21)
        Me.cmd_0020.Name = "cmd_0020"
        Me.cmd_0020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0020.Size = New System.Drawing.Size(190, 37)
        Me.cmd_0020.TabIndex = 2
        Me.cmd_0020.Text = "原料支払入力"
        Me.cmd_0020.UseVisualStyleBackColor = False
        'Panel1
        Me.Panel1.BackColor = System.Drawing.SystemColors.Info
        Me.Panel1.Controls.Add(Me.cmd_n0230)
        Me.Panel1.Controls.Add(Me.cmd_n0220)
        Me.Panel1.Location = New System.Drawing.Point(6, 105)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(410, 44)
        Me.Panel1.TabIndex = 6
        'cmd_n0230
        Me.cmd_n0230.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_n0230.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_n0230.Enabled = False
        Me.cmd_n0230.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_n0230.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_n0230.Location = New System.Drawing.Point(209, 4)
        Me.cmd_n0230.Name = "cmd_n0230"
        Me.cmd_n0230.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_n0230.Size = New System.Drawing.Size(190, 37)
        Me.cmd_n0230.TabIndex = 5
        Me.cmd_n0230.Text = "薬品受払棚卸入力"
        Me.cmd_n0230.UseVisualStyleBackColor = False
        'cmd_n0220
        Me.cmd_n0220.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_n0220.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_n0220.Enabled = False
        Me.cmd_n0220.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_n0220.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_n0220.Location = New System.Drawing.Point(6, 3)
        Me.cmd_n0220.Name = "cmd_n0220"
        Me.cmd_n0220.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_n0220.Size = New System.Drawing.Size(190, 37)
        Me.cmd_n0220.TabIndex = 4
        Me.cmd_n0220.Text = "薬品受入入力"
        Me.cmd_n0220.UseVisualStyleBackColor = False
        'cmd_0010
        Me.cmd_0010.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0010.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0010.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0010.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0010.Location = New System.Drawing.Point(12, 21)
        Me.cmd_0010.Name = "cmd_0010"
        Me.cmd_0010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0010.Size = New System.Drawing.Size(190, 37)
        Me.cmd_0010.TabIndex = 1
        Me.cmd_0010.Text = "原料受入入力"
        Me.cmd_0010.UseVisualStyleBackColor = False
        'GroupBox5
        Me.GroupBox5.Controls.Add(Me.Panel6)
        Me.GroupBox5.Controls.Add(Me.Panel4)
        Me.GroupBox5.Controls.Add(Me.cmd_r0010)
        Me.GroupBox5.Controls.Add(Me.cmd_r0080)
        Me.GroupBox5.Controls.Add(Me.cmd_r0020)
        Me.GroupBox5.Controls.Add(Me.cmd_r0030)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 162)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(422, 242)
        Me.GroupBox5.TabIndex = 2
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "帳票"
        'Panel6
        Me.Panel6.BackColor = System.Drawing.SystemColors.Info
        Me.Panel6.Controls.Add(Me.cmd_nr0380)
        Me.Panel6.Location = New System.Drawing.Point(6, 55)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(206, 50)
        Me.Panel6.TabIndex = 10
        'cmd_nr0380
        Me.cmd_nr0380.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0380.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0380.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0380.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0380.Location = New System.Drawing.Point(3, 6)
        Me.cmd_nr0380.Name = "cmd_nr0380"
        Me.cmd_nr0380.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0380.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0380.TabIndex = 11
        Me.cmd_nr0380.Text = "タイプ別原料受入月報"
        Me.cmd_nr0380.UseVisualStyleBackColor = False
        'Panel4
        Me.Panel4.BackColor = System.Drawing.SystemColors.Info
        Me.Panel4.Controls.Add(Me.cmd_nr0360)
        Me.Panel4.Controls.Add(Me.cmd_nr0340)
        Me.Panel4.Controls.Add(Me.cmd_nr0330)
        Me.Panel4.Controls.Add(Me.cmd_nr0320)
        Me.Panel4.Location = New System.Drawing.Point(6, 147)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(410, 88)
        Me.Panel4.TabIndex = 9
        'cmd_nr0360
        Me.cmd_nr0360.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0360.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0360.Enabled = False
        Me.cmd_nr0360.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0360.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0360.Location = New System.Drawing.Point(208, 46)
        Me.cmd_nr0360.Name = "cmd_nr0360"
        Me.cmd_nr0360.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0360.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0360.TabIndex = 8
        Me.cmd_nr0360.Text = "FSC市中産業古紙受入表"
        Me.cmd_nr0360.UseVisualStyleBackColor = False
        'cmd_nr0340
        Me.cmd_nr0340.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0340.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0340.Enabled = False
        Me.cmd_nr0340.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0340.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0340.Location = New System.Drawing.Point(209, 3)
        Me.cmd_nr0340.Name = "cmd_nr0340"
        Me.cmd_nr0340.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0340.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0340.TabIndex = 6
        Me.cmd_nr0340.Text = "薬品在庫月報"
        Me.cmd_nr0340.UseVisualStyleBackColor = False
        'cmd_nr0330
        Me.cmd_nr0330.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0330.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0330.Enabled = False
        Me.cmd_nr0330.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0330.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0330.Location = New System.Drawing.Point(3, 46)
        Me.cmd_nr0330.Name = "cmd_nr0330"
        Me.cmd_nr0330.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0330.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0330.TabIndex = 7
        Me.cmd_nr0330.Text = "薬品受払月報"
        Me.cmd_nr0330.UseVisualStyleBackColor = False
        'cmd_nr0320
        Me.cmd_nr0320.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_nr0320.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_nr0320.Enabled = False
        Me.cmd_nr0320.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_nr0320.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_nr0320.Location = New System.Drawing.Point(3, 3)
        Me.cmd_nr0320.Name = "cmd_nr0320"
        Me.cmd_nr0320.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_nr0320.Size = New System.Drawing.Size(197, 37)
        Me.cmd_nr0320.TabIndex = 5
        Me.cmd_nr0320.Text = "薬品受入月報"
        Me.cmd_nr0320.UseVisualStyleBackColor = False
        'cmd_r0010
        Me.cmd_r0010.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0010.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0010.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0010.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0010.Location = New System.Drawing.Point(9, 18)
        Me.cmd_r0010.Name = "cmd_r0010"
        Me.cmd_r0010.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0010.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0010.TabIndex = 1
        Me.cmd_r0010.Text = "原料受入月報"
        Me.cmd_r0010.UseVisualStyleBackColor = False
        'cmd_r0080
        Me.cmd_r0080.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0080.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0080.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0080.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0080.Location = New System.Drawing.Point(215, 61)
        Me.cmd_r0080.Name = "cmd_r0080"
        Me.cmd_r0080.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0080.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0080.TabIndex = 4
        Me.cmd_r0080.Text = "タイプ別原料受払一覧"
        Me.cmd_r0080.UseVisualStyleBackColor = False
        'cmd_r0020
        Me.cmd_r0020.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0020.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0020.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0020.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0020.Location = New System.Drawing.Point(215, 18)
        Me.cmd_r0020.Name = "cmd_r0020"
        Me.cmd_r0020.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0020.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0020.TabIndex = 2
        Me.cmd_r0020.Text = "原料受払一覧"
        Me.cmd_r0020.UseVisualStyleBackColor = False
        'cmd_r0030
        Me.cmd_r0030.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0030.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0030.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0030.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0030.Location = New System.Drawing.Point(9, 104)
        Me.cmd_r0030.Name = "cmd_r0030"
        Me.cmd_r0030.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0030.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0030.TabIndex = 3
        Me.cmd_r0030.Text = "原料投入日報"
        Me.cmd_r0030.UseVisualStyleBackColor = False
        'TabPage5
        Me.TabPage5.Controls.Add(Me.GroupBox10)
        Me.TabPage5.Controls.Add(Me.GroupBox9)
        Me.TabPage5.Location = New System.Drawing.Point(4, 25)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(434, 501)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "生産・操業"
        Me.TabPage5.UseVisualStyleBackColor = True
        'GroupBox10
        Me.GroupBox10.Controls.Add(Me.cmd_r0040g)
        Me.GroupBox10.Controls.Add(Me.cmd_r0030g)
        Me.GroupBox10.Controls.Add(Me.cmd_r0110)
        Me.GroupBox10.Controls.Add(Me.cmd_r0090)
        Me.GroupBox10.Controls.Add(Me.cmd_r0050)
        Me.GroupBox10.Location = New System.Drawing.Point(4, 173)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(426, 279)
        Me.GroupBox10.TabIndex = 9
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "帳票"
        'cmd_r0040g
        Me.cmd_r0040g.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0040g.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0040g.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0040g.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0040g.Location = New System.Drawing.Point(13, 78)
        Me.cmd_r0040g.Name = "cmd_r0040g"
        Me.cmd_r0040g.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0040g.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0040g.TabIndex = 5
        Me.cmd_r0040g.Text = "製品生産日報"
        Me.cmd_r0040g.UseVisualStyleBackColor = False
        'cmd_r0030g
        Me.cmd_r0030g.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0030g.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0030g.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0030g.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0030g.Location = New System.Drawing.Point(13, 21)
        Me.cmd_r0030g.Name = "cmd_r0030g"
        Me.cmd_r0030g.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0030g.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0030g.TabIndex = 4
        Me.cmd_r0030g.Text = "原料投入日報"
        Me.cmd_r0030g.UseVisualStyleBackColor = False
        'cmd_r0110
        Me.cmd_r0110.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0110.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0110.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0110.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0110.Location = New System.Drawing.Point(223, 21)
        Me.cmd_r0110.Name = "cmd_r0110"
        Me.cmd_r0110.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0110.Size = New System.Drawing.Size(190, 37)
        Me.cmd_r0110.TabIndex = 3
        Me.cmd_r0110.Text = "パルパー日報"
        Me.cmd_r0110.UseVisualStyleBackColor = False
        'cmd_r0090
        Me.cmd_r0090.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0090.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0090.Enabled = False
        Me.cmd_r0090.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0090.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0090.Location = New System.Drawing.Point(13, 141)
        Me.cmd_r0090.Name = "cmd_r0090"
        Me.cmd_r0090.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0090.Size = New System.Drawing.Size(197, 37)
        Me.cmd_r0090.TabIndex = 2
        Me.cmd_r0090.Text = "生産状況一覧表"
        Me.cmd_r0090.UseVisualStyleBackColor = False
        'cmd_r0050
        Me.cmd_r0050.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_r0050.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_r0050.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_r0050.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_r0050.Location = New System.Drawing.Point(222, 78)
        Me.cmd_r0050.Name = "cmd_r0050"
        Me.cmd_r0050.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_r0050.Size = New System.Drawing.Size(190, 37)
        Me.cmd_r0050.TabIndex = 1
        Me.cmd_r0050.Text = "ＭＣＰ操業状況"
        Me.cmd_r0050.UseVisualStyleBackColor = False
        'GroupBox9
        Me.GroupBox9.Controls.Add(Me.cmd_0050g)
        Me.GroupBox9.Controls.Add(Me.cmd_0100g)
        Me.GroupBox9.Controls.Add(Me.cmd_0040g)
        Me.GroupBox9.Controls.Add(Me.cmd_0030g)
        Me.GroupBox9.Location = New System.Drawing.Point(6, 5)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(422, 164)
        Me.GroupBox9.TabIndex = 8
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "画面"
        'cmd_0050g
        Me.cmd_0050g.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0050g.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0050g.Enabled = False
        Me.cmd_0050g.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0050g.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0050g.Location = New System.Drawing.Point(220, 22)
        Me.cmd_0050g.Name = "cmd_0050g"
        Me.cmd_0050g.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0050g.Size = New System.Drawing.Size(190, 37)
        Me.cmd_0050g.TabIndex = 2
        Me.cmd_0050g.Text = "ＭＣＰ操業状況入力"
        Me.cmd_0050g.UseVisualStyleBackColor = False
        'cmd_0100g
        Me.cmd_0100g.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0100g.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0100g.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0100g.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0100g.Location = New System.Drawing.Point(11, 76)
        Me.cmd_0100g.Name = "cmd_0100g"
        Me.cmd_0100g.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0100g.Size = New System.Drawing.Size(190, 37)
        Me.cmd_0100g.TabIndex = 3
        Me.cmd_0100g.Text = "パルパー日報入力"
        Me.cmd_0100g.UseVisualStyleBackColor = False
        'cmd_0040g
        Me.cmd_0040g.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0040g.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0040g.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0040g.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0040g.Location = New System.Drawing.Point(221, 76)
        Me.cmd_0040g.Name = "cmd_0040g"
        Me.cmd_0040g.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0040g.Size = New System.Drawing.Size(190, 37)
        Me.cmd_0040g.TabIndex = 4
        Me.cmd_0040g.Text = "製品生産日報入力"
        Me.cmd_0040g.UseVisualStyleBackColor = False
        'cmd_0030g
        Me.cmd_0030g.BackColor = System.Drawing.SystemColors.Control
        Me.cmd_0030g.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmd_0030g.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.cmd_0030g.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmd_0030g.Location = New System.Drawing.Point(11, 22)
        Me.cmd_0030g.Name = "cmd_0030g"
        Me.cmd_0030g.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmd_0030g.Size = New System.Drawing.Size(190, 37)
        Me.cmd_0030g.TabIndex = 1
        Me.cmd_0030g.Text = "原料投入入力"
        Me.cmd_0030g.UseVisualStyleBackColor = False
        'tbctrl
        Me.tbctrl.Controls.Add(Me.TabPage5)
        Me.tbctrl.Controls.Add(Me.TabPage1)
        Me.tbctrl.Controls.Add(Me.TabPage2)
        Me.tbctrl.Controls.Add(Me.TabPage4)
        Me.tbctrl.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.tbctrl.Location = New System.Drawing.Point(3, 64)
        Me.tbctrl.Name = "tbctrl"
        Me.tbctrl.SelectedIndex = 0
        Me.tbctrl.Size = New System.Drawing.Size(442, 530)
        Me.tbctrl.TabIndex = 13
        'MELNERIXMainForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(8.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(447, 596)
        Me.Controls.Add(Me.tbctrl)
        Me.Controls.Add(Me.Frame7)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(110, 127)
        Me.MaximizeBox = False
        Me.Name = "MELNERIXMainForm"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "メインメニュー[MELNERIX]"
        Me.Frame7.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.Panel7.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.Panel5.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.Panel2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.Panel6.ResumeLayout(False)
        Me.Panel4.ResumeLayout(False)
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.tbctrl.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Public WithEvents cmd_n0270 As System.Windows.Forms.Button
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel7 As System.Windows.Forms.Panel
    Public WithEvents cmd_nr0210 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0230 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0777 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0220 As System.Windows.Forms.Button
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Public WithEvents cmd_nr0280 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0290 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0300 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0370 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0310 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0350 As System.Windows.Forms.Button
    Public WithEvents cmd_r0100 As System.Windows.Forms.Button
    Public WithEvents cmd_r0040 As System.Windows.Forms.Button
    Public WithEvents cmd_r0060 As System.Windows.Forms.Button
    Public WithEvents cmd_r0070 As System.Windows.Forms.Button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Public WithEvents cmd_0080 As System.Windows.Forms.Button
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Public WithEvents cmd_n0240 As System.Windows.Forms.Button
    Public WithEvents cmd_n0260 As System.Windows.Forms.Button
    Public WithEvents cmd_n0210 As System.Windows.Forms.Button
    Public WithEvents cmd_0060 As System.Windows.Forms.Button
    Public WithEvents cmd_0090 As System.Windows.Forms.Button
    Public WithEvents cmd_0070 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Public WithEvents cmd_0090g As System.Windows.Forms.Button
    Public WithEvents cmd_0020 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Public WithEvents cmd_n0230 As System.Windows.Forms.Button
    Public WithEvents cmd_n0220 As System.Windows.Forms.Button
    Public WithEvents cmd_0010 As System.Windows.Forms.Button
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Public WithEvents cmd_nr0360 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0340 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0330 As System.Windows.Forms.Button
    Public WithEvents cmd_nr0320 As System.Windows.Forms.Button
    Public WithEvents cmd_r0010 As System.Windows.Forms.Button
    Public WithEvents cmd_r0080 As System.Windows.Forms.Button
    Public WithEvents cmd_r0020 As System.Windows.Forms.Button
    Public WithEvents cmd_r0030 As System.Windows.Forms.Button
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Public WithEvents cmd_r0110 As System.Windows.Forms.Button
    Public WithEvents cmd_r0090 As System.Windows.Forms.Button
    Public WithEvents cmd_r0050 As System.Windows.Forms.Button
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Public WithEvents cmd_0050g As System.Windows.Forms.Button
    Public WithEvents cmd_0100g As System.Windows.Forms.Button
    Public WithEvents cmd_0040g As System.Windows.Forms.Button
    Public WithEvents cmd_0030g As System.Windows.Forms.Button
    Friend WithEvents tbctrl As System.Windows.Forms.TabControl
    Public WithEvents cmd_r0040g As System.Windows.Forms.Button
    Public WithEvents cmd_r0030g As System.Windows.Forms.Button
    Public WithEvents cmd_n9100 As System.Windows.Forms.Button
    Friend WithEvents Panel6 As System.Windows.Forms.Panel
    Public WithEvents cmd_nr0380 As System.Windows.Forms.Button

End Class
