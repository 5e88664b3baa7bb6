Option Strict Off
Option Explicit On
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInsString
#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'This call is required by the Windows Form Designer.
        InitializeComponent()
    End Sub
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public WithEvents chkInsMetacharacter5 As System.Windows.Forms.CheckBox
    Public WithEvents chkInsMetacharacter4 As System.Windows.Forms.CheckBox
    Public WithEvents chkInsMetacharacter3 As System.Windows.Forms.CheckBox
    Public WithEvents chkInsMetacharacter2 As System.Windows.Forms.CheckBox
    Public WithEvents chkInsMetacharacter1 As System.Windows.Forms.CheckBox
    Public WithEvents optInsTop1 As System.Windows.Forms.RadioButton
    Public WithEvents optInsBottom1 As System.Windows.Forms.RadioButton
    Public WithEvents Frame2 As System.Windows.Forms.Panel
    Public WithEvents txtInsString1 As System.Windows.Forms.TextBox
    Public WithEvents optInsString1 As System.Windows.Forms.RadioButton
    Public WithEvents optInsString2 As System.Windows.Forms.RadioButton
    Public WithEvents optInsString3 As System.Windows.Forms.RadioButton
    Public WithEvents optInsString4 As System.Windows.Forms.RadioButton
    Public WithEvents optInsString5 As System.Windows.Forms.RadioButton
    Public WithEvents txtInsString2 As System.Windows.Forms.TextBox
    Public WithEvents txtInsString3 As System.Windows.Forms.TextBox
    Public WithEvents txtInsString4 As System.Windows.Forms.TextBox
    Public WithEvents txtInsString5 As System.Windows.Forms.TextBox
    Public WithEvents optInsTop2 As System.Windows.Forms.RadioButton
    Public WithEvents optInsBottom2 As System.Windows.Forms.RadioButton
    Public WithEvents Frame3 As System.Windows.Forms.Panel
    Public WithEvents optInsTop3 As System.Windows.Forms.RadioButton
    Public WithEvents optInsBottom3 As System.Windows.Forms.RadioButton
    Public WithEvents Frame4 As System.Windows.Forms.Panel
    Public WithEvents optInsTop4 As System.Windows.Forms.RadioButton
    Public WithEvents optInsBottom4 As System.Windows.Forms.RadioButton
    Public WithEvents Frame5 As System.Windows.Forms.Panel
    Public WithEvents optInsTop5 As System.Windows.Forms.RadioButton
    Public WithEvents optInsBottom5 As System.Windows.Forms.RadioButton
    Public WithEvents frmx As System.Windows.Forms.Panel
    Public WithEvents lblInsString5 As System.Windows.Forms.Label
    Public WithEvents lblInsString4 As System.Windows.Forms.Label
    Public WithEvents lblInsString1 As System.Windows.Forms.Label
    Public WithEvents lblInsString2 As System.Windows.Forms.Label
    Public WithEvents lblInsString3 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.Panel
    Public WithEvents cmdReturn As System.Windows.Forms.Button
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(components)
        Me.chkInsMetacharacter1 = New System.Windows.Forms.CheckBox
        Me.chkInsMetacharacter5 = New System.Windows.Forms.CheckBox
        Me.chkInsMetacharacter4 = New System.Windows.Forms.CheckBox
        Me.chkInsMetacharacter3 = New System.Windows.Forms.CheckBox
        Me.chkInsMetacharacter2 = New System.Windows.Forms.CheckBox
        Me.Frame1 = New System.Windows.Forms.Panel
        Me.Frame2 = New System.Windows.Forms.Panel
        Me.optInsTop1 = New System.Windows.Forms.RadioButton
        Me.optInsBottom1 = New System.Windows.Forms.RadioButton
        Me.txtInsString1 = New System.Windows.Forms.TextBox
        Me.optInsString1 = New System.Windows.Forms.RadioButton
        Me.optInsString2 = New System.Windows.Forms.RadioButton
        Me.optInsString3 = New System.Windows.Forms.RadioButton
        Me.optInsString4 = New System.Windows.Forms.RadioButton
        Me.optInsString5 = New System.Windows.Forms.RadioButton
        Me.txtInsString2 = New System.Windows.Forms.TextBox
        Me.txtInsString3 = New System.Windows.Forms.TextBox
        Me.txtInsString4 = New System.Windows.Forms.TextBox
        Me.txtInsString5 = New System.Windows.Forms.TextBox
        Me.Frame3 = New System.Windows.Forms.Panel
        Me.optInsTop2 = New System.Windows.Forms.RadioButton
        Me.optInsBottom2 = New System.Windows.Forms.RadioButton
        Me.Frame4 = New System.Windows.Forms.Panel
        Me.optInsTop3 = New System.Windows.Forms.RadioButton
        Me.optInsBottom3 = New System.Windows.Forms.RadioButton
        Me.Frame5 = New System.Windows.Forms.Panel
        Me.optInsTop4 = New System.Windows.Forms.RadioButton
        Me.optInsBottom4 = New System.Windows.Forms.RadioButton
        Me.frmx = New System.Windows.Forms.Panel
        Me.optInsTop5 = New System.Windows.Forms.RadioButton
        Me.optInsBottom5 = New System.Windows.Forms.RadioButton
        Me.lblInsString5 = New System.Windows.Forms.Label
        Me.lblInsString4 = New System.Windows.Forms.Label
        Me.lblInsString1 = New System.Windows.Forms.Label
        Me.lblInsString2 = New System.Windows.Forms.Label
        Me.lblInsString3 = New System.Windows.Forms.Label
        Me.cmdReturn = New System.Windows.Forms.Button
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        Me.Frame3.SuspendLayout()
        Me.Frame4.SuspendLayout()
        Me.Frame5.SuspendLayout()
        Me.frmx.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkInsMetacharacter1
        '
        Me.chkInsMetacharacter1.BackColor = System.Drawing.Color.White
        Me.chkInsMetacharacter1.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkInsMetacharacter1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkInsMetacharacter1.Location = New System.Drawing.Point(104, 32)
        Me.chkInsMetacharacter1.Name = "chkInsMetacharacter1"
        Me.chkInsMetacharacter1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkInsMetacharacter1.Size = New System.Drawing.Size(159, 17)
        Me.chkInsMetacharacter1.TabIndex = 6
        Me.chkInsMetacharacter1.Text = "\n=改行  \t=TAB  \\=""\"""
        Me.ToolTip1.SetToolTip(Me.chkInsMetacharacter1, "\nを改行コード、\tをTABコード、\\を\自身として扱います")
        Me.chkInsMetacharacter1.UseVisualStyleBackColor = False
        '
        'chkInsMetacharacter5
        '
        Me.chkInsMetacharacter5.BackColor = System.Drawing.Color.White
        Me.chkInsMetacharacter5.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkInsMetacharacter5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkInsMetacharacter5.Location = New System.Drawing.Point(104, 224)
        Me.chkInsMetacharacter5.Name = "chkInsMetacharacter5"
        Me.chkInsMetacharacter5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkInsMetacharacter5.Size = New System.Drawing.Size(159, 17)
        Me.chkInsMetacharacter5.TabIndex = 26
        Me.chkInsMetacharacter5.Text = "\n=改行  \t=TAB  \\=""\"""
        Me.chkInsMetacharacter5.UseVisualStyleBackColor = False
        '
        'chkInsMetacharacter4
        '
        Me.chkInsMetacharacter4.BackColor = System.Drawing.Color.White
        Me.chkInsMetacharacter4.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkInsMetacharacter4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkInsMetacharacter4.Location = New System.Drawing.Point(104, 176)
        Me.chkInsMetacharacter4.Name = "chkInsMetacharacter4"
        Me.chkInsMetacharacter4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkInsMetacharacter4.Size = New System.Drawing.Size(169, 17)
        Me.chkInsMetacharacter4.TabIndex = 21
        Me.chkInsMetacharacter4.Text = "\n=改行  \t=TAB  \\=""\"""
        Me.chkInsMetacharacter4.UseVisualStyleBackColor = False
        '
        'chkInsMetacharacter3
        '
        Me.chkInsMetacharacter3.BackColor = System.Drawing.Color.White
        Me.chkInsMetacharacter3.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkInsMetacharacter3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkInsMetacharacter3.Location = New System.Drawing.Point(104, 128)
        Me.chkInsMetacharacter3.Name = "chkInsMetacharacter3"
        Me.chkInsMetacharacter3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkInsMetacharacter3.Size = New System.Drawing.Size(159, 17)
        Me.chkInsMetacharacter3.TabIndex = 16
        Me.chkInsMetacharacter3.Text = "\n=改行  \t=TAB  \\=""\"""
        Me.chkInsMetacharacter3.UseVisualStyleBackColor = False
        '
        'chkInsMetacharacter2
        '
        Me.chkInsMetacharacter2.BackColor = System.Drawing.Color.White
        Me.chkInsMetacharacter2.Cursor = System.Windows.Forms.Cursors.Default
        Me.chkInsMetacharacter2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.chkInsMetacharacter2.Location = New System.Drawing.Point(104, 80)
        Me.chkInsMetacharacter2.Name = "chkInsMetacharacter2"
        Me.chkInsMetacharacter2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.chkInsMetacharacter2.Size = New System.Drawing.Size(159, 17)
        Me.chkInsMetacharacter2.TabIndex = 11
        Me.chkInsMetacharacter2.Text = "\n=改行  \t=TAB  \\=""\"""
        Me.chkInsMetacharacter2.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.Color.White
        Me.Frame1.Controls.Add(Me.Frame2)
        Me.Frame1.Controls.Add(Me.txtInsString1)
        Me.Frame1.Controls.Add(Me.optInsString1)
        Me.Frame1.Controls.Add(Me.optInsString2)
        Me.Frame1.Controls.Add(Me.optInsString3)
        Me.Frame1.Controls.Add(Me.optInsString4)
        Me.Frame1.Controls.Add(Me.optInsString5)
        Me.Frame1.Controls.Add(Me.txtInsString2)
        Me.Frame1.Controls.Add(Me.txtInsString3)
        Me.Frame1.Controls.Add(Me.txtInsString4)
        Me.Frame1.Controls.Add(Me.txtInsString5)
        Me.Frame1.Controls.Add(Me.Frame3)
        Me.Frame1.Controls.Add(Me.Frame4)
        Me.Frame1.Controls.Add(Me.Frame5)
        Me.Frame1.Controls.Add(Me.frmx)
        Me.Frame1.Controls.Add(Me.lblInsString5)
        Me.Frame1.Controls.Add(Me.lblInsString4)
        Me.Frame1.Controls.Add(Me.lblInsString1)
        Me.Frame1.Controls.Add(Me.lblInsString2)
        Me.Frame1.Controls.Add(Me.lblInsString3)
        Me.Frame1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(0, 0)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(337, 241)
        Me.Frame1.TabIndex = 27
        Me.Frame1.Text = "Frame1"
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.Color.White
        Me.Frame2.Controls.Add(Me.optInsTop1)
        Me.Frame2.Controls.Add(Me.optInsBottom1)
        Me.Frame2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(239, 8)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(95, 22)
        Me.Frame2.TabIndex = 32
        '
        'optInsTop1
        '
        Me.optInsTop1.BackColor = System.Drawing.Color.White
        Me.optInsTop1.Checked = True
        Me.optInsTop1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsTop1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsTop1.Location = New System.Drawing.Point(0, 2)
        Me.optInsTop1.Name = "optInsTop1"
        Me.optInsTop1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsTop1.Size = New System.Drawing.Size(49, 15)
        Me.optInsTop1.TabIndex = 4
        Me.optInsTop1.TabStop = True
        Me.optInsTop1.Text = "行頭"
        Me.optInsTop1.UseVisualStyleBackColor = False
        '
        'optInsBottom1
        '
        Me.optInsBottom1.BackColor = System.Drawing.Color.White
        Me.optInsBottom1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsBottom1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsBottom1.Location = New System.Drawing.Point(49, 2)
        Me.optInsBottom1.Name = "optInsBottom1"
        Me.optInsBottom1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsBottom1.Size = New System.Drawing.Size(49, 15)
        Me.optInsBottom1.TabIndex = 5
        Me.optInsBottom1.TabStop = True
        Me.optInsBottom1.Text = "行末"
        Me.optInsBottom1.UseVisualStyleBackColor = False
        '
        'txtInsString1
        '
        Me.txtInsString1.AcceptsReturn = True
        Me.txtInsString1.BackColor = System.Drawing.SystemColors.Window
        Me.txtInsString1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInsString1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInsString1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInsString1.Location = New System.Drawing.Point(104, 8)
        Me.txtInsString1.MaxLength = 0
        Me.txtInsString1.Name = "txtInsString1"
        Me.txtInsString1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInsString1.Size = New System.Drawing.Size(129, 19)
        Me.txtInsString1.TabIndex = 3
        Me.txtInsString1.Text = "１２３"
        '
        'optInsString1
        '
        Me.optInsString1.BackColor = System.Drawing.Color.White
        Me.optInsString1.Checked = True
        Me.optInsString1.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsString1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsString1.Location = New System.Drawing.Point(8, 8)
        Me.optInsString1.Name = "optInsString1"
        Me.optInsString1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsString1.Size = New System.Drawing.Size(25, 17)
        Me.optInsString1.TabIndex = 2
        Me.optInsString1.TabStop = True
        Me.optInsString1.Text = "1"
        Me.optInsString1.UseVisualStyleBackColor = False
        '
        'optInsString2
        '
        Me.optInsString2.BackColor = System.Drawing.Color.White
        Me.optInsString2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsString2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsString2.Location = New System.Drawing.Point(8, 56)
        Me.optInsString2.Name = "optInsString2"
        Me.optInsString2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsString2.Size = New System.Drawing.Size(25, 17)
        Me.optInsString2.TabIndex = 7
        Me.optInsString2.TabStop = True
        Me.optInsString2.Text = "2"
        Me.optInsString2.UseVisualStyleBackColor = False
        '
        'optInsString3
        '
        Me.optInsString3.BackColor = System.Drawing.Color.White
        Me.optInsString3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsString3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsString3.Location = New System.Drawing.Point(8, 104)
        Me.optInsString3.Name = "optInsString3"
        Me.optInsString3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsString3.Size = New System.Drawing.Size(25, 17)
        Me.optInsString3.TabIndex = 12
        Me.optInsString3.TabStop = True
        Me.optInsString3.Text = "3"
        Me.optInsString3.UseVisualStyleBackColor = False
        '
        'optInsString4
        '
        Me.optInsString4.BackColor = System.Drawing.Color.White
        Me.optInsString4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsString4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsString4.Location = New System.Drawing.Point(8, 152)
        Me.optInsString4.Name = "optInsString4"
        Me.optInsString4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsString4.Size = New System.Drawing.Size(25, 17)
        Me.optInsString4.TabIndex = 17
        Me.optInsString4.TabStop = True
        Me.optInsString4.Text = "4"
        Me.optInsString4.UseVisualStyleBackColor = False
        '
        'optInsString5
        '
        Me.optInsString5.BackColor = System.Drawing.Color.White
        Me.optInsString5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsString5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsString5.Location = New System.Drawing.Point(8, 200)
        Me.optInsString5.Name = "optInsString5"
        Me.optInsString5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsString5.Size = New System.Drawing.Size(25, 17)
        Me.optInsString5.TabIndex = 22
        Me.optInsString5.TabStop = True
        Me.optInsString5.Text = "5"
        Me.optInsString5.UseVisualStyleBackColor = False
        '
        'txtInsString2
        '
        Me.txtInsString2.AcceptsReturn = True
        Me.txtInsString2.BackColor = System.Drawing.SystemColors.Window
        Me.txtInsString2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInsString2.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInsString2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInsString2.Location = New System.Drawing.Point(104, 56)
        Me.txtInsString2.MaxLength = 0
        Me.txtInsString2.Name = "txtInsString2"
        Me.txtInsString2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInsString2.Size = New System.Drawing.Size(129, 19)
        Me.txtInsString2.TabIndex = 8
        Me.txtInsString2.Text = "１２３"
        '
        'txtInsString3
        '
        Me.txtInsString3.AcceptsReturn = True
        Me.txtInsString3.BackColor = System.Drawing.SystemColors.Window
        Me.txtInsString3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInsString3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInsString3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInsString3.Location = New System.Drawing.Point(104, 104)
        Me.txtInsString3.MaxLength = 0
        Me.txtInsString3.Name = "txtInsString3"
        Me.txtInsString3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInsString3.Size = New System.Drawing.Size(129, 19)
        Me.txtInsString3.TabIndex = 13
        Me.txtInsString3.Text = "１２３"
        '
        'txtInsString4
        '
        Me.txtInsString4.AcceptsReturn = True
        Me.txtInsString4.BackColor = System.Drawing.SystemColors.Window
        Me.txtInsString4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInsString4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInsString4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInsString4.Location = New System.Drawing.Point(104, 152)
        Me.txtInsString4.MaxLength = 0
        Me.txtInsString4.Name = "txtInsString4"
        Me.txtInsString4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInsString4.Size = New System.Drawing.Size(129, 19)
        Me.txtInsString4.TabIndex = 18
        Me.txtInsString4.Text = "１２３"
        '
        'txtInsString5
        '
        Me.txtInsString5.AcceptsReturn = True
        Me.txtInsString5.BackColor = System.Drawing.SystemColors.Window
        Me.txtInsString5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtInsString5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtInsString5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtInsString5.Location = New System.Drawing.Point(104, 200)
        Me.txtInsString5.MaxLength = 0
        Me.txtInsString5.Name = "txtInsString5"
        Me.txtInsString5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtInsString5.Size = New System.Drawing.Size(129, 19)
        Me.txtInsString5.TabIndex = 23
        Me.txtInsString5.Text = "１２３"
        '
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.Color.White
        Me.Frame3.Controls.Add(Me.optInsTop2)
        Me.Frame3.Controls.Add(Me.optInsBottom2)
        Me.Frame3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(239, 56)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(95, 22)
        Me.Frame3.TabIndex = 31
        Me.Frame3.Text = "Frame3"
        '
        'optInsTop2
        '
        Me.optInsTop2.BackColor = System.Drawing.Color.White
        Me.optInsTop2.Checked = True
        Me.optInsTop2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsTop2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsTop2.Location = New System.Drawing.Point(0, 2)
        Me.optInsTop2.Name = "optInsTop2"
        Me.optInsTop2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsTop2.Size = New System.Drawing.Size(49, 15)
        Me.optInsTop2.TabIndex = 9
        Me.optInsTop2.TabStop = True
        Me.optInsTop2.Text = "行頭"
        Me.optInsTop2.UseVisualStyleBackColor = False
        '
        'optInsBottom2
        '
        Me.optInsBottom2.BackColor = System.Drawing.Color.White
        Me.optInsBottom2.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsBottom2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsBottom2.Location = New System.Drawing.Point(49, 2)
        Me.optInsBottom2.Name = "optInsBottom2"
        Me.optInsBottom2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsBottom2.Size = New System.Drawing.Size(49, 15)
        Me.optInsBottom2.TabIndex = 10
        Me.optInsBottom2.TabStop = True
        Me.optInsBottom2.Text = "行末"
        Me.optInsBottom2.UseVisualStyleBackColor = False
        '
        'Frame4
        '
        Me.Frame4.BackColor = System.Drawing.Color.White
        Me.Frame4.Controls.Add(Me.optInsTop3)
        Me.Frame4.Controls.Add(Me.optInsBottom3)
        Me.Frame4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame4.Location = New System.Drawing.Point(239, 104)
        Me.Frame4.Name = "Frame4"
        Me.Frame4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame4.Size = New System.Drawing.Size(95, 22)
        Me.Frame4.TabIndex = 30
        '
        'optInsTop3
        '
        Me.optInsTop3.BackColor = System.Drawing.Color.White
        Me.optInsTop3.Checked = True
        Me.optInsTop3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsTop3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsTop3.Location = New System.Drawing.Point(0, 2)
        Me.optInsTop3.Name = "optInsTop3"
        Me.optInsTop3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsTop3.Size = New System.Drawing.Size(49, 15)
        Me.optInsTop3.TabIndex = 14
        Me.optInsTop3.TabStop = True
        Me.optInsTop3.Text = "行頭"
        Me.optInsTop3.UseVisualStyleBackColor = False
        '
        'optInsBottom3
        '
        Me.optInsBottom3.BackColor = System.Drawing.Color.White
        Me.optInsBottom3.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsBottom3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsBottom3.Location = New System.Drawing.Point(49, 2)
        Me.optInsBottom3.Name = "optInsBottom3"
        Me.optInsBottom3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsBottom3.Size = New System.Drawing.Size(49, 15)
        Me.optInsBottom3.TabIndex = 15
        Me.optInsBottom3.TabStop = True
        Me.optInsBottom3.Text = "行末"
        Me.optInsBottom3.UseVisualStyleBackColor = False
        '
        'Frame5
        '
        Me.Frame5.BackColor = System.Drawing.Color.White
        Me.Frame5.Controls.Add(Me.optInsTop4)
        Me.Frame5.Controls.Add(Me.optInsBottom4)
        Me.Frame5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Frame5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame5.Location = New System.Drawing.Point(239, 152)
        Me.Frame5.Name = "Frame5"
        Me.Frame5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame5.Size = New System.Drawing.Size(95, 22)
        Me.Frame5.TabIndex = 29
        Me.Frame5.Text = "Frame5"
        '
        'optInsTop4
        '
        Me.optInsTop4.BackColor = System.Drawing.Color.White
        Me.optInsTop4.Checked = True
        Me.optInsTop4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsTop4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsTop4.Location = New System.Drawing.Point(0, 2)
        Me.optInsTop4.Name = "optInsTop4"
        Me.optInsTop4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsTop4.Size = New System.Drawing.Size(49, 15)
        Me.optInsTop4.TabIndex = 19
        Me.optInsTop4.TabStop = True
        Me.optInsTop4.Text = "行頭"
        Me.optInsTop4.UseVisualStyleBackColor = False
        '
        'optInsBottom4
        '
        Me.optInsBottom4.BackColor = System.Drawing.Color.White
        Me.optInsBottom4.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsBottom4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsBottom4.Location = New System.Drawing.Point(49, 2)
        Me.optInsBottom4.Name = "optInsBottom4"
        Me.optInsBottom4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsBottom4.Size = New System.Drawing.Size(49, 15)
        Me.optInsBottom4.TabIndex = 20
        Me.optInsBottom4.TabStop = True
        Me.optInsBottom4.Text = "行末"
        Me.optInsBottom4.UseVisualStyleBackColor = False
        '
        'frmx
        '
        Me.frmx.BackColor = System.Drawing.Color.White
        Me.frmx.Controls.Add(Me.optInsTop5)
        Me.frmx.Controls.Add(Me.optInsBottom5)
        Me.frmx.Cursor = System.Windows.Forms.Cursors.Default
        Me.frmx.ForeColor = System.Drawing.SystemColors.ControlText
        Me.frmx.Location = New System.Drawing.Point(239, 200)
        Me.frmx.Name = "frmx"
        Me.frmx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.frmx.Size = New System.Drawing.Size(95, 22)
        Me.frmx.TabIndex = 28
        Me.frmx.Text = "Frame6"
        '
        'optInsTop5
        '
        Me.optInsTop5.BackColor = System.Drawing.Color.White
        Me.optInsTop5.Checked = True
        Me.optInsTop5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsTop5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsTop5.Location = New System.Drawing.Point(0, 2)
        Me.optInsTop5.Name = "optInsTop5"
        Me.optInsTop5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsTop5.Size = New System.Drawing.Size(49, 15)
        Me.optInsTop5.TabIndex = 24
        Me.optInsTop5.TabStop = True
        Me.optInsTop5.Text = "行頭"
        Me.optInsTop5.UseVisualStyleBackColor = False
        '
        'optInsBottom5
        '
        Me.optInsBottom5.BackColor = System.Drawing.Color.White
        Me.optInsBottom5.Cursor = System.Windows.Forms.Cursors.Default
        Me.optInsBottom5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.optInsBottom5.Location = New System.Drawing.Point(49, 2)
        Me.optInsBottom5.Name = "optInsBottom5"
        Me.optInsBottom5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.optInsBottom5.Size = New System.Drawing.Size(49, 15)
        Me.optInsBottom5.TabIndex = 25
        Me.optInsBottom5.TabStop = True
        Me.optInsBottom5.Text = "行末"
        Me.optInsBottom5.UseVisualStyleBackColor = False
        '
        'lblInsString5
        '
        Me.lblInsString5.BackColor = System.Drawing.Color.White
        Me.lblInsString5.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInsString5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInsString5.Location = New System.Drawing.Point(39, 202)
        Me.lblInsString5.Name = "lblInsString5"
        Me.lblInsString5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInsString5.Size = New System.Drawing.Size(65, 17)
        Me.lblInsString5.TabIndex = 36
        Me.lblInsString5.Text = "挿入文字列"
        '
        'lblInsString4
        '
        Me.lblInsString4.BackColor = System.Drawing.Color.White
        Me.lblInsString4.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInsString4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInsString4.Location = New System.Drawing.Point(39, 154)
        Me.lblInsString4.Name = "lblInsString4"
        Me.lblInsString4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInsString4.Size = New System.Drawing.Size(65, 17)
        Me.lblInsString4.TabIndex = 1
        Me.lblInsString4.Text = "挿入文字列"
        '
        'lblInsString1
        '
        Me.lblInsString1.BackColor = System.Drawing.Color.White
        Me.lblInsString1.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInsString1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInsString1.Location = New System.Drawing.Point(39, 11)
        Me.lblInsString1.Name = "lblInsString1"
        Me.lblInsString1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInsString1.Size = New System.Drawing.Size(65, 17)
        Me.lblInsString1.TabIndex = 35
        Me.lblInsString1.Text = "挿入文字列"
        '
        'lblInsString2
        '
        Me.lblInsString2.BackColor = System.Drawing.Color.White
        Me.lblInsString2.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInsString2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInsString2.Location = New System.Drawing.Point(40, 58)
        Me.lblInsString2.Name = "lblInsString2"
        Me.lblInsString2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInsString2.Size = New System.Drawing.Size(65, 17)
        Me.lblInsString2.TabIndex = 34
        Me.lblInsString2.Text = "挿入文字列"
        '
        'lblInsString3
        '
        Me.lblInsString3.BackColor = System.Drawing.Color.White
        Me.lblInsString3.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblInsString3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblInsString3.Location = New System.Drawing.Point(40, 106)
        Me.lblInsString3.Name = "lblInsString3"
        Me.lblInsString3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblInsString3.Size = New System.Drawing.Size(65, 17)
        Me.lblInsString3.TabIndex = 33
        Me.lblInsString3.Text = "挿入文字列"
        '
        'cmdReturn
        '
        Me.cmdReturn.BackColor = System.Drawing.SystemColors.Control
        Me.cmdReturn.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdReturn.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdReturn.Location = New System.Drawing.Point(271, 243)
        Me.cmdReturn.Name = "cmdReturn"
        Me.cmdReturn.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdReturn.Size = New System.Drawing.Size(57, 22)
        Me.cmdReturn.TabIndex = 0
        Me.cmdReturn.Text = "閉じる"
        Me.cmdReturn.UseVisualStyleBackColor = False
        '
        'frmInsString
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(340, 277)
        Me.ControlBox = False
        Me.Controls.Add(Me.chkInsMetacharacter5)
        Me.Controls.Add(Me.chkInsMetacharacter4)
        Me.Controls.Add(Me.chkInsMetacharacter3)
        Me.Controls.Add(Me.chkInsMetacharacter2)
        Me.Controls.Add(Me.chkInsMetacharacter1)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.cmdReturn)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(4, 30)
        Me.MaximumSize = New System.Drawing.Size(346, 305)
        Me.MinimumSize = New System.Drawing.Size(346, 305)
        Me.Name = "frmInsString"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ShowInTaskbar = False
        Me.Text = "文字列挿入の設定"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame3.ResumeLayout(False)
        Me.Frame4.ResumeLayout(False)
        Me.Frame5.ResumeLayout(False)
        Me.frmx.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region
End Class
