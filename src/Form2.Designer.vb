<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
#Region "Windows フォーム デザイナで必要です。"
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal Disposing As Boolean)
        If Disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(Disposing)
    End Sub

    Public ToolTip1 As System.Windows.Forms.ToolTip
    Public PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Public WithEvents F2Command3 As System.Windows.Forms.Button
    Public WithEvents F2Command4 As System.Windows.Forms.Button
    Public WithEvents MageKakudo As System.Windows.Forms.TextBox
    Public WithEvents KaburiSita As System.Windows.Forms.TextBox
    Public WithEvents KaburiNaname As System.Windows.Forms.TextBox
    Public WithEvents GapNaname As System.Windows.Forms.Label
    Public WithEvents GapSita As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents Label4 As System.Windows.Forms.Label
    Public WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Frame1 As System.Windows.Forms.GroupBox
    Public WithEvents F2Command1 As System.Windows.Forms.Button
    Public WithEvents F2Command2 As System.Windows.Forms.Button
    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。

    Private components As System.ComponentModel.IContainer


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
    Me.components = New System.ComponentModel.Container()
    Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
    Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
    Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
    Me.F2Command3 = New System.Windows.Forms.Button()
    Me.F2Command4 = New System.Windows.Forms.Button()
    Me.Frame1 = New System.Windows.Forms.GroupBox()
    Me.MageKakudo = New System.Windows.Forms.TextBox()
    Me.KaburiSita = New System.Windows.Forms.TextBox()
    Me.KaburiNaname = New System.Windows.Forms.TextBox()
    Me.GapNaname = New System.Windows.Forms.Label()
    Me.GapSita = New System.Windows.Forms.Label()
    Me.Label2 = New System.Windows.Forms.Label()
    Me.Label1 = New System.Windows.Forms.Label()
    Me.Label5 = New System.Windows.Forms.Label()
    Me.Label4 = New System.Windows.Forms.Label()
    Me.Label3 = New System.Windows.Forms.Label()
    Me.F2Command1 = New System.Windows.Forms.Button()
    Me.F2Command2 = New System.Windows.Forms.Button()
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
    'F2Command3
    '
    Me.F2Command3.BackColor = System.Drawing.SystemColors.Control
    Me.F2Command3.Cursor = System.Windows.Forms.Cursors.Default
    Me.F2Command3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.F2Command3.Location = New System.Drawing.Point(248, 118)
    Me.F2Command3.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.F2Command3.Name = "F2Command3"
    Me.F2Command3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.F2Command3.Size = New System.Drawing.Size(97, 23)
    Me.F2Command3.TabIndex = 6
    Me.F2Command3.Text = "クリア"
    Me.F2Command3.UseVisualStyleBackColor = False
    '
    'F2Command4
    '
    Me.F2Command4.BackColor = System.Drawing.SystemColors.Control
    Me.F2Command4.Cursor = System.Windows.Forms.Cursors.Default
    Me.F2Command4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.F2Command4.Location = New System.Drawing.Point(360, 118)
    Me.F2Command4.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.F2Command4.Name = "F2Command4"
    Me.F2Command4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.F2Command4.Size = New System.Drawing.Size(97, 23)
    Me.F2Command4.TabIndex = 7
    Me.F2Command4.Text = "戻る"
    Me.F2Command4.UseVisualStyleBackColor = False
    '
    'Frame1
    '
    Me.Frame1.BackColor = System.Drawing.SystemColors.Control
    Me.Frame1.Controls.Add(Me.MageKakudo)
    Me.Frame1.Controls.Add(Me.KaburiSita)
    Me.Frame1.Controls.Add(Me.KaburiNaname)
    Me.Frame1.Controls.Add(Me.GapNaname)
    Me.Frame1.Controls.Add(Me.GapSita)
    Me.Frame1.Controls.Add(Me.Label2)
    Me.Frame1.Controls.Add(Me.Label1)
    Me.Frame1.Controls.Add(Me.Label5)
    Me.Frame1.Controls.Add(Me.Label4)
    Me.Frame1.Controls.Add(Me.Label3)
    Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Frame1.Location = New System.Drawing.Point(24, 14)
    Me.Frame1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.Frame1.Name = "Frame1"
    Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
    Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Frame1.Size = New System.Drawing.Size(433, 91)
    Me.Frame1.TabIndex = 0
    Me.Frame1.TabStop = False
    Me.Frame1.Text = "ギャップ計算"
    '
    'MageKakudo
    '
    Me.MageKakudo.AcceptsReturn = True
    Me.MageKakudo.BackColor = System.Drawing.SystemColors.Window
    Me.MageKakudo.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.MageKakudo.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.MageKakudo.ForeColor = System.Drawing.SystemColors.WindowText
    Me.MageKakudo.Location = New System.Drawing.Point(16, 41)
    Me.MageKakudo.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.MageKakudo.MaxLength = 0
    Me.MageKakudo.Name = "MageKakudo"
    Me.MageKakudo.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.MageKakudo.Size = New System.Drawing.Size(57, 23)
    Me.MageKakudo.TabIndex = 1
    Me.MageKakudo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'KaburiSita
    '
    Me.KaburiSita.AcceptsReturn = True
    Me.KaburiSita.BackColor = System.Drawing.SystemColors.Window
    Me.KaburiSita.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.KaburiSita.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.KaburiSita.ForeColor = System.Drawing.SystemColors.WindowText
    Me.KaburiSita.Location = New System.Drawing.Point(88, 41)
    Me.KaburiSita.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.KaburiSita.MaxLength = 0
    Me.KaburiSita.Name = "KaburiSita"
    Me.KaburiSita.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.KaburiSita.Size = New System.Drawing.Size(57, 23)
    Me.KaburiSita.TabIndex = 2
    Me.KaburiSita.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'KaburiNaname
    '
    Me.KaburiNaname.AcceptsReturn = True
    Me.KaburiNaname.BackColor = System.Drawing.SystemColors.Window
    Me.KaburiNaname.Cursor = System.Windows.Forms.Cursors.IBeam
    Me.KaburiNaname.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.KaburiNaname.ForeColor = System.Drawing.SystemColors.WindowText
    Me.KaburiNaname.Location = New System.Drawing.Point(160, 41)
    Me.KaburiNaname.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.KaburiNaname.MaxLength = 0
    Me.KaburiNaname.Name = "KaburiNaname"
    Me.KaburiNaname.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.KaburiNaname.Size = New System.Drawing.Size(57, 23)
    Me.KaburiNaname.TabIndex = 3
    Me.KaburiNaname.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
    '
    'GapNaname
    '
    Me.GapNaname.BackColor = System.Drawing.SystemColors.Control
    Me.GapNaname.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.GapNaname.Cursor = System.Windows.Forms.Cursors.Default
    Me.GapNaname.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.GapNaname.ForeColor = System.Drawing.SystemColors.ControlText
    Me.GapNaname.Location = New System.Drawing.Point(336, 41)
    Me.GapNaname.Name = "GapNaname"
    Me.GapNaname.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.GapNaname.Size = New System.Drawing.Size(81, 23)
    Me.GapNaname.TabIndex = 14
    Me.GapNaname.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'GapSita
    '
    Me.GapSita.BackColor = System.Drawing.SystemColors.Control
    Me.GapSita.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
    Me.GapSita.Cursor = System.Windows.Forms.Cursors.Default
    Me.GapSita.Font = New System.Drawing.Font("ＭＳ Ｐゴシック", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.GapSita.ForeColor = System.Drawing.SystemColors.ControlText
    Me.GapSita.Location = New System.Drawing.Point(240, 41)
    Me.GapSita.Name = "GapSita"
    Me.GapSita.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.GapSita.Size = New System.Drawing.Size(81, 23)
    Me.GapSita.TabIndex = 13
    Me.GapSita.TextAlign = System.Drawing.ContentAlignment.TopRight
    '
    'Label2
    '
    Me.Label2.BackColor = System.Drawing.SystemColors.Control
    Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label2.Location = New System.Drawing.Point(93, 21)
    Me.Label2.Name = "Label2"
    Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label2.Size = New System.Drawing.Size(57, 15)
    Me.Label2.TabIndex = 12
    Me.Label2.Text = "かぶり下"
    '
    'Label1
    '
    Me.Label1.BackColor = System.Drawing.SystemColors.Control
    Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label1.Location = New System.Drawing.Point(16, 21)
    Me.Label1.Name = "Label1"
    Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label1.Size = New System.Drawing.Size(57, 15)
    Me.Label1.TabIndex = 8
    Me.Label1.Text = "曲げ角度"
    '
    'Label5
    '
    Me.Label5.BackColor = System.Drawing.SystemColors.Control
    Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label5.Location = New System.Drawing.Point(342, 21)
    Me.Label5.Name = "Label5"
    Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label5.Size = New System.Drawing.Size(89, 21)
    Me.Label5.TabIndex = 9
    Me.Label5.Text = "ギャップ斜め"
    '
    'Label4
    '
    Me.Label4.BackColor = System.Drawing.SystemColors.Control
    Me.Label4.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label4.Location = New System.Drawing.Point(253, 21)
    Me.Label4.Name = "Label4"
    Me.Label4.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label4.Size = New System.Drawing.Size(65, 15)
    Me.Label4.TabIndex = 10
    Me.Label4.Text = "ギャップ下"
    '
    'Label3
    '
    Me.Label3.BackColor = System.Drawing.SystemColors.Control
    Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
    Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
    Me.Label3.Location = New System.Drawing.Point(160, 21)
    Me.Label3.Name = "Label3"
    Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Label3.Size = New System.Drawing.Size(73, 21)
    Me.Label3.TabIndex = 11
    Me.Label3.Text = "かぶり斜め"
    '
    'F2Command1
    '
    Me.F2Command1.BackColor = System.Drawing.SystemColors.Control
    Me.F2Command1.Cursor = System.Windows.Forms.Cursors.Default
    Me.F2Command1.ForeColor = System.Drawing.SystemColors.ControlText
    Me.F2Command1.Location = New System.Drawing.Point(24, 118)
    Me.F2Command1.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.F2Command1.Name = "F2Command1"
    Me.F2Command1.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.F2Command1.Size = New System.Drawing.Size(97, 23)
    Me.F2Command1.TabIndex = 4
    Me.F2Command1.Text = "計算"
    Me.F2Command1.UseVisualStyleBackColor = False
    '
    'F2Command2
    '
    Me.F2Command2.BackColor = System.Drawing.SystemColors.Control
    Me.F2Command2.Cursor = System.Windows.Forms.Cursors.Default
    Me.F2Command2.ForeColor = System.Drawing.SystemColors.ControlText
    Me.F2Command2.Location = New System.Drawing.Point(136, 118)
    Me.F2Command2.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.F2Command2.Name = "F2Command2"
    Me.F2Command2.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.F2Command2.Size = New System.Drawing.Size(97, 23)
    Me.F2Command2.TabIndex = 5
    Me.F2Command2.Text = "印刷"
    Me.F2Command2.UseVisualStyleBackColor = False
    '
    'Form2
    '
    Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
    Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
    Me.BackColor = System.Drawing.SystemColors.Control
    Me.ClientSize = New System.Drawing.Size(487, 151)
    Me.Controls.Add(Me.F2Command3)
    Me.Controls.Add(Me.F2Command4)
    Me.Controls.Add(Me.Frame1)
    Me.Controls.Add(Me.F2Command1)
    Me.Controls.Add(Me.F2Command2)
    Me.Cursor = System.Windows.Forms.Cursors.Default
    Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
    Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
    Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
    Me.Location = New System.Drawing.Point(4, 23)
    Me.Margin = New System.Windows.Forms.Padding(3, 2, 3, 2)
    Me.Name = "Form2"
    Me.RightToLeft = System.Windows.Forms.RightToLeft.No
    Me.Text = "ギャップ計算 VB.NET"
    Me.Frame1.ResumeLayout(False)
    Me.Frame1.PerformLayout()
    Me.ResumeLayout(False)

  End Sub
#End Region 
End Class
