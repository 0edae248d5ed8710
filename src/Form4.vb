' Works out the remaining sides and angles of a four-sided figure with two right angles. It starts
' from an angle, a height and either the top or the bottom edge typed into text boxes. The
' calculate button checks the input and finds the horizontal offset and the slanted side from the
' angle and height. It fills whichever edge is missing and writes the four lengths, four angles
' and the offset to the output boxes. Other buttons print the form, clear every box or close the
' form, and the Enter handlers select a box's text.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic.Compatibility
Imports System
Imports System.Windows.Forms
Partial Friend Class Form4
	Inherits System.Windows.Forms.Form

    Private Sub Form4_Load(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles MyBase.Load

        'キーイベントをフォームで受け取る
        Me.KeyPreview = True
        'フォーカス初期設定
        Me.ActiveControl = Kakudo
    End Sub

    ''' <summary>
    ''' Keys are seen here before the focused box gets them, because Load turns on KeyPreview.
    ''' </summary>
    Private Sub Form4_KeyPress(ByVal eventSender As System.Object, ByVal eventArgs As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim KeyAscii As Short = Asc(eventArgs.KeyChar)


        '発生元のコントロールとキーコードを渡してる
        NextPrevFocus(KeyAscii)

        ' The code is written back to the event, and a value of 0 marks the key as handled so no
        ' character reaches the box.
        eventArgs.KeyChar = Chr(KeyAscii)
        If KeyAscii = 0 Then
            eventArgs.Handled = True
        End If
    End Sub

    Private Sub F4Command1_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F4Command1.Click
        '計算処理
        Dim Saidai As Double
        Dim Saisyo As Double
        Dim Supeisi As Double
        Dim Mizo As Double
        Dim Kairi As Double

        ' And binds tighter than Or, so input is rejected when the angle is zero, the height is
        ' zero, or both edges are zero. Val reads non-numeric text as 0. A number with other
        ' characters after it in the angle or in the edge that is used is rejected too.
        If Val(Kakudo.Text) = 0 Or Val(Tate.Text) = 0 Or Val(Teihen.Text) = 0 And Val(Chohen.Text) = 0 Or Not IsNumeric(Kakudo.Text) Or Not IsNumeric(IIf(Val(Chohen.Text) <> 0, Chohen.Text, Teihen.Text)) Then
            MsgBox("入力値が正しくありません", , "入力チェック")
            Exit Sub
        End If
        ' A non-zero top edge wins, and the bottom edge is derived by adding the offset; otherwise
        ' the top edge is the bottom edge minus the offset. For example, angle 45, height 100 and
        ' top edge 200 give an offset of about 100, a slant of about 141.42 and a bottom edge of
        ' about 300.
        If Val(Chohen.Text) <> 0 Then
            ' Degrees become radians with 3.1416 standing in for pi, so results differ slightly
            ' from an exact pi.
            Supeisi = Val(Tate.Text) / Math.Sin(Val(Kakudo.Text) * 3.1416 / 180)
            Mizo = Val(Tate.Text) / Math.Tan(Val(Kakudo.Text) * 3.1416 / 180)
            Teihen.Text = CStr(CDbl(Chohen.Text) + Mizo)
            Saisyo = 180 - Val(Kakudo.Text)
            Saidai = CDbl(Kakudo.Text)
            Kairi = 90
        Else
            Supeisi = Val(Tate.Text) / Math.Sin(Val(Kakudo.Text) * 3.1416 / 180)
            Mizo = Val(Tate.Text) / Math.Tan(Val(Kakudo.Text) * 3.1416 / 180)
            Chohen.Text = CStr(CDbl(Teihen.Text) - Mizo)
            Saisyo = 180 - Val(Kakudo.Text)
            Saidai = CDbl(Kakudo.Text)
            Kairi = 90
        End If
        ' Both edges are rounded to whole numbers with no decimals for display.
        Teihen.Text = CDbl(Teihen.Text).ToString("####")
        Chohen.Text = CDbl(Chohen.Text).ToString("####")
        ' An edge worked out from the other edge and the offset must not come out negative.
        If Val(Teihen.Text) < 0 Or Val(Chohen.Text) < 0 Then
            MsgBox("入力値が正しくありません", , "入力チェック")
            Exit Sub
        End If
        ' The slanted side is kept to at most four decimals.
        Supeisi = CDbl(Supeisi.ToString("####.####"))
        Nagasa1.Text = Teihen.Text
        Nagasa2.Text = CStr(Supeisi)
        Nagasa3.Text = Chohen.Text
        Nagasa4.Text = Tate.Text
        ' The angle next to the slant is 180 minus the input angle, and the two remaining corners
        ' are right angles.
        Kakudo1.Text = CStr(Saisyo)
        Kakudo2.Text = CStr(Saidai)
        Kakudo3.Text = CStr(Kairi)
        Kakudo4.Text = CStr(Kairi)
        Whensa.Text = CStr(Mizo)
        ' The offset is shown to at most four decimals.
        Whensa.Text = CDbl(Whensa.Text).ToString("####.####")

    End Sub

    ''' <summary>
    ''' Prints only the client area of this form through the PowerPacks PrintForm component.
    ''' </summary>
    Private Sub F4Command2_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F4Command2.Click
        '印刷処理
        PrintForm1.Print(Me, Microsoft.VisualBasic.PowerPacks.Printing.PrintForm.PrintOption.CompatibleModeClientAreaOnly)
    End Sub

    ''' <summary>
    ''' Empties all input and output boxes so a new figure can be entered.
    ''' </summary>
    Private Sub F4Command3_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F4Command3.Click
        'クリア処理
        Kakudo.Text = ""
        Tate.Text = ""
        Teihen.Text = ""
        Chohen.Text = ""
        Nagasa1.Text = ""
        Nagasa2.Text = ""
        Nagasa3.Text = ""
        Nagasa4.Text = ""
        Kakudo1.Text = ""
        Kakudo2.Text = ""
        Kakudo3.Text = ""
        Kakudo4.Text = ""
        Whensa.Text = ""
        '初期状態のフォーカス
        Kakudo.Focus()
    End Sub

    Private Sub F4Command4_Click(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles F4Command4.Click
        'フォームを閉じる
        Me.Close()
    End Sub

    Private Sub Form4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        Me.Dispose()
    End Sub

    ''' <summary>
    ''' Selecting all text on entry lets typing replace the old value; the other three Enter
    ''' handlers do the same for their boxes.
    ''' </summary>
    Private Sub Kakudo_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Kakudo.Enter
        With Kakudo
            .SelectionStart = 0
            .SelectionLength = Len(Kakudo.Text)
        End With
    End Sub

    Private Sub Tate_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Tate.Enter
        With Tate
            .SelectionStart = 0
            .SelectionLength = Len(Tate.Text)
        End With
    End Sub

    Private Sub Teihen_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Teihen.Enter
        With Teihen
            .SelectionStart = 0
            .SelectionLength = Len(Teihen.Text)
        End With
    End Sub

    Private Sub Chohen_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Chohen.Enter
        With Chohen
            .SelectionStart = 0
            .SelectionLength = Len(Chohen.Text)
        End With
    End Sub
End Class
