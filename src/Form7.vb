' Computes cut lengths and stopper positions for two independent sets of inputs (the controls
' ending in 1 and in 2). Each set describes a shape of up to eight sides, given as side lengths
' and interior angles. F7Command1 validates each set whose IraiNo is nonzero. It then derives bend
' angles, per-bend Tensa and Arc allowances and per-side Setudan segments, and writes the total
' cut length and a running chain of stopper values back into text boxes, rounded to whole numbers.
' The other buttons print the form, clear it and close it. Enter and Esc go through NextPrevFocus
' in Module1, which injects Tab or Shift+Tab to move focus; choosing a size fills in a default
' SitenKei.
Partial Friend Class Form7
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' KeyPreview lets the form's KeyPress see each key before the focused box does, so Enter/Esc
    ''' navigation works from any field; initial focus goes to IraiNo1, the first field of set 1.
    ''' </summary>
    Private Sub Form7_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        ‘フォームのキープレビュー
        KeyPreview = True

        ‘フォーカス設定
        Me.ActiveControl = Me.IraiNo1


    End Sub

    ''' <summary>
    ''' The typed character becomes a code for NextPrevFocus, where 13 (Enter) and 27 (Esc) trigger
    ''' synthetic Tab or Shift+Tab; the key is marked handled only if that code comes back as 0.
    ''' </summary>
    Private Sub Form7_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)

        '‘所要フォームのｴﾝﾀｰｷｰ、ｴｽｹｰﾌﾟｷｰ処理
        NextPrevFocus(KeyAscii)

        eventArgs.KeyChar = Chr(KeyAscii)

        If KeyAscii = 0 Then eventArgs.Handled = True

    End Sub

    ''' <summary>
    ''' Runs set 1, then set 2; a set whose IraiNo is empty or 0 is skipped silently. A validation
    ''' failure in set 1 exits before set 2 is examined, while a failure in set 2 leaves set 1's new
    ''' results on screen.
    ''' </summary>
    Private Sub F7Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F7Command1.Click

        Dim i As Double
        ' These arrays hold indices 0 to 8 but only 1 to HenKazu are used, which is why HenKazu
        ' above 8 is rejected below.
        Dim Tensa(8) As Double
        Dim Arc(8) As Double
        Dim Setudan(8) As Double

        ‘工事数量入力チェック（入力漏れのとき）
        If Not Val(IraiNo1.Text) = 0 Then '‘依頼Noの入力がないとき実行しない
            ' Val and IsNumeric are both needed: Val("12a") gives 12 but IsNumeric rejects it,
            ' while Val turns empty text into 0. Size1 only has to be non-empty, so an unlisted
            ' size passes and leaves Daisu at 0.
            If Val(IraiNo1.Text) = 0 Or Size1.Text = "" Or Val(SitenKei1.Text) = 0 Or Val(Honsu1.Text) = 0 Or Val(HenKazu1.Text) = 0 Or Not IsNumeric(SitenKei1.Text) Or Not IsNumeric(HenKazu1.Text) Or Val(HenKazu1.Text) > 8 Then
                MsgBox("入力値が正しくありません", MsgBoxStyle.OkOnly, "入力チェック")
                Exit Sub
            End If
            ' CInt turns HenKazu into the row count, so "3" checks rows 1 to 3 only; each of those
            ' needs a nonzero numeric side length and interior angle, and rows beyond HenKazu are
            ' ignored.
            For i = 1 To CInt(HenKazu1.Text)
                If Val(HenNagasa1(i).Text) = 0 Or Val(NaiKakudo1(i).Text) = 0 Or Not IsNumeric(HenNagasa1(i).Text) Or Not IsNumeric(NaiKakudo1(i).Text) Then
                    MsgBox("辺の数だけ正しく入力してください", MsgBoxStyle.OkOnly, "入力チェック")
                    Exit Sub
                End If
            Next

            '【工事数量計算処理】
            Dim Daisu As Double
            ' Daisu by size string; any other text leaves it at the Double default of 0. These
            ' strings match the ones in Size1_SelectedIndexChanged.
            If Size1.Text = "D10" Then Daisu = 10
            If Size1.Text = "D13" Then Daisu = 13
            If Size1.Text = "D16" Then Daisu = 16
            If Size1.Text = "P6" Then Daisu = 6 '一応設定しておく
            If Size1.Text = "D8" Then Daisu = 8
            Dim Sitenkei As Double = SitenKei1.Text
            For i = 1 To CInt(HenKazu1.Text)
                ' Bend angle = 180 minus interior angle, stored in the box and read back for the
                ' next two lines. Tensa = tan(bend/2) × (SitenKei/2 + Daisu), Arc = bend × 3.1416
                ' × (SitenKei + Daisu) / 360. Example D10, SitenKei 36.2, interior 90: bend 90,
                ' Tensa = tan 45° × 28.1 = 28.1, Arc = 90 × 3.1416 × 46.2 / 360 ≈ 36.29.
                MageKakudo1(i).Text = 180 - NaiKakudo1(i).Text
                Tensa(i) = System.Math.Tan((MageKakudo1(i).Text / 2) * 3.1416 / 180) * (Sitenkei / 2 + Daisu)
                Arc(i) = MageKakudo1(i).Text * 3.1416 * (Sitenkei + Daisu) / 360
            Next

            ' The first segment takes half of side 1 and one Tensa; each later one takes its full
            ' side minus the Tensa at both ends, plus its Arc, minus 1. With the example above and
            ' side 1 = 200: 100 − 28.1 + 36.29 ≈ 108.19.
            Setudan(1) = HenNagasa1(1).Text / 2 - Tensa(1) + Arc(1)
            For i = 2 To CInt(HenKazu1.Text)
                Setudan(i) = HenNagasa1(i).Text - (Tensa(i - 1) + Tensa(i)) + Arc(i) - 1
            Next

            Dim ToHeiHen As Double = 0
            Dim ToTensa As Double = 0
            Dim ToArc As Double = 0
            Dim ToSetudan As Double = 0
            ' Sums run over the same 1 to HenKazu range as the per-side arrays.
            For i = 1 To CInt(HenKazu1.Text)
                ToHeiHen = ToHeiHen + HenNagasa1(i).Text
                ToTensa = ToTensa + Tensa(i)
                ToArc = ToArc + Arc(i)
                ToSetudan = ToSetudan + Setudan(i)
            Next
            ' Total = sum of sides − (2 × summed Tensa − summed Arc). Two sides of 200 with two
            ' 90° bends from the example: 400 − (112.4 − 72.57) ≈ 360.17.
            SetudanNagasa1.Text = (ToHeiHen - (ToTensa * 2 - ToArc))

            'ストッパーの計算
            Stopper1(1).Text = Val(SetudanNagasa1.Text) - Setudan(1)
            ' Stoppers form a running chain: the first is the total minus Setudan(1), and each
            ' next is the previous box's value, read back through Val, minus Setudan(i). This runs
            ' before rounding, so the chain uses unrounded figures.
            For i = 2 To CInt(HenKazu1.Text)
                Stopper1(i).Text = Val(Stopper1(i - 1).Text) - Setudan(i)
            Next

            ’切断長さ小数点以下処理
            SetudanNagasa1.Text = CDbl(SetudanNagasa1.Text).ToString("#####")

            ’ストッパー小数点以下処理
            For i = 1 To CInt(HenKazu1.Text)
                ' The "#####" format rounds to a whole number with no decimals; a value that
                ' rounds to 0 shows as empty text.
                Stopper1(i).Text = CDbl(Stopper1(i).Text).ToString("#####")
            Next
        End If

        'FH400-----------------------------------------------------------------

        Dim Tensa2(8) As Double
        ' Set 2 repeats set 1's procedure with its own arrays and controls, so a formula change
        ' must be made in both blocks.
        Dim Arc2(8) As Double
        Dim Setudan2(8) As Double

        '‘工事数量入力チェック（入力漏れのとき）
        If Not Val(IraiNo2.Text) = 0 Then '‘依頼Noの入力がないとき実行しない
            ' Same checks as set 1; exiting here does not undo set 1's output.
            If Val(IraiNo2.Text) = 0 Or Size2.Text = "" Or Val(SitenKei2.Text) = 0 Or Val(Honsu2.Text) = 0 Or Val(HenKazu2.Text) = 0 Or Not IsNumeric(SitenKei2.Text) Or Not IsNumeric(HenKazu2.Text) Or Val(HenKazu2.Text) > 8 Then
                MsgBox("入力値が正しくありません", MsgBoxStyle.OkOnly, "入力チェック")
                Exit Sub
            End If

            For i = 1 To CInt(HenKazu2.Text)
                If Val(HenNagasa2(i).Text) = 0 Or Val(NaiKakudo2(i).Text) = 0 Or Not IsNumeric(HenNagasa2(i).Text) Or Not IsNumeric(NaiKakudo2(i).Text) Then
                    MsgBox("辺の数だけ正しく入力してください", MsgBoxStyle.OkOnly, "入力チェック")
                    Exit Sub
                End If
            Next

            '【工事数量計算処理】
            Dim Daisu As Double
            If Size2.Text = "D10" Then Daisu = 10
            If Size2.Text = "D13" Then Daisu = 13
            If Size2.Text = "D16" Then Daisu = 16
            If Size2.Text = "P6" Then Daisu = 6 '一応設定しておく
            If Size2.Text = "D8" Then Daisu = 8
            Dim Sitenkei As Double = SitenKei2.Text
            For i = 1 To CInt(HenKazu2.Text)
                MageKakudo2(i).Text = 180 - NaiKakudo2(i).Text
                ' Same Tensa and Arc formulas as set 1, with 3.1416 for π.
                Tensa2(i) = System.Math.Tan((MageKakudo2(i).Text / 2) * 3.1416 / 180) * (Sitenkei / 2 + Daisu)
                Arc2(i) = MageKakudo2(i).Text * 3.1416 * (Sitenkei + Daisu) / 360
            Next

            Setudan2(1) = HenNagasa2(1).Text / 2 - Tensa2(1) + Arc2(1)
            For i = 2 To CInt(HenKazu2.Text)
                Setudan2(i) = HenNagasa2(i).Text - (Tensa2(i - 1) + Tensa2(i)) + Arc2(i) - 1
            Next

            Dim ToHeiHen As Double = 0
            Dim ToTensa As Double = 0
            Dim ToArc As Double = 0
            Dim ToSetudan As Double = 0
            For i = 1 To CInt(HenKazu2.Text)
                ToHeiHen = ToHeiHen + HenNagasa2(i).Text
                ToTensa = ToTensa + Tensa2(i)
                ToArc = ToArc + Arc2(i)
                ToSetudan = ToSetudan + Setudan2(i)
            Next
            ' Same total as set 1: sum of sides − (2 × summed Tensa − summed Arc).
            SetudanNagasa2.Text = (ToHeiHen - (ToTensa * 2 - ToArc))

            'ストッパーの計算
            Stopper2(1).Text = Val(SetudanNagasa2.Text) - Setudan2(1)
            For i = 2 To CInt(HenKazu2.Text)
                Stopper2(i).Text = Val(Stopper2(i - 1).Text) - Setudan2(i)
            Next

            ’切断長さ小数点以下処理
            SetudanNagasa2.Text = CDbl(SetudanNagasa2.Text).ToString("#####")

            ’ストッパー小数点以下処理
            For i = 1 To CInt(HenKazu2.Text)
                Stopper2(i).Text = CDbl(Stopper2(i).Text).ToString("#####")
            Next
        End If

    End Sub

    Private Sub F7Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F7Command2.Click
        ' Prints only the form's client area in compatible mode, so whatever results are currently
        ' shown are what gets printed.
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)
    End Sub
    ''' <summary>
    ''' Clears all eight rows of both sets, including computed bend angles and stoppers, and the
    ''' header fields, then returns focus to IraiNo1.
    ''' </summary>
    Private Sub F7Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F7Command3.Click

        '‘入力クリアー
        Dim i As Double = 1
        ' i is a Double used as the control array index; the loop covers rows 1 to 8, the full
        ' capacity.
        Do Until i > 8
            HenNagasa1(i).Text = "" '‘辺長さ
            NaiKakudo1(i).Text = "" '‘内角度
            MageKakudo1(i).Text = "" '‘曲げ角度
            Stopper1(i).Text = "" '‘ストッパー長さ
            HenNagasa2(i).Text = "" '‘辺長さ
            NaiKakudo2(i).Text = "" '‘内角度
            MageKakudo2(i).Text = "" '‘曲げ角度
            Stopper2(i).Text = "" '‘ストッパー長さ
            i = i + 1
        Loop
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

        'フォーカス設定
        IraiNo1.Focus()

    End Sub

    Private Sub F7Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F7Command4.Click
        ' Closing raises FormClosing, which disposes the form.
        Me.Close()

    End Sub

    Private Sub Form7_FormClosing( _
ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles Me.FormClosing
        ' Once disposed, this instance can't be shown again; a new one is needed.
        Me.Dispose()      ' オブジェクト変数の参照を破棄する
    End Sub

    ''' <summary>
    ''' Selecting all text on entry makes typing replace the old value instead of appending; the
    ''' other Enter handlers below do the same.
    ''' </summary>
    Private Sub IraiNo1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IraiNo1.Enter
        With IraiNo1
            .SelectionStart = 0
            .SelectionLength = Len(IraiNo1.Text)
        End With
    End Sub
    Private Sub IraiNo2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles IraiNo2.Enter
        With IraiNo2
            .SelectionStart = 0
            .SelectionLength = Len(IraiNo2.Text)
        End With
    End Sub
    Private Sub SitenKei1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SitenKei1.Enter
        With SitenKei1
            .SelectionStart = 0
            .SelectionLength = Len(SitenKei1.Text)
        End With
    End Sub
    Private Sub SitenKei2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles SitenKei2.Enter
        With SitenKei2
            .SelectionStart = 0
            .SelectionLength = Len(SitenKei2.Text)
        End With
    End Sub
    Private Sub Honsu1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Honsu1.Enter
        With Honsu1
            .SelectionStart = 0
            .SelectionLength = Len(Honsu1.Text)
        End With
    End Sub
    Private Sub Honsu2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Honsu2.Enter
        With Honsu2
            .SelectionStart = 0
            .SelectionLength = Len(Honsu2.Text)
        End With
    End Sub
    Private Sub HenKazu1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HenKazu1.Enter
        With HenKazu1
            .SelectionStart = 0
            .SelectionLength = Len(HenKazu1.Text)
        End With
    End Sub
    Private Sub HenKazu2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HenKazu2.Enter
        With HenKazu2
            .SelectionStart = 0
            .SelectionLength = Len(HenKazu2.Text)
        End With
    End Sub

    ''' <summary>
    ''' This handler serves the whole array, so entering any side-length box selects all text in all
    ''' eight boxes of set 1; each box keeps its own selection, so the focused one ends up fully
    ''' selected.
    ''' </summary>
    Private Sub HenNagasa1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HenNagasa1.Enter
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
        HenNagasa1(6).SelectionStart = 0
        HenNagasa1(6).SelectionLength = Len(HenNagasa1(6).Text)
        HenNagasa1(7).SelectionStart = 0
        HenNagasa1(7).SelectionLength = Len(HenNagasa1(7).Text)
        HenNagasa1(8).SelectionStart = 0
        HenNagasa1(8).SelectionLength = Len(HenNagasa1(8).Text)
    End Sub
    ''' <summary>
    ''' Same as HenNagasa1_Enter, for set 2's side lengths.
    ''' </summary>
    Private Sub HenNagasa2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles HenNagasa2.Enter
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
        HenNagasa2(6).SelectionStart = 0
        HenNagasa2(6).SelectionLength = Len(HenNagasa2(6).Text)
        HenNagasa2(7).SelectionStart = 0
        HenNagasa2(7).SelectionLength = Len(HenNagasa2(7).Text)
        HenNagasa2(8).SelectionStart = 0
        HenNagasa2(8).SelectionLength = Len(HenNagasa2(8).Text)
    End Sub
    ''' <summary>
    ''' Same select-all for every interior-angle box of set 1.
    ''' </summary>
    Private Sub NaiKakudo1_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NaiKakudo1.Enter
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
        NaiKakudo1(6).SelectionStart = 0
        NaiKakudo1(6).SelectionLength = Len(NaiKakudo1(6).Text)
        NaiKakudo1(7).SelectionStart = 0
        NaiKakudo1(7).SelectionLength = Len(NaiKakudo1(7).Text)
        NaiKakudo1(8).SelectionStart = 0
        NaiKakudo1(8).SelectionLength = Len(NaiKakudo1(8).Text)
    End Sub
    ''' <summary>
    ''' Same select-all for every interior-angle box of set 2.
    ''' </summary>
    Private Sub NaiKakudo2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NaiKakudo2.Enter
        NaiKakudo2(1).SelectionStart = 0
        NaiKakudo2(1).SelectionLength = Len(NaiKakudo2(1).Text)
        NaiKakudo2(2).SelectionStart = 0
        NaiKakudo2(2).SelectionLength = Len(NaiKakudo2(2).Text)
        NaiKakudo2(3).SelectionStart = 0
        NaiKakudo2(3).SelectionLength = Len(NaiKakudo2(3).Text)
        NaiKakudo2(4).SelectionStart = 0
        NaiKakudo2(4).SelectionLength = Len(NaiKakudo2(4).Text)
        NaiKakudo2(5).SelectionStart = 0
        NaiKakudo2(5).SelectionLength = Len(NaiKakudo2(5).Text)
        NaiKakudo2(6).SelectionStart = 0
        NaiKakudo2(6).SelectionLength = Len(NaiKakudo2(6).Text)
        NaiKakudo2(7).SelectionStart = 0
        NaiKakudo2(7).SelectionLength = Len(NaiKakudo2(7).Text)
        NaiKakudo2(8).SelectionStart = 0
        NaiKakudo2(8).SelectionLength = Len(NaiKakudo2(8).Text)
    End Sub

    ''' <summary>
    ''' Fills in the default SitenKei for the chosen size: D10 36.2, D13 47.6, D16 63.4, P6 and D8
    ''' 30. prevSize1 starts as an empty string on every call, so any non-empty selection passes the
    ''' test and overwrites a typed SitenKei; other sizes leave it unchanged.
    ''' </summary>
    Private Sub Size1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size1.SelectedIndexChanged
        Dim prevSize1 As Object = ""

        If prevSize1 <> Size1.Text Or SitenKei1.Text = "" Then
            If Size1.Text = "D10" Then SitenKei1.Text = 36.2
            If Size1.Text = "D13" Then SitenKei1.Text = 47.6
            If Size1.Text = "D16" Then SitenKei1.Text = 63.4
            If Size1.Text = "P6" Then SitenKei1.Text = 30 '一応設定しておく
            If Size1.Text = "D8" Then SitenKei1.Text = 30
        End If
        prevSize1 = Size1.Text
    End Sub
    ''' <summary>
    ''' Same defaults for set 2.
    ''' </summary>
    Private Sub Size2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size2.SelectedIndexChanged
        Dim prevSize2 As Object = ""

        If prevSize2 <> Size2.Text Or SitenKei2.Text = "" Then
            If Size2.Text = "D10" Then SitenKei2.Text = 36.2
            If Size2.Text = "D13" Then SitenKei2.Text = 47.6
            If Size2.Text = "D16" Then SitenKei2.Text = 63.4
            If Size2.Text = "P6" Then SitenKei2.Text = 30 '一応設定しておく
            If Size2.Text = "D8" Then SitenKei2.Text = 30
        End If
        prevSize2 = Size2.Text
    End Sub

End Class

''' <summary>
''' Shared helpers; keybd_event from user32 puts synthetic key presses and releases into the input
''' stream.
''' </summary>
Module Module1

    Declare Sub keybd_event Lib "user32" ( _
    ByVal bVk As Byte, _
    ByVal bScan As Byte, _
    ByVal dwFlags As Integer, _
    ByVal dwExtraInfo As Integer)

    Public Const KEYEVENTF_EXTENDEDKEY As Integer = &H1
    Public Const KEYEVENTF_KEYUP As Integer = &H2
    Public Const VK_TAB As Integer = &H9
    Public Const VK_SHIFT As Integer = &H10

    ''' <summary>
    ''' Enter sends a Tab press and release, so focus moves to the next control in tab order. Esc
    ''' wraps the Tab inside Shift, so focus moves back. KeyAscii is ByRef, but this routine does
    ''' not change it.
    ''' </summary>
    Public Sub NextPrevFocus(ByRef KeyAscii As Short)

        Select Case KeyAscii

            Case 13                         ' ENTERキー
                keybd_event(VK_TAB, 0, 0, 0)
                keybd_event(VK_TAB, 0, KEYEVENTF_KEYUP, 0)

            ' Shift must go down before the Tab and up after it; otherwise a plain Tab is sent or
            ' Shift stays held.
            Case 27                         ' ESCキー
                keybd_event(VK_SHIFT, 0, 0, 0)
                keybd_event(VK_TAB, 0, 0, 0)
                keybd_event(VK_TAB, 0, KEYEVENTF_KEYUP, 0)
                keybd_event(VK_SHIFT, 0, KEYEVENTF_KEYUP, 0)

        End Select

    End Sub
    ''' <summary>
    ''' Creates a Word automation instance only to read its install folder, launches winword.exe
    ''' from there with para appended after a space as command-line text, then quits the automation
    ''' instance. Resume Next keeps later lines running after a failure.
    ''' </summary>
    Public Function ExecWord(ByRef para As String) As Boolean
        On Error Resume Next
        Dim WordApp As Object
        WordApp = CreateObject("Word.Application")
        Shell(WordApp.Path & "\winword.exe " & para, vbNormalFocus)
        WordApp.Quit()

        ' Under Resume Next, an error from any step above stays in Err, so the result is False if
        ' any step failed and True otherwise.
        If Err.Number <> 0 Then
            ExecWord = False
        Else
            ExecWord = True
        End If
        On Error GoTo 0
    End Function
End Module
