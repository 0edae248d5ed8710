<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
#Region "Windows フォーム デザイナによって生成されたコード "
	<System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
		MyBase.New()
		'この呼び出しは Windows フォーム デザイナで必要です。
		InitializeComponent()
	End Sub
	'フォームは、コンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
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
	Public WithEvents MenuCommandEnd As System.Windows.Forms.Button
	Public WithEvents MenuCommandLogic As System.Windows.Forms.Button
	Public WithEvents MenuCommand6 As System.Windows.Forms.Button
	Public WithEvents MenuCommand5 As System.Windows.Forms.Button
	Public WithEvents MenuCommand4 As System.Windows.Forms.Button
	Public WithEvents MenuCommand3 As System.Windows.Forms.Button
	Public WithEvents MenuCommand2 As System.Windows.Forms.Button
	Public WithEvents MenuCommand1 As System.Windows.Forms.Button
	Public WithEvents Frame1 As System.Windows.Forms.GroupBox
	'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
	'Windows フォーム デザイナを使用して変更できます。  
	'コード エディタを使って変更しないでください。
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.MenuCommandEnd = New System.Windows.Forms.Button()
        Me.MenuCommandLogic = New System.Windows.Forms.Button()
        Me.Frame1 = New System.Windows.Forms.GroupBox()
        Me.MenuCommand6 = New System.Windows.Forms.Button()
        Me.MenuCommand5 = New System.Windows.Forms.Button()
        Me.MenuCommand4 = New System.Windows.Forms.Button()
        Me.MenuCommand3 = New System.Windows.Forms.Button()
        Me.MenuCommand2 = New System.Windows.Forms.Button()
        Me.MenuCommand1 = New System.Windows.Forms.Button()
        Me.Frame1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuCommandEnd
        '
        Me.MenuCommandEnd.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCommandEnd.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuCommandEnd.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuCommandEnd.Location = New System.Drawing.Point(176, 344)
        Me.MenuCommandEnd.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MenuCommandEnd.Name = "MenuCommandEnd"
        Me.MenuCommandEnd.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuCommandEnd.Size = New System.Drawing.Size(81, 34)
        Me.MenuCommandEnd.TabIndex = 7
        Me.MenuCommandEnd.Text = "終了"
        Me.MenuCommandEnd.UseVisualStyleBackColor = False
        '
        'MenuCommandLogic
        '
        Me.MenuCommandLogic.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCommandLogic.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuCommandLogic.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.MenuCommandLogic.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuCommandLogic.Location = New System.Drawing.Point(64, 344)
        Me.MenuCommandLogic.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MenuCommandLogic.Name = "MenuCommandLogic"
        Me.MenuCommandLogic.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuCommandLogic.Size = New System.Drawing.Size(81, 34)
        Me.MenuCommandLogic.TabIndex = 6
        Me.MenuCommandLogic.Text = "計算ロジック"
        Me.MenuCommandLogic.UseVisualStyleBackColor = False
        '
        'Frame1
        '
        Me.Frame1.BackColor = System.Drawing.SystemColors.Control
        Me.Frame1.Controls.Add(Me.MenuCommand6)
        Me.Frame1.Controls.Add(Me.MenuCommand5)
        Me.Frame1.Controls.Add(Me.MenuCommand4)
        Me.Frame1.Controls.Add(Me.MenuCommand3)
        Me.Frame1.Controls.Add(Me.MenuCommand2)
        Me.Frame1.Controls.Add(Me.MenuCommand1)
        Me.Frame1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Frame1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Frame1.Location = New System.Drawing.Point(48, 16)
        Me.Frame1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Frame1.Name = "Frame1"
        Me.Frame1.Padding = New System.Windows.Forms.Padding(0)
        Me.Frame1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Frame1.Size = New System.Drawing.Size(225, 313)
        Me.Frame1.TabIndex = 0
        Me.Frame1.TabStop = False
        Me.Frame1.Text = "鉄筋加工     　各種計算"
        '
        'MenuCommand6
        '
        Me.MenuCommand6.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCommand6.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuCommand6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuCommand6.Location = New System.Drawing.Point(120, 256)
        Me.MenuCommand6.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MenuCommand6.Name = "MenuCommand6"
        Me.MenuCommand6.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuCommand6.Size = New System.Drawing.Size(89, 34)
        Me.MenuCommand6.TabIndex = 8
        Me.MenuCommand6.Text = "多角形計算８"
        Me.MenuCommand6.UseVisualStyleBackColor = False
        '
        'MenuCommand5
        '
        Me.MenuCommand5.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCommand5.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuCommand5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuCommand5.Location = New System.Drawing.Point(16, 256)
        Me.MenuCommand5.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MenuCommand5.Name = "MenuCommand5"
        Me.MenuCommand5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuCommand5.Size = New System.Drawing.Size(89, 34)
        Me.MenuCommand5.TabIndex = 5
        Me.MenuCommand5.Text = "多角形計算５"
        Me.MenuCommand5.UseVisualStyleBackColor = False
        '
        'MenuCommand4
        '
        Me.MenuCommand4.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCommand4.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuCommand4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuCommand4.Location = New System.Drawing.Point(72, 200)
        Me.MenuCommand4.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MenuCommand4.Name = "MenuCommand4"
        Me.MenuCommand4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuCommand4.Size = New System.Drawing.Size(81, 34)
        Me.MenuCommand4.TabIndex = 4
        Me.MenuCommand4.Text = "半丸計算"
        Me.MenuCommand4.UseVisualStyleBackColor = False
        '
        'MenuCommand3
        '
        Me.MenuCommand3.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCommand3.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuCommand3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuCommand3.Location = New System.Drawing.Point(72, 144)
        Me.MenuCommand3.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MenuCommand3.Name = "MenuCommand3"
        Me.MenuCommand3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuCommand3.Size = New System.Drawing.Size(81, 34)
        Me.MenuCommand3.TabIndex = 3
        Me.MenuCommand3.Text = "台形計算"
        Me.MenuCommand3.UseVisualStyleBackColor = False
        '
        'MenuCommand2
        '
        Me.MenuCommand2.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCommand2.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuCommand2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuCommand2.Location = New System.Drawing.Point(72, 88)
        Me.MenuCommand2.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MenuCommand2.Name = "MenuCommand2"
        Me.MenuCommand2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuCommand2.Size = New System.Drawing.Size(81, 34)
        Me.MenuCommand2.TabIndex = 2
        Me.MenuCommand2.Text = "平四形計算"
        Me.MenuCommand2.UseVisualStyleBackColor = False
        '
        'MenuCommand1
        '
        Me.MenuCommand1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuCommand1.Cursor = System.Windows.Forms.Cursors.Default
        Me.MenuCommand1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.MenuCommand1.Location = New System.Drawing.Point(72, 32)
        Me.MenuCommand1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MenuCommand1.Name = "MenuCommand1"
        Me.MenuCommand1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.MenuCommand1.Size = New System.Drawing.Size(81, 34)
        Me.MenuCommand1.TabIndex = 1
        Me.MenuCommand1.Text = "ギャップ計算"
        Me.MenuCommand1.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(324, 394)
        Me.Controls.Add(Me.MenuCommandEnd)
        Me.Controls.Add(Me.MenuCommandLogic)
        Me.Controls.Add(Me.Frame1)
        Me.Cursor = System.Windows.Forms.Cursors.Default
        Me.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(4, 23)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Form1"
        Me.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Text = "メニュー VB.NET"
        Me.Frame1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
#End Region 
End Class
