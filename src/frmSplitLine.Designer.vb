<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmSplitLine
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    Public WithEvents txtColumn As System.Windows.Forms.TextBox
    Public WithEvents txtGyoutouChrs As System.Windows.Forms.TextBox
    Public WithEvents optGyoutou1 As System.Windows.Forms.RadioButton
    Public WithEvents optGyoutou2 As System.Windows.Forms.RadioButton
    Public WithEvents fraGyoutou As System.Windows.Forms.GroupBox
    Public WithEvents chkDelTopSpace As System.Windows.Forms.CheckBox
    Public WithEvents chkGyoutou As System.Windows.Forms.CheckBox
    Public WithEvents chkGyoumatsu As System.Windows.Forms.CheckBox
    Public WithEvents txtGyoumatsuChrs As System.Windows.Forms.TextBox
    Public WithEvents cmdReturn As System.Windows.Forms.Button
    Public WithEvents Label2 As System.Windows.Forms.Label
    ' メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    ' Windows フォーム デザイナを使用して変更できます。  
    ' コード エディタを使って変更しないでください。
    Public ToolTip1 As System.Windows.Forms.ToolTip
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.txtColumn = New System.Windows.Forms.TextBox
        Me.chkDelTopSpace = New System.Windows.Forms.CheckBox
        Me.chkGyoutou = New System.Windows.Forms.CheckBox
        Me.chkGyoumatsu = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtGyoutouChrs = New System.Windows.Forms.TextBox
        Me.fraGyoutou = New System.Windows.Forms.GroupBox
        Me.optGyoutou1 = New System.Windows.Forms.RadioButton
        Me.optGyoutou2 = New System.Windows.Forms.RadioButton
        Me.txtGyoumatsuChrs = New System.Windows.Forms.TextBox
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.fraGyoutou.SuspendLayout()
        Me.SuspendLayout()
        '
        'txtColumn
        '
        Me.txtColumn.AcceptsReturn = True
        Me.txtColumn.BackColor = System.Drawing.SystemColors.Window
        Me.txtColumn.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtColumn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtColumn.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtColumn.Location = New System.Drawing.Point(93, 8)
        Me.txtColumn.MaxLength = 4
        Me.txtColumn.Name = "txtColumn"
        Me.txtColumn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtColumn.Size = New System.Drawing.Size(33, 19)
        Me.txtColumn.TabIndex = 1
        Me.txtColumn.Text = "2"
        Me.ToolTip1.SetToolTip(Me.txtColumn, "分割時の1行の文字数を、半角換算で指定します")
        '
        'chkDelTopSpace
        '
        Me.chkDelTopSpace.BackColor = System.Drawing.Color.White
        Me.chkDelTopSpace.Checked = True
        Me.chkDelTopSpace.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkDelTopSpace.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkDelTopSpace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkDelTopSpace.Location = New System.Drawing.Point(16, 40)
        Me.chkDelTopSpace.Name = "chkDelTopSpace"
        Me.chkDelTopSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkDelTopSpace.Size = New System.Drawing.Size(169, 17)
        Me.chkDelTopSpace.TabIndex = 2
        Me.chkDelTopSpace.Text = "段落以外の行頭空白を除去"
        Me.ToolTip1.SetToolTip(Me.chkDelTopSpace, "行の途中の空白が行分割のために行頭に来たとき、それを除去します")
        Me.chkDelTopSpace.UseVisualStyleBackColor = False
        '
        'chkGyoutou
        '
        Me.chkGyoutou.BackColor = System.Drawing.Color.White
        Me.chkGyoutou.Checked = True
        Me.chkGyoutou.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGyoutou.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkGyoutou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGyoutou.Location = New System.Drawing.Point(16, 64)
        Me.chkGyoutou.Name = "chkGyoutou"
        Me.chkGyoutou.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkGyoutou.Size = New System.Drawing.Size(273, 20)
        Me.chkGyoutou.TabIndex = 3
        Me.chkGyoutou.Text = "下記の文字について行頭禁則処理をする"
        Me.ToolTip1.SetToolTip(Me.chkGyoutou, "指定した文字が行頭に来ないように処理します")
        Me.chkGyoutou.UseVisualStyleBackColor = False
        '
        'chkGyoumatsu
        '
        Me.chkGyoumatsu.BackColor = System.Drawing.Color.White
        Me.chkGyoumatsu.Checked = True
        Me.chkGyoumatsu.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkGyoumatsu.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkGyoumatsu.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkGyoumatsu.Location = New System.Drawing.Point(16, 184)
        Me.chkGyoumatsu.Name = "chkGyoumatsu"
        Me.chkGyoumatsu.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkGyoumatsu.Size = New System.Drawing.Size(241, 17)
        Me.chkGyoumatsu.TabIndex = 7
        Me.chkGyoumatsu.Text = "下記の文字について行末禁則処理をする"
        Me.ToolTip1.SetToolTip(Me.chkGyoumatsu, "指定した記号が行末に来る場合、次行の先頭に繰り上げます")
        Me.chkGyoumatsu.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.White
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(14, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(73, 25)
        Me.Label2.TabIndex = 10
        Me.Label2.Text = "１行の文字数    (半角換算)"
        Me.ToolTip1.SetToolTip(Me.Label2, "分割時の1行の文字数を、半角換算で指定します")
        '
        'txtGyoutouChrs
        '
        Me.txtGyoutouChrs.AcceptsReturn = True
        Me.txtGyoutouChrs.BackColor = System.Drawing.SystemColors.Window
        Me.txtGyoutouChrs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGyoutouChrs.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGyoutouChrs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGyoutouChrs.Location = New System.Drawing.Point(32, 87)
        Me.txtGyoutouChrs.MaxLength = 0
        Me.txtGyoutouChrs.Name = "txtGyoutouChrs"
        Me.txtGyoutouChrs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGyoutouChrs.Size = New System.Drawing.Size(225, 19)
        Me.txtGyoutouChrs.TabIndex = 4
        Me.txtGyoutouChrs.Text = "。、．，；：！？」』）〕］｝〉》】"
        '
        'fraGyoutou
        '
        Me.fraGyoutou.BackColor = System.Drawing.Color.White
        Me.fraGyoutou.Controls.Add(Me.optGyoutou1)
        Me.fraGyoutou.Controls.Add(Me.optGyoutou2)
        Me.fraGyoutou.ForeColor = System.Drawing.SystemColors.ControlText
        Me.fraGyoutou.Location = New System.Drawing.Point(32, 112)
        Me.fraGyoutou.Name = "fraGyoutou"
        Me.fraGyoutou.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.fraGyoutou.Size = New System.Drawing.Size(225, 57)
        Me.fraGyoutou.TabIndex = 9
        Me.fraGyoutou.TabStop = False
        Me.fraGyoutou.Text = "行頭禁則処理の方法"
        '
        'optGyoutou1
        '
        Me.optGyoutou1.BackColor = System.Drawing.Color.White
        Me.optGyoutou1.Checked = True
        Me.optGyoutou1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGyoutou1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGyoutou1.Location = New System.Drawing.Point(16, 16)
        Me.optGyoutou1.Name = "optGyoutou1"
        Me.optGyoutou1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGyoutou1.Size = New System.Drawing.Size(206, 17)
        Me.optGyoutou1.TabIndex = 5
        Me.optGyoutou1.TabStop = True
        Me.optGyoutou1.Text = "禁則文字を前行の末尾にぶら下げる"
        Me.optGyoutou1.UseVisualStyleBackColor = False
        '
        'optGyoutou2
        '
        Me.optGyoutou2.BackColor = System.Drawing.Color.White
        Me.optGyoutou2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optGyoutou2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optGyoutou2.Location = New System.Drawing.Point(16, 32)
        Me.optGyoutou2.Name = "optGyoutou2"
        Me.optGyoutou2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optGyoutou2.Size = New System.Drawing.Size(201, 17)
        Me.optGyoutou2.TabIndex = 6
        Me.optGyoutou2.TabStop = True
        Me.optGyoutou2.Text = "前行の末尾の文字を行頭に回す"
        Me.optGyoutou2.UseVisualStyleBackColor = False
        '
        'txtGyoumatsuChrs
        '
        Me.txtGyoumatsuChrs.AcceptsReturn = True
        Me.txtGyoumatsuChrs.BackColor = System.Drawing.SystemColors.Window
        Me.txtGyoumatsuChrs.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtGyoumatsuChrs.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtGyoumatsuChrs.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtGyoumatsuChrs.Location = New System.Drawing.Point(32, 208)
        Me.txtGyoumatsuChrs.MaxLength = 0
        Me.txtGyoumatsuChrs.Name = "txtGyoumatsuChrs"
        Me.txtGyoumatsuChrs.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtGyoumatsuChrs.Size = New System.Drawing.Size(225, 19)
        Me.txtGyoumatsuChrs.TabIndex = 8
        Me.txtGyoumatsuChrs.Text = "「『（〔［｛〈《【"
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(197, 231)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 0
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'frmSplitLine
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(266, 265)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtColumn)
        Me.Controls.Add(Me.txtGyoutouChrs)
        Me.Controls.Add(Me.fraGyoutou)
        Me.Controls.Add(Me.chkDelTopSpace)
        Me.Controls.Add(Me.chkGyoutou)
        Me.Controls.Add(Me.chkGyoumatsu)
        Me.Controls.Add(Me.txtGyoumatsuChrs)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.Label2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(68, 199)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(272, 293)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(272, 293)
        Me.Name = "frmSplitLine"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "行分割の設定"
        Me.fraGyoutou.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
