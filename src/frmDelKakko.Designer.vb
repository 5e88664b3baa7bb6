<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDelKakko
    Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtKakkoA = New System.Windows.Forms.TextBox
        Me.txtKakkoB = New System.Windows.Forms.TextBox
        Me.chkIreko = New System.Windows.Forms.CheckBox
        Me.chkDelSelf = New System.Windows.Forms.CheckBox
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.chkMetacharacter = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(99, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "前方の境界文字列"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 37)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(99, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "後方の境界文字列"
        '
        'txtKakkoA
        '
        Me.txtKakkoA.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakkoA.Location = New System.Drawing.Point(117, 9)
        Me.txtKakkoA.Name = "txtKakkoA"
        Me.txtKakkoA.Size = New System.Drawing.Size(157, 19)
        Me.txtKakkoA.TabIndex = 1
        Me.txtKakkoA.Text = "（"
        '
        'txtKakkoB
        '
        Me.txtKakkoB.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtKakkoB.Location = New System.Drawing.Point(117, 34)
        Me.txtKakkoB.Name = "txtKakkoB"
        Me.txtKakkoB.Size = New System.Drawing.Size(157, 19)
        Me.txtKakkoB.TabIndex = 2
        Me.txtKakkoB.Text = "）"
        '
        'chkIreko
        '
        Me.chkIreko.AutoSize = True
        Me.chkIreko.Location = New System.Drawing.Point(15, 91)
        Me.chkIreko.Name = "chkIreko"
        Me.chkIreko.Size = New System.Drawing.Size(216, 16)
        Me.chkIreko.TabIndex = 5
        Me.chkIreko.Text = "直近の前後境界文字列の間を削除する"
        Me.chkIreko.UseVisualStyleBackColor = True
        '
        'chkDelSelf
        '
        Me.chkDelSelf.AutoSize = True
        Me.chkDelSelf.Location = New System.Drawing.Point(15, 113)
        Me.chkDelSelf.Name = "chkDelSelf"
        Me.chkDelSelf.Size = New System.Drawing.Size(136, 16)
        Me.chkDelSelf.TabIndex = 4
        Me.chkDelSelf.Text = "境界文字列も削除する"
        Me.chkDelSelf.UseVisualStyleBackColor = True
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(217, 114)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 0
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'chkMetacharacter
        '
        Me.chkMetacharacter.BackColor = System.Drawing.Color.White
        Me.chkMetacharacter.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkMetacharacter.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkMetacharacter.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.chkMetacharacter.Location = New System.Drawing.Point(117, 59)
        Me.chkMetacharacter.Name = "chkMetacharacter"
        Me.chkMetacharacter.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkMetacharacter.Size = New System.Drawing.Size(162, 17)
        Me.chkMetacharacter.TabIndex = 3
        Me.chkMetacharacter.Text = "\n=改行  \t=TAB  \\=""\"""
        Me.chkMetacharacter.UseVisualStyleBackColor = False
        '
        'frmDelKakko
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(286, 148)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkMetacharacter)
        Me.Controls.Add(Me.cmdReturn)
        Me.Controls.Add(Me.chkDelSelf)
        Me.Controls.Add(Me.chkIreko)
        Me.Controls.Add(Me.txtKakkoB)
        Me.Controls.Add(Me.txtKakkoA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximumSize = New System.Drawing.Size(292, 176)
        Me.MinimumSize = New System.Drawing.Size(292, 176)
        Me.Name = "frmDelKakko"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.Text = "区間削除の設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtKakkoA As System.Windows.Forms.TextBox
    Friend WithEvents txtKakkoB As System.Windows.Forms.TextBox
    Friend WithEvents chkIreko As System.Windows.Forms.CheckBox
    Friend WithEvents chkDelSelf As System.Windows.Forms.CheckBox
    Public WithEvents cmdReturn As System.Windows.Forms.Button
    Public WithEvents chkMetacharacter As System.Windows.Forms.CheckBox
#End Region
End Class
