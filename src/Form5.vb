''' <summary>
''' Calculates cut lengths for a bent bar from a shape (1/2R or 1/4R), a size of D10, D13 or D16, a
''' width, a height and a radius, and writes the results into read-out boxes. Choosing the shape
''' enables or locks the height box and clears the outputs of the other shape. The calculate button
''' checks the input and then fills those outputs, and the clear button resets everything. Key
''' presses pass first through NextPrevFocus, and entering an input box selects its text.
''' </summary>
Friend Class Form5
	Inherits System.Windows.Forms.Form
#Region "ウインドウ イベント プロシージャ "

	Private Sub Form5_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' Lets the form's KeyPress handler see each key before the focused control does.
		KeyPreview = True
		Me.ActiveControl = Hanmaru
	End Sub

	Private Sub Form5_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles MyBase.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		NextPrevFocus(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		' NextPrevFocus may change the key code, and when it comes back as 0 the key is swallowed
		' so the control never receives it.
		If KeyAscii = 0 Then eventArgs.Handled = True
	End Sub
#End Region
#Region "部品"
	'半丸選択
	Private Sub Hanmaru_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Hanmaru.SelectedIndexChanged

		' A half round needs no height, so the height box is emptied and locked and the
		' quarter-shape stopper outputs are cleared; the other branch clears the half-shape bend
		' outputs instead.
		If Hanmaru.Text = "1/2R" Then
			Tate.Text = ""
			Tate.Enabled = False
			Tate.BackColor = System.Drawing.Color.FromName("Control")
			Stopper1.Text = ""
			Stopper2.Text = ""
			Stopper3.Text = ""
		Else
			Tate.Enabled = True
			Tate.BackColor = System.Drawing.Color.FromName("window")
			Magecen.Text = ""
			Mageend.Text = ""
		End If

	End Sub

	'計算

	Private Sub F5Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F5Command1.Click

		Dim Temp1 As Double
		Dim Temp2 As Double
		Dim Temp3 As Double
		Dim Temp4 As Double
		Dim Temp5 As Double
		Dim Temp6 As Double
		Dim Temp7 As Double
		Dim Temp8 As Double
		Dim Temp9 As Double
		Dim TempJGLRD As Double
		Dim TempJGRD As Double

		'一回入ると条件をはずす所
		'例えば一回半丸作ってから半径１／２Ｒから１／４Ｒにするとサイズ消えているかた
		If Hanmaru.Text = "" Or Size_Renamed.Text = "" Or Val(Haba.Text) = 0 Or (Hanmaru.Text = "1/4R" And Val(Tate.Text) = 0) Or Val(Hankei.Text) = 0 Then
			' A blank shape or size, a zero width or radius, or a 1/4R with zero height stops
			' here; Val turns non-numeric text into 0, so such text fails too.
			MsgBox("入力値が正しくありません", MsgBoxStyle.OkOnly, "入力チェック")
		Else
			'事前に該当の物を代入
			If Size_Renamed.Text = "D10" Then
				' Only D10, D13 and D16 set these two values; any other size text leaves both at
				' 0, and the formulas then run without the bar allowance.
				TempJGRD = 10
				TempJGLRD = 36.2
			End If
			If Size_Renamed.Text = "D13" Then
				TempJGRD = 13
				TempJGLRD = 47.6
			End If
			If Size_Renamed.Text = "D16" Then
				TempJGRD = 16
				TempJGLRD = 63.4
			End If
			'1/2R
			If Hanmaru.Text = "1/2R" Then
				' Example, D10, width 300, radius 100: Temp9 = 200, Temp8 = 200, Temp7 = 190 ×
				' 1.5708 = 298.452, Temp6 = 400, so Setudan = 908.452 − 120 + 78.54 = 866.992,
				' Magecen = 638.452, Mageend = 114.27 and Nippou = 914.16.
				Temp9 = Val(Hankei.Text) * 2
				Temp8 = Val(Haba.Text) - Val(Hankei.Text)
				Temp7 = (Temp9 - TempJGRD) * 3.1416 / 2
				Temp6 = Temp8 * 2
				Setudan.Text = Temp7 + Temp6 + Temp9 + TempJGRD - (20 + TempJGRD) * 4 + (40 + TempJGRD) * 3.1416 / 2
				Magecen.Text = Temp7 + Temp6 - (20 + TempJGRD) * 2
				' Mageend is half of what is left of Setudan after Magecen, and both values are
				' read back from the text that was just written.
				Mageend.Text = (Val(Setudan.Text) - Val(Magecen.Text)) / 2
				Nippou.Text = Temp9 * 3.1416 / 2 + Temp6 + Temp9
				Magecen.Text = CDbl(Magecen.Text).ToString("####.####")
				Mageend.Text = CDbl(Mageend.Text).ToString("####.####")
			Else
				'1/4R
				Temp5 = Val(Haba.Text) - (TempJGLRD / 2 + TempJGRD) * 2
				Temp4 = Val(Tate.Text) - (TempJGLRD / 2 + TempJGRD) * 2
				Temp3 = Val(Tate.Text) - Val(Hankei.Text) - (TempJGLRD / 2 + TempJGRD)
				Temp9 = Val(Haba.Text) - Val(Hankei.Text) - (TempJGLRD / 2 + TempJGRD)
				Temp2 = (Val(Hankei.Text) * 2 - TempJGRD) * 3.1416 / 4
				Temp1 = (TempJGLRD + TempJGRD) * 3.1416 / 4
				Setudan.Text = Temp5 + Temp1 * 3 + Temp3 + Temp2 + Temp9 + Temp4 + TempJGRD
				Nippou.Text = Val(Haba.Text) + Val(Tate.Text) + (Val(Tate.Text) - Val(Hankei.Text)) + (Val(Haba.Text) - Val(Hankei.Text)) + Val(Hankei.Text) * 2 * 3.1416 / 4
				Stopper1.Text = TempJGRD / 2 + Temp5 / 2 + Temp1 * 2 + Temp3 + Temp2 + Temp9 + Temp4
				' Stopper1 is read back here before it is formatted, so its full precision is
				' used.
				Stopper2.Text = Val(Stopper1.Text) - Temp4 - Temp1
				Stopper3.Text = TempJGLRD / 2 + TempJGRD + Temp9 + Temp2 + Temp3
				' Only the displayed height is rounded; the results above were computed from the
				' unrounded value.
				Tate.Text = Val(Tate.Text).ToString("####")
				Stopper1.Text = CDbl(Stopper1.Text).ToString("####.####")
				Stopper2.Text = CDbl(Stopper2.Text).ToString("####.####")
				Stopper3.Text = CDbl(Stopper3.Text).ToString("####.####")
			End If
			' Haba is read with Val, as in the calculation, so it shows the number that was used.
			' "####" rounds it to a whole number, and a result of 0 shows as empty.
			Haba.Text = Val(Haba.Text).ToString("####")
			Setudan.Text = CDbl(Setudan.Text).ToString("####.####")
			Nippou.Text = CDbl(Nippou.Text).ToString("####.####")
		End If
	End Sub

	'印刷
	Private Sub F5Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F5Command2.Click
		' Prints only the form's client area, with the results shown in it.
		PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)
	End Sub

	'クリア
	Private Sub F5Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F5Command3.Click
		Hanmaru.Text = ""
		Size_Renamed.Text = ""
		Haba.Text = ""
		Tate.Text = ""
		Hankei.Text = ""
		Setudan.Text = ""
		Nippou.Text = ""
		Magecen.Text = ""
		Mageend.Text = ""
		Stopper1.Text = ""
		Stopper2.Text = ""
		Stopper3.Text = ""
		' Unlocks the height box again, since choosing 1/2R may have locked it.
		Tate.Enabled = True
		Tate.BackColor = System.Drawing.Color.FromName("window")
		Hanmaru.Focus()
	End Sub

	'戻る
	Private Sub F5Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F5Command4.Click
		Me.Close()
	End Sub

    Private Sub Form5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call MyBase.Dispose()
    End Sub
#End Region
#Region "文字列選択"

	'半丸
	Private Sub Hanmaru_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Hanmaru.Enter
		' Selecting all of the text on entry lets typing replace the old value; each Enter handler
		' below does the same for its own box.
		Hanmaru.SelectionStart = 0
		Hanmaru.SelectionLength = Len(Hanmaru.Text)
	End Sub

	'コンボボックス
	Private Sub Size_Renamed_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size_Renamed.Enter
		Size_Renamed.SelectionStart = 0
		Size_Renamed.SelectionLength = Len(Size_Renamed.Text)
	End Sub

	'幅
	Private Sub Haba_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Haba.Enter
		Haba.SelectionStart = 0
		Haba.SelectionLength = Len(Haba.Text)
	End Sub
	'縦
	Private Sub Tate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Tate.Enter
		Tate.SelectionStart = 0
		Tate.SelectionLength = Len(Tate.Text)
	End Sub
	'半径
	Private Sub Hankei_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Hankei.Enter
		Hankei.SelectionStart = 0
		Hankei.SelectionLength = Len(Hankei.Text)
	End Sub
#End Region
End Class
