<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
	Public PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
	Public WithEvents F5Command3 As System.Windows.Forms.Button
	Public WithEvents F5Command4 As System.Windows.Forms.Button
	Public WithEvents Size_Renamed As System.Windows.Forms.ComboBox
	Public WithEvents Hanmaru As System.Windows.Forms.ComboBox
	Public WithEvents Hankei As System.Windows.Forms.TextBox
	Public WithEvents Tate As System.Windows.Forms.TextBox
	Public WithEvents Haba As System.Windows.Forms.TextBox
	Public WithEvents Label8 As System.Windows.Forms.Label
	Public WithEvents Label16 As System.Windows.Forms.Label
	Public WithEvents Stopper3 As System.Windows.Forms.Label
	Public WithEvents Stopper2 As System.Windows.Forms.Label
	Public WithEvents Stopper1 As System.Windows.Forms.Label
	Public WithEvents Mageend As System.Windows.Forms.Label
	Public WithEvents Magecen As System.Windows.Forms.Label
	Public WithEvents Nippou As System.Windows.Forms.Label
	Public WithEvents Label6 As System.Windows.Forms.Label
	Public WithEvents Label1 As System.Windows.Forms.Label
	Public WithEvents Label4 As System.Windows.Forms.Label
	Public WithEvents Label3 As System.Windows.Forms.Label
	Public WithEvents Label2 As System.Windows.Forms.Label
	Public WithEvents Setudan As System.Windows.Forms.Label
	Public WithEvents Label7 As System.Windows.Forms.Label
	Public WithEvents Label14 As System.Windows.Forms.Label
	Public WithEvents Label9 As System.Windows.Forms.Label
	Public WithEvents Label15 As System.Windows.Forms.Label
	Public WithEvents Label5 As System.Windows.Forms.Label
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	Public WithEvents F5Command1 As System.Windows.Forms.Button
	Public WithEvents F5Command2 As System.Windows.Forms.Button
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
Me.components = New System.ComponentModel.Container()
Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
Me.F5Command3 = New System.Windows.Forms.Button()
Me.F5Command4 = New System.Windows.Forms.Button()
Me.Frame1 = New System.Windows.Forms.GroupBox()
Me.Size_Renamed = New System.Windows.Forms.ComboBox()
Me.Hanmaru = New System.Windows.Forms.ComboBox()
Me.Hankei = New System.Windows.Forms.TextBox()
Me.Tate = New System.Windows.Forms.TextBox()
Me.Haba = New System.Windows.Forms.TextBox()
Me.Label8 = New System.Windows.Forms.Label()
Me.Label16 = New System.Windows.Forms.Label()
Me.Stopper3 = New System.Windows.Forms.Label()
Me.Stopper2 = New System.Windows.Forms.Label()
Me.Stopper1 = New System.Windows.Forms.Label()
Me.Mageend = New System.Windows.Forms.Label()
Me.Magecen = New System.Windows.Forms.Label()
Me.Nippou = New System.Windows.Forms.Label()
Me.Label6 = New System.Windows.Forms.Label()
Me.Label1 = New System.Windows.Forms.Label()
Me.Label4 = New System.Windows.Forms.Label()
Me.Label3 = New System.Windows.Forms.Label()
Me.Label2 = New System.Windows.Forms.Label()
Me.Setudan = New System.Windows.Forms.Label()
Me.Label7 = New System.Windows.Forms.Label()
Me.Label14 = New System.Windows.Forms.Label()
Me.Label9 = New System.Windows.Forms.Label()
Me.Label15 = New System.Windows.Forms.Label()
Me.Label5 = New System.Windows.Forms.Label()
Me.F5Command1 = New System.Windows.Forms.Button()
Me.F5Command2 = New System.Windows.Forms.Button()
Me.Frame1.SuspendLayout()
Me.SuspendLayout()
'
'PrintForm1
'
Me.PrintForm1.DocumentName = "document"
Me.PrintForm1.Form = Me
Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
Me.PrintForm1.PrintFileName = Nothing
'
'F5Command3
'
Me.F5Command3.BackColor = System.Drawing.SystemColors.Control
Me.F5Command3.Cursor = System.Windows.Forms.Cursors.Default
Me.F5Command3.ForeColor = System.Drawing.SystemColors.ControlText
Me.F5Command3.Location = New System.Drawing.Point(248, 215)
Me.F5Command3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.F5Command3.Name = "F5Command3"
Me.F5Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.F5Command3.Size = New System.Drawing.Size(97, 23)
Me.F5Command3.TabIndex = 8
Me.F5Command3.Text = "クリア"
Me.F5Command3.UseVisualStyleBackColor = False
'
'F5Command4
'
Me.F5Command4.BackColor = System.Drawing.SystemColors.Control
Me.F5Command4.Cursor = System.Windows.Forms.Cursors.Default
Me.F5Command4.ForeColor = System.Drawing.SystemColors.ControlText
Me.F5Command4.Location = New System.Drawing.Point(360, 215)
Me.F5Command4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.F5Command4.Name = "F5Command4"
Me.F5Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.F5Command4.Size = New System.Drawing.Size(97, 23)
Me.F5Command4.TabIndex = 10
Me.F5Command4.Text = "戻る"
Me.F5Command4.UseVisualStyleBackColor = False
'
'Frame1
'
Me.Frame1.BackColor = System.Drawing.SystemColors.Control
Me.Frame1.Controls.Add(Me.Size_Renamed)
Me.Frame1.Controls.Add(Me.Hanmaru)
Me.Frame1.Controls.Add(Me.Hankei)
Me.Frame1.Controls.Add(Me.Tate)
Me.Frame1.Controls.Add(Me.Haba)
Me.Frame1.Controls.Add(Me.Label8)
Me.Frame1.Controls.Add(Me.Label16)
Me.Frame1.Controls.Add(Me.Stopper3)
Me.Frame1.Controls.Add(Me.Stopper2)
Me.Frame1.Controls.Add(Me.Stopper1)
Me.Frame1.Controls.Add(Me.Mageend)
Me.Frame1.Controls.Add(Me.Magecen)
Me.Frame1.Controls.Add(Me.Nippou)
Me.Frame1.Controls.Add(Me.Label6)
Me.Frame1.Controls.Add(Me.Label1)
Me.Frame1.Controls.Add(Me.Label4)
Me.Frame1.Controls.Add(Me.Label3)
Me.Frame1.Controls.Add(Me.Label2)
Me.Frame1.Controls.Add(Me.Setudan)
Me.Frame1.Controls.Add(Me.Label7)
Me.Frame1.Controls.Add(Me.Label14)
Me.Frame1.Controls.Add(Me.Label9)
Me.Frame1.Controls.Add(Me.Label15)
Me.Frame1.Controls.Add(Me.Label5)
Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Frame1.Location = New System.Drawing.Point(24, 14)
Me.Frame1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.Frame1.Name = "Frame1"
Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Frame1.Size = New System.Drawing.Size(433, 188)
Me.Frame1.TabIndex = 0
Me.Frame1.TabStop = False
Me.Frame1.Text = "半丸計算"
'
'Size_Renamed
'
Me.Size_Renamed.BackColor = System.Drawing.SystemColors.Window
Me.Size_Renamed.Cursor = System.Windows.Forms.Cursors.Default
Me.Size_Renamed.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Size_Renamed.ForeColor = System.Drawing.SystemColors.WindowText
Me.Size_Renamed.Items.AddRange(New Object() {"D10", "D13", "D16"})
Me.Size_Renamed.Location = New System.Drawing.Point(104, 41)
Me.Size_Renamed.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.Size_Renamed.Name = "Size_Renamed"
Me.Size_Renamed.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Size_Renamed.Size = New System.Drawing.Size(57, 24)
Me.Size_Renamed.TabIndex = 2
'
'Hanmaru
'
Me.Hanmaru.BackColor = System.Drawing.SystemColors.Window
Me.Hanmaru.Cursor = System.Windows.Forms.Cursors.Default
Me.Hanmaru.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Hanmaru.ForeColor = System.Drawing.SystemColors.WindowText
Me.Hanmaru.Items.AddRange(New Object() {"1/2R", "1/4R"})
Me.Hanmaru.Location = New System.Drawing.Point(16, 41)
Me.Hanmaru.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.Hanmaru.Name = "Hanmaru"
Me.Hanmaru.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Hanmaru.Size = New System.Drawing.Size(73, 24)
Me.Hanmaru.TabIndex = 1
'
'Hankei
'
Me.Hankei.AcceptsReturn = True
Me.Hankei.BackColor = System.Drawing.SystemColors.Window
Me.Hankei.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Hankei.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Hankei.ForeColor = System.Drawing.SystemColors.WindowText
Me.Hankei.Location = New System.Drawing.Point(360, 41)
Me.Hankei.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.Hankei.MaxLength = 0
Me.Hankei.Name = "Hankei"
Me.Hankei.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Hankei.Size = New System.Drawing.Size(57, 23)
Me.Hankei.TabIndex = 5
Me.Hankei.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'Tate
'
Me.Tate.AcceptsReturn = True
Me.Tate.BackColor = System.Drawing.SystemColors.Window
Me.Tate.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Tate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Tate.ForeColor = System.Drawing.SystemColors.WindowText
Me.Tate.Location = New System.Drawing.Point(264, 41)
Me.Tate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.Tate.MaxLength = 0
Me.Tate.Name = "Tate"
Me.Tate.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Tate.Size = New System.Drawing.Size(81, 23)
Me.Tate.TabIndex = 4
Me.Tate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'Haba
'
Me.Haba.AcceptsReturn = True
Me.Haba.BackColor = System.Drawing.SystemColors.Window
Me.Haba.Cursor = System.Windows.Forms.Cursors.IBeam
Me.Haba.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Haba.ForeColor = System.Drawing.SystemColors.WindowText
Me.Haba.Location = New System.Drawing.Point(176, 41)
Me.Haba.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.Haba.MaxLength = 0
Me.Haba.Name = "Haba"
Me.Haba.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Haba.Size = New System.Drawing.Size(81, 23)
Me.Haba.TabIndex = 3
Me.Haba.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
'
'Label8
'
Me.Label8.BackColor = System.Drawing.SystemColors.Control
Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label8.Location = New System.Drawing.Point(365, 21)
Me.Label8.Name = "Label8"
Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label8.Size = New System.Drawing.Size(65, 15)
Me.Label8.TabIndex = 27
Me.Label8.Text = "半径"
'
'Label16
'
Me.Label16.BackColor = System.Drawing.SystemColors.Control
Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label16.Location = New System.Drawing.Point(229, 125)
Me.Label16.Name = "Label16"
Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label16.Size = New System.Drawing.Size(41, 15)
Me.Label16.TabIndex = 26
Me.Label16.Text = "２"
Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Stopper3
'
Me.Stopper3.BackColor = System.Drawing.SystemColors.Control
Me.Stopper3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Stopper3.Cursor = System.Windows.Forms.Cursors.Default
Me.Stopper3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Stopper3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Stopper3.Location = New System.Drawing.Point(304, 145)
Me.Stopper3.Name = "Stopper3"
Me.Stopper3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Stopper3.Size = New System.Drawing.Size(81, 23)
Me.Stopper3.TabIndex = 23
Me.Stopper3.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Stopper2
'
Me.Stopper2.BackColor = System.Drawing.SystemColors.Control
Me.Stopper2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Stopper2.Cursor = System.Windows.Forms.Cursors.Default
Me.Stopper2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Stopper2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Stopper2.Location = New System.Drawing.Point(208, 145)
Me.Stopper2.Name = "Stopper2"
Me.Stopper2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Stopper2.Size = New System.Drawing.Size(81, 23)
Me.Stopper2.TabIndex = 22
Me.Stopper2.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Stopper1
'
Me.Stopper1.BackColor = System.Drawing.SystemColors.Control
Me.Stopper1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Stopper1.Cursor = System.Windows.Forms.Cursors.Default
Me.Stopper1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Stopper1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Stopper1.Location = New System.Drawing.Point(112, 145)
Me.Stopper1.Name = "Stopper1"
Me.Stopper1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Stopper1.Size = New System.Drawing.Size(81, 23)
Me.Stopper1.TabIndex = 21
Me.Stopper1.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Mageend
'
Me.Mageend.BackColor = System.Drawing.SystemColors.Control
Me.Mageend.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Mageend.Cursor = System.Windows.Forms.Cursors.Default
Me.Mageend.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Mageend.ForeColor = System.Drawing.SystemColors.ControlText
Me.Mageend.Location = New System.Drawing.Point(304, 97)
Me.Mageend.Name = "Mageend"
Me.Mageend.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Mageend.Size = New System.Drawing.Size(81, 23)
Me.Mageend.TabIndex = 20
Me.Mageend.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Magecen
'
Me.Magecen.BackColor = System.Drawing.SystemColors.Control
Me.Magecen.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Magecen.Cursor = System.Windows.Forms.Cursors.Default
Me.Magecen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Magecen.ForeColor = System.Drawing.SystemColors.ControlText
Me.Magecen.Location = New System.Drawing.Point(208, 97)
Me.Magecen.Name = "Magecen"
Me.Magecen.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Magecen.Size = New System.Drawing.Size(81, 23)
Me.Magecen.TabIndex = 19
Me.Magecen.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Nippou
'
Me.Nippou.BackColor = System.Drawing.SystemColors.Control
Me.Nippou.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Nippou.Cursor = System.Windows.Forms.Cursors.Default
Me.Nippou.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Nippou.ForeColor = System.Drawing.SystemColors.ControlText
Me.Nippou.Location = New System.Drawing.Point(112, 97)
Me.Nippou.Name = "Nippou"
Me.Nippou.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Nippou.Size = New System.Drawing.Size(81, 23)
Me.Nippou.TabIndex = 18
Me.Nippou.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label6
'
Me.Label6.BackColor = System.Drawing.SystemColors.Control
Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label6.Location = New System.Drawing.Point(116, 76)
Me.Label6.Name = "Label6"
Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label6.Size = New System.Drawing.Size(57, 15)
Me.Label6.TabIndex = 17
Me.Label6.Text = "ニッポウ"
'
'Label1
'
Me.Label1.BackColor = System.Drawing.SystemColors.Control
Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label1.Location = New System.Drawing.Point(21, 21)
Me.Label1.Name = "Label1"
Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label1.Size = New System.Drawing.Size(57, 15)
Me.Label1.TabIndex = 16
Me.Label1.Text = "半丸"
'
'Label4
'
Me.Label4.BackColor = System.Drawing.SystemColors.Control
Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label4.Location = New System.Drawing.Point(269, 21)
Me.Label4.Name = "Label4"
Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label4.Size = New System.Drawing.Size(65, 15)
Me.Label4.TabIndex = 14
Me.Label4.Text = "縦"
'
'Label3
'
Me.Label3.BackColor = System.Drawing.SystemColors.Control
Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label3.Location = New System.Drawing.Point(181, 21)
Me.Label3.Name = "Label3"
Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label3.Size = New System.Drawing.Size(73, 21)
Me.Label3.TabIndex = 13
Me.Label3.Text = "幅"
'
'Label2
'
Me.Label2.BackColor = System.Drawing.SystemColors.Control
Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label2.Location = New System.Drawing.Point(109, 21)
Me.Label2.Name = "Label2"
Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label2.Size = New System.Drawing.Size(57, 15)
Me.Label2.TabIndex = 12
Me.Label2.Text = "サイズ"
'
'Setudan
'
Me.Setudan.BackColor = System.Drawing.SystemColors.Control
Me.Setudan.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
Me.Setudan.Cursor = System.Windows.Forms.Cursors.Default
Me.Setudan.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.Setudan.ForeColor = System.Drawing.SystemColors.ControlText
Me.Setudan.Location = New System.Drawing.Point(16, 97)
Me.Setudan.Name = "Setudan"
Me.Setudan.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Setudan.Size = New System.Drawing.Size(81, 23)
Me.Setudan.TabIndex = 11
Me.Setudan.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label7
'
Me.Label7.BackColor = System.Drawing.SystemColors.Control
Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label7.Location = New System.Drawing.Point(319, 125)
Me.Label7.Name = "Label7"
Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label7.Size = New System.Drawing.Size(49, 15)
Me.Label7.TabIndex = 9
Me.Label7.Text = "３"
Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label14
'
Me.Label14.BackColor = System.Drawing.SystemColors.Control
Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label14.Location = New System.Drawing.Point(216, 76)
Me.Label14.Name = "Label14"
Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label14.Size = New System.Drawing.Size(82, 21)
Me.Label14.TabIndex = 24
Me.Label14.Text = "曲げ（ＣＥＮ）"
'
'Label9
'
Me.Label9.BackColor = System.Drawing.SystemColors.Control
Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label9.Location = New System.Drawing.Point(323, 76)
Me.Label9.Name = "Label9"
Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label9.Size = New System.Drawing.Size(57, 15)
Me.Label9.TabIndex = 28
Me.Label9.Text = "（ＥＮＤ）"
Me.Label9.TextAlign = System.Drawing.ContentAlignment.TopRight
'
'Label15
'
Me.Label15.BackColor = System.Drawing.SystemColors.Control
Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label15.Location = New System.Drawing.Point(116, 125)
Me.Label15.Name = "Label15"
Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label15.Size = New System.Drawing.Size(65, 21)
Me.Label15.TabIndex = 25
Me.Label15.Text = "ストッパ１"
'
'Label5
'
Me.Label5.BackColor = System.Drawing.SystemColors.Control
Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
Me.Label5.Location = New System.Drawing.Point(21, 76)
Me.Label5.Name = "Label5"
Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Label5.Size = New System.Drawing.Size(57, 15)
Me.Label5.TabIndex = 15
Me.Label5.Text = "切断"
'
'F5Command1
'
Me.F5Command1.BackColor = System.Drawing.SystemColors.Control
Me.F5Command1.Cursor = System.Windows.Forms.Cursors.Default
Me.F5Command1.ForeColor = System.Drawing.SystemColors.ControlText
Me.F5Command1.Location = New System.Drawing.Point(24, 215)
Me.F5Command1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.F5Command1.Name = "F5Command1"
Me.F5Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.F5Command1.Size = New System.Drawing.Size(97, 23)
Me.F5Command1.TabIndex = 6
Me.F5Command1.Text = "計算"
Me.F5Command1.UseVisualStyleBackColor = False
'
'F5Command2
'
Me.F5Command2.BackColor = System.Drawing.SystemColors.Control
Me.F5Command2.Cursor = System.Windows.Forms.Cursors.Default
Me.F5Command2.ForeColor = System.Drawing.SystemColors.ControlText
Me.F5Command2.Location = New System.Drawing.Point(136, 215)
Me.F5Command2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.F5Command2.Name = "F5Command2"
Me.F5Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.F5Command2.Size = New System.Drawing.Size(97, 23)
Me.F5Command2.TabIndex = 7
Me.F5Command2.Text = "印刷"
Me.F5Command2.UseVisualStyleBackColor = False
'
'Form5
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.SystemColors.Control
Me.ClientSize = New System.Drawing.Size(481, 249)
Me.Controls.Add(Me.F5Command3)
Me.Controls.Add(Me.F5Command4)
Me.Controls.Add(Me.Frame1)
Me.Controls.Add(Me.F5Command1)
Me.Controls.Add(Me.F5Command2)
Me.Cursor = System.Windows.Forms.Cursors.Default
Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Location = New System.Drawing.Point(4, 23)
Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
Me.Name = "Form5"
Me.RightToLeft = System.Windows.Forms.RightToLeft.No
Me.Text = "半丸計算 VB.NET"
Me.Frame1.ResumeLayout(False)
Me.Frame1.PerformLayout()
Me.ResumeLayout(False)

End Sub
#End Region 
End Class
