<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form4
#Region "Windows フォーム デザイナで生成されたコード "
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'この呼び出しは Windows フォーム デザイナで必要です。
        InitializeComponent()
    End Sub
    'フォームがコンポーネントの後処理をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overloads Overrides Sub Dispose(ByVal Disposing As Boolean)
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
    Public WithEvents F4Command3 As System.Windows.Forms.Button
    Public WithEvents F4Command4 As System.Windows.Forms.Button
    Public WithEvents Kakudo As System.Windows.Forms.TextBox
    Public WithEvents Tate As System.Windows.Forms.TextBox
    Public WithEvents Teihen As System.Windows.Forms.TextBox
    Public WithEvents Chohen As System.Windows.Forms.TextBox
    Public WithEvents Nagasa1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Kakudo1 As System.Windows.Forms.Label
    Public WithEvents Nagasa2 As System.Windows.Forms.Label
    Public WithEvents Kakudo2 As System.Windows.Forms.Label
    Public WithEvents Nagasa3 As System.Windows.Forms.Label
    Public WithEvents Kakudo3 As System.Windows.Forms.Label
    Public WithEvents Nagasa4 As System.Windows.Forms.Label
    Public WithEvents Kakudo4 As System.Windows.Forms.Label
    Public WithEvents Whensa As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label6 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents F4Command1 As System.Windows.Forms.Button
    Public WithEvents F4Command2 As System.Windows.Forms.Button
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.F4Command3 = New System.Windows.Forms.Button
        Me.F4Command4 = New System.Windows.Forms.Button
        Me.Frame1 = New System.Windows.Forms.GroupBox
        Me.Kakudo = New System.Windows.Forms.TextBox
        Me.Tate = New System.Windows.Forms.TextBox
        Me.Teihen = New System.Windows.Forms.TextBox
        Me.Chohen = New System.Windows.Forms.TextBox
        Me.Nagasa1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Kakudo1 = New System.Windows.Forms.Label
        Me.Nagasa2 = New System.Windows.Forms.Label
        Me.Kakudo2 = New System.Windows.Forms.Label
        Me.Nagasa3 = New System.Windows.Forms.Label
        Me.Kakudo3 = New System.Windows.Forms.Label
        Me.Nagasa4 = New System.Windows.Forms.Label
        Me.Kakudo4 = New System.Windows.Forms.Label
        Me.Whensa = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.F4Command1 = New System.Windows.Forms.Button
        Me.F4Command2 = New System.Windows.Forms.Button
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
        'F4Command3
        '
        Me.F4Command3.BackColor = System.Drawing.SystemColors.Control
        Me.F4Command3.Cursor = System.Windows.Forms.Cursors.Default
        Me.F4Command3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F4Command3.Location = New System.Drawing.Point(248, 249)
        Me.F4Command3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.F4Command3.Name = "F4Command3"
        Me.F4Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F4Command3.Size = New System.Drawing.Size(97, 23)
        Me.F4Command3.TabIndex = 7
        Me.F4Command3.Text = "クリア"
        Me.F4Command3.UseVisualStyleBackColor = False
        '
        'F4Command4
        '
        Me.F4Command4.BackColor = System.Drawing.SystemColors.Control
        Me.F4Command4.Cursor = System.Windows.Forms.Cursors.Default
        Me.F4Command4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F4Command4.Location = New System.Drawing.Point(360, 249)
        Me.F4Command4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.F4Command4.Name = "F4Command4"
        Me.F4Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F4Command4.Size = New System.Drawing.Size(97, 23)
        Me.F4Command4.TabIndex = 8
        Me.F4Command4.Text = "戻る"
        Me.F4Command4.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.Kakudo)
        Me.Frame1.Controls.Add(Me.Tate)
        Me.Frame1.Controls.Add(Me.Teihen)
        Me.Frame1.Controls.Add(Me.Chohen)
        Me.Frame1.Controls.Add(Me.Nagasa1)
        Me.Frame1.Controls.Add(Me.Label2)
        Me.Frame1.Controls.Add(Me.Label3)
        Me.Frame1.Controls.Add(Me.Label4)
        Me.Frame1.Controls.Add(Me.Label1)
        Me.Frame1.Controls.Add(Me.Kakudo1)
        Me.Frame1.Controls.Add(Me.Nagasa2)
        Me.Frame1.Controls.Add(Me.Kakudo2)
        Me.Frame1.Controls.Add(Me.Nagasa3)
        Me.Frame1.Controls.Add(Me.Kakudo3)
        Me.Frame1.Controls.Add(Me.Nagasa4)
        Me.Frame1.Controls.Add(Me.Kakudo4)
        Me.Frame1.Controls.Add(Me.Whensa)
        Me.Frame1.Controls.Add(Me.Label14)
        Me.Frame1.Controls.Add(Me.Label6)
        Me.Frame1.Controls.Add(Me.Label5)
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(24, 14)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(433, 223)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "台形計算"
        '
        'Kakudo
        '
        Me.Kakudo.AcceptsReturn = True
        Me.Kakudo.BackColor = System.Drawing.SystemColors.Window
        Me.Kakudo.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Kakudo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kakudo.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Kakudo.Location = New System.Drawing.Point(16, 41)
        Me.Kakudo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Kakudo.MaxLength = 0
        Me.Kakudo.Name = "Kakudo"
        Me.Kakudo.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Kakudo.Size = New System.Drawing.Size(57, 23)
        Me.Kakudo.TabIndex = 1
        Me.Kakudo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Tate
        '
        Me.Tate.AcceptsReturn = True
        Me.Tate.BackColor = System.Drawing.SystemColors.Window
        Me.Tate.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Tate.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Tate.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Tate.Location = New System.Drawing.Point(88, 41)
        Me.Tate.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Tate.MaxLength = 0
        Me.Tate.Name = "Tate"
        Me.Tate.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tate.Size = New System.Drawing.Size(57, 23)
        Me.Tate.TabIndex = 2
        Me.Tate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Teihen
        '
        Me.Teihen.AcceptsReturn = True
        Me.Teihen.BackColor = System.Drawing.SystemColors.Window
        Me.Teihen.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Teihen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Teihen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Teihen.Location = New System.Drawing.Point(160, 41)
        Me.Teihen.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Teihen.MaxLength = 0
        Me.Teihen.Name = "Teihen"
        Me.Teihen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Teihen.Size = New System.Drawing.Size(81, 23)
        Me.Teihen.TabIndex = 3
        Me.Teihen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Chohen
        '
        Me.Chohen.AcceptsReturn = True
        Me.Chohen.BackColor = System.Drawing.SystemColors.Window
        Me.Chohen.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.Chohen.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Chohen.ForeColor = System.Drawing.SystemColors.WindowText
        Me.Chohen.Location = New System.Drawing.Point(256, 41)
        Me.Chohen.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Chohen.MaxLength = 0
        Me.Chohen.Name = "Chohen"
        Me.Chohen.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Chohen.Size = New System.Drawing.Size(81, 23)
        Me.Chohen.TabIndex = 4
        Me.Chohen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Nagasa1
        '
        Me.Nagasa1.BackColor = System.Drawing.SystemColors.Control
        Me.Nagasa1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Nagasa1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Nagasa1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nagasa1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Nagasa1.Location = New System.Drawing.Point(16, 97)
        Me.Nagasa1.Name = "Nagasa1"
        Me.Nagasa1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Nagasa1.Size = New System.Drawing.Size(81, 23)
        Me.Nagasa1.TabIndex = 24
        Me.Nagasa1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.SystemColors.Control
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(98, 21)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(57, 15)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "縦"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.SystemColors.Control
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(165, 21)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(73, 21)
        Me.Label3.TabIndex = 22
        Me.Label3.Text = "底辺"
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.SystemColors.Control
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(261, 21)
        Me.Label4.Name = "Label4"
        Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label4.Size = New System.Drawing.Size(65, 15)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "頂辺"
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
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "角度"
        '
        'Kakudo1
        '
        Me.Kakudo1.BackColor = System.Drawing.SystemColors.Control
        Me.Kakudo1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Kakudo1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Kakudo1.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kakudo1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Kakudo1.Location = New System.Drawing.Point(112, 97)
        Me.Kakudo1.Name = "Kakudo1"
        Me.Kakudo1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Kakudo1.Size = New System.Drawing.Size(57, 23)
        Me.Kakudo1.TabIndex = 17
        Me.Kakudo1.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Nagasa2
        '
        Me.Nagasa2.BackColor = System.Drawing.SystemColors.Control
        Me.Nagasa2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Nagasa2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Nagasa2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nagasa2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Nagasa2.Location = New System.Drawing.Point(16, 125)
        Me.Nagasa2.Name = "Nagasa2"
        Me.Nagasa2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Nagasa2.Size = New System.Drawing.Size(81, 23)
        Me.Nagasa2.TabIndex = 16
        Me.Nagasa2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Kakudo2
        '
        Me.Kakudo2.BackColor = System.Drawing.SystemColors.Control
        Me.Kakudo2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Kakudo2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Kakudo2.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kakudo2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Kakudo2.Location = New System.Drawing.Point(112, 125)
        Me.Kakudo2.Name = "Kakudo2"
        Me.Kakudo2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Kakudo2.Size = New System.Drawing.Size(57, 23)
        Me.Kakudo2.TabIndex = 15
        Me.Kakudo2.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Nagasa3
        '
        Me.Nagasa3.BackColor = System.Drawing.SystemColors.Control
        Me.Nagasa3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Nagasa3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Nagasa3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nagasa3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Nagasa3.Location = New System.Drawing.Point(16, 152)
        Me.Nagasa3.Name = "Nagasa3"
        Me.Nagasa3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Nagasa3.Size = New System.Drawing.Size(81, 23)
        Me.Nagasa3.TabIndex = 14
        Me.Nagasa3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Kakudo3
        '
        Me.Kakudo3.BackColor = System.Drawing.SystemColors.Control
        Me.Kakudo3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Kakudo3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Kakudo3.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kakudo3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Kakudo3.Location = New System.Drawing.Point(112, 152)
        Me.Kakudo3.Name = "Kakudo3"
        Me.Kakudo3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Kakudo3.Size = New System.Drawing.Size(57, 23)
        Me.Kakudo3.TabIndex = 13
        Me.Kakudo3.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Nagasa4
        '
        Me.Nagasa4.BackColor = System.Drawing.SystemColors.Control
        Me.Nagasa4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Nagasa4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Nagasa4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Nagasa4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Nagasa4.Location = New System.Drawing.Point(16, 180)
        Me.Nagasa4.Name = "Nagasa4"
        Me.Nagasa4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Nagasa4.Size = New System.Drawing.Size(81, 23)
        Me.Nagasa4.TabIndex = 12
        Me.Nagasa4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Kakudo4
        '
        Me.Kakudo4.BackColor = System.Drawing.SystemColors.Control
        Me.Kakudo4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Kakudo4.Cursor = System.Windows.Forms.Cursors.Default
        Me.Kakudo4.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Kakudo4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Kakudo4.Location = New System.Drawing.Point(112, 180)
        Me.Kakudo4.Name = "Kakudo4"
        Me.Kakudo4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Kakudo4.Size = New System.Drawing.Size(57, 23)
        Me.Kakudo4.TabIndex = 11
        Me.Kakudo4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Whensa
        '
        Me.Whensa.BackColor = System.Drawing.SystemColors.Control
        Me.Whensa.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Whensa.Cursor = System.Windows.Forms.Cursors.Default
        Me.Whensa.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Whensa.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Whensa.Location = New System.Drawing.Point(256, 97)
        Me.Whensa.Name = "Whensa"
        Me.Whensa.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Whensa.Size = New System.Drawing.Size(81, 23)
        Me.Whensa.TabIndex = 9
        Me.Whensa.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.SystemColors.Control
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(261, 76)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(89, 21)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "台形偏差"
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.SystemColors.Control
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label6.Location = New System.Drawing.Point(117, 76)
        Me.Label6.Name = "Label6"
        Me.Label6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label6.Size = New System.Drawing.Size(89, 21)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "角度"
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.SystemColors.Control
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(21, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(89, 21)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "長さ"
        '
        'F4Command1
        '
        Me.F4Command1.BackColor = System.Drawing.SystemColors.Control
        Me.F4Command1.Cursor = System.Windows.Forms.Cursors.Default
        Me.F4Command1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F4Command1.Location = New System.Drawing.Point(24, 249)
        Me.F4Command1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.F4Command1.Name = "F4Command1"
        Me.F4Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F4Command1.Size = New System.Drawing.Size(97, 23)
        Me.F4Command1.TabIndex = 5
        Me.F4Command1.Text = "計算"
        Me.F4Command1.UseVisualStyleBackColor = False
        '
        'F4Command2
        '
        Me.F4Command2.BackColor = System.Drawing.SystemColors.Control
        Me.F4Command2.Cursor = System.Windows.Forms.Cursors.Default
        Me.F4Command2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.F4Command2.Location = New System.Drawing.Point(136, 249)
        Me.F4Command2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.F4Command2.Name = "F4Command2"
        Me.F4Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.F4Command2.Size = New System.Drawing.Size(97, 23)
        Me.F4Command2.TabIndex = 6
        Me.F4Command2.Text = "印刷"
        Me.F4Command2.UseVisualStyleBackColor = False
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(482, 284)
        Me.Controls.Add(Me.F4Command3)
        Me.Controls.Add(Me.F4Command4)
        Me.Controls.Add(Me.Frame1)
        Me.Controls.Add(Me.F4Command1)
        Me.Controls.Add(Me.F4Command2)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
        Me.Name = "Form4"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "台形計算 VB.NET"
        Me.Frame1.ResumeLayout(False)
        Me.Frame1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
