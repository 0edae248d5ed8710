Partial Class Form6
	Inherits System.Windows.Forms.Form
#Region "Windows フォーム デザイナで生成されたコード "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.Frame3 = New System.Windows.Forms.GroupBox
        Me.SitenKei3 = New System.Windows.Forms.TextBox
        Me._NaiKakudo3_5 = New System.Windows.Forms.TextBox
        Me._NaiKakudo3_4 = New System.Windows.Forms.TextBox
        Me._NaiKakudo3_3 = New System.Windows.Forms.TextBox
        Me._NaiKakudo3_2 = New System.Windows.Forms.TextBox
        Me._HenNagasa3_5 = New System.Windows.Forms.TextBox
        Me._HenNagasa3_4 = New System.Windows.Forms.TextBox
        Me._HenNagasa3_3 = New System.Windows.Forms.TextBox
        Me._HenNagasa3_2 = New System.Windows.Forms.TextBox
        Me._NaiKakudo3_1 = New System.Windows.Forms.TextBox
        Me._HenNagasa3_1 = New System.Windows.Forms.TextBox
        Me.Size3 = New System.Windows.Forms.ComboBox
        Me.HenKazu3 = New System.Windows.Forms.TextBox
        Me.Honsu3 = New System.Windows.Forms.TextBox
        Me.IraiNo3 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me._Stopper3_5 = New System.Windows.Forms.Label
        Me._Stopper3_4 = New System.Windows.Forms.Label
        Me._Stopper3_3 = New System.Windows.Forms.Label
        Me._Stopper3_2 = New System.Windows.Forms.Label
        Me._MageKakudo3_5 = New System.Windows.Forms.Label
        Me._MageKakudo3_4 = New System.Windows.Forms.Label
        Me._MageKakudo3_3 = New System.Windows.Forms.Label
        Me._MageKakudo3_2 = New System.Windows.Forms.Label
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.Label41 = New System.Windows.Forms.Label
        Me.Label40 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label36 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me._MageKakudo3_1 = New System.Windows.Forms.Label
        Me._Stopper3_1 = New System.Windows.Forms.Label
        Me.SetudanNagasa3 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.SitenKei2 = New System.Windows.Forms.TextBox
        Me.IraiNo2 = New System.Windows.Forms.TextBox
        Me.Honsu2 = New System.Windows.Forms.TextBox
        Me.HenKazu2 = New System.Windows.Forms.TextBox
        Me.Size2 = New System.Windows.Forms.ComboBox
        Me._HenNagasa2_5 = New System.Windows.Forms.TextBox
        Me._NaiKakudo2_5 = New System.Windows.Forms.TextBox
        Me._HenNagasa2_4 = New System.Windows.Forms.TextBox
        Me._NaiKakudo2_4 = New System.Windows.Forms.TextBox
        Me._HenNagasa2_3 = New System.Windows.Forms.TextBox
        Me._NaiKakudo2_3 = New System.Windows.Forms.TextBox
        Me._HenNagasa2_2 = New System.Windows.Forms.TextBox
        Me._NaiKakudo2_2 = New System.Windows.Forms.TextBox
        Me._HenNagasa2_1 = New System.Windows.Forms.TextBox
        Me._NaiKakudo2_1 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.SetudanNagasa2 = New System.Windows.Forms.Label
        Me._Stopper2_5 = New System.Windows.Forms.Label
        Me._MageKakudo2_5 = New System.Windows.Forms.Label
        Me._Stopper2_4 = New System.Windows.Forms.Label
        Me._MageKakudo2_4 = New System.Windows.Forms.Label
        Me._Stopper2_3 = New System.Windows.Forms.Label
        Me._MageKakudo2_3 = New System.Windows.Forms.Label
        Me._Stopper2_2 = New System.Windows.Forms.Label
        Me._MageKakudo2_2 = New System.Windows.Forms.Label
        Me._Stopper2_1 = New System.Windows.Forms.Label
        Me._MageKakudo2_1 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.F6Command3 = New System.Windows.Forms.Button
        Me.Frame2 = New System.Windows.Forms.GroupBox
        Me.SitenKei1 = New System.Windows.Forms.TextBox
        Me._NaiKakudo1_5 = New System.Windows.Forms.TextBox
        Me._NaiKakudo1_4 = New System.Windows.Forms.TextBox
        Me._NaiKakudo1_3 = New System.Windows.Forms.TextBox
        Me._NaiKakudo1_2 = New System.Windows.Forms.TextBox
        Me._NaiKakudo1_1 = New System.Windows.Forms.TextBox
        Me._HenNagasa1_5 = New System.Windows.Forms.TextBox
        Me._HenNagasa1_4 = New System.Windows.Forms.TextBox
        Me._HenNagasa1_3 = New System.Windows.Forms.TextBox
        Me._HenNagasa1_2 = New System.Windows.Forms.TextBox
        Me._HenNagasa1_1 = New System.Windows.Forms.TextBox
        Me.Size1 = New System.Windows.Forms.ComboBox
        Me.HenKazu1 = New System.Windows.Forms.TextBox
        Me.Honsu1 = New System.Windows.Forms.TextBox
        Me.IraiNo1 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me._Stopper1_5 = New System.Windows.Forms.Label
        Me._Stopper1_4 = New System.Windows.Forms.Label
        Me._Stopper1_3 = New System.Windows.Forms.Label
        Me._Stopper1_2 = New System.Windows.Forms.Label
        Me._MageKakudo1_5 = New System.Windows.Forms.Label
        Me._MageKakudo1_4 = New System.Windows.Forms.Label
        Me._MageKakudo1_3 = New System.Windows.Forms.Label
        Me._MageKakudo1_2 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me._MageKakudo1_1 = New System.Windows.Forms.Label
        Me._Stopper1_1 = New System.Windows.Forms.Label
        Me.SetudanNagasa1 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.F6Command2 = New System.Windows.Forms.Button
        Me.F6Command1 = New System.Windows.Forms.Button
        Me.F6Command4 = New System.Windows.Forms.Button
        Me.HenNagasa1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.HenNagasa2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.HenNagasa3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.MageKakudo1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MageKakudo2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.MageKakudo3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.NaiKakudo1 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.NaiKakudo2 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.NaiKakudo3 = New Microsoft.VisualBasic.Compatibility.VB6.TextBoxArray(Me.components)
        Me.Stopper1 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Stopper2 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Stopper3 = New Microsoft.VisualBasic.Compatibility.VB6.LabelArray(Me.components)
        Me.Frame3.SuspendLayout()
        Me.Frame1.SuspendLayout()
        Me.Frame2.SuspendLayout()
        CType(Me.HenNagasa1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HenNagasa2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HenNagasa3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MageKakudo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MageKakudo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MageKakudo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NaiKakudo1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NaiKakudo2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NaiKakudo3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stopper1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stopper2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Stopper3, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Frame3
        '
        Me.Frame3.BackColor = System.Drawing.SystemColors.Control
        Me.Frame3.Controls.Add(Me.SitenKei3)
        Me.Frame3.Controls.Add(Me._NaiKakudo3_5)
        Me.Frame3.Controls.Add(Me._NaiKakudo3_4)
        Me.Frame3.Controls.Add(Me._NaiKakudo3_3)
        Me.Frame3.Controls.Add(Me._NaiKakudo3_2)
        Me.Frame3.Controls.Add(Me._HenNagasa3_5)
        Me.Frame3.Controls.Add(Me._HenNagasa3_4)
        Me.Frame3.Controls.Add(Me._HenNagasa3_3)
        Me.Frame3.Controls.Add(Me._HenNagasa3_2)
        Me.Frame3.Controls.Add(Me._NaiKakudo3_1)
        Me.Frame3.Controls.Add(Me._HenNagasa3_1)
        Me.Frame3.Controls.Add(Me.Size3)
        Me.Frame3.Controls.Add(Me.HenKazu3)
        Me.Frame3.Controls.Add(Me.Honsu3)
        Me.Frame3.Controls.Add(Me.IraiNo3)
        Me.Frame3.Controls.Add(Me.Label45)
        Me.Frame3.Controls.Add(Me._Stopper3_5)
        Me.Frame3.Controls.Add(Me._Stopper3_4)
        Me.Frame3.Controls.Add(Me._Stopper3_3)
        Me.Frame3.Controls.Add(Me._Stopper3_2)
        Me.Frame3.Controls.Add(Me._MageKakudo3_5)
        Me.Frame3.Controls.Add(Me._MageKakudo3_4)
        Me.Frame3.Controls.Add(Me._MageKakudo3_3)
        Me.Frame3.Controls.Add(Me._MageKakudo3_2)
        Me.Frame3.Controls.Add(Me.Label43)
        Me.Frame3.Controls.Add(Me.Label42)
        Me.Frame3.Controls.Add(Me.Label41)
        Me.Frame3.Controls.Add(Me.Label40)
        Me.Frame3.Controls.Add(Me.Label39)
        Me.Frame3.Controls.Add(Me.Label38)
        Me.Frame3.Controls.Add(Me.Label37)
        Me.Frame3.Controls.Add(Me.Label36)
        Me.Frame3.Controls.Add(Me.Label35)
        Me.Frame3.Controls.Add(Me._MageKakudo3_1)
        Me.Frame3.Controls.Add(Me._Stopper3_1)
        Me.Frame3.Controls.Add(Me.SetudanNagasa3)
        Me.Frame3.Controls.Add(Me.Label33)
        Me.Frame3.Controls.Add(Me.Label32)
        Me.Frame3.Controls.Add(Me.Label31)
        Me.Frame3.Controls.Add(Me.Label30)
        Me.Frame3.Controls.Add(Me.Label24)
        Me.Frame3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Frame3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame3.Location = New System.Drawing.Point(24, 402)
        Me.Frame3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Frame3.Name = "Frame3"
        Me.Frame3.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame3.Size = New System.Drawing.Size(433, 195)
        Me.Frame3.TabIndex = 31
        Me.Frame3.TabStop = False
        '
        'SitenKei3
        '
        Me.SitenKei3.AcceptsReturn = True
        Me.SitenKei3.BackColor = System.Drawing.SystemColors.Window
        Me.SitenKei3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SitenKei3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SitenKei3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SitenKei3.Location = New System.Drawing.Point(152, 34)
        Me.SitenKei3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SitenKei3.MaxLength = 0
        Me.SitenKei3.Name = "SitenKei3"
        Me.SitenKei3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SitenKei3.Size = New System.Drawing.Size(57, 26)
        Me.SitenKei3.TabIndex = 33
        Me.SitenKei3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo3_5
        '
        Me._NaiKakudo3_5.AcceptsReturn = True
        Me._NaiKakudo3_5.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo3_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo3_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo3_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo3.SetIndex(Me._NaiKakudo3_5, CType(5, Short))
        Me._NaiKakudo3_5.Location = New System.Drawing.Point(120, 167)
        Me._NaiKakudo3_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo3_5.MaxLength = 0
        Me._NaiKakudo3_5.Name = "_NaiKakudo3_5"
        Me._NaiKakudo3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo3_5.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo3_5.TabIndex = 45
        Me._NaiKakudo3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo3_4
        '
        Me._NaiKakudo3_4.AcceptsReturn = True
        Me._NaiKakudo3_4.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo3_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo3_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo3_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo3.SetIndex(Me._NaiKakudo3_4, CType(4, Short))
        Me._NaiKakudo3_4.Location = New System.Drawing.Point(120, 145)
        Me._NaiKakudo3_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo3_4.MaxLength = 0
        Me._NaiKakudo3_4.Name = "_NaiKakudo3_4"
        Me._NaiKakudo3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo3_4.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo3_4.TabIndex = 43
        Me._NaiKakudo3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo3_3
        '
        Me._NaiKakudo3_3.AcceptsReturn = True
        Me._NaiKakudo3_3.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo3_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo3_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo3_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo3.SetIndex(Me._NaiKakudo3_3, CType(3, Short))
        Me._NaiKakudo3_3.Location = New System.Drawing.Point(120, 125)
        Me._NaiKakudo3_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo3_3.MaxLength = 0
        Me._NaiKakudo3_3.Name = "_NaiKakudo3_3"
        Me._NaiKakudo3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo3_3.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo3_3.TabIndex = 41
        Me._NaiKakudo3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo3_2
        '
        Me._NaiKakudo3_2.AcceptsReturn = True
        Me._NaiKakudo3_2.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo3_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo3.SetIndex(Me._NaiKakudo3_2, CType(2, Short))
        Me._NaiKakudo3_2.Location = New System.Drawing.Point(120, 104)
        Me._NaiKakudo3_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo3_2.MaxLength = 0
        Me._NaiKakudo3_2.Name = "_NaiKakudo3_2"
        Me._NaiKakudo3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo3_2.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo3_2.TabIndex = 39
        Me._NaiKakudo3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa3_5
        '
        Me._HenNagasa3_5.AcceptsReturn = True
        Me._HenNagasa3_5.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa3_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa3_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa3_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa3.SetIndex(Me._HenNagasa3_5, CType(5, Short))
        Me._HenNagasa3_5.Location = New System.Drawing.Point(48, 167)
        Me._HenNagasa3_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa3_5.MaxLength = 0
        Me._HenNagasa3_5.Name = "_HenNagasa3_5"
        Me._HenNagasa3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa3_5.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa3_5.TabIndex = 44
        Me._HenNagasa3_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa3_4
        '
        Me._HenNagasa3_4.AcceptsReturn = True
        Me._HenNagasa3_4.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa3_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa3_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa3_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa3.SetIndex(Me._HenNagasa3_4, CType(4, Short))
        Me._HenNagasa3_4.Location = New System.Drawing.Point(48, 145)
        Me._HenNagasa3_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa3_4.MaxLength = 0
        Me._HenNagasa3_4.Name = "_HenNagasa3_4"
        Me._HenNagasa3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa3_4.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa3_4.TabIndex = 42
        Me._HenNagasa3_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa3_3
        '
        Me._HenNagasa3_3.AcceptsReturn = True
        Me._HenNagasa3_3.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa3_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa3_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa3_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa3.SetIndex(Me._HenNagasa3_3, CType(3, Short))
        Me._HenNagasa3_3.Location = New System.Drawing.Point(48, 125)
        Me._HenNagasa3_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa3_3.MaxLength = 0
        Me._HenNagasa3_3.Name = "_HenNagasa3_3"
        Me._HenNagasa3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa3_3.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa3_3.TabIndex = 40
        Me._HenNagasa3_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa3_2
        '
        Me._HenNagasa3_2.AcceptsReturn = True
        Me._HenNagasa3_2.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa3_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa3_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa3_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa3.SetIndex(Me._HenNagasa3_2, CType(2, Short))
        Me._HenNagasa3_2.Location = New System.Drawing.Point(48, 104)
        Me._HenNagasa3_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa3_2.MaxLength = 0
        Me._HenNagasa3_2.Name = "_HenNagasa3_2"
        Me._HenNagasa3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa3_2.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa3_2.TabIndex = 38
        Me._HenNagasa3_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo3_1
        '
        Me._NaiKakudo3_1.AcceptsReturn = True
        Me._NaiKakudo3_1.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo3_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo3.SetIndex(Me._NaiKakudo3_1, CType(1, Short))
        Me._NaiKakudo3_1.Location = New System.Drawing.Point(120, 83)
        Me._NaiKakudo3_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo3_1.MaxLength = 0
        Me._NaiKakudo3_1.Name = "_NaiKakudo3_1"
        Me._NaiKakudo3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo3_1.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo3_1.TabIndex = 37
        Me._NaiKakudo3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa3_1
        '
        Me._HenNagasa3_1.AcceptsReturn = True
        Me._HenNagasa3_1.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa3_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa3_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa3_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa3.SetIndex(Me._HenNagasa3_1, CType(1, Short))
        Me._HenNagasa3_1.Location = New System.Drawing.Point(48, 83)
        Me._HenNagasa3_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa3_1.MaxLength = 0
        Me._HenNagasa3_1.Name = "_HenNagasa3_1"
        Me._HenNagasa3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa3_1.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa3_1.TabIndex = 36
        Me._HenNagasa3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Size3
        '
        Me.Size3.BackColor = System.Drawing.SystemColors.Window
        Me.Size3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Size3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Size3.Items.AddRange(New Object() {"D10", "D13", "D16", "P6", "D8"})
        Me.Size3.Location = New System.Drawing.Point(80, 34)
        Me.Size3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Size3.Name = "Size3"
        Me.Size3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size3.Size = New System.Drawing.Size(65, 27)
        Me.Size3.TabIndex = 32
        '
        'HenKazu3
        '
        Me.HenKazu3.AcceptsReturn = True
        Me.HenKazu3.BackColor = System.Drawing.SystemColors.Window
        Me.HenKazu3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HenKazu3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HenKazu3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenKazu3.Location = New System.Drawing.Point(288, 34)
        Me.HenKazu3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.HenKazu3.MaxLength = 0
        Me.HenKazu3.Name = "HenKazu3"
        Me.HenKazu3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HenKazu3.Size = New System.Drawing.Size(33, 26)
        Me.HenKazu3.TabIndex = 35
        Me.HenKazu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Honsu3
        '
        Me.Honsu3.AcceptsReturn = True
        Me.Honsu3.BackColor = System.Drawing.SystemColors.Window
        Me.Honsu3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Honsu3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Honsu3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Honsu3.Location = New System.Drawing.Point(224, 34)
        Me.Honsu3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Honsu3.MaxLength = 0
        Me.Honsu3.Name = "Honsu3"
        Me.Honsu3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Honsu3.Size = New System.Drawing.Size(57, 26)
        Me.Honsu3.TabIndex = 34
        Me.Honsu3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IraiNo3
        '
        Me.IraiNo3.AcceptsReturn = True
        Me.IraiNo3.BackColor = System.Drawing.Color.White
        Me.IraiNo3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IraiNo3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IraiNo3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IraiNo3.Location = New System.Drawing.Point(16, 34)
        Me.IraiNo3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.IraiNo3.MaxLength = 0
        Me.IraiNo3.Name = "IraiNo3"
        Me.IraiNo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IraiNo3.Size = New System.Drawing.Size(57, 26)
        Me.IraiNo3.TabIndex = 31
        Me.IraiNo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.SystemColors.Control
        Me.Label45.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label45.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(160, 14)
        Me.Label45.Name = "Label45"
        Me.Label45.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label45.Size = New System.Drawing.Size(49, 21)
        Me.Label45.TabIndex = 129
        Me.Label45.Text = "支点径"
        '
        '_Stopper3_5
        '
        Me._Stopper3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper3_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper3_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper3.SetIndex(Me._Stopper3_5, CType(5, Short))
        Me._Stopper3_5.Location = New System.Drawing.Point(280, 167)
        Me._Stopper3_5.Name = "_Stopper3_5"
        Me._Stopper3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper3_5.Size = New System.Drawing.Size(81, 21)
        Me._Stopper3_5.TabIndex = 108
        Me._Stopper3_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper3_4
        '
        Me._Stopper3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper3_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper3_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper3.SetIndex(Me._Stopper3_4, CType(4, Short))
        Me._Stopper3_4.Location = New System.Drawing.Point(280, 145)
        Me._Stopper3_4.Name = "_Stopper3_4"
        Me._Stopper3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper3_4.Size = New System.Drawing.Size(81, 21)
        Me._Stopper3_4.TabIndex = 110
        Me._Stopper3_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper3_3
        '
        Me._Stopper3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper3_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper3_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper3.SetIndex(Me._Stopper3_3, CType(3, Short))
        Me._Stopper3_3.Location = New System.Drawing.Point(280, 125)
        Me._Stopper3_3.Name = "_Stopper3_3"
        Me._Stopper3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper3_3.Size = New System.Drawing.Size(81, 21)
        Me._Stopper3_3.TabIndex = 112
        Me._Stopper3_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper3_2
        '
        Me._Stopper3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper3_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper3_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper3.SetIndex(Me._Stopper3_2, CType(2, Short))
        Me._Stopper3_2.Location = New System.Drawing.Point(280, 104)
        Me._Stopper3_2.Name = "_Stopper3_2"
        Me._Stopper3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper3_2.Size = New System.Drawing.Size(81, 21)
        Me._Stopper3_2.TabIndex = 114
        Me._Stopper3_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo3_5
        '
        Me._MageKakudo3_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo3_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo3_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo3_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo3_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo3.SetIndex(Me._MageKakudo3_5, CType(5, Short))
        Me._MageKakudo3_5.Location = New System.Drawing.Point(200, 167)
        Me._MageKakudo3_5.Name = "_MageKakudo3_5"
        Me._MageKakudo3_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo3_5.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo3_5.TabIndex = 109
        Me._MageKakudo3_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo3_4
        '
        Me._MageKakudo3_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo3_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo3_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo3_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo3_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo3.SetIndex(Me._MageKakudo3_4, CType(4, Short))
        Me._MageKakudo3_4.Location = New System.Drawing.Point(200, 145)
        Me._MageKakudo3_4.Name = "_MageKakudo3_4"
        Me._MageKakudo3_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo3_4.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo3_4.TabIndex = 111
        Me._MageKakudo3_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo3_3
        '
        Me._MageKakudo3_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo3_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo3_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo3_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo3_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo3.SetIndex(Me._MageKakudo3_3, CType(3, Short))
        Me._MageKakudo3_3.Location = New System.Drawing.Point(200, 125)
        Me._MageKakudo3_3.Name = "_MageKakudo3_3"
        Me._MageKakudo3_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo3_3.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo3_3.TabIndex = 113
        Me._MageKakudo3_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo3_2
        '
        Me._MageKakudo3_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo3_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo3_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo3_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo3_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo3.SetIndex(Me._MageKakudo3_2, CType(2, Short))
        Me._MageKakudo3_2.Location = New System.Drawing.Point(200, 104)
        Me._MageKakudo3_2.Name = "_MageKakudo3_2"
        Me._MageKakudo3_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo3_2.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo3_2.TabIndex = 115
        Me._MageKakudo3_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.SystemColors.Control
        Me.Label43.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label43.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(24, 174)
        Me.Label43.Name = "Label43"
        Me.Label43.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label43.Size = New System.Drawing.Size(25, 15)
        Me.Label43.TabIndex = 126
        Me.Label43.Text = "５．"
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.SystemColors.Control
        Me.Label42.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label42.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label42.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label42.Location = New System.Drawing.Point(24, 152)
        Me.Label42.Name = "Label42"
        Me.Label42.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label42.Size = New System.Drawing.Size(25, 15)
        Me.Label42.TabIndex = 125
        Me.Label42.Text = "４．"
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.SystemColors.Control
        Me.Label41.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label41.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(24, 132)
        Me.Label41.Name = "Label41"
        Me.Label41.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label41.Size = New System.Drawing.Size(25, 15)
        Me.Label41.TabIndex = 124
        Me.Label41.Text = "３．"
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.SystemColors.Control
        Me.Label40.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label40.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(24, 111)
        Me.Label40.Name = "Label40"
        Me.Label40.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label40.Size = New System.Drawing.Size(25, 15)
        Me.Label40.TabIndex = 123
        Me.Label40.Text = "２．"
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.SystemColors.Control
        Me.Label39.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label39.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(24, 90)
        Me.Label39.Name = "Label39"
        Me.Label39.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label39.Size = New System.Drawing.Size(25, 15)
        Me.Label39.TabIndex = 122
        Me.Label39.Text = "１．"
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.SystemColors.Control
        Me.Label38.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label38.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label38.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label38.Location = New System.Drawing.Point(128, 63)
        Me.Label38.Name = "Label38"
        Me.Label38.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label38.Size = New System.Drawing.Size(57, 15)
        Me.Label38.TabIndex = 121
        Me.Label38.Text = "内角度"
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.SystemColors.Control
        Me.Label37.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label37.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(200, 63)
        Me.Label37.Name = "Label37"
        Me.Label37.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label37.Size = New System.Drawing.Size(65, 15)
        Me.Label37.TabIndex = 120
        Me.Label37.Text = "曲げ角度"
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.SystemColors.Control
        Me.Label36.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label36.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(283, 63)
        Me.Label36.Name = "Label36"
        Me.Label36.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label36.Size = New System.Drawing.Size(89, 15)
        Me.Label36.TabIndex = 119
        Me.Label36.Text = "ストッパ位置"
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.SystemColors.Control
        Me.Label35.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label35.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label35.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label35.Location = New System.Drawing.Point(52, 63)
        Me.Label35.Name = "Label35"
        Me.Label35.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label35.Size = New System.Drawing.Size(65, 15)
        Me.Label35.TabIndex = 118
        Me.Label35.Text = "辺の長さ"
        '
        '_MageKakudo3_1
        '
        Me._MageKakudo3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo3_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo3.SetIndex(Me._MageKakudo3_1, CType(1, Short))
        Me._MageKakudo3_1.Location = New System.Drawing.Point(200, 83)
        Me._MageKakudo3_1.Name = "_MageKakudo3_1"
        Me._MageKakudo3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo3_1.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo3_1.TabIndex = 117
        Me._MageKakudo3_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper3_1
        '
        Me._Stopper3_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper3_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper3_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper3_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper3_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper3.SetIndex(Me._Stopper3_1, CType(1, Short))
        Me._Stopper3_1.Location = New System.Drawing.Point(280, 83)
        Me._Stopper3_1.Name = "_Stopper3_1"
        Me._Stopper3_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper3_1.Size = New System.Drawing.Size(81, 21)
        Me._Stopper3_1.TabIndex = 116
        Me._Stopper3_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SetudanNagasa3
        '
        Me.SetudanNagasa3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SetudanNagasa3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SetudanNagasa3.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetudanNagasa3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetudanNagasa3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetudanNagasa3.Location = New System.Drawing.Point(328, 34)
        Me.SetudanNagasa3.Name = "SetudanNagasa3"
        Me.SetudanNagasa3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetudanNagasa3.Size = New System.Drawing.Size(89, 23)
        Me.SetudanNagasa3.TabIndex = 107
        Me.SetudanNagasa3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.SystemColors.Control
        Me.Label33.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label33.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(349, 14)
        Me.Label33.Name = "Label33"
        Me.Label33.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label33.Size = New System.Drawing.Size(65, 15)
        Me.Label33.TabIndex = 106
        Me.Label33.Text = "切断長さ"
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.SystemColors.Control
        Me.Label32.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label32.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(280, 14)
        Me.Label32.Name = "Label32"
        Me.Label32.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label32.Size = New System.Drawing.Size(49, 15)
        Me.Label32.TabIndex = 105
        Me.Label32.Text = "辺の数"
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.SystemColors.Control
        Me.Label31.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label31.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(240, 14)
        Me.Label31.Name = "Label31"
        Me.Label31.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label31.Size = New System.Drawing.Size(41, 15)
        Me.Label31.TabIndex = 104
        Me.Label31.Text = "本数"
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.SystemColors.Control
        Me.Label30.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label30.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(88, 14)
        Me.Label30.Name = "Label30"
        Me.Label30.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label30.Size = New System.Drawing.Size(57, 15)
        Me.Label30.TabIndex = 103
        Me.Label30.Text = "サイズ"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.SystemColors.Control
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(20, 14)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(65, 15)
        Me.Label24.TabIndex = 102
        Me.Label24.Text = "依頼№"
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.SitenKei2)
        Me.Frame1.Controls.Add(Me.IraiNo2)
        Me.Frame1.Controls.Add(Me.Honsu2)
        Me.Frame1.Controls.Add(Me.HenKazu2)
        Me.Frame1.Controls.Add(Me.Size2)
        Me.Frame1.Controls.Add(Me._HenNagasa2_5)
        Me.Frame1.Controls.Add(Me._NaiKakudo2_5)
        Me.Frame1.Controls.Add(Me._HenNagasa2_4)
        Me.Frame1.Controls.Add(Me._NaiKakudo2_4)
        Me.Frame1.Controls.Add(Me._HenNagasa2_3)
        Me.Frame1.Controls.Add(Me._NaiKakudo2_3)
        Me.Frame1.Controls.Add(Me._HenNagasa2_2)
        Me.Frame1.Controls.Add(Me._NaiKakudo2_2)
        Me.Frame1.Controls.Add(Me._HenNagasa2_1)
        Me.Frame1.Controls.Add(Me._NaiKakudo2_1)
        Me.Frame1.Controls.Add(Me.Label44)
        Me.Frame1.Controls.Add(Me.Label29)
        Me.Frame1.Controls.Add(Me.Label28)
        Me.Frame1.Controls.Add(Me.Label27)
        Me.Frame1.Controls.Add(Me.Label26)
        Me.Frame1.Controls.Add(Me.Label25)
        Me.Frame1.Controls.Add(Me.SetudanNagasa2)
        Me.Frame1.Controls.Add(Me._Stopper2_5)
        Me.Frame1.Controls.Add(Me._MageKakudo2_5)
        Me.Frame1.Controls.Add(Me._Stopper2_4)
        Me.Frame1.Controls.Add(Me._MageKakudo2_4)
        Me.Frame1.Controls.Add(Me._Stopper2_3)
        Me.Frame1.Controls.Add(Me._MageKakudo2_3)
        Me.Frame1.Controls.Add(Me._Stopper2_2)
        Me.Frame1.Controls.Add(Me._MageKakudo2_2)
        Me.Frame1.Controls.Add(Me._Stopper2_1)
        Me.Frame1.Controls.Add(Me._MageKakudo2_1)
        Me.Frame1.Controls.Add(Me.Label23)
        Me.Frame1.Controls.Add(Me.Label22)
        Me.Frame1.Controls.Add(Me.Label21)
        Me.Frame1.Controls.Add(Me.Label20)
        Me.Frame1.Controls.Add(Me.Label19)
        Me.Frame1.Controls.Add(Me.Label18)
        Me.Frame1.Controls.Add(Me.Label17)
        Me.Frame1.Controls.Add(Me.Label16)
        Me.Frame1.Controls.Add(Me.Label15)
        Me.Frame1.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(24, 201)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(433, 195)
        Me.Frame1.TabIndex = 16
        Me.Frame1.TabStop = False
        '
        'SitenKei2
        '
        Me.SitenKei2.AcceptsReturn = True
        Me.SitenKei2.BackColor = System.Drawing.SystemColors.Window
        Me.SitenKei2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SitenKei2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SitenKei2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SitenKei2.Location = New System.Drawing.Point(152, 34)
        Me.SitenKei2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SitenKei2.MaxLength = 0
        Me.SitenKei2.Name = "SitenKei2"
        Me.SitenKei2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SitenKei2.Size = New System.Drawing.Size(57, 26)
        Me.SitenKei2.TabIndex = 18
        Me.SitenKei2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IraiNo2
        '
        Me.IraiNo2.AcceptsReturn = True
        Me.IraiNo2.BackColor = System.Drawing.Color.White
        Me.IraiNo2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IraiNo2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IraiNo2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IraiNo2.Location = New System.Drawing.Point(16, 34)
        Me.IraiNo2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.IraiNo2.MaxLength = 0
        Me.IraiNo2.Name = "IraiNo2"
        Me.IraiNo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IraiNo2.Size = New System.Drawing.Size(57, 26)
        Me.IraiNo2.TabIndex = 16
        Me.IraiNo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Honsu2
        '
        Me.Honsu2.AcceptsReturn = True
        Me.Honsu2.BackColor = System.Drawing.SystemColors.Window
        Me.Honsu2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Honsu2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Honsu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Honsu2.Location = New System.Drawing.Point(224, 34)
        Me.Honsu2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Honsu2.MaxLength = 0
        Me.Honsu2.Name = "Honsu2"
        Me.Honsu2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Honsu2.Size = New System.Drawing.Size(57, 26)
        Me.Honsu2.TabIndex = 19
        Me.Honsu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'HenKazu2
        '
        Me.HenKazu2.AcceptsReturn = True
        Me.HenKazu2.BackColor = System.Drawing.SystemColors.Window
        Me.HenKazu2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HenKazu2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HenKazu2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenKazu2.Location = New System.Drawing.Point(288, 34)
        Me.HenKazu2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.HenKazu2.MaxLength = 0
        Me.HenKazu2.Name = "HenKazu2"
        Me.HenKazu2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HenKazu2.Size = New System.Drawing.Size(33, 26)
        Me.HenKazu2.TabIndex = 20
        Me.HenKazu2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Size2
        '
        Me.Size2.BackColor = System.Drawing.SystemColors.Window
        Me.Size2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Size2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Size2.Items.AddRange(New Object() {"D10", "D13", "D16", "P6", "D8"})
        Me.Size2.Location = New System.Drawing.Point(80, 34)
        Me.Size2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Size2.Name = "Size2"
        Me.Size2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size2.Size = New System.Drawing.Size(65, 27)
        Me.Size2.TabIndex = 17
        '
        '_HenNagasa2_5
        '
        Me._HenNagasa2_5.AcceptsReturn = True
        Me._HenNagasa2_5.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa2_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa2.SetIndex(Me._HenNagasa2_5, CType(5, Short))
        Me._HenNagasa2_5.Location = New System.Drawing.Point(48, 167)
        Me._HenNagasa2_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa2_5.MaxLength = 0
        Me._HenNagasa2_5.Name = "_HenNagasa2_5"
        Me._HenNagasa2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa2_5.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa2_5.TabIndex = 29
        Me._HenNagasa2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo2_5
        '
        Me._NaiKakudo2_5.AcceptsReturn = True
        Me._NaiKakudo2_5.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo2_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo2_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo2_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo2.SetIndex(Me._NaiKakudo2_5, CType(5, Short))
        Me._NaiKakudo2_5.Location = New System.Drawing.Point(120, 167)
        Me._NaiKakudo2_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo2_5.MaxLength = 0
        Me._NaiKakudo2_5.Name = "_NaiKakudo2_5"
        Me._NaiKakudo2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo2_5.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo2_5.TabIndex = 30
        Me._NaiKakudo2_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa2_4
        '
        Me._HenNagasa2_4.AcceptsReturn = True
        Me._HenNagasa2_4.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa2_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa2.SetIndex(Me._HenNagasa2_4, CType(4, Short))
        Me._HenNagasa2_4.Location = New System.Drawing.Point(48, 145)
        Me._HenNagasa2_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa2_4.MaxLength = 0
        Me._HenNagasa2_4.Name = "_HenNagasa2_4"
        Me._HenNagasa2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa2_4.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa2_4.TabIndex = 27
        Me._HenNagasa2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo2_4
        '
        Me._NaiKakudo2_4.AcceptsReturn = True
        Me._NaiKakudo2_4.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo2_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo2_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo2_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo2.SetIndex(Me._NaiKakudo2_4, CType(4, Short))
        Me._NaiKakudo2_4.Location = New System.Drawing.Point(120, 145)
        Me._NaiKakudo2_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo2_4.MaxLength = 0
        Me._NaiKakudo2_4.Name = "_NaiKakudo2_4"
        Me._NaiKakudo2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo2_4.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo2_4.TabIndex = 28
        Me._NaiKakudo2_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa2_3
        '
        Me._HenNagasa2_3.AcceptsReturn = True
        Me._HenNagasa2_3.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa2_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa2.SetIndex(Me._HenNagasa2_3, CType(3, Short))
        Me._HenNagasa2_3.Location = New System.Drawing.Point(48, 125)
        Me._HenNagasa2_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa2_3.MaxLength = 0
        Me._HenNagasa2_3.Name = "_HenNagasa2_3"
        Me._HenNagasa2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa2_3.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa2_3.TabIndex = 25
        Me._HenNagasa2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo2_3
        '
        Me._NaiKakudo2_3.AcceptsReturn = True
        Me._NaiKakudo2_3.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo2_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo2_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo2_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo2.SetIndex(Me._NaiKakudo2_3, CType(3, Short))
        Me._NaiKakudo2_3.Location = New System.Drawing.Point(120, 125)
        Me._NaiKakudo2_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo2_3.MaxLength = 0
        Me._NaiKakudo2_3.Name = "_NaiKakudo2_3"
        Me._NaiKakudo2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo2_3.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo2_3.TabIndex = 26
        Me._NaiKakudo2_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa2_2
        '
        Me._HenNagasa2_2.AcceptsReturn = True
        Me._HenNagasa2_2.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa2_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa2.SetIndex(Me._HenNagasa2_2, CType(2, Short))
        Me._HenNagasa2_2.Location = New System.Drawing.Point(48, 104)
        Me._HenNagasa2_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa2_2.MaxLength = 0
        Me._HenNagasa2_2.Name = "_HenNagasa2_2"
        Me._HenNagasa2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa2_2.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa2_2.TabIndex = 23
        Me._HenNagasa2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo2_2
        '
        Me._NaiKakudo2_2.AcceptsReturn = True
        Me._NaiKakudo2_2.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo2_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo2_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo2_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo2.SetIndex(Me._NaiKakudo2_2, CType(2, Short))
        Me._NaiKakudo2_2.Location = New System.Drawing.Point(120, 104)
        Me._NaiKakudo2_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo2_2.MaxLength = 0
        Me._NaiKakudo2_2.Name = "_NaiKakudo2_2"
        Me._NaiKakudo2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo2_2.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo2_2.TabIndex = 24
        Me._NaiKakudo2_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa2_1
        '
        Me._HenNagasa2_1.AcceptsReturn = True
        Me._HenNagasa2_1.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa2_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa2.SetIndex(Me._HenNagasa2_1, CType(1, Short))
        Me._HenNagasa2_1.Location = New System.Drawing.Point(48, 83)
        Me._HenNagasa2_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa2_1.MaxLength = 0
        Me._HenNagasa2_1.Name = "_HenNagasa2_1"
        Me._HenNagasa2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa2_1.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa2_1.TabIndex = 21
        Me._HenNagasa2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo2_1
        '
        Me._NaiKakudo2_1.AcceptsReturn = True
        Me._NaiKakudo2_1.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo2_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo2_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo2_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo2.SetIndex(Me._NaiKakudo2_1, CType(1, Short))
        Me._NaiKakudo2_1.Location = New System.Drawing.Point(120, 83)
        Me._NaiKakudo2_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo2_1.MaxLength = 0
        Me._NaiKakudo2_1.Name = "_NaiKakudo2_1"
        Me._NaiKakudo2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo2_1.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo2_1.TabIndex = 22
        Me._NaiKakudo2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.SystemColors.Control
        Me.Label44.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label44.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(160, 14)
        Me.Label44.Name = "Label44"
        Me.Label44.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label44.Size = New System.Drawing.Size(49, 21)
        Me.Label44.TabIndex = 128
        Me.Label44.Text = "支点径"
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.SystemColors.Control
        Me.Label29.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label29.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(20, 14)
        Me.Label29.Name = "Label29"
        Me.Label29.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label29.Size = New System.Drawing.Size(65, 15)
        Me.Label29.TabIndex = 100
        Me.Label29.Text = "依頼№"
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.SystemColors.Control
        Me.Label28.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label28.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(88, 14)
        Me.Label28.Name = "Label28"
        Me.Label28.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label28.Size = New System.Drawing.Size(57, 15)
        Me.Label28.TabIndex = 99
        Me.Label28.Text = "サイズ"
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.SystemColors.Control
        Me.Label27.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label27.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(240, 14)
        Me.Label27.Name = "Label27"
        Me.Label27.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label27.Size = New System.Drawing.Size(41, 15)
        Me.Label27.TabIndex = 98
        Me.Label27.Text = "本数"
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.SystemColors.Control
        Me.Label26.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label26.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(280, 14)
        Me.Label26.Name = "Label26"
        Me.Label26.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label26.Size = New System.Drawing.Size(49, 15)
        Me.Label26.TabIndex = 97
        Me.Label26.Text = "辺の数"
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.SystemColors.Control
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(347, 14)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(65, 15)
        Me.Label25.TabIndex = 96
        Me.Label25.Text = "切断長さ"
        '
        'SetudanNagasa2
        '
        Me.SetudanNagasa2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SetudanNagasa2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SetudanNagasa2.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetudanNagasa2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetudanNagasa2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetudanNagasa2.Location = New System.Drawing.Point(328, 34)
        Me.SetudanNagasa2.Name = "SetudanNagasa2"
        Me.SetudanNagasa2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetudanNagasa2.Size = New System.Drawing.Size(89, 23)
        Me.SetudanNagasa2.TabIndex = 95
        Me.SetudanNagasa2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper2_5
        '
        Me._Stopper2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper2_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper2_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper2.SetIndex(Me._Stopper2_5, CType(5, Short))
        Me._Stopper2_5.Location = New System.Drawing.Point(280, 167)
        Me._Stopper2_5.Name = "_Stopper2_5"
        Me._Stopper2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper2_5.Size = New System.Drawing.Size(81, 21)
        Me._Stopper2_5.TabIndex = 94
        Me._Stopper2_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo2_5
        '
        Me._MageKakudo2_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo2_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo2_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo2_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo2_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo2.SetIndex(Me._MageKakudo2_5, CType(5, Short))
        Me._MageKakudo2_5.Location = New System.Drawing.Point(200, 167)
        Me._MageKakudo2_5.Name = "_MageKakudo2_5"
        Me._MageKakudo2_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo2_5.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo2_5.TabIndex = 93
        Me._MageKakudo2_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper2_4
        '
        Me._Stopper2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper2_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper2.SetIndex(Me._Stopper2_4, CType(4, Short))
        Me._Stopper2_4.Location = New System.Drawing.Point(280, 145)
        Me._Stopper2_4.Name = "_Stopper2_4"
        Me._Stopper2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper2_4.Size = New System.Drawing.Size(81, 21)
        Me._Stopper2_4.TabIndex = 92
        Me._Stopper2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo2_4
        '
        Me._MageKakudo2_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo2_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo2_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo2_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo2_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo2.SetIndex(Me._MageKakudo2_4, CType(4, Short))
        Me._MageKakudo2_4.Location = New System.Drawing.Point(200, 145)
        Me._MageKakudo2_4.Name = "_MageKakudo2_4"
        Me._MageKakudo2_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo2_4.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo2_4.TabIndex = 91
        Me._MageKakudo2_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper2_3
        '
        Me._Stopper2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper2_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper2.SetIndex(Me._Stopper2_3, CType(3, Short))
        Me._Stopper2_3.Location = New System.Drawing.Point(280, 125)
        Me._Stopper2_3.Name = "_Stopper2_3"
        Me._Stopper2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper2_3.Size = New System.Drawing.Size(81, 21)
        Me._Stopper2_3.TabIndex = 90
        Me._Stopper2_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo2_3
        '
        Me._MageKakudo2_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo2_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo2_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo2_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo2_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo2.SetIndex(Me._MageKakudo2_3, CType(3, Short))
        Me._MageKakudo2_3.Location = New System.Drawing.Point(200, 125)
        Me._MageKakudo2_3.Name = "_MageKakudo2_3"
        Me._MageKakudo2_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo2_3.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo2_3.TabIndex = 89
        Me._MageKakudo2_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper2_2
        '
        Me._Stopper2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper2_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper2.SetIndex(Me._Stopper2_2, CType(2, Short))
        Me._Stopper2_2.Location = New System.Drawing.Point(280, 104)
        Me._Stopper2_2.Name = "_Stopper2_2"
        Me._Stopper2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper2_2.Size = New System.Drawing.Size(81, 21)
        Me._Stopper2_2.TabIndex = 88
        Me._Stopper2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo2_2
        '
        Me._MageKakudo2_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo2_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo2_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo2_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo2_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo2.SetIndex(Me._MageKakudo2_2, CType(2, Short))
        Me._MageKakudo2_2.Location = New System.Drawing.Point(200, 104)
        Me._MageKakudo2_2.Name = "_MageKakudo2_2"
        Me._MageKakudo2_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo2_2.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo2_2.TabIndex = 87
        Me._MageKakudo2_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper2_1
        '
        Me._Stopper2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper2_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper2.SetIndex(Me._Stopper2_1, CType(1, Short))
        Me._Stopper2_1.Location = New System.Drawing.Point(280, 83)
        Me._Stopper2_1.Name = "_Stopper2_1"
        Me._Stopper2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper2_1.Size = New System.Drawing.Size(81, 21)
        Me._Stopper2_1.TabIndex = 86
        Me._Stopper2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo2_1
        '
        Me._MageKakudo2_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo2_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo2_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo2_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo2_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo2.SetIndex(Me._MageKakudo2_1, CType(1, Short))
        Me._MageKakudo2_1.Location = New System.Drawing.Point(200, 83)
        Me._MageKakudo2_1.Name = "_MageKakudo2_1"
        Me._MageKakudo2_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo2_1.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo2_1.TabIndex = 85
        Me._MageKakudo2_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.SystemColors.Control
        Me.Label23.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label23.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(52, 63)
        Me.Label23.Name = "Label23"
        Me.Label23.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label23.Size = New System.Drawing.Size(65, 15)
        Me.Label23.TabIndex = 84
        Me.Label23.Text = "辺の長さ"
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.SystemColors.Control
        Me.Label22.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label22.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(284, 63)
        Me.Label22.Name = "Label22"
        Me.Label22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label22.Size = New System.Drawing.Size(89, 15)
        Me.Label22.TabIndex = 83
        Me.Label22.Text = "ストッパ位置"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.SystemColors.Control
        Me.Label21.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(202, 63)
        Me.Label21.Name = "Label21"
        Me.Label21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label21.Size = New System.Drawing.Size(65, 15)
        Me.Label21.TabIndex = 82
        Me.Label21.Text = "曲げ角度"
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.SystemColors.Control
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(128, 63)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(57, 15)
        Me.Label20.TabIndex = 81
        Me.Label20.Text = "内角度"
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.SystemColors.Control
        Me.Label19.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label19.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label19.Location = New System.Drawing.Point(24, 90)
        Me.Label19.Name = "Label19"
        Me.Label19.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label19.Size = New System.Drawing.Size(25, 15)
        Me.Label19.TabIndex = 80
        Me.Label19.Text = "１．"
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.SystemColors.Control
        Me.Label18.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label18.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label18.Location = New System.Drawing.Point(24, 111)
        Me.Label18.Name = "Label18"
        Me.Label18.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label18.Size = New System.Drawing.Size(25, 15)
        Me.Label18.TabIndex = 79
        Me.Label18.Text = "２．"
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.SystemColors.Control
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(24, 132)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(25, 15)
        Me.Label17.TabIndex = 78
        Me.Label17.Text = "３．"
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.SystemColors.Control
        Me.Label16.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label16.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(24, 152)
        Me.Label16.Name = "Label16"
        Me.Label16.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label16.Size = New System.Drawing.Size(25, 15)
        Me.Label16.TabIndex = 77
        Me.Label16.Text = "４．"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.SystemColors.Control
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(24, 174)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(25, 15)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "５．"
        '
        'F6Command3
        '
        Me.F6Command3.BackColor = System.Drawing.SystemColors.Control
        Me.F6Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.F6Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F6Command3.Location = New System.Drawing.Point(248, 610)
        Me.F6Command3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.F6Command3.Name = "F6Command3"
        Me.F6Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F6Command3.Size = New System.Drawing.Size(97, 23)
        Me.F6Command3.TabIndex = 48
        Me.F6Command3.Text = "クリア"
        Me.F6Command3.UseVisualStyleBackColor = False
        '
        'Frame2
        '
        Me.Frame2.BackColor = System.Drawing.SystemColors.Control
        Me.Frame2.Controls.Add(Me.SitenKei1)
        Me.Frame2.Controls.Add(Me._NaiKakudo1_5)
        Me.Frame2.Controls.Add(Me._NaiKakudo1_4)
        Me.Frame2.Controls.Add(Me._NaiKakudo1_3)
        Me.Frame2.Controls.Add(Me._NaiKakudo1_2)
        Me.Frame2.Controls.Add(Me._NaiKakudo1_1)
        Me.Frame2.Controls.Add(Me._HenNagasa1_5)
        Me.Frame2.Controls.Add(Me._HenNagasa1_4)
        Me.Frame2.Controls.Add(Me._HenNagasa1_3)
        Me.Frame2.Controls.Add(Me._HenNagasa1_2)
        Me.Frame2.Controls.Add(Me._HenNagasa1_1)
        Me.Frame2.Controls.Add(Me.Size1)
        Me.Frame2.Controls.Add(Me.HenKazu1)
        Me.Frame2.Controls.Add(Me.Honsu1)
        Me.Frame2.Controls.Add(Me.IraiNo1)
        Me.Frame2.Controls.Add(Me.Label34)
        Me.Frame2.Controls.Add(Me._Stopper1_5)
        Me.Frame2.Controls.Add(Me._Stopper1_4)
        Me.Frame2.Controls.Add(Me._Stopper1_3)
        Me.Frame2.Controls.Add(Me._Stopper1_2)
        Me.Frame2.Controls.Add(Me._MageKakudo1_5)
        Me.Frame2.Controls.Add(Me._MageKakudo1_4)
        Me.Frame2.Controls.Add(Me._MageKakudo1_3)
        Me.Frame2.Controls.Add(Me._MageKakudo1_2)
        Me.Frame2.Controls.Add(Me.Label14)
        Me.Frame2.Controls.Add(Me.Label13)
        Me.Frame2.Controls.Add(Me.Label12)
        Me.Frame2.Controls.Add(Me.Label11)
        Me.Frame2.Controls.Add(Me.Label10)
        Me.Frame2.Controls.Add(Me.Label2)
        Me.Frame2.Controls.Add(Me.Label4)
        Me.Frame2.Controls.Add(Me.Label5)
        Me.Frame2.Controls.Add(Me.Label1)
        Me.Frame2.Controls.Add(Me._MageKakudo1_1)
        Me.Frame2.Controls.Add(Me._Stopper1_1)
        Me.Frame2.Controls.Add(Me.SetudanNagasa1)
        Me.Frame2.Controls.Add(Me.Label3)
        Me.Frame2.Controls.Add(Me.Label9)
        Me.Frame2.Controls.Add(Me.Label8)
        Me.Frame2.Controls.Add(Me.Label7)
        Me.Frame2.Controls.Add(Me.Label6)
        Me.Frame2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame2.Location = New System.Drawing.Point(24, 0)
        Me.Frame2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Frame2.Name = "Frame2"
        Me.Frame2.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame2.Size = New System.Drawing.Size(433, 195)
        Me.Frame2.TabIndex = 0
        Me.Frame2.TabStop = False
        Me.Frame2.Text = "多角形計算５"
        '
        'SitenKei1
        '
        Me.SitenKei1.AcceptsReturn = True
        Me.SitenKei1.BackColor = System.Drawing.SystemColors.Window
        Me.SitenKei1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.SitenKei1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SitenKei1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SitenKei1.Location = New System.Drawing.Point(152, 34)
        Me.SitenKei1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.SitenKei1.MaxLength = 0
        Me.SitenKei1.Name = "SitenKei1"
        Me.SitenKei1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SitenKei1.Size = New System.Drawing.Size(57, 26)
        Me.SitenKei1.TabIndex = 3
        Me.SitenKei1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo1_5
        '
        Me._NaiKakudo1_5.AcceptsReturn = True
        Me._NaiKakudo1_5.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo1_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo1.SetIndex(Me._NaiKakudo1_5, CType(5, Short))
        Me._NaiKakudo1_5.Location = New System.Drawing.Point(120, 167)
        Me._NaiKakudo1_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo1_5.MaxLength = 0
        Me._NaiKakudo1_5.Name = "_NaiKakudo1_5"
        Me._NaiKakudo1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo1_5.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo1_5.TabIndex = 15
        Me._NaiKakudo1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo1_4
        '
        Me._NaiKakudo1_4.AcceptsReturn = True
        Me._NaiKakudo1_4.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo1_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo1.SetIndex(Me._NaiKakudo1_4, CType(4, Short))
        Me._NaiKakudo1_4.Location = New System.Drawing.Point(120, 145)
        Me._NaiKakudo1_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo1_4.MaxLength = 0
        Me._NaiKakudo1_4.Name = "_NaiKakudo1_4"
        Me._NaiKakudo1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo1_4.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo1_4.TabIndex = 13
        Me._NaiKakudo1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo1_3
        '
        Me._NaiKakudo1_3.AcceptsReturn = True
        Me._NaiKakudo1_3.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo1_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo1.SetIndex(Me._NaiKakudo1_3, CType(3, Short))
        Me._NaiKakudo1_3.Location = New System.Drawing.Point(120, 125)
        Me._NaiKakudo1_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo1_3.MaxLength = 0
        Me._NaiKakudo1_3.Name = "_NaiKakudo1_3"
        Me._NaiKakudo1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo1_3.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo1_3.TabIndex = 11
        Me._NaiKakudo1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo1_2
        '
        Me._NaiKakudo1_2.AcceptsReturn = True
        Me._NaiKakudo1_2.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo1_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo1.SetIndex(Me._NaiKakudo1_2, CType(2, Short))
        Me._NaiKakudo1_2.Location = New System.Drawing.Point(120, 104)
        Me._NaiKakudo1_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo1_2.MaxLength = 0
        Me._NaiKakudo1_2.Name = "_NaiKakudo1_2"
        Me._NaiKakudo1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo1_2.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo1_2.TabIndex = 9
        Me._NaiKakudo1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_NaiKakudo1_1
        '
        Me._NaiKakudo1_1.AcceptsReturn = True
        Me._NaiKakudo1_1.BackColor = System.Drawing.SystemColors.Window
        Me._NaiKakudo1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._NaiKakudo1_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._NaiKakudo1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NaiKakudo1.SetIndex(Me._NaiKakudo1_1, CType(1, Short))
        Me._NaiKakudo1_1.Location = New System.Drawing.Point(120, 83)
        Me._NaiKakudo1_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._NaiKakudo1_1.MaxLength = 0
        Me._NaiKakudo1_1.Name = "_NaiKakudo1_1"
        Me._NaiKakudo1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._NaiKakudo1_1.Size = New System.Drawing.Size(57, 26)
        Me._NaiKakudo1_1.TabIndex = 7
        Me._NaiKakudo1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa1_5
        '
        Me._HenNagasa1_5.AcceptsReturn = True
        Me._HenNagasa1_5.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa1_5.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa1_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa1_5.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa1.SetIndex(Me._HenNagasa1_5, CType(5, Short))
        Me._HenNagasa1_5.Location = New System.Drawing.Point(48, 167)
        Me._HenNagasa1_5.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa1_5.MaxLength = 0
        Me._HenNagasa1_5.Name = "_HenNagasa1_5"
        Me._HenNagasa1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa1_5.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa1_5.TabIndex = 14
        Me._HenNagasa1_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa1_4
        '
        Me._HenNagasa1_4.AcceptsReturn = True
        Me._HenNagasa1_4.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa1_4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa1_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa1_4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa1.SetIndex(Me._HenNagasa1_4, CType(4, Short))
        Me._HenNagasa1_4.Location = New System.Drawing.Point(48, 145)
        Me._HenNagasa1_4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa1_4.MaxLength = 0
        Me._HenNagasa1_4.Name = "_HenNagasa1_4"
        Me._HenNagasa1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa1_4.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa1_4.TabIndex = 12
        Me._HenNagasa1_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa1_3
        '
        Me._HenNagasa1_3.AcceptsReturn = True
        Me._HenNagasa1_3.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa1_3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa1_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa1_3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa1.SetIndex(Me._HenNagasa1_3, CType(3, Short))
        Me._HenNagasa1_3.Location = New System.Drawing.Point(48, 125)
        Me._HenNagasa1_3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa1_3.MaxLength = 0
        Me._HenNagasa1_3.Name = "_HenNagasa1_3"
        Me._HenNagasa1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa1_3.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa1_3.TabIndex = 10
        Me._HenNagasa1_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa1_2
        '
        Me._HenNagasa1_2.AcceptsReturn = True
        Me._HenNagasa1_2.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa1_2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa1_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa1_2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa1.SetIndex(Me._HenNagasa1_2, CType(2, Short))
        Me._HenNagasa1_2.Location = New System.Drawing.Point(48, 104)
        Me._HenNagasa1_2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa1_2.MaxLength = 0
        Me._HenNagasa1_2.Name = "_HenNagasa1_2"
        Me._HenNagasa1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa1_2.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa1_2.TabIndex = 8
        Me._HenNagasa1_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        '_HenNagasa1_1
        '
        Me._HenNagasa1_1.AcceptsReturn = True
        Me._HenNagasa1_1.BackColor = System.Drawing.SystemColors.Window
        Me._HenNagasa1_1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me._HenNagasa1_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._HenNagasa1_1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenNagasa1.SetIndex(Me._HenNagasa1_1, CType(1, Short))
        Me._HenNagasa1_1.Location = New System.Drawing.Point(48, 83)
        Me._HenNagasa1_1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me._HenNagasa1_1.MaxLength = 0
        Me._HenNagasa1_1.Name = "_HenNagasa1_1"
        Me._HenNagasa1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._HenNagasa1_1.Size = New System.Drawing.Size(57, 26)
        Me._HenNagasa1_1.TabIndex = 6
        Me._HenNagasa1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Size1
        '
        Me.Size1.BackColor = System.Drawing.SystemColors.Window
        Me.Size1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Size1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Size1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Size1.Items.AddRange(New Object() {"D10", "D13", "D16", "P6", "D8"})
        Me.Size1.Location = New System.Drawing.Point(80, 34)
        Me.Size1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Size1.Name = "Size1"
        Me.Size1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Size1.Size = New System.Drawing.Size(65, 27)
        Me.Size1.TabIndex = 2
        '
        'HenKazu1
        '
        Me.HenKazu1.AcceptsReturn = True
        Me.HenKazu1.BackColor = System.Drawing.SystemColors.Window
        Me.HenKazu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.HenKazu1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.HenKazu1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.HenKazu1.Location = New System.Drawing.Point(288, 34)
        Me.HenKazu1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.HenKazu1.MaxLength = 0
        Me.HenKazu1.Name = "HenKazu1"
        Me.HenKazu1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.HenKazu1.Size = New System.Drawing.Size(33, 26)
        Me.HenKazu1.TabIndex = 5
        Me.HenKazu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Honsu1
        '
        Me.Honsu1.AcceptsReturn = True
        Me.Honsu1.BackColor = System.Drawing.SystemColors.Window
        Me.Honsu1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Honsu1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Honsu1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Honsu1.Location = New System.Drawing.Point(224, 34)
        Me.Honsu1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Honsu1.MaxLength = 0
        Me.Honsu1.Name = "Honsu1"
        Me.Honsu1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Honsu1.Size = New System.Drawing.Size(57, 26)
        Me.Honsu1.TabIndex = 4
        Me.Honsu1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'IraiNo1
        '
        Me.IraiNo1.AcceptsReturn = True
        Me.IraiNo1.BackColor = System.Drawing.Color.White
        Me.IraiNo1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.IraiNo1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.IraiNo1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.IraiNo1.Location = New System.Drawing.Point(16, 34)
        Me.IraiNo1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.IraiNo1.MaxLength = 0
        Me.IraiNo1.Name = "IraiNo1"
        Me.IraiNo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.IraiNo1.Size = New System.Drawing.Size(57, 26)
        Me.IraiNo1.TabIndex = 1
        Me.IraiNo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.SystemColors.Control
        Me.Label34.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label34.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(160, 14)
        Me.Label34.Name = "Label34"
        Me.Label34.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label34.Size = New System.Drawing.Size(49, 21)
        Me.Label34.TabIndex = 127
        Me.Label34.Text = "支点径"
        '
        '_Stopper1_5
        '
        Me._Stopper1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper1_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper1.SetIndex(Me._Stopper1_5, CType(5, Short))
        Me._Stopper1_5.Location = New System.Drawing.Point(280, 167)
        Me._Stopper1_5.Name = "_Stopper1_5"
        Me._Stopper1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper1_5.Size = New System.Drawing.Size(81, 21)
        Me._Stopper1_5.TabIndex = 56
        Me._Stopper1_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper1_4
        '
        Me._Stopper1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper1_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper1.SetIndex(Me._Stopper1_4, CType(4, Short))
        Me._Stopper1_4.Location = New System.Drawing.Point(280, 145)
        Me._Stopper1_4.Name = "_Stopper1_4"
        Me._Stopper1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper1_4.Size = New System.Drawing.Size(81, 21)
        Me._Stopper1_4.TabIndex = 58
        Me._Stopper1_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper1_3
        '
        Me._Stopper1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper1_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper1.SetIndex(Me._Stopper1_3, CType(3, Short))
        Me._Stopper1_3.Location = New System.Drawing.Point(280, 125)
        Me._Stopper1_3.Name = "_Stopper1_3"
        Me._Stopper1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper1_3.Size = New System.Drawing.Size(81, 21)
        Me._Stopper1_3.TabIndex = 60
        Me._Stopper1_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper1_2
        '
        Me._Stopper1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper1_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper1.SetIndex(Me._Stopper1_2, CType(2, Short))
        Me._Stopper1_2.Location = New System.Drawing.Point(280, 104)
        Me._Stopper1_2.Name = "_Stopper1_2"
        Me._Stopper1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper1_2.Size = New System.Drawing.Size(81, 21)
        Me._Stopper1_2.TabIndex = 62
        Me._Stopper1_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo1_5
        '
        Me._MageKakudo1_5.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo1_5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo1_5.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo1_5.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo1_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo1.SetIndex(Me._MageKakudo1_5, CType(5, Short))
        Me._MageKakudo1_5.Location = New System.Drawing.Point(200, 167)
        Me._MageKakudo1_5.Name = "_MageKakudo1_5"
        Me._MageKakudo1_5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo1_5.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo1_5.TabIndex = 57
        Me._MageKakudo1_5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo1_4
        '
        Me._MageKakudo1_4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo1_4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo1_4.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo1_4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo1_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo1.SetIndex(Me._MageKakudo1_4, CType(4, Short))
        Me._MageKakudo1_4.Location = New System.Drawing.Point(200, 145)
        Me._MageKakudo1_4.Name = "_MageKakudo1_4"
        Me._MageKakudo1_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo1_4.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo1_4.TabIndex = 59
        Me._MageKakudo1_4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo1_3
        '
        Me._MageKakudo1_3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo1_3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo1_3.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo1_3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo1_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo1.SetIndex(Me._MageKakudo1_3, CType(3, Short))
        Me._MageKakudo1_3.Location = New System.Drawing.Point(200, 125)
        Me._MageKakudo1_3.Name = "_MageKakudo1_3"
        Me._MageKakudo1_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo1_3.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo1_3.TabIndex = 61
        Me._MageKakudo1_3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_MageKakudo1_2
        '
        Me._MageKakudo1_2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo1_2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo1_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo1_2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo1_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo1.SetIndex(Me._MageKakudo1_2, CType(2, Short))
        Me._MageKakudo1_2.Location = New System.Drawing.Point(200, 104)
        Me._MageKakudo1_2.Name = "_MageKakudo1_2"
        Me._MageKakudo1_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo1_2.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo1_2.TabIndex = 63
        Me._MageKakudo1_2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(24, 174)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(25, 15)
        Me.Label14.TabIndex = 74
        Me.Label14.Text = "５．"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.SystemColors.Control
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(24, 152)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(25, 15)
        Me.Label13.TabIndex = 73
        Me.Label13.Text = "４．"
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.SystemColors.Control
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(24, 132)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(25, 15)
        Me.Label12.TabIndex = 72
        Me.Label12.Text = "３．"
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.SystemColors.Control
        Me.Label11.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label11.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(24, 111)
        Me.Label11.Name = "Label11"
        Me.Label11.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label11.Size = New System.Drawing.Size(25, 15)
        Me.Label11.TabIndex = 71
        Me.Label11.Text = "２．"
        '
        'Label10
        '
        Me.Label10.BackColor = System.Drawing.SystemColors.Control
        Me.Label10.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label10.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(24, 90)
        Me.Label10.Name = "Label10"
        Me.Label10.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label10.Size = New System.Drawing.Size(25, 15)
        Me.Label10.TabIndex = 70
        Me.Label10.Text = "１．"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(128, 63)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.TabIndex = 69
        Me.Label2.Text = "内角度"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(202, 63)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(65, 15)
        Me.Label4.TabIndex = 68
        Me.Label4.Text = "曲げ角度"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(284, 63)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(89, 15)
        Me.Label5.TabIndex = 67
        Me.Label5.Text = "ストッパ位置"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.Control
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label1.Location = New System.Drawing.Point(52, 63)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(65, 15)
        Me.Label1.TabIndex = 66
        Me.Label1.Text = "辺の長さ"
        '
        '_MageKakudo1_1
        '
        Me._MageKakudo1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._MageKakudo1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._MageKakudo1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._MageKakudo1_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._MageKakudo1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MageKakudo1.SetIndex(Me._MageKakudo1_1, CType(1, Short))
        Me._MageKakudo1_1.Location = New System.Drawing.Point(200, 83)
        Me._MageKakudo1_1.Name = "_MageKakudo1_1"
        Me._MageKakudo1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._MageKakudo1_1.Size = New System.Drawing.Size(57, 21)
        Me._MageKakudo1_1.TabIndex = 65
        Me._MageKakudo1_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        '_Stopper1_1
        '
        Me._Stopper1_1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me._Stopper1_1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me._Stopper1_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._Stopper1_1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me._Stopper1_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Stopper1.SetIndex(Me._Stopper1_1, CType(1, Short))
        Me._Stopper1_1.Location = New System.Drawing.Point(280, 83)
        Me._Stopper1_1.Name = "_Stopper1_1"
        Me._Stopper1_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._Stopper1_1.Size = New System.Drawing.Size(81, 21)
        Me._Stopper1_1.TabIndex = 64
        Me._Stopper1_1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'SetudanNagasa1
        '
        Me.SetudanNagasa1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.SetudanNagasa1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SetudanNagasa1.Cursor = System.Windows.Forms.Cursors.Default
        Me.SetudanNagasa1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.SetudanNagasa1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.SetudanNagasa1.Location = New System.Drawing.Point(328, 34)
        Me.SetudanNagasa1.Name = "SetudanNagasa1"
        Me.SetudanNagasa1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.SetudanNagasa1.Size = New System.Drawing.Size(89, 23)
        Me.SetudanNagasa1.TabIndex = 55
        Me.SetudanNagasa1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(347, 14)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(65, 15)
        Me.Label3.TabIndex = 54
        Me.Label3.Text = "切断長さ"
        '
        'Label9
        '
        Me.Label9.BackColor = System.Drawing.SystemColors.Control
        Me.Label9.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(280, 14)
        Me.Label9.Name = "Label9"
        Me.Label9.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label9.Size = New System.Drawing.Size(49, 15)
        Me.Label9.TabIndex = 53
        Me.Label9.Text = "辺の数"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.SystemColors.Control
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label8.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label8.Location = New System.Drawing.Point(240, 14)
        Me.Label8.Name = "Label8"
        Me.Label8.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label8.Size = New System.Drawing.Size(41, 15)
        Me.Label8.TabIndex = 52
        Me.Label8.Text = "本数"
        '
        'Label7
        '
        Me.Label7.BackColor = System.Drawing.SystemColors.Control
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(88, 14)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(57, 15)
        Me.Label7.TabIndex = 51
        Me.Label7.Text = "サイズ"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 9.75!)
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(21, 14)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(65, 15)
        Me.Label6.TabIndex = 50
        Me.Label6.Text = "依頼№"
        '
        'F6Command2
        '
        Me.F6Command2.BackColor = System.Drawing.SystemColors.Control
        Me.F6Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.F6Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F6Command2.Location = New System.Drawing.Point(136, 610)
        Me.F6Command2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.F6Command2.Name = "F6Command2"
        Me.F6Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F6Command2.Size = New System.Drawing.Size(97, 23)
        Me.F6Command2.TabIndex = 47
        Me.F6Command2.Text = "印刷"
        Me.F6Command2.UseVisualStyleBackColor = False
        '
        'F6Command1
        '
        Me.F6Command1.BackColor = System.Drawing.SystemColors.Control
        Me.F6Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.F6Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F6Command1.Location = New System.Drawing.Point(24, 610)
        Me.F6Command1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.F6Command1.Name = "F6Command1"
        Me.F6Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F6Command1.Size = New System.Drawing.Size(97, 23)
        Me.F6Command1.TabIndex = 46
        Me.F6Command1.Text = "計算"
        Me.F6Command1.UseVisualStyleBackColor = False
        '
        'F6Command4
        '
        Me.F6Command4.BackColor = System.Drawing.SystemColors.Control
        Me.F6Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.F6Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F6Command4.Location = New System.Drawing.Point(360, 610)
        Me.F6Command4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.F6Command4.Name = "F6Command4"
        Me.F6Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F6Command4.Size = New System.Drawing.Size(97, 23)
        Me.F6Command4.TabIndex = 49
        Me.F6Command4.Text = "戻る"
        Me.F6Command4.UseVisualStyleBackColor = False
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(480, 642)
        Me.Controls.Add(Me.Frame3)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.F6Command3)
        Me.Controls.Add(Me.Frame2)
        Me.Controls.Add(Me.F6Command2)
        Me.Controls.Add(Me.F6Command1)
        Me.Controls.Add(Me.F6Command4)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(11, -94)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Form6"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "多角形計算５ VB.NET"
        Me.Frame3.ResumeLayout(False)
        Me.Frame3.PerformLayout()
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.Frame2.ResumeLayout(False)
        Me.Frame2.PerformLayout()
        CType(Me.HenNagasa1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HenNagasa2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HenNagasa3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MageKakudo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MageKakudo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MageKakudo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NaiKakudo1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NaiKakudo2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NaiKakudo3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stopper1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stopper2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Stopper3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
