Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Friend Class frmTAB
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナで変更できます。  
    'コード エディタを使用して変更しないでください。
    Public WithEvents chkTopOnly As System.Windows.Forms.CheckBox
    Public WithEvents optSpaceTab As System.Windows.Forms.RadioButton
    Public WithEvents optTabSpace As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.GroupBox
    Public WithEvents cmdReturn As System.Windows.Forms.Button
    Public WithEvents optTAB8 As System.Windows.Forms.RadioButton
    Public WithEvents OptTAB4 As System.Windows.Forms.RadioButton
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.optSpaceTab = New System.Windows.Forms.RadioButton
        Me.optTabSpace = New System.Windows.Forms.RadioButton
        Me.chkTopOnly = New System.Windows.Forms.CheckBox
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.optTAB8 = New System.Windows.Forms.RadioButton
        Me.OptTAB4 = New System.Windows.Forms.RadioButton
        Me.Frame2.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'optSpaceTab
        '
        Me.optSpaceTab.BackColor = System.Drawing.Color.White
        Me.optSpaceTab.Cursor = System.Windows.Forms.Cursors.Default
        Me.optSpaceTab.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optSpaceTab.Location = New System.Drawing.Point(16, 32)
        Me.optSpaceTab.Name = "optSpaceTab"
        Me.optSpaceTab.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optSpaceTab.Size = New System.Drawing.Size(129, 17)
        Me.optSpaceTab.TabIndex = 3
        Me.optSpaceTab.TabStop = True
        Me.optSpaceTab.Text = "半角スペース→TAB"
        Me.ToolTip1.SetToolTip(Me.optSpaceTab, "半角スペースをTABコードに変換します")
        Me.optSpaceTab.UseVisualStyleBackColor = False
        '
        'optTabSpace
        '
        Me.optTabSpace.BackColor = System.Drawing.Color.White
        Me.optTabSpace.Checked = True
        Me.optTabSpace.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTabSpace.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTabSpace.Location = New System.Drawing.Point(16, 16)
        Me.optTabSpace.Name = "optTabSpace"
        Me.optTabSpace.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTabSpace.Size = New System.Drawing.Size(129, 17)
        Me.optTabSpace.TabIndex = 2
        Me.optTabSpace.TabStop = True
        Me.optTabSpace.Text = "TAB→半角スペース"
        Me.ToolTip1.SetToolTip(Me.optTabSpace, "TABコードを半角スペースに変換します")
        Me.optTabSpace.UseVisualStyleBackColor = False
        '
        'chkTopOnly
        '
        Me.chkTopOnly.BackColor = System.Drawing.Color.White
        Me.chkTopOnly.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkTopOnly.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkTopOnly.Location = New System.Drawing.Point(8, 8)
        Me.chkTopOnly.Name = "chkTopOnly"
        Me.chkTopOnly.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkTopOnly.Size = New System.Drawing.Size(129, 17)
        Me.chkTopOnly.TabIndex = 7
        Me.chkTopOnly.Text = "行頭のみ変換する"
        Me.chkTopOnly.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.White
        Me.Frame2.Controls.Add(Me.optSpaceTab)
        Me.Frame2.Controls.Add(Me.optTabSpace)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(8, 32)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(153, 57)
        Me.Frame2.TabIndex = 6
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "変換の方向"
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(103, 131)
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
        Me.Frame1.Controls.Add(Me.optTAB8)
        Me.Frame1.Controls.Add(Me.OptTAB4)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(8, 96)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(73, 57)
        Me.Frame1.TabIndex = 1
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "TAB幅"
        '
        'optTAB8
        '
        Me.optTAB8.BackColor = System.Drawing.Color.White
        Me.optTAB8.Checked = True
        Me.optTAB8.Cursor = System.Windows.Forms.Cursors.Default
        Me.optTAB8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optTAB8.Location = New System.Drawing.Point(16, 32)
        Me.optTAB8.Name = "optTAB8"
        Me.optTAB8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optTAB8.Size = New System.Drawing.Size(33, 17)
        Me.optTAB8.TabIndex = 5
        Me.optTAB8.TabStop = True
        Me.optTAB8.Text = "8"
        Me.optTAB8.UseVisualStyleBackColor = False
        '
        'OptTAB4
        '
        Me.OptTAB4.BackColor = System.Drawing.Color.White
        Me.OptTAB4.Cursor = System.Windows.Forms.Cursors.Default
        Me.OptTAB4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.OptTAB4.Location = New System.Drawing.Point(16, 16)
        Me.OptTAB4.Name = "OptTAB4"
        Me.OptTAB4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.OptTAB4.Size = New System.Drawing.Size(33, 17)
        Me.OptTAB4.TabIndex = 4
        Me.OptTAB4.TabStop = True
        Me.OptTAB4.Text = "4"
        Me.OptTAB4.UseVisualStyleBackColor = False
        '
        'frmTAB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(172, 165)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkTopOnly)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(330, 234)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(178, 193)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(178, 193)
        Me.Name = "frmTAB"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "TAB変換の設定"
        Me.Frame2.ResumeLayout(False)
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
