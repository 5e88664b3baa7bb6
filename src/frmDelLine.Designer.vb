<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDelLine
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
    Public WithEvents txtDelNum As System.Windows.Forms.TextBox
    Public WithEvents txtDelStep As System.Windows.Forms.TextBox
    Public WithEvents optStart0 As System.Windows.Forms.RadioButton
    Public WithEvents optStart1 As System.Windows.Forms.RadioButton
    Public WithEvents frmStartPosition As System.Windows.Forms.GroupBox
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.txtDelNum = New System.Windows.Forms.TextBox
        Me.txtDelStep = New System.Windows.Forms.TextBox
        Me.frmStartPosition = New System.Windows.Forms.GroupBox
        Me.optStart0 = New System.Windows.Forms.RadioButton
        Me.optStart1 = New System.Windows.Forms.RadioButton
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.frmStartPosition.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtDelNum
        '
        Me.txtDelNum.AcceptsReturn = True
        Me.txtDelNum.BackColor = System.Drawing.SystemColors.Window
        Me.txtDelNum.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDelNum.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDelNum.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDelNum.Location = New System.Drawing.Point(72, 8)
        Me.txtDelNum.MaxLength = 3
        Me.txtDelNum.Name = "txtDelNum"
        Me.txtDelNum.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDelNum.Size = New System.Drawing.Size(33, 19)
        Me.txtDelNum.TabIndex = 1
        Me.txtDelNum.Text = "1"
        '
        'txtDelStep
        '
        Me.txtDelStep.AcceptsReturn = True
        Me.txtDelStep.BackColor = System.Drawing.SystemColors.Window
        Me.txtDelStep.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtDelStep.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtDelStep.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtDelStep.Location = New System.Drawing.Point(72, 32)
        Me.txtDelStep.MaximumSize = New System.Drawing.Size(33, 19)
        Me.txtDelStep.MaxLength = 3
        Me.txtDelStep.MinimumSize = New System.Drawing.Size(33, 19)
        Me.txtDelStep.Name = "txtDelStep"
        Me.txtDelStep.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtDelStep.Size = New System.Drawing.Size(33, 19)
        Me.txtDelStep.TabIndex = 2
        Me.txtDelStep.Text = "1"
        '
        'frmStartPosition
        '
        Me.frmStartPosition.BackColor = System.Drawing.Color.White
        Me.frmStartPosition.Controls.Add(Me.optStart0)
        Me.frmStartPosition.Controls.Add(Me.optStart1)
        Me.frmStartPosition.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmStartPosition.Location = New System.Drawing.Point(8, 56)
        Me.frmStartPosition.Name = "frmStartPosition"
        Me.frmStartPosition.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmStartPosition.Size = New System.Drawing.Size(210, 41)
        Me.frmStartPosition.TabIndex = 5
        Me.frmStartPosition.TabStop = False
        Me.frmStartPosition.Text = "削除開始位置"
        '
        'optStart0
        '
        Me.optStart0.BackColor = System.Drawing.Color.White
        Me.optStart0.Checked = True
        Me.optStart0.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStart0.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStart0.Location = New System.Drawing.Point(16, 16)
        Me.optStart0.Name = "optStart0"
        Me.optStart0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStart0.Size = New System.Drawing.Size(81, 17)
        Me.optStart0.TabIndex = 3
        Me.optStart0.TabStop = True
        Me.optStart0.Text = "1行目から"
        Me.optStart0.UseVisualStyleBackColor = False
        '
        'optStart1
        '
        Me.optStart1.BackColor = System.Drawing.Color.White
        Me.optStart1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optStart1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optStart1.Location = New System.Drawing.Point(104, 16)
        Me.optStart1.Name = "optStart1"
        Me.optStart1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optStart1.Size = New System.Drawing.Size(97, 17)
        Me.optStart1.TabIndex = 4
        Me.optStart1.TabStop = True
        Me.optStart1.Text = "2行目以降から"
        Me.optStart1.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.White
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(8, 32)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(58, 17)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "削除間隔"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(8, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(49, 17)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "削除数"
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(161, 103)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 0
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'frmDelLine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(230, 137)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtDelNum)
        Me.Controls.Add(Me.txtDelStep)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.frmStartPosition)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Name = "frmDelLine"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "行削除の設定"
        Me.frmStartPosition.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Public WithEvents cmdReturn As System.Windows.Forms.Button
#End Region
End Class
