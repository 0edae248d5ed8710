' Takes an angle, a height and one of two horizontal sides, works out the other side and the
' slanted side, and fills four side boxes and four angle boxes. Other buttons print the client
' area, clear every box, or close the form. Each input box selects its whole text on entry, and
' each key press goes through NextPrevFocus first.
Imports Microsoft.VisualBasic.PowerPacks.Printing
Friend Class Form3

    Private Sub Form3_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load
        Me.KeyPreview = True
        Me.ActiveControl = Kakudo

    End Sub

    Private Sub Form3_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        ' The key code is written back after NextPrevFocus, and a code of 0 marks the key handled
        ' so the box does not receive it.
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)
        Call NextPrevFocus(KeyAscii)
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub F3Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F3Command1.Click
        Dim Kakudo90, Tate2
        ' And binds tighter than Or, so this rejects a zero angle, a zero height, or both sides
        ' zero. Val gives 0 for non-numeric text, so that is rejected too, and so is a number
        ' with other characters after it in the angle, the height or the side that is used.
        If Val(Kakudo.Text) = 0 Or Val(Tate.Text) = 0 Or Val(YokoLong.Text) = 0 And Val(YokoShort.Text) = 0 Or Not IsNumeric(Kakudo.Text) Or Not IsNumeric(Tate.Text) Or Not IsNumeric(IIf(Val(YokoShort.Text) <> 0, YokoShort.Text, YokoLong.Text)) Then
            MsgBox("入力値が正しくありません", , "入力チェック") : Exit Sub
        End If
        ' If both sides are filled, the short side is used. Example: angle 45, height 100, short
        ' side 200 gives a long side of about 200 + 100 = 300 and a slant of about 141.42.
        If Val(YokoShort.Text) <> 0 Then
            ' Converts degrees to radians with 3.1416 as pi; the slant is the height divided by
            ' the sine of the angle.
            Tate2 = Tate.Text / Math.Sin(Kakudo.Text * 3.1416 / 180)
            ' The other corner angle is the supplement, so 60 gives 120.
            Kakudo90 = 180 - Kakudo.Text
            YokoLong.Text = (YokoShort.Text + Tate.Text / Math.Tan(Kakudo.Text * 3.1416 / 180))
        Else
            Tate2 = Tate.Text / Math.Sin(Kakudo.Text * 3.1416 / 180)
            Kakudo90 = 180 - Kakudo.Text
            YokoShort.Text = (YokoLong.Text - Tate.Text / Math.Tan(Kakudo.Text * 3.1416 / 180))
        End If
        ' The "####" format rounds to a whole number, so 299.9996 shows as 300.
        YokoLong.Text = CDbl(YokoLong.Text).ToString("####")
        YokoShort.Text = CDbl(YokoShort.Text).ToString("####")
        ' A side worked out from the other side and the offset must not come out negative.
        If Val(YokoLong.Text) < 0 Or Val(YokoShort.Text) < 0 Then MsgBox("入力値が正しくありません", , "入力チェック") : Exit Sub
        ' The slant keeps up to four decimals.
        Tate2 = CDbl(Tate2).ToString("####.####")
        ' Opposite boxes get the same values: the short side and the slant alternate, and the
        ' angle and its supplement alternate.
        Nagasa1.Text = YokoShort.Text
        Nagasa2.Text = Tate2
        Nagasa3.Text = YokoShort.Text
        Nagasa4.Text = Tate2
        Kakudo1.Text = Kakudo.Text
        Kakudo2.Text = Kakudo90
        Kakudo3.Text = Kakudo.Text
        Kakudo4.Text = Kakudo90
        ' Shows the horizontal offset height / tan(angle), the same amount that was added or
        ' subtracted above, to four decimals.
        W90A.Text = Tate.Text / Math.Tan(Kakudo.Text * 3.1416 / 180)
        W90A.Text = CDbl(W90A.Text).ToString("####.####")

    End Sub

    Private Sub F3Command2_Click(ByVal eventSender As Object, ByVal eventArgs As System.EventArgs) Handles F3Command2.Click
        ' Prints only the form's client area.
        PrintForm1.Print(Me, PrintForm.PrintOption.CompatibleModeClientAreaOnly)
    End Sub
    Private Sub F3Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F3Command3.Click

        ' Empties inputs and results, then puts focus back on the angle box for the next entry.
        Kakudo.Text = ""
        Tate.Text = ""
        YokoLong.Text = ""
        YokoShort.Text = ""
        Nagasa1.Text = ""
        Nagasa2.Text = ""
        Nagasa3.Text = ""
        Nagasa4.Text = ""
        Kakudo1.Text = ""
        Kakudo2.Text = ""
        Kakudo3.Text = ""
        Kakudo4.Text = ""
        W90A.Text = ""
        Kakudo.Focus()

    End Sub

    Private Sub F3Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F3Command4.Click
        Me.Close()

    End Sub

    Private Sub Form3_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MyBase.Dispose()
    End Sub

    Private Sub Kakudo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Kakudo.Enter
        ' Selecting the whole text lets typing replace the old value.
        Kakudo.SelectionStart = 0
        Kakudo.SelectionLength = Len(Kakudo.Text)
    End Sub

    Private Sub Tate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Tate.Enter
        Tate.SelectionStart = 0
        Tate.SelectionLength = Len(Tate.Text)
    End Sub

    Private Sub YokoLong_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles YokoLong.Enter
        YokoLong.SelectionStart = 0
        YokoLong.SelectionLength = Len(YokoLong.Text)
    End Sub

    Private Sub YokoShort_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles YokoShort.Enter
        YokoShort.SelectionStart = 0
        YokoShort.SelectionLength = Len(YokoShort.Text)
    End Sub
End Class
