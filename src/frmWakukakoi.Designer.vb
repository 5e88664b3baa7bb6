<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmWakukakoi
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
    Public WithEvents cmdReturn As System.Windows.Forms.Button
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdReturn = New System.Windows.Forms.Button()
        Me.chkNoBottom = New System.Windows.Forms.CheckBox()
        Me.chkNoTop = New System.Windows.Forms.CheckBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtRT = New System.Windows.Forms.TextBox()
        Me.txtBR = New System.Windows.Forms.TextBox()
        Me.txtBM = New System.Windows.Forms.TextBox()
        Me.txtBL = New System.Windows.Forms.TextBox()
        Me.txtLT = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtTR = New System.Windows.Forms.TextBox()
        Me.txtTP = New System.Windows.Forms.TextBox()
        Me.txtTL = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.optCustom = New System.Windows.Forms.RadioButton()
        Me.optThick = New System.Windows.Forms.RadioButton()
        Me.optThin = New System.Windows.Forms.RadioButton()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(171, 310)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 0
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'chkNoBottom
        '
        Me.chkNoBottom.AutoSize = True
        Me.chkNoBottom.Location = New System.Drawing.Point(15, 312)
        Me.chkNoBottom.Name = "chkNoBottom"
        Me.chkNoBottom.Size = New System.Drawing.Size(84, 16)
        Me.chkNoBottom.TabIndex = 13
        Me.chkNoBottom.Text = "下辺は不要"
        Me.chkNoBottom.UseVisualStyleBackColor = True
        '
        'chkNoTop
        '
        Me.chkNoTop.AutoSize = True
        Me.chkNoTop.Location = New System.Drawing.Point(15, 290)
        Me.chkNoTop.Name = "chkNoTop"
        Me.chkNoTop.Size = New System.Drawing.Size(84, 16)
        Me.chkNoTop.TabIndex = 12
        Me.chkNoTop.Text = "上辺は不要"
        Me.chkNoTop.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.GroupBox1)
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.optCustom)
        Me.GroupBox2.Controls.Add(Me.optThick)
        Me.GroupBox2.Controls.Add(Me.optThin)
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(12, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(216, 278)
        Me.GroupBox2.TabIndex = 37
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "枠のパターン"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.txtRT)
        Me.GroupBox1.Controls.Add(Me.txtBR)
        Me.GroupBox1.Controls.Add(Me.txtBM)
        Me.GroupBox1.Controls.Add(Me.txtBL)
        Me.GroupBox1.Controls.Add(Me.txtLT)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.txtTR)
        Me.GroupBox1.Controls.Add(Me.txtTP)
        Me.GroupBox1.Controls.Add(Me.txtTL)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Location = New System.Drawing.Point(30, 111)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(169, 160)
        Me.GroupBox1.TabIndex = 8
        Me.GroupBox1.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(41, 140)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(125, 12)
        Me.Label16.TabIndex = 50
        Me.Label16.Text = "半角空白になります）"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 125)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(161, 12)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "（文字を指定しない場合は、"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(100, 100)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(29, 12)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "右下"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(72, 100)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(29, 12)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "下辺"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(43, 100)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 15)
        Me.Label12.TabIndex = 33
        Me.Label12.Text = "左下"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(128, 56)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 46
        Me.Label11.Text = "右辺"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 56)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "左辺"
        '
        'txtRT
        '
        Me.txtRT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtRT.Location = New System.Drawing.Point(102, 53)
        Me.txtRT.MaxLength = 1
        Me.txtRT.Name = "txtRT"
        Me.txtRT.Size = New System.Drawing.Size(24, 19)
        Me.txtRT.TabIndex = 8
        Me.txtRT.Text = "５"
        '
        'txtBR
        '
        Me.txtBR.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBR.Location = New System.Drawing.Point(102, 78)
        Me.txtBR.MaxLength = 4
        Me.txtBR.Name = "txtBR"
        Me.txtBR.Size = New System.Drawing.Size(24, 19)
        Me.txtBR.TabIndex = 11
        Me.txtBR.Text = "８"
        '
        'txtBM
        '
        Me.txtBM.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBM.Location = New System.Drawing.Point(74, 78)
        Me.txtBM.MaxLength = 3
        Me.txtBM.Name = "txtBM"
        Me.txtBM.Size = New System.Drawing.Size(24, 19)
        Me.txtBM.TabIndex = 10
        Me.txtBM.Text = "７"
        '
        'txtBL
        '
        Me.txtBL.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBL.Location = New System.Drawing.Point(46, 78)
        Me.txtBL.MaxLength = 2
        Me.txtBL.Name = "txtBL"
        Me.txtBL.Size = New System.Drawing.Size(24, 19)
        Me.txtBL.TabIndex = 9
        Me.txtBL.Text = "６"
        '
        'txtLT
        '
        Me.txtLT.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtLT.Location = New System.Drawing.Point(46, 53)
        Me.txtLT.MaxLength = 2
        Me.txtLT.Name = "txtLT"
        Me.txtLT.Size = New System.Drawing.Size(24, 19)
        Me.txtLT.TabIndex = 7
        Me.txtLT.Text = "４"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(100, 13)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 39
        Me.Label9.Text = "右上"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(72, 13)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(29, 12)
        Me.Label8.TabIndex = 38
        Me.Label8.Text = "上辺"
        '
        'txtTR
        '
        Me.txtTR.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTR.Location = New System.Drawing.Point(102, 28)
        Me.txtTR.MaxLength = 1
        Me.txtTR.Name = "txtTR"
        Me.txtTR.Size = New System.Drawing.Size(24, 19)
        Me.txtTR.TabIndex = 6
        Me.txtTR.Text = "３"
        '
        'txtTP
        '
        Me.txtTP.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTP.Location = New System.Drawing.Point(74, 28)
        Me.txtTP.MaxLength = 2
        Me.txtTP.Name = "txtTP"
        Me.txtTP.Size = New System.Drawing.Size(24, 19)
        Me.txtTP.TabIndex = 5
        Me.txtTP.Text = "２"
        '
        'txtTL
        '
        Me.txtTL.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtTL.Location = New System.Drawing.Point(46, 28)
        Me.txtTL.MaxLength = 1
        Me.txtTL.Name = "txtTL"
        Me.txtTL.Size = New System.Drawing.Size(24, 19)
        Me.txtTL.TabIndex = 4
        Me.txtTL.Text = "１"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(44, 13)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 34
        Me.Label7.Text = "左上"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(28, 96)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(113, 12)
        Me.Label19.TabIndex = 48
        Me.Label19.Text = "枠の文字を指定する"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(28, 62)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 12)
        Me.Label18.TabIndex = 2
        Me.Label18.Text = "太罫線"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(28, 27)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 46
        Me.Label17.Text = "細罫線"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(75, 74)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 45
        Me.Label6.Text = "┗━┛"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(75, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 44
        Me.Label5.Text = "┃　┃"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(75, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 12)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "┏━┓"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(75, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(41, 12)
        Me.Label3.TabIndex = 42
        Me.Label3.Text = "└─┘"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(75, 27)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 12)
        Me.Label2.TabIndex = 41
        Me.Label2.Text = "│　│"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(75, 15)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 40
        Me.Label1.Text = "┌─┐"
        '
        'optCustom
        '
        Me.optCustom.AutoSize = True
        Me.optCustom.Location = New System.Drawing.Point(13, 95)
        Me.optCustom.Name = "optCustom"
        Me.optCustom.Size = New System.Drawing.Size(14, 13)
        Me.optCustom.TabIndex = 3
        Me.optCustom.UseVisualStyleBackColor = True
        '
        'optThick
        '
        Me.optThick.AutoSize = True
        Me.optThick.Location = New System.Drawing.Point(13, 61)
        Me.optThick.Name = "optThick"
        Me.optThick.Size = New System.Drawing.Size(14, 13)
        Me.optThick.TabIndex = 2
        Me.optThick.UseVisualStyleBackColor = True
        '
        'optThin
        '
        Me.optThin.AutoSize = True
        Me.optThin.Checked = True
        Me.optThin.Location = New System.Drawing.Point(13, 27)
        Me.optThin.Name = "optThin"
        Me.optThin.Size = New System.Drawing.Size(14, 13)
        Me.optThin.TabIndex = 1
        Me.optThin.TabStop = True
        Me.optThin.UseVisualStyleBackColor = True
        '
        'frmWakukakoi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(240, 344)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.chkNoBottom)
        Me.Controls.Add(Me.chkNoTop)
        Me.Controls.Add(Me.cmdReturn)
        Me.Font = New System.Drawing.Font("ＭＳ ゴシック", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(246, 372)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(246, 372)
        Me.Name = "frmWakukakoi"
        Me.ShowInTaskbar = False
        Me.Text = "枠囲いの設定"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents chkNoBottom As System.Windows.Forms.CheckBox
    Friend WithEvents chkNoTop As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents txtRT As System.Windows.Forms.TextBox
    Friend WithEvents txtBR As System.Windows.Forms.TextBox
    Friend WithEvents txtBM As System.Windows.Forms.TextBox
    Friend WithEvents txtBL As System.Windows.Forms.TextBox
    Friend WithEvents txtLT As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtTR As System.Windows.Forms.TextBox
    Friend WithEvents txtTP As System.Windows.Forms.TextBox
    Friend WithEvents txtTL As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents optCustom As System.Windows.Forms.RadioButton
    Friend WithEvents optThick As System.Windows.Forms.RadioButton
    Friend WithEvents optThin As System.Windows.Forms.RadioButton
#End Region
End Class
