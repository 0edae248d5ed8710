' Computes, for up to three independent requests on one screen, bend angles, per-side pieces, a
' total and a chain of stopper values from the side lengths and inner angles of up to five sides,
' and also offers print, clear and close buttons. The compute handler runs the request 1, 2 and 3
' blocks in that order. Each block is skipped when its IraiNo box is zero or blank, and otherwise
' validates and reads only its own numbered controls. It then writes MageKakudo, SetudanNagasa and
' Stopper results back into those same boxes. Enter handlers select a box's whole text so typing
' replaces it, and form-level key handling runs through NextPrevFocus first.
Option Strict Off
Option Explicit On

Partial Friend Class Form6
	Inherits System.Windows.Forms.Form
	
	Private Sub Form6_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
		' With KeyPreview on, Form6_KeyPress sees every key before the focused control does; focus
		' starts on the first IraiNo box.
		KeyPreview = True
		Me.ActiveControl = IraiNo1
	End Sub
	
	Private Sub Form6_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
		Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
		' NextPrevFocus is given the key code and may change it; the returned code replaces the
		' typed character, and a returned 0 marks the key handled so the control never receives
		' it.
		NextPrevFocus(KeyAscii)
		eventArgs.KeyChar = Chr(KeyAscii)
		If KeyAscii = 0 Then
			eventArgs.Handled = True
		End If
	End Sub
	
	''' <summary>
	''' Runs the three request blocks with identical formulas; a validation failure shows a message
	''' and leaves the whole handler, so later requests are not computed while results already
	''' written by earlier requests stay on screen.
	''' </summary>
	Private Sub F6Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F6Command1.Click
		
		'計算ボタン
		
		'変数宣言
		Dim IX As Double
		' Bounds are 0 to 5 and only indices 1 to HenKazu are used; the HenKazu at-most-5 check
		' keeps every loop inside these arrays.
		Dim Tan1(5) As Double
		Dim Kokei1(5) As Double
		Dim Nagasa1(5) As Double
		Dim Tan2(5) As Double
		Dim Kokei2(5) As Double
		Dim Nagasa2(5) As Double
		Dim Tan3(5) As Double
		Dim Kokei3(5) As Double
		Dim Nagasa3(5) As Double
		
		
		'依頼1
		If Val(IraiNo1.Text) <> 0 Then
			'
			'入力チェック
			'
			If Val(IraiNo1.Text) = 0 Or Size1.Text = "" Or Val(SitenKei1.Text) = 0 Or Val(Honsu1.Text) = 0 Or Val(HenKazu1.Text) = 0 Or Not IsNumeric(SitenKei1.Text) Or Not IsNumeric(HenKazu1.Text) Or Val(HenKazu1.Text) > 5 Then
				' A request runs only when its IraiNo is nonzero, and then it also needs a
				' non-empty Size1, a numeric nonzero SitenKei1, a nonzero Honsu1 and a numeric
				' HenKazu1 from 1 to 5.
				MsgBox("入力値が正しくありません", MsgBoxStyle.OkOnly, "入力チェック")
				Exit Sub
			End If
			' Only the first HenKazu1 side rows are checked, and only those rows are used below;
			' rows beyond that count may stay blank.
			For IX = 1 To CInt(HenKazu1.Text)
				If Val(HenNagasa1(IX).Text) = 0 Or Val(NaiKakudo1(IX).Text) = 0 Or Not IsNumeric(HenNagasa1(IX).Text) Or Not IsNumeric(NaiKakudo1(IX).Text) Then
					MsgBox("辺の数だけ正しく入力してください", MsgBoxStyle.OkOnly, "入力チェック")
					Exit Sub
				End If
			Next IX
			
			'
			'計算開始
			'
			'最終マグネットの長さを決定する場合はココを編集！！
			Dim d As Double
			'
			If Size1.Text = "D10" Then
				' d is set only for these five Size1 texts; any other non-empty text passes
				' validation and leaves d at its default of 0.
				d = 10
			End If
			If Size1.Text = "D13" Then
				d = 13
			End If
			If Size1.Text = "D16" Then
				d = 16
			End If
			If Size1.Text = "P6" Then
				d = 6
			End If
			If Size1.Text = "D8" Then
				d = 8
			End If
			'
			Dim L As Double
			' L together with d sets both distances used below: L/2 + d for the tangent term and L
			' + d for the arc term.
			L = CDbl(SitenKei1.Text)
			'
			For IX = 1 To CInt(HenKazu1.Text)
				' The bend angle is 180 minus the inner angle, written back rounded to one
				' decimal; the rounded text, not the raw value, feeds the tangent and arc terms.
				MageKakudo1(IX).Text = CStr(180 - CDbl(NaiKakudo1(IX).Text))
				MageKakudo1(IX).Text = CDbl(MageKakudo1(IX).Text).ToString("0.#")
				' Tan1 is tan(half the bend) × (L/2 + d) and Kokei1 is bend × pi × (L + d) / 360,
				' both with 3.1416 for pi. Example: inner angle 90, L = 20 and D10 give a bend of
				' 90, Tan1 ≈ 20.0 and Kokei1 = 90 × 3.1416 × 30 / 360 ≈ 23.562.
				Tan1(IX) = Math.Tan(CDbl(MageKakudo1(IX).Text) / 2 * 3.1416 / 180) * (L / 2 + d)
				Kokei1(IX) = (CDbl(MageKakudo1(IX).Text) * 3.1416 * (L + d)) / 360
			Next IX
			' The first piece takes half its side, less its own tangent, plus its arc. With one
			' side of 200 and the numbers above, Nagasa1(1) ≈ 100 − 20 + 23.562 = 103.562.
			Nagasa1(1) = CDbl(HenNagasa1(1).Text) / 2 - Tan1(1) + Kokei1(1)
			' Each later piece takes its full side, less the tangents at both of its ends, plus
			' its own arc, minus 1.
			For IX = 2 To CInt(HenKazu1.Text)
				Nagasa1(IX) = CDbl(HenNagasa1(IX).Text) - (Tan1(IX - 1) + Tan1(IX)) + Kokei1(IX) _
					- 1
			Next IX
			Dim L1, L2, L3, L4 As Double
			L1 = 0
			L2 = 0
			L3 = 0
			L4 = 0
			For IX = 1 To CInt(HenKazu1.Text)
				L1 = L1 + CDbl(HenNagasa1(IX).Text)
				L2 = L2 + Tan1(IX)
				L3 = L3 + Kokei1(IX)
				L4 = L4 + Nagasa1(IX)
			Next IX
			' The total is the side sum less twice the tangent sum plus the arc sum; for the
			' single 200 side this is 200 − 40 + 23.562 ≈ 183.562.
			SetudanNagasa1.Text = CStr(L1 - ((L2 * 2) - L3))
			' The stopper chain starts from the unrounded total and subtracts one piece at each
			' step, so the example gives 183.562 − 103.562 ≈ 80.
			Stopper1(1).Text = CStr(Val(SetudanNagasa1.Text) - Nagasa1(1))
			For IX = 2 To CInt(HenKazu1.Text)
				Stopper1(IX).Text = CStr(Val(Stopper1(IX - 1).Text) - Nagasa1(IX))
			Next IX
			' Rounding to whole numbers comes only after the chain is built, so each stopper is
			' derived from unrounded values; the example shows 184 and 80. The "#####" format
			' displays a result of exactly 0 as an empty box.
			SetudanNagasa1.Text = CDbl(SetudanNagasa1.Text).ToString("#####")
			For IX = 1 To CInt(HenKazu1.Text)
				Stopper1(IX).Text = CDbl(Stopper1(IX).Text).ToString("#####")
			Next IX
			'
		End If
		
		'依頼2
		If Val(IraiNo2.Text) <> 0 Then
			'
			'入力チェック
			'
			If Val(IraiNo2.Text) = 0 Or Size2.Text = "" Or Val(SitenKei2.Text) = 0 Or Val(Honsu2.Text) = 0 Or Val(HenKazu2.Text) = 0 Or Not IsNumeric(SitenKei2.Text) Or Not IsNumeric(HenKazu2.Text) Or Val(HenKazu2.Text) > 5 Then
				' Request 2 repeats request 1's checks and formulas on its own controls; failing
				' here also skips request 3, but request 1's output stays on screen.
				MsgBox("入力値が正しくありません", MsgBoxStyle.OkOnly, "入力チェック")
				Exit Sub
			End If
			For IX = 1 To CInt(HenKazu2.Text)
				If (Val(HenNagasa2(IX).Text) = 0 Or Val(NaiKakudo2(IX).Text) = 0 Or Not IsNumeric(HenNagasa2(IX).Text) Or Not IsNumeric(NaiKakudo2(IX).Text)) Then
					MsgBox("辺の数だけ正しく入力してください", MsgBoxStyle.OkOnly, "入力チェック")
					Exit Sub
				End If
			Next IX
			'
			'計算開始
			'
			'最終マグネットの長さを決定する場合はココを編集！！
			'
			Dim d As Double
			If Size2.Text = "D10" Then
				d = 10
			End If
			If Size2.Text = "D13" Then
				d = 13
			End If
			If Size2.Text = "D16" Then
				d = 16
			End If
			If Size2.Text = "P6" Then
				d = 6
			End If
			If Size2.Text = "D8" Then
				d = 8
			End If
			'
			Dim L As Double
			L = CDbl(SitenKei2.Text)
			'
			For IX = 1 To CInt(HenKazu2.Text)
				MageKakudo2(IX).Text = CStr(180 - CDbl(NaiKakudo2(IX).Text))
				MageKakudo2(IX).Text = CDbl(MageKakudo2(IX).Text).ToString("0.#")
				Tan2(IX) = Math.Tan(CDbl(MageKakudo2(IX).Text) / 2 * 3.1416 / 180) * (L / 2 + d)
				Kokei2(IX) = (CDbl(MageKakudo2(IX).Text) * 3.1416 * (L + d)) / 360
			Next IX
			' Same piece rule as request 1: half the first side, and minus 1 on every later piece.
			Nagasa2(1) = CDbl(HenNagasa2(1).Text) / 2 - Tan2(1) + Kokei2(1)
			For IX = 2 To CInt(HenKazu2.Text)
				Nagasa2(IX) = CDbl(HenNagasa2(IX).Text) - (Tan2(IX - 1) + Tan2(IX)) + Kokei2(IX) _
					- 1
			Next IX
			Dim L1, L2, L3, L4 As Double
			L1 = 0
			L2 = 0
			L3 = 0
			L4 = 0
			For IX = 1 To CInt(HenKazu2.Text)
				L1 = L1 + CDbl(HenNagasa2(IX).Text)
				L2 = L2 + Tan2(IX)
				L3 = L3 + Kokei2(IX)
				L4 = L4 + Nagasa2(IX)
			Next IX
			SetudanNagasa2.Text = CStr(L1 - ((L2 * 2) - L3))
			Stopper2(1).Text = CStr(Val(SetudanNagasa2.Text) - Nagasa2(1))
			For IX = 2 To CInt(HenKazu2.Text)
				Stopper2(IX).Text = CStr(Val(Stopper2(IX - 1).Text) - Nagasa2(IX))
			Next IX
			SetudanNagasa2.Text = CDbl(SetudanNagasa2.Text).ToString("#####")
			For IX = 1 To CInt(HenKazu2.Text)
				Stopper2(IX).Text = CDbl(Stopper2(IX).Text).ToString("#####")
			Next IX
		End If
		
		'依頼3
		If Val(IraiNo3.Text) <> 0 Then
			'
			'入力チェック
			'
			If Val(IraiNo3.Text) = 0 Or Size3.Text = "" Or Val(SitenKei3.Text) = 0 Or Val(Honsu3.Text) = 0 Or Val(HenKazu3.Text) = 0 Or Not IsNumeric(SitenKei3.Text) Or Not IsNumeric(HenKazu3.Text) Or Val(HenKazu3.Text) > 5 Then
				' Request 3 is computed the same way; failing here exits after requests 1 and 2
				' have already been written.
				MsgBox("入力値が正しくありません", MsgBoxStyle.OkOnly, "入力チェック")
				Exit Sub
			End If
			For IX = 1 To CInt(HenKazu3.Text)
				If (Val(HenNagasa3(IX).Text) = 0 Or Val(NaiKakudo3(IX).Text) = 0 Or Not IsNumeric(HenNagasa3(IX).Text) Or Not IsNumeric(NaiKakudo3(IX).Text)) Then
					MsgBox("辺の数だけ正しく入力してください", MsgBoxStyle.OkOnly, "入力チェック")
					Exit Sub
				End If
			Next IX
			'
			'計算開始
			'
			'最終マグネットの長さを決定する場合はココを編集！！
			'
			Dim d As Double
			If Size3.Text = "D10" Then
				d = 10
			End If
			If Size3.Text = "D13" Then
				d = 13
			End If
			If Size3.Text = "D16" Then
				d = 16
			End If
			If Size3.Text = "P6" Then
				d = 6
			End If
			If Size3.Text = "D8" Then
				d = 8
			End If
			'
			Dim L As Double
			L = CDbl(SitenKei3.Text)
			'
			For IX = 1 To CInt(HenKazu3.Text)
				MageKakudo3(IX).Text = CStr(180 - CDbl(NaiKakudo3(IX).Text))
				MageKakudo3(IX).Text = CDbl(MageKakudo3(IX).Text).ToString("0.#")
				Tan3(IX) = Math.Tan(CDbl(MageKakudo3(IX).Text) / 2 * 3.1416 / 180) * (L / 2 + d)
				Kokei3(IX) = (CDbl(MageKakudo3(IX).Text) * 3.1416 * (L + d)) / 360
			Next IX
			Nagasa3(1) = CDbl(HenNagasa3(1).Text) / 2 - Tan3(1) + Kokei3(1)
			For IX = 2 To CInt(HenKazu3.Text)
				Nagasa3(IX) = CDbl(HenNagasa3(IX).Text) - (Tan3(IX - 1) + Tan3(IX)) + Kokei3(IX) _
					- 1
			Next IX
			Dim L1, L2, L3, L4 As Double
			L1 = 0
			L2 = 0
			L3 = 0
			L4 = 0
			For IX = 1 To CInt(HenKazu3.Text)
				L1 = L1 + CDbl(HenNagasa3(IX).Text)
				L2 = L2 + Tan3(IX)
				L3 = L3 + Kokei3(IX)
				L4 = L4 + Nagasa3(IX)
			Next IX
			SetudanNagasa3.Text = CStr(L1 - ((L2 * 2) - L3))
			' As in the other requests, the stoppers chain from the unrounded total and are
			' rounded only afterwards.
			Stopper3(1).Text = CStr(Val(SetudanNagasa3.Text) - Nagasa3(1))
			For IX = 2 To CInt(HenKazu3.Text)
				Stopper3(IX).Text = CStr(Val(Stopper3(IX - 1).Text) - Nagasa3(IX))
			Next IX
			SetudanNagasa3.Text = CDbl(SetudanNagasa3.Text).ToString("#####")
			For IX = 1 To CInt(HenKazu3.Text)
				Stopper3(IX).Text = CDbl(Stopper3(IX).Text).ToString("#####")
			Next IX
		End If
		
	End Sub
	
	''' <summary>
	''' Prints only the form's client area through the PowerPacks PrintForm component, so the
	''' printout shows whatever the boxes currently hold.
	''' </summary>
	Private Sub F6Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F6Command2.Click
		'計算結果をプリントする
		PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)
	End Sub
	
	Private Sub F6Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F6Command3.Click
		
		Dim I As Object
		
		'画面の値を消す
		For I = 1 To 5
			' All five rows are cleared for every request, whatever HenKazu was.
			HenNagasa1(I).Text = ""
			NaiKakudo1(I).Text = ""
			MageKakudo1(I).Text = ""
			Stopper1(I).Text = ""
			HenNagasa2(I).Text = ""
			NaiKakudo2(I).Text = ""
			MageKakudo2(I).Text = ""
			Stopper2(I).Text = ""
			HenNagasa3(I).Text = ""
			NaiKakudo3(I).Text = ""
			MageKakudo3(I).Text = ""
			Stopper3(I).Text = ""
		Next I
		' Blank IraiNo boxes make every request block skip on the next compute until new data is
		' entered.
		IraiNo1.Text = ""
		Size1.Text = ""
		SitenKei1.Text = ""
		Honsu1.Text = ""
		HenKazu1.Text = ""
		SetudanNagasa1.Text = ""
		IraiNo2.Text = ""
		Size2.Text = ""
		SitenKei2.Text = ""
		Honsu2.Text = ""
		HenKazu2.Text = ""
		SetudanNagasa2.Text = ""
		IraiNo3.Text = ""
		Size3.Text = ""
		SitenKei3.Text = ""
		Honsu3.Text = ""
		HenKazu3.Text = ""
		SetudanNagasa3.Text = ""
		
		' Returns focus to where Form6_Load starts it, ready for a fresh request 1.
		IraiNo1.Focus()
		
	End Sub
	
	Private Sub F6Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F6Command4.Click
		
		'画面を閉じる
		Me.Close()
		
	End Sub
	
	Private Sub Form6_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
		
		' The form is disposed while it closes, so this instance cannot be shown again and has to
		' be created anew.
		Me.Dispose()
	End Sub
	
	Private Sub IraiNo1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IraiNo1.Enter
		
		' Selecting all text when the box is entered lets a typed value replace the old one.
		IraiNo1.SelectionStart = 0
		IraiNo1.SelectionLength = Len(IraiNo1.Text)
		
	End Sub
	
	Private Sub IraiNo2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IraiNo2.Enter
		
		IraiNo2.SelectionStart = 0
		IraiNo2.SelectionLength = Len(IraiNo2.Text)
		
	End Sub
	
	Private Sub IraiNo3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IraiNo3.Enter
		
		IraiNo3.SelectionStart = 0
		IraiNo3.SelectionLength = Len(IraiNo3.Text)
		
	End Sub
	
	Private Sub SitenKei1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SitenKei1.Enter
		
		SitenKei1.SelectionStart = 0
		SitenKei1.SelectionLength = Len(SitenKei1.Text)
		
	End Sub
	
	Private Sub SitenKei2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SitenKei2.Enter
		
		SitenKei2.SelectionStart = 0
		SitenKei2.SelectionLength = Len(SitenKei2.Text)
		
	End Sub
	
	Private Sub SitenKei3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SitenKei3.Enter
		
		SitenKei3.SelectionStart = 0
		SitenKei3.SelectionLength = Len(SitenKei3.Text)
		
	End Sub
	
	Private Sub Honsu1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Honsu1.Enter
		
		Honsu1.SelectionStart = 0
		Honsu1.SelectionLength = Len(Honsu1.Text)
		
	End Sub
	
	Private Sub Honsu2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Honsu2.Enter
		
		Honsu2.SelectionStart = 0
		Honsu2.SelectionLength = Len(Honsu2.Text)
		
	End Sub
	
	Private Sub Honsu3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Honsu3.Enter
		
		Honsu3.SelectionStart = 0
		Honsu3.SelectionLength = Len(Honsu3.Text)
		
	End Sub
	
	Private Sub HenKazu1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HenKazu1.Enter
		
		HenKazu1.SelectionStart = 0
		HenKazu1.SelectionLength = Len(HenKazu1.Text)
		
	End Sub
	
	Private Sub HenKazu2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HenKazu2.Enter
		
		HenKazu2.SelectionStart = 0
		HenKazu2.SelectionLength = Len(HenKazu2.Text)
		
	End Sub
	
	Private Sub HenKazu3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HenKazu3.Enter
		
		HenKazu3.SelectionStart = 0
		HenKazu3.SelectionLength = Len(HenKazu3.Text)
		
	End Sub
	
	Private Sub HenNagasa1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HenNagasa1.Enter
		
		' One handler serves the whole HenNagasa1 control array, so entering any of its boxes
		' selects the text in all five, not only in the focused one.
		HenNagasa1(1).SelectionStart = 0
		HenNagasa1(1).SelectionLength = Len(HenNagasa1(1).Text)
		HenNagasa1(2).SelectionStart = 0
		HenNagasa1(2).SelectionLength = Len(HenNagasa1(2).Text)
		HenNagasa1(3).SelectionStart = 0
		HenNagasa1(3).SelectionLength = Len(HenNagasa1(3).Text)
		HenNagasa1(4).SelectionStart = 0
		HenNagasa1(4).SelectionLength = Len(HenNagasa1(4).Text)
		HenNagasa1(5).SelectionStart = 0
		HenNagasa1(5).SelectionLength = Len(HenNagasa1(5).Text)
		
	End Sub
	
	Private Sub HenNagasa2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HenNagasa2.Enter
		
		' Same as HenNagasa1: entering any HenNagasa2 box selects all five boxes' text.
		HenNagasa2(1).SelectionStart = 0
		HenNagasa2(1).SelectionLength = Len(HenNagasa2(1).Text)
		HenNagasa2(2).SelectionStart = 0
		HenNagasa2(2).SelectionLength = Len(HenNagasa2(2).Text)
		HenNagasa2(3).SelectionStart = 0
		HenNagasa2(3).SelectionLength = Len(HenNagasa2(3).Text)
		HenNagasa2(4).SelectionStart = 0
		HenNagasa2(4).SelectionLength = Len(HenNagasa2(4).Text)
		HenNagasa2(5).SelectionStart = 0
		HenNagasa2(5).SelectionLength = Len(HenNagasa2(5).Text)
		
	End Sub
	
	Private Sub HenNagasa3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HenNagasa3.Enter
		
		' Same pattern for the five HenNagasa3 boxes.
		HenNagasa3(1).SelectionStart = 0
		HenNagasa3(1).SelectionLength = Len(HenNagasa3(1).Text)
		HenNagasa3(2).SelectionStart = 0
		HenNagasa3(2).SelectionLength = Len(HenNagasa3(2).Text)
		HenNagasa3(3).SelectionStart = 0
		HenNagasa3(3).SelectionLength = Len(HenNagasa3(3).Text)
		HenNagasa3(4).SelectionStart = 0
		HenNagasa3(4).SelectionLength = Len(HenNagasa3(4).Text)
		HenNagasa3(5).SelectionStart = 0
		HenNagasa3(5).SelectionLength = Len(HenNagasa3(5).Text)
		
	End Sub
	
	Private Sub NaiKakudo1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NaiKakudo1.Enter
		
		' Entering any NaiKakudo1 box selects the text in all five inner-angle boxes of request 1.
		NaiKakudo1(1).SelectionStart = 0
		NaiKakudo1(1).SelectionLength = Len(NaiKakudo1(1).Text)
		NaiKakudo1(2).SelectionStart = 0
		NaiKakudo1(2).SelectionLength = Len(NaiKakudo1(2).Text)
		NaiKakudo1(3).SelectionStart = 0
		NaiKakudo1(3).SelectionLength = Len(NaiKakudo1(3).Text)
		NaiKakudo1(4).SelectionStart = 0
		NaiKakudo1(4).SelectionLength = Len(NaiKakudo1(4).Text)
		NaiKakudo1(5).SelectionStart = 0
		NaiKakudo1(5).SelectionLength = Len(NaiKakudo1(5).Text)
		
	End Sub
	
End Class
