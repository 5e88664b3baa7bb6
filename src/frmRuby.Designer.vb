<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmRuby
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkDelSpace = New System.Windows.Forms.CheckBox
        Me.chkJoinRuby = New System.Windows.Forms.CheckBox
        Me.chkDelBar = New System.Windows.Forms.CheckBox
        Me.chkDelRuby = New System.Windows.Forms.CheckBox
        Me.chkDelRubyBar = New System.Windows.Forms.CheckBox
        Me.chkCheckRuby = New System.Windows.Forms.CheckBox
        Me.chkChangeRuby = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optKakko1 = New System.Windows.Forms.RadioButton
        Me.optKakko2 = New System.Windows.Forms.RadioButton
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkDelSpace
        '
        Me.chkDelSpace.AutoSize = True
        Me.chkDelSpace.Location = New System.Drawing.Point(11, 156)
        Me.chkDelSpace.Name = "chkDelSpace"
        Me.chkDelSpace.Size = New System.Drawing.Size(140, 16)
        Me.chkDelSpace.TabIndex = 0
        Me.chkDelSpace.Text = "ルビ中の空白を除去する"
        Me.chkDelSpace.UseVisualStyleBackColor = True
        '
        'chkJoinRuby
        '
        Me.chkJoinRuby.AutoSize = True
        Me.chkJoinRuby.Location = New System.Drawing.Point(11, 178)
        Me.chkJoinRuby.Name = "chkJoinRuby"
        Me.chkJoinRuby.Size = New System.Drawing.Size(87, 16)
        Me.chkJoinRuby.TabIndex = 1
        Me.chkJoinRuby.Text = "ルビをまとめる"
        Me.chkJoinRuby.UseVisualStyleBackColor = True
        '
        'chkDelBar
        '
        Me.chkDelBar.AutoSize = True
        Me.chkDelBar.Location = New System.Drawing.Point(11, 200)
        Me.chkDelBar.Name = "chkDelBar"
        Me.chkDelBar.Size = New System.Drawing.Size(158, 16)
        Me.chkDelBar.TabIndex = 2
        Me.chkDelBar.Text = "省略可能な""｜""を除去する"
        Me.chkDelBar.UseVisualStyleBackColor = True
        '
        'chkDelRuby
        '
        Me.chkDelRuby.AutoSize = True
        Me.chkDelRuby.Location = New System.Drawing.Point(11, 112)
        Me.chkDelRuby.Name = "chkDelRuby"
        Me.chkDelRuby.Size = New System.Drawing.Size(123, 16)
        Me.chkDelRuby.TabIndex = 3
        Me.chkDelRuby.Text = "ルビをすべて除去する"
        Me.chkDelRuby.UseVisualStyleBackColor = True
        '
        'chkDelRubyBar
        '
        Me.chkDelRubyBar.AutoSize = True
        Me.chkDelRubyBar.Location = New System.Drawing.Point(38, 134)
        Me.chkDelRubyBar.Name = "chkDelRubyBar"
        Me.chkDelRubyBar.Size = New System.Drawing.Size(100, 16)
        Me.chkDelRubyBar.TabIndex = 4
        Me.chkDelRubyBar.Text = """｜""も除去する"
        Me.chkDelRubyBar.UseVisualStyleBackColor = True
        '
        'chkCheckRuby
        '
        Me.chkCheckRuby.AutoSize = True
        Me.chkCheckRuby.Location = New System.Drawing.Point(11, 34)
        Me.chkCheckRuby.Name = "chkCheckRuby"
        Me.chkCheckRuby.Size = New System.Drawing.Size(150, 16)
        Me.chkCheckRuby.TabIndex = 5
        Me.chkCheckRuby.Text = "ルビではない《 》を置換する"
        Me.chkCheckRuby.UseVisualStyleBackColor = True
        '
        'chkChangeRuby
        '
        Me.chkChangeRuby.AutoSize = True
        Me.chkChangeRuby.Location = New System.Drawing.Point(11, 12)
        Me.chkChangeRuby.Name = "chkChangeRuby"
        Me.chkChangeRuby.Size = New System.Drawing.Size(157, 16)
        Me.chkChangeRuby.TabIndex = 8
        Me.chkChangeRuby.Text = "（ルビ） を 《ルビ》 に変換する"
        Me.chkChangeRuby.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.optKakko1)
        Me.GroupBox1.Controls.Add(Me.optKakko2)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 50)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(131, 54)
        Me.GroupBox1.TabIndex = 9
        Me.GroupBox1.TabStop = False
        '
        'optKakko1
        '
        Me.optKakko1.AutoSize = True
        Me.optKakko1.Location = New System.Drawing.Point(8, 32)
        Me.optKakko1.Name = "optKakko1"
        Me.optKakko1.Size = New System.Drawing.Size(115, 16)
        Me.optKakko1.TabIndex = 9
        Me.optKakko1.TabStop = True
        Me.optKakko1.Text = "≪≫　に置き換える"
        Me.optKakko1.UseVisualStyleBackColor = True
        '
        'optKakko2
        '
        Me.optKakko2.AutoSize = True
        Me.optKakko2.Location = New System.Drawing.Point(8, 10)
        Me.optKakko2.Name = "optKakko2"
        Me.optKakko2.Size = New System.Drawing.Size(115, 16)
        Me.optKakko2.TabIndex = 8
        Me.optKakko2.TabStop = True
        Me.optKakko2.Text = "〈 〉  　に置き換える"
        Me.optKakko2.UseVisualStyleBackColor = True
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(187, 236)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 11
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.MediumBlue
        Me.Label1.Location = New System.Drawing.Point(12, 241)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(158, 12)
        Me.Label1.TabIndex = 12
        Me.Label1.Text = "※ 処理は上から順に行われます"
        '
        'frmRuby
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(256, 270)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.chkChangeRuby)
        Me.Controls.Add(Me.chkCheckRuby)
        Me.Controls.Add(Me.chkDelRubyBar)
        Me.Controls.Add(Me.chkDelRuby)
        Me.Controls.Add(Me.chkDelBar)
        Me.Controls.Add(Me.chkJoinRuby)
        Me.Controls.Add(Me.chkDelSpace)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(262, 298)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(262, 298)
        Me.Name = "frmRuby"
        Me.ShowInTaskbar = False
        Me.Text = "ルビ変換の設定"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkDelSpace As System.Windows.Forms.CheckBox
    Friend WithEvents chkJoinRuby As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelBar As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelRuby As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelRubyBar As System.Windows.Forms.CheckBox
    Friend WithEvents chkCheckRuby As System.Windows.Forms.CheckBox
    Friend WithEvents chkChangeRuby As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents optKakko1 As System.Windows.Forms.RadioButton
    Friend WithEvents optKakko2 As System.Windows.Forms.RadioButton
    Public WithEvents cmdReturn As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
