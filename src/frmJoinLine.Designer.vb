Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmJoinLine
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
	<System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
		If Disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(Disposing)
	End Sub
	'Windows フォーム デザイナで必要です。
	Private components As System.ComponentModel.IContainer
	Public ToolTip1 As System.Windows.Forms.ToolTip
	Public WithEvents cmdReturn As System.Windows.Forms.Button
	Public WithEvents chkBlancTab As System.Windows.Forms.CheckBox
	Public WithEvents chkBlancHan As System.Windows.Forms.CheckBox
	Public WithEvents chkBlanc As System.Windows.Forms.CheckBox
	Public WithEvents chkOtherChrs As System.Windows.Forms.CheckBox
	Public WithEvents txtOtherChrs As System.Windows.Forms.TextBox
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents chkDanraku As System.Windows.Forms.CheckBox
	''メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	''Windows フォーム デザイナを使用して変更できます。
	''コード エディタを使って変更しないで下さい。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkBlanc = New System.Windows.Forms.CheckBox
        Me.chkOtherChrs = New System.Windows.Forms.CheckBox
        Me.chkDanraku = New System.Windows.Forms.CheckBox
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.chkBlancTab = New System.Windows.Forms.CheckBox
        Me.chkBlancHan = New System.Windows.Forms.CheckBox
        Me.txtOtherChrs = New System.Windows.Forms.TextBox
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkBlanc
        '
        Me.chkBlanc.BackColor = System.Drawing.Color.White
        Me.chkBlanc.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBlanc.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlanc.Location = New System.Drawing.Point(8, 16)
        Me.chkBlanc.Name = "chkBlanc"
        Me.chkBlanc.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBlanc.Size = New System.Drawing.Size(217, 17)
        Me.chkBlanc.TabIndex = 3
        Me.chkBlanc.Text = "全角スペースで始まる行は連結しない"
        Me.ToolTip1.SetToolTip(Me.chkBlanc, "全角/半角スペースやTABで始まる行は、段落と見なして連結しません")
        Me.chkBlanc.UseVisualStyleBackColor = False
        '
        'chkOtherChrs
        '
        Me.chkOtherChrs.BackColor = System.Drawing.Color.White
        Me.chkOtherChrs.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkOtherChrs.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkOtherChrs.Location = New System.Drawing.Point(8, 71)
        Me.chkOtherChrs.Name = "chkOtherChrs"
        Me.chkOtherChrs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkOtherChrs.Size = New System.Drawing.Size(209, 17)
        Me.chkOtherChrs.TabIndex = 4
        Me.chkOtherChrs.Text = "下記の文字で始まる行は連結しない"
        Me.ToolTip1.SetToolTip(Me.chkOtherChrs, """「""などで始まる行を連結しないようにします")
        Me.chkOtherChrs.UseVisualStyleBackColor = False
        '
        'chkDanraku
        '
        Me.chkDanraku.BackColor = System.Drawing.Color.White
        Me.chkDanraku.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDanraku.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDanraku.Location = New System.Drawing.Point(12, 8)
        Me.chkDanraku.Name = "chkDanraku"
        Me.chkDanraku.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDanraku.Size = New System.Drawing.Size(105, 17)
        Me.chkDanraku.TabIndex = 2
        Me.chkDanraku.Text = "段落を考慮する"
        Me.ToolTip1.SetToolTip(Me.chkDanraku, "段落部分では行連結しないようにします")
        Me.chkDanraku.UseVisualStyleBackColor = False
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(197, 152)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 0
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.chkBlancTab)
        Me.Frame1.Controls.Add(Me.chkBlancHan)
        Me.Frame1.Controls.Add(Me.chkBlanc)
        Me.Frame1.Controls.Add(Me.chkOtherChrs)
        Me.Frame1.Controls.Add(Me.txtOtherChrs)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(24, 24)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(233, 122)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        '
        'chkBlancTab
        '
        Me.chkBlancTab.BackColor = System.Drawing.Color.White
        Me.chkBlancTab.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBlancTab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlancTab.Location = New System.Drawing.Point(8, 48)
        Me.chkBlancTab.Name = "chkBlancTab"
        Me.chkBlancTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBlancTab.Size = New System.Drawing.Size(177, 17)
        Me.chkBlancTab.TabIndex = 7
        Me.chkBlancTab.Text = "TABで始まる行は連結しない"
        Me.chkBlancTab.UseVisualStyleBackColor = False
        '
        'chkBlancHan
        '
        Me.chkBlancHan.BackColor = System.Drawing.Color.White
        Me.chkBlancHan.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkBlancHan.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkBlancHan.Location = New System.Drawing.Point(8, 32)
        Me.chkBlancHan.Name = "chkBlancHan"
        Me.chkBlancHan.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkBlancHan.Size = New System.Drawing.Size(217, 17)
        Me.chkBlancHan.TabIndex = 6
        Me.chkBlancHan.Text = "半角スペースで始まる行は連結しない"
        Me.chkBlancHan.UseVisualStyleBackColor = False
        '
        'txtOtherChrs
        '
        Me.txtOtherChrs.AcceptsReturn = True
        Me.txtOtherChrs.BackColor = System.Drawing.SystemColors.Window
        Me.txtOtherChrs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtOtherChrs.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtOtherChrs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtOtherChrs.Location = New System.Drawing.Point(24, 94)
        Me.txtOtherChrs.MaxLength = 0
        Me.txtOtherChrs.Name = "txtOtherChrs"
        Me.txtOtherChrs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtOtherChrs.Size = New System.Drawing.Size(201, 19)
        Me.txtOtherChrs.TabIndex = 5
        Me.txtOtherChrs.Text = "「『〝"
        '
        'frmJoinLine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(266, 186)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.chkDanraku)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(55, 199)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(272, 214)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(272, 214)
        Me.Name = "frmJoinLine"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "行連結の設定"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
