Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmReplaceString
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは、Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'Form は、コンポーネント一覧をクリーンアップするために dispose をオーバーライドします。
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
	Public WithEvents chkReplaceMetacharacter5 As System.Windows.Forms.CheckBox
	Public WithEvents chkReplaceMetacharacter4 As System.Windows.Forms.CheckBox
	Public WithEvents chkReplaceMetacharacter3 As System.Windows.Forms.CheckBox
	Public WithEvents chkReplaceMetacharacter2 As System.Windows.Forms.CheckBox
	Public WithEvents chkReplaceMetacharacter1 As System.Windows.Forms.CheckBox
	Public WithEvents txtReplaceStringY5 As System.Windows.Forms.TextBox
	Public WithEvents txtReplaceStringY4 As System.Windows.Forms.TextBox
	Public WithEvents txtReplaceStringY3 As System.Windows.Forms.TextBox
	Public WithEvents txtReplaceStringY2 As System.Windows.Forms.TextBox
	Public WithEvents txtReplaceStringY1 As System.Windows.Forms.TextBox
	Public WithEvents txtReplaceStringX5 As System.Windows.Forms.TextBox
	Public WithEvents txtReplaceStringX4 As System.Windows.Forms.TextBox
	Public WithEvents txtReplaceStringX3 As System.Windows.Forms.TextBox
	Public WithEvents txtReplaceStringX2 As System.Windows.Forms.TextBox
	Public WithEvents optReplaceString5 As System.Windows.Forms.RadioButton
	Public WithEvents optReplaceString4 As System.Windows.Forms.RadioButton
	Public WithEvents optReplaceString3 As System.Windows.Forms.RadioButton
	Public WithEvents optReplaceString2 As System.Windows.Forms.RadioButton
	Public WithEvents optReplaceString1 As System.Windows.Forms.RadioButton
	Public WithEvents txtReplaceStringX1 As System.Windows.Forms.TextBox
	Public WithEvents lblReplaceStringX5 As System.Windows.Forms.Label
	Public WithEvents lblReplaceStringX4 As System.Windows.Forms.Label
	Public WithEvents lblReplaceStringX1 As System.Windows.Forms.Label
	Public WithEvents lblReplaceStringY5 As System.Windows.Forms.Label
	Public WithEvents lblReplaceStringY4 As System.Windows.Forms.Label
	Public WithEvents lblReplaceStringY3 As System.Windows.Forms.Label
	Public WithEvents lblReplaceStringY2 As System.Windows.Forms.Label
	Public WithEvents lblReplaceStringY1 As System.Windows.Forms.Label
	Public WithEvents lblReplaceStringX3 As System.Windows.Forms.Label
	Public WithEvents lblReplaceStringX2 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.Panel
    '注意: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して修正できます。  
    'コード エディタを使って修正しないでください。
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmReplaceString))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.chkReplaceMetacharacter1 = New System.Windows.Forms.CheckBox
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.chkReplaceMetacharacter5 = New System.Windows.Forms.CheckBox
        Me.chkReplaceMetacharacter4 = New System.Windows.Forms.CheckBox
        Me.chkReplaceMetacharacter3 = New System.Windows.Forms.CheckBox
        Me.chkReplaceMetacharacter2 = New System.Windows.Forms.CheckBox
        Me.txtReplaceStringY5 = New System.Windows.Forms.TextBox
        Me.txtReplaceStringY4 = New System.Windows.Forms.TextBox
        Me.txtReplaceStringY3 = New System.Windows.Forms.TextBox
        Me.txtReplaceStringY2 = New System.Windows.Forms.TextBox
        Me.txtReplaceStringY1 = New System.Windows.Forms.TextBox
        Me.txtReplaceStringX5 = New System.Windows.Forms.TextBox
        Me.txtReplaceStringX4 = New System.Windows.Forms.TextBox
        Me.txtReplaceStringX3 = New System.Windows.Forms.TextBox
        Me.txtReplaceStringX2 = New System.Windows.Forms.TextBox
        Me.optReplaceString5 = New System.Windows.Forms.RadioButton
        Me.optReplaceString4 = New System.Windows.Forms.RadioButton
        Me.optReplaceString3 = New System.Windows.Forms.RadioButton
        Me.optReplaceString2 = New System.Windows.Forms.RadioButton
        Me.optReplaceString1 = New System.Windows.Forms.RadioButton
        Me.txtReplaceStringX1 = New System.Windows.Forms.TextBox
        Me.lblReplaceStringX5 = New System.Windows.Forms.Label
        Me.lblReplaceStringX4 = New System.Windows.Forms.Label
        Me.lblReplaceStringX1 = New System.Windows.Forms.Label
        Me.lblReplaceStringY5 = New System.Windows.Forms.Label
        Me.lblReplaceStringY4 = New System.Windows.Forms.Label
        Me.lblReplaceStringY3 = New System.Windows.Forms.Label
        Me.lblReplaceStringY2 = New System.Windows.Forms.Label
        Me.lblReplaceStringY1 = New System.Windows.Forms.Label
        Me.lblReplaceStringX3 = New System.Windows.Forms.Label
        Me.lblReplaceStringX2 = New System.Windows.Forms.Label
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkReplaceMetacharacter1
        '
        Me.chkReplaceMetacharacter1.BackColor = System.Drawing.Color.White
        Me.chkReplaceMetacharacter1.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReplaceMetacharacter1.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.chkReplaceMetacharacter1, "chkReplaceMetacharacter1")
        Me.chkReplaceMetacharacter1.Name = "chkReplaceMetacharacter1"
        Me.ToolTip1.SetToolTip(Me.chkReplaceMetacharacter1, resources.GetString("chkReplaceMetacharacter1.ToolTip"))
        Me.chkReplaceMetacharacter1.UseVisualStyleBackColor = False
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.cmdReturn, "cmdReturn")
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.cmdReturn)
        Me.Frame1.Controls.Add(Me.chkReplaceMetacharacter5)
        Me.Frame1.Controls.Add(Me.chkReplaceMetacharacter4)
        Me.Frame1.Controls.Add(Me.chkReplaceMetacharacter3)
        Me.Frame1.Controls.Add(Me.chkReplaceMetacharacter2)
        Me.Frame1.Controls.Add(Me.chkReplaceMetacharacter1)
        Me.Frame1.Controls.Add(Me.txtReplaceStringY5)
        Me.Frame1.Controls.Add(Me.txtReplaceStringY4)
        Me.Frame1.Controls.Add(Me.txtReplaceStringY3)
        Me.Frame1.Controls.Add(Me.txtReplaceStringY2)
        Me.Frame1.Controls.Add(Me.txtReplaceStringY1)
        Me.Frame1.Controls.Add(Me.txtReplaceStringX5)
        Me.Frame1.Controls.Add(Me.txtReplaceStringX4)
        Me.Frame1.Controls.Add(Me.txtReplaceStringX3)
        Me.Frame1.Controls.Add(Me.txtReplaceStringX2)
        Me.Frame1.Controls.Add(Me.optReplaceString5)
        Me.Frame1.Controls.Add(Me.optReplaceString4)
        Me.Frame1.Controls.Add(Me.optReplaceString3)
        Me.Frame1.Controls.Add(Me.optReplaceString2)
        Me.Frame1.Controls.Add(Me.optReplaceString1)
        Me.Frame1.Controls.Add(Me.txtReplaceStringX1)
        Me.Frame1.Controls.Add(Me.lblReplaceStringX5)
        Me.Frame1.Controls.Add(Me.lblReplaceStringX4)
        Me.Frame1.Controls.Add(Me.lblReplaceStringX1)
        Me.Frame1.Controls.Add(Me.lblReplaceStringY5)
        Me.Frame1.Controls.Add(Me.lblReplaceStringY4)
        Me.Frame1.Controls.Add(Me.lblReplaceStringY3)
        Me.Frame1.Controls.Add(Me.lblReplaceStringY2)
        Me.Frame1.Controls.Add(Me.lblReplaceStringY1)
        Me.Frame1.Controls.Add(Me.lblReplaceStringX3)
        Me.Frame1.Controls.Add(Me.lblReplaceStringX2)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.Frame1, "Frame1")
        Me.Frame1.Name = "Frame1"
        '
        'chkReplaceMetacharacter5
        '
        Me.chkReplaceMetacharacter5.BackColor = System.Drawing.Color.White
        Me.chkReplaceMetacharacter5.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReplaceMetacharacter5.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.chkReplaceMetacharacter5, "chkReplaceMetacharacter5")
        Me.chkReplaceMetacharacter5.Name = "chkReplaceMetacharacter5"
        Me.chkReplaceMetacharacter5.UseVisualStyleBackColor = False
        '
        'chkReplaceMetacharacter4
        '
        Me.chkReplaceMetacharacter4.BackColor = System.Drawing.Color.White
        Me.chkReplaceMetacharacter4.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReplaceMetacharacter4.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.chkReplaceMetacharacter4, "chkReplaceMetacharacter4")
        Me.chkReplaceMetacharacter4.Name = "chkReplaceMetacharacter4"
        Me.chkReplaceMetacharacter4.UseVisualStyleBackColor = False
        '
        'chkReplaceMetacharacter3
        '
        Me.chkReplaceMetacharacter3.BackColor = System.Drawing.Color.White
        Me.chkReplaceMetacharacter3.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReplaceMetacharacter3.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.chkReplaceMetacharacter3, "chkReplaceMetacharacter3")
        Me.chkReplaceMetacharacter3.Name = "chkReplaceMetacharacter3"
        Me.chkReplaceMetacharacter3.UseVisualStyleBackColor = False
        '
        'chkReplaceMetacharacter2
        '
        Me.chkReplaceMetacharacter2.BackColor = System.Drawing.Color.White
        Me.chkReplaceMetacharacter2.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkReplaceMetacharacter2.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.chkReplaceMetacharacter2, "chkReplaceMetacharacter2")
        Me.chkReplaceMetacharacter2.Name = "chkReplaceMetacharacter2"
        Me.chkReplaceMetacharacter2.UseVisualStyleBackColor = False
        '
        'txtReplaceStringY5
        '
        Me.txtReplaceStringY5.AcceptsReturn = True
        Me.txtReplaceStringY5.BackColor = System.Drawing.SystemColors.Window
        Me.txtReplaceStringY5.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtReplaceStringY5, "txtReplaceStringY5")
        Me.txtReplaceStringY5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceStringY5.Name = "txtReplaceStringY5"
        '
        'txtReplaceStringY4
        '
        Me.txtReplaceStringY4.AcceptsReturn = True
        Me.txtReplaceStringY4.BackColor = System.Drawing.SystemColors.Window
        Me.txtReplaceStringY4.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtReplaceStringY4, "txtReplaceStringY4")
        Me.txtReplaceStringY4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceStringY4.Name = "txtReplaceStringY4"
        '
        'txtReplaceStringY3
        '
        Me.txtReplaceStringY3.AcceptsReturn = True
        Me.txtReplaceStringY3.BackColor = System.Drawing.SystemColors.Window
        Me.txtReplaceStringY3.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtReplaceStringY3, "txtReplaceStringY3")
        Me.txtReplaceStringY3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceStringY3.Name = "txtReplaceStringY3"
        '
        'txtReplaceStringY2
        '
        Me.txtReplaceStringY2.AcceptsReturn = True
        Me.txtReplaceStringY2.BackColor = System.Drawing.SystemColors.Window
        Me.txtReplaceStringY2.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtReplaceStringY2, "txtReplaceStringY2")
        Me.txtReplaceStringY2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceStringY2.Name = "txtReplaceStringY2"
        '
        'txtReplaceStringY1
        '
        Me.txtReplaceStringY1.AcceptsReturn = True
        Me.txtReplaceStringY1.BackColor = System.Drawing.SystemColors.Window
        Me.txtReplaceStringY1.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtReplaceStringY1, "txtReplaceStringY1")
        Me.txtReplaceStringY1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceStringY1.Name = "txtReplaceStringY1"
        '
        'txtReplaceStringX5
        '
        Me.txtReplaceStringX5.AcceptsReturn = True
        Me.txtReplaceStringX5.BackColor = System.Drawing.SystemColors.Window
        Me.txtReplaceStringX5.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtReplaceStringX5, "txtReplaceStringX5")
        Me.txtReplaceStringX5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceStringX5.Name = "txtReplaceStringX5"
        '
        'txtReplaceStringX4
        '
        Me.txtReplaceStringX4.AcceptsReturn = True
        Me.txtReplaceStringX4.BackColor = System.Drawing.SystemColors.Window
        Me.txtReplaceStringX4.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtReplaceStringX4, "txtReplaceStringX4")
        Me.txtReplaceStringX4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceStringX4.Name = "txtReplaceStringX4"
        '
        'txtReplaceStringX3
        '
        Me.txtReplaceStringX3.AcceptsReturn = True
        Me.txtReplaceStringX3.BackColor = System.Drawing.SystemColors.Window
        Me.txtReplaceStringX3.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtReplaceStringX3, "txtReplaceStringX3")
        Me.txtReplaceStringX3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceStringX3.Name = "txtReplaceStringX3"
        '
        'txtReplaceStringX2
        '
        Me.txtReplaceStringX2.AcceptsReturn = True
        Me.txtReplaceStringX2.BackColor = System.Drawing.SystemColors.Window
        Me.txtReplaceStringX2.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtReplaceStringX2, "txtReplaceStringX2")
        Me.txtReplaceStringX2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceStringX2.Name = "txtReplaceStringX2"
        '
        'optReplaceString5
        '
        Me.optReplaceString5.BackColor = System.Drawing.Color.White
        Me.optReplaceString5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optReplaceString5.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.optReplaceString5, "optReplaceString5")
        Me.optReplaceString5.Name = "optReplaceString5"
        Me.optReplaceString5.TabStop = True
        Me.optReplaceString5.UseVisualStyleBackColor = False
        '
        'optReplaceString4
        '
        Me.optReplaceString4.BackColor = System.Drawing.Color.White
        Me.optReplaceString4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optReplaceString4.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.optReplaceString4, "optReplaceString4")
        Me.optReplaceString4.Name = "optReplaceString4"
        Me.optReplaceString4.TabStop = True
        Me.optReplaceString4.UseVisualStyleBackColor = False
        '
        'optReplaceString3
        '
        Me.optReplaceString3.BackColor = System.Drawing.Color.White
        Me.optReplaceString3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optReplaceString3.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.optReplaceString3, "optReplaceString3")
        Me.optReplaceString3.Name = "optReplaceString3"
        Me.optReplaceString3.TabStop = True
        Me.optReplaceString3.UseVisualStyleBackColor = False
        '
        'optReplaceString2
        '
        Me.optReplaceString2.BackColor = System.Drawing.Color.White
        Me.optReplaceString2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optReplaceString2.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.optReplaceString2, "optReplaceString2")
        Me.optReplaceString2.Name = "optReplaceString2"
        Me.optReplaceString2.TabStop = True
        Me.optReplaceString2.UseVisualStyleBackColor = False
        '
        'optReplaceString1
        '
        Me.optReplaceString1.BackColor = System.Drawing.Color.White
        Me.optReplaceString1.Checked = True
        Me.optReplaceString1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optReplaceString1.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.optReplaceString1, "optReplaceString1")
        Me.optReplaceString1.Name = "optReplaceString1"
        Me.optReplaceString1.TabStop = True
        Me.optReplaceString1.UseVisualStyleBackColor = False
        '
        'txtReplaceStringX1
        '
        Me.txtReplaceStringX1.AcceptsReturn = True
        Me.txtReplaceStringX1.Cursor = System.Windows.Forms.Cursors.IBeam
        resources.ApplyResources(Me.txtReplaceStringX1, "txtReplaceStringX1")
        Me.txtReplaceStringX1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtReplaceStringX1.Name = "txtReplaceStringX1"
        '
        'lblReplaceStringX5
        '
        Me.lblReplaceStringX5.BackColor = System.Drawing.Color.White
        Me.lblReplaceStringX5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplaceStringX5.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lblReplaceStringX5, "lblReplaceStringX5")
        Me.lblReplaceStringX5.Name = "lblReplaceStringX5"
        '
        'lblReplaceStringX4
        '
        Me.lblReplaceStringX4.BackColor = System.Drawing.Color.White
        Me.lblReplaceStringX4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplaceStringX4.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lblReplaceStringX4, "lblReplaceStringX4")
        Me.lblReplaceStringX4.Name = "lblReplaceStringX4"
        '
        'lblReplaceStringX1
        '
        Me.lblReplaceStringX1.BackColor = System.Drawing.Color.White
        Me.lblReplaceStringX1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplaceStringX1.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lblReplaceStringX1, "lblReplaceStringX1")
        Me.lblReplaceStringX1.Name = "lblReplaceStringX1"
        '
        'lblReplaceStringY5
        '
        Me.lblReplaceStringY5.BackColor = System.Drawing.Color.White
        Me.lblReplaceStringY5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplaceStringY5.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lblReplaceStringY5, "lblReplaceStringY5")
        Me.lblReplaceStringY5.Name = "lblReplaceStringY5"
        '
        'lblReplaceStringY4
        '
        Me.lblReplaceStringY4.BackColor = System.Drawing.Color.White
        Me.lblReplaceStringY4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplaceStringY4.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lblReplaceStringY4, "lblReplaceStringY4")
        Me.lblReplaceStringY4.Name = "lblReplaceStringY4"
        '
        'lblReplaceStringY3
        '
        Me.lblReplaceStringY3.BackColor = System.Drawing.Color.White
        Me.lblReplaceStringY3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplaceStringY3.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lblReplaceStringY3, "lblReplaceStringY3")
        Me.lblReplaceStringY3.Name = "lblReplaceStringY3"
        '
        'lblReplaceStringY2
        '
        Me.lblReplaceStringY2.BackColor = System.Drawing.Color.White
        Me.lblReplaceStringY2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplaceStringY2.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lblReplaceStringY2, "lblReplaceStringY2")
        Me.lblReplaceStringY2.Name = "lblReplaceStringY2"
        '
        'lblReplaceStringY1
        '
        Me.lblReplaceStringY1.BackColor = System.Drawing.Color.White
        Me.lblReplaceStringY1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplaceStringY1.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lblReplaceStringY1, "lblReplaceStringY1")
        Me.lblReplaceStringY1.Name = "lblReplaceStringY1"
        '
        'lblReplaceStringX3
        '
        Me.lblReplaceStringX3.BackColor = System.Drawing.Color.White
        Me.lblReplaceStringX3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplaceStringX3.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lblReplaceStringX3, "lblReplaceStringX3")
        Me.lblReplaceStringX3.Name = "lblReplaceStringX3"
        '
        'lblReplaceStringX2
        '
        Me.lblReplaceStringX2.BackColor = System.Drawing.Color.White
        Me.lblReplaceStringX2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblReplaceStringX2.ForeColor = System.Drawing.SystemColors.ControlText
        resources.ApplyResources(Me.lblReplaceStringX2, "lblReplaceStringX2")
        Me.lblReplaceStringX2.Name = "lblReplaceStringX2"
        '
        'frmReplaceString
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ControlBox = False
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmReplaceString"
        Me.ShowInTaskbar = False
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
