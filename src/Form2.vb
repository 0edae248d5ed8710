' Works out two gap values from a bend angle in degrees and two cover values typed into text
' boxes, then shows the results rounded to four decimals. The calculate button checks the inputs
' and picks one of three trigonometric formulas. Degrees become radians using 3.1416 for pi. The
' form sends each keystroke to NextPrevFocus first, and the clear button and the field-entry
' handlers reset or select the inputs.
Option Strict Off
Option Explicit On
Friend Class Form2
	Inherits System.Windows.Forms.Form
  Private Sub Form2_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
    Me.KeyPreview = True
    Me.ActiveControl = MageKakudo
  End Sub
  ''' <summary>
  ''' KeyPreview, set on load, routes every key here before the focused box sees it. If
  ''' NextPrevFocus leaves the code at 0, the key is marked handled and dropped.
  ''' </summary>
  Private Sub Form2_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
    Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
    NextPrevFocus(KeyAscii)
    eventArgs.KeyChar = Chr(KeyAscii)
    If KeyAscii = 0 Then
      eventArgs.Handled = True
    End If
  End Sub
  Private Sub F2Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F2Command1.Click
    '計算ボタン

    If Val(MageKakudo.Text) = 0 Or Val(KaburiSita.Text) = 0 Or Val(KaburiNaname.Text) = 0 Or Not IsNumeric(MageKakudo.Text) Or Not IsNumeric(KaburiSita.Text) Or Not IsNumeric(KaburiNaname.Text) Then
      MsgBox("入力値が正しくありません", , "入力チェック")
      Exit Sub
    End If

    ' With equal covers the gap is cover divided by tan of half the supplement. For example,
    ' covers of 10 at 90 degrees give 10 / tan(45°), which is about 10, for both gaps.
    If KaburiSita.Text = KaburiNaname.Text Then
      GapSita.Text = CDbl(KaburiSita.Text) / Math.Tan(CDbl(180 - MageKakudo.Text) / 2 * 3.1416 / 180)
      GapNaname.Text = GapSita.Text
    Else

      ' Angles up to 90 subtract a cover/tan term from a cover/sin term. Larger angles use the
      ' supplement, 180 minus the angle, and add the two terms.
      If CDbl(MageKakudo.Text) <= 90 Then
        GapSita.Text = CDbl(KaburiNaname.Text) / Math.Sin(CDbl(MageKakudo.Text) * 3.1416 / 180) - CDbl(KaburiSita.Text) / Math.Tan(CDbl(MageKakudo.Text) * 3.1416 / 180)
        GapNaname.Text = CDbl(KaburiSita.Text) / Math.Sin(CDbl(MageKakudo.Text) * 3.1416 / 180) - CDbl(KaburiNaname.Text) / Math.Tan(CDbl(MageKakudo.Text) * 3.1416 / 180)
      Else
        GapSita.Text = CDbl(KaburiSita.Text) / Math.Tan(CDbl(180 - MageKakudo.Text) * 3.1416 / 180) + CDbl(KaburiNaname.Text) / Math.Sin(CDbl(180 - MageKakudo.Text) * 3.1416 / 180)
        GapNaname.Text = CDbl(KaburiSita.Text) / Math.Sin(CDbl(180 - MageKakudo.Text) * 3.1416 / 180) + CDbl(KaburiNaname.Text) / Math.Tan(CDbl(180 - MageKakudo.Text) * 3.1416 / 180)
      End If

    End If

    ' The custom format rounds to at most four decimals and drops trailing zeros, so 12.345678
    ' shows as 12.3457.
    GapSita.Text = CDbl(GapSita.Text).ToString("####.####")
    GapNaname.Text = CDbl(GapNaname.Text).ToString("####.####")


  End Sub
  Private Sub F2Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F2Command2.Click
    '印刷ボタン

    PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)

  End Sub
  Private Sub F2Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F2Command3.Click
    'クリアボタン
    MageKakudo.Text = ""
    KaburiSita.Text = ""
    KaburiNaname.Text = ""
    GapSita.Text = ""
    GapNaname.Text = ""
    MageKakudo.Focus()
  End Sub
  Private Sub F2Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F2Command4.Click
    '戻るボタン
    Me.Close()
  End Sub
  ''' <summary>
  ''' The form is disposed as it closes, so it cannot be shown again.
  ''' </summary>
  Private Sub Form2_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
    Call Me.Dispose()

  End Sub
  ''' <summary>
  ''' Selecting the whole text on entry lets a new value overwrite the old one.
  ''' </summary>
  Private Sub MageKakudo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MageKakudo.Enter
    MageKakudo.SelectionStart = 0
    MageKakudo.SelectionLength = Len(MageKakudo.Text)
  End Sub
  Private Sub KaburiSita_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KaburiSita.Enter
    KaburiSita.SelectionStart = 0
    KaburiSita.SelectionLength = Len(KaburiSita.Text)
  End Sub
  Private Sub KaburiNaname_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles KaburiNaname.Enter
    KaburiNaname.SelectionStart = 0
    KaburiNaname.SelectionLength = Len(KaburiNaname.Text)
  End Sub
End Class
