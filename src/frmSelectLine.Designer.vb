<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSelectLine
#Region "Windows フォーム デザイナによって生成されたコード "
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
    Public WithEvents optTail As System.Windows.Forms.RadioButton
    Public WithEvents optHead As System.Windows.Forms.RadioButton
    Public WithEvents optAny As System.Windows.Forms.RadioButton
    Public WithEvents fra4 As System.Windows.Forms.GroupBox
    Public WithEvents optOR As System.Windows.Forms.RadioButton
    Public WithEvents optAND As System.Windows.Forms.RadioButton
    Public WithEvents optNormal As System.Windows.Forms.RadioButton
    Public WithEvents fra2 As System.Windows.Forms.GroupBox
    Public WithEvents optNulLine As System.Windows.Forms.RadioButton
    Public WithEvents optDelete As System.Windows.Forms.RadioButton
    Public WithEvents fra3 As System.Windows.Forms.GroupBox
    Public WithEvents cmdReturn As System.Windows.Forms.Button
    Public WithEvents txtSelect As System.Windows.Forms.TextBox
    Public WithEvents optSelectLineRemain As System.Windows.Forms.RadioButton
    Public WithEvents optSelectLineRemove As System.Windows.Forms.RadioButton
    Public WithEvents fra1 As System.Windows.Forms.GroupBox
    Public WithEvents Label3 As System.Windows.Forms.Label
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.fra4 = New System.Windows.Forms.GroupBox
        Me.optTail = New System.Windows.Forms.RadioButton
        Me.optHead = New System.Windows.Forms.RadioButton
        Me.optAny = New System.Windows.Forms.RadioButton
        Me.fra2 = New System.Windows.Forms.GroupBox
        Me.optOR = New System.Windows.Forms.RadioButton
        Me.optAND = New System.Windows.Forms.RadioButton
        Me.optNormal = New System.Windows.Forms.RadioButton
        Me.fra3 = New System.Windows.Forms.GroupBox
        Me.optNulLine = New System.Windows.Forms.RadioButton
        Me.optDelete = New System.Windows.Forms.RadioButton
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.txtSelect = New System.Windows.Forms.TextBox
        Me.fra1 = New System.Windows.Forms.GroupBox
        Me.optSelectLineRemain = New System.Windows.Forms.RadioButton
        Me.optSelectLineRemove = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.fra4.SuspendLayout()
        Me.fra2.SuspendLayout()
        Me.fra3.SuspendLayout()
        Me.fra1.SuspendLayout()
        Me.SuspendLayout()
        '
        'fra4
        '
        Me.fra4.BackColor = System.Drawing.Color.White
        Me.fra4.Controls.Add(Me.optTail)
        Me.fra4.Controls.Add(Me.optHead)
        Me.fra4.Controls.Add(Me.optAny)
        Me.fra4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra4.Location = New System.Drawing.Point(8, 32)
        Me.fra4.Name = "fra4"
        Me.fra4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra4.Size = New System.Drawing.Size(153, 70)
        Me.fra4.TabIndex = 13
        Me.fra4.TabStop = False
        Me.fra4.Text = "標識文字列の位置"
        '
        'optTail
        '
        Me.optTail.BackColor = System.Drawing.Color.White
        Me.optTail.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTail.Location = New System.Drawing.Point(16, 48)
        Me.optTail.Name = "optTail"
        Me.optTail.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTail.Size = New System.Drawing.Size(49, 17)
        Me.optTail.TabIndex = 16
        Me.optTail.Text = "行末"
        Me.optTail.UseVisualStyleBackColor = False
        '
        'optHead
        '
        Me.optHead.BackColor = System.Drawing.Color.White
        Me.optHead.Cursor = System.Windows.Forms.Cursors.Default
        Me.optHead.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optHead.Location = New System.Drawing.Point(16, 32)
        Me.optHead.Name = "optHead"
        Me.optHead.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optHead.Size = New System.Drawing.Size(49, 17)
        Me.optHead.TabIndex = 15
        Me.optHead.Text = "行頭"
        Me.optHead.UseVisualStyleBackColor = False
        '
        'optAny
        '
        Me.optAny.BackColor = System.Drawing.Color.White
        Me.optAny.Checked = True
        Me.optAny.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAny.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAny.Location = New System.Drawing.Point(16, 16)
        Me.optAny.Name = "optAny"
        Me.optAny.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAny.Size = New System.Drawing.Size(73, 17)
        Me.optAny.TabIndex = 14
        Me.optAny.TabStop = True
        Me.optAny.Text = "制限なし"
        Me.optAny.UseVisualStyleBackColor = False
        '
        'fra2
        '
        Me.fra2.BackColor = System.Drawing.Color.White
        Me.fra2.Controls.Add(Me.optOR)
        Me.fra2.Controls.Add(Me.optAND)
        Me.fra2.Controls.Add(Me.optNormal)
        Me.fra2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra2.Location = New System.Drawing.Point(8, 236)
        Me.fra2.Name = "fra2"
        Me.fra2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra2.Size = New System.Drawing.Size(153, 70)
        Me.fra2.TabIndex = 12
        Me.fra2.TabStop = False
        Me.fra2.Text = "前回選別との多重処理"
        '
        'optOR
        '
        Me.optOR.BackColor = System.Drawing.Color.White
        Me.optOR.Cursor = System.Windows.Forms.Cursors.Default
        Me.optOR.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optOR.Location = New System.Drawing.Point(16, 48)
        Me.optOR.Name = "optOR"
        Me.optOR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optOR.Size = New System.Drawing.Size(105, 17)
        Me.optOR.TabIndex = 9
        Me.optOR.TabStop = True
        Me.optOR.Text = "ORをとる"
        Me.optOR.UseVisualStyleBackColor = False
        '
        'optAND
        '
        Me.optAND.BackColor = System.Drawing.Color.White
        Me.optAND.Cursor = System.Windows.Forms.Cursors.Default
        Me.optAND.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optAND.Location = New System.Drawing.Point(16, 32)
        Me.optAND.Name = "optAND"
        Me.optAND.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optAND.Size = New System.Drawing.Size(113, 17)
        Me.optAND.TabIndex = 8
        Me.optAND.TabStop = True
        Me.optAND.Text = "ANDをとる"
        Me.optAND.UseVisualStyleBackColor = False
        '
        'optNormal
        '
        Me.optNormal.BackColor = System.Drawing.Color.White
        Me.optNormal.Checked = True
        Me.optNormal.Cursor = System.Windows.Forms.Cursors.Default
        Me.optNormal.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNormal.Location = New System.Drawing.Point(16, 16)
        Me.optNormal.Name = "optNormal"
        Me.optNormal.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optNormal.Size = New System.Drawing.Size(97, 17)
        Me.optNormal.TabIndex = 7
        Me.optNormal.TabStop = True
        Me.optNormal.Text = "行わない"
        Me.optNormal.UseVisualStyleBackColor = False
        '
        'fra3
        '
        Me.fra3.BackColor = System.Drawing.Color.White
        Me.fra3.Controls.Add(Me.optNulLine)
        Me.fra3.Controls.Add(Me.optDelete)
        Me.fra3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra3.Location = New System.Drawing.Point(8, 172)
        Me.fra3.Name = "fra3"
        Me.fra3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra3.Size = New System.Drawing.Size(153, 57)
        Me.fra3.TabIndex = 11
        Me.fra3.TabStop = False
        Me.fra3.Text = "削除行の処理"
        '
        'optNulLine
        '
        Me.optNulLine.BackColor = System.Drawing.Color.White
        Me.optNulLine.Cursor = System.Windows.Forms.Cursors.Default
        Me.optNulLine.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optNulLine.Location = New System.Drawing.Point(16, 33)
        Me.optNulLine.Name = "optNulLine"
        Me.optNulLine.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optNulLine.Size = New System.Drawing.Size(97, 17)
        Me.optNulLine.TabIndex = 6
        Me.optNulLine.TabStop = True
        Me.optNulLine.Text = "空行にする"
        Me.optNulLine.UseVisualStyleBackColor = False
        '
        'optDelete
        '
        Me.optDelete.BackColor = System.Drawing.Color.White
        Me.optDelete.Checked = True
        Me.optDelete.Cursor = System.Windows.Forms.Cursors.Default
        Me.optDelete.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optDelete.Location = New System.Drawing.Point(16, 16)
        Me.optDelete.Name = "optDelete"
        Me.optDelete.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optDelete.Size = New System.Drawing.Size(113, 17)
        Me.optDelete.TabIndex = 5
        Me.optDelete.TabStop = True
        Me.optDelete.Text = "完全に削除する"
        Me.optDelete.UseVisualStyleBackColor = False
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(181, 283)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 0
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'txtSelect
        '
        Me.txtSelect.AcceptsReturn = True
        Me.txtSelect.BackColor = System.Drawing.SystemColors.Window
        Me.txtSelect.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSelect.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtSelect.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSelect.Location = New System.Drawing.Point(72, 8)
        Me.txtSelect.MaxLength = 0
        Me.txtSelect.Name = "txtSelect"
        Me.txtSelect.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSelect.Size = New System.Drawing.Size(169, 19)
        Me.txtSelect.TabIndex = 2
        Me.txtSelect.Text = "１２３"
        '
        'fra1
        '
        Me.fra1.BackColor = System.Drawing.Color.White
        Me.fra1.Controls.Add(Me.optSelectLineRemain)
        Me.fra1.Controls.Add(Me.optSelectLineRemove)
        Me.fra1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fra1.Location = New System.Drawing.Point(8, 108)
        Me.fra1.Name = "fra1"
        Me.fra1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fra1.Size = New System.Drawing.Size(233, 57)
        Me.fra1.TabIndex = 1
        Me.fra1.TabStop = False
        Me.fra1.Text = "選別の方法"
        '
        'optSelectLineRemain
        '
        Me.optSelectLineRemain.BackColor = System.Drawing.Color.White
        Me.optSelectLineRemain.Checked = True
        Me.optSelectLineRemain.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSelectLineRemain.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSelectLineRemain.Location = New System.Drawing.Point(16, 16)
        Me.optSelectLineRemain.Name = "optSelectLineRemain"
        Me.optSelectLineRemain.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSelectLineRemain.Size = New System.Drawing.Size(209, 17)
        Me.optSelectLineRemain.TabIndex = 3
        Me.optSelectLineRemain.TabStop = True
        Me.optSelectLineRemain.Text = "標識行を選択する(非標識行を削除)"
        Me.optSelectLineRemain.UseVisualStyleBackColor = False
        '
        'optSelectLineRemove
        '
        Me.optSelectLineRemove.BackColor = System.Drawing.Color.White
        Me.optSelectLineRemove.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSelectLineRemove.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSelectLineRemove.Location = New System.Drawing.Point(16, 33)
        Me.optSelectLineRemove.Name = "optSelectLineRemove"
        Me.optSelectLineRemove.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSelectLineRemove.Size = New System.Drawing.Size(209, 17)
        Me.optSelectLineRemove.TabIndex = 4
        Me.optSelectLineRemove.TabStop = True
        Me.optSelectLineRemove.Text = "非標識行を選択する(標識行を削除)"
        Me.optSelectLineRemove.UseVisualStyleBackColor = False
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(6, 11)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(65, 17)
        Me.Label3.TabIndex = 10
        Me.Label3.Text = "標識文字列"
        '
        'frmSelectLine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(250, 317)
        Me.ControlBox = False
        Me.Controls.Add(Me.fra4)
        Me.Controls.Add(Me.fra2)
        Me.Controls.Add(Me.fra3)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.txtSelect)
        Me.Controls.Add(Me.fra1)
        Me.Controls.Add(Me.Label3)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximumSize = New System.Drawing.Size(256, 345)
        Me.MinimumSize = New System.Drawing.Size(256, 345)
        Me.Name = "frmSelectLine"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "行選別の設定"
        Me.fra4.ResumeLayout(False)
        Me.fra2.ResumeLayout(False)
        Me.fra3.ResumeLayout(False)
        Me.fra1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
