' Adds input helpers to Form6 for two arrays of text boxes, NaiKakudo2 and NaiKakudo3, and for
' three size selectors. The Enter handlers select all the text in a whole array, so typing
' replaces the old value. Each size selector, when its selection changes, fills its paired
' SitenKei box with a fixed value chosen by the size code. The three size handlers are separate
' copies that use only local variables, so no state carries over from one call to the next.
Option Strict Off
Option Explicit On

Partial Friend Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Selects the text of elements 1 through 5 of NaiKakudo2, not just the box that fired the
    ''' event, so the array must contain all five indices.
    ''' </summary>
    Private Sub NaiKakudo2_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NaiKakudo2.Enter
        '入ったらテキストを全部表示して入力しやすいようにする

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

    End Sub

    ''' <summary>
    ''' Does the same for NaiKakudo3 as the NaiKakudo2 handler above; if the index range of either
    ''' array changes, both handlers need the same change.
    ''' </summary>
    Private Sub NaiKakudo3_Enter(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles NaiKakudo3.Enter
        '入ったらテキストを全部表示して入力しやすいようにする

        NaiKakudo3(1).SelectionStart = 0
        NaiKakudo3(1).SelectionLength = Len(NaiKakudo3(1).Text)

        NaiKakudo3(2).SelectionStart = 0
        NaiKakudo3(2).SelectionLength = Len(NaiKakudo3(2).Text)

        NaiKakudo3(3).SelectionStart = 0
        NaiKakudo3(3).SelectionLength = Len(NaiKakudo3(3).Text)

        NaiKakudo3(4).SelectionStart = 0
        NaiKakudo3(4).SelectionLength = Len(NaiKakudo3(4).Text)

        NaiKakudo3(5).SelectionStart = 0
        NaiKakudo3(5).SelectionLength = Len(NaiKakudo3(5).Text)

    End Sub

    ''' <summary>
    ''' Only the five codes listed below set a value; any other size text leaves SitenKei1
    ''' unchanged. For example, choosing "D13" writes 47.6, while "P6" and "D8" both write 30.
    ''' </summary>
    Private Sub Size1_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size1.SelectedIndexChanged
        Dim bef_Size As Object

        bef_Size = "" '←前回のサイズ取得できなかったらとりあえず先前を空にする
        '前回の選択肢と現在の選択肢が異なっていたら支点径を自動でデフォルトに合わせる

        If bef_Size <> Size1.Text Or SitenKei1.Text = "" Then
            If Size1.Text = "D10" Then
                ' A Double goes into a String property because Option Strict Off allows the
                ' implicit conversion, so 36.2 appears as "36.2".
                SitenKei1.Text = 36.2
            End If
            If Size1.Text = "D13" Then
                SitenKei1.Text = 47.6
            End If
            If Size1.Text = "D16" Then
                SitenKei1.Text = 63.4
            End If

            If Size1.Text = "P6" Then
                SitenKei1.Text = 30
            End If

            If Size1.Text = "D8" Then
                SitenKei1.Text = 30
            End If
        End If
        bef_Size = Size1.Text
    End Sub

    ''' <summary>
    ''' Repeats the Size1 logic for Size2 and SitenKei2, so the default values must be kept the same
    ''' in all three handlers.
    ''' </summary>
    Private Sub Size2_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size2.SelectedIndexChanged
        Dim bef_Size As Object

        bef_Size = "" '←前回のサイズ取得できなかったらとりあえず先前を空にする
        '前回の選択肢と現在の選択肢が異なっていたら支点径を自動でデフォルトに合わせる

        If bef_Size <> Size2.Text Or SitenKei2.Text = "" Then
            If Size2.Text = "D10" Then
                SitenKei2.Text = 36.2
            End If
            If Size2.Text = "D13" Then
                SitenKei2.Text = 47.6
            End If
            If Size2.Text = "D16" Then
                SitenKei2.Text = 63.4
            End If

            If Size2.Text = "P6" Then
                SitenKei2.Text = 30
            End If

            If Size2.Text = "D8" Then
                SitenKei2.Text = 30
            End If
        End If
        bef_Size = Size2.Text
    End Sub

    ''' <summary>
    ''' Repeats the Size1 logic for Size3 and SitenKei3, using the same table of codes and default
    ''' values.
    ''' </summary>
    Private Sub Size3_SelectedIndexChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles Size3.SelectedIndexChanged
        Dim bef_Size As Object

        bef_Size = "" '←前回のサイズ取得できなかったらとりあえず先前を空にする
        '前回の選択肢と現在の選択肢が異なっていたら支点径を自動でデフォルトに合わせる

        If bef_Size <> Size3.Text Or SitenKei3.Text = "" Then
            If Size3.Text = "D10" Then
                SitenKei3.Text = 36.2
            End If
            If Size3.Text = "D13" Then
                SitenKei3.Text = 47.6
            End If
            If Size3.Text = "D16" Then
                SitenKei3.Text = 63.4
            End If

            If Size3.Text = "P6" Then
                SitenKei3.Text = 30
            End If

            If Size3.Text = "D8" Then
                SitenKei3.Text = 30
            End If
        End If
        bef_Size = Size3.Text
    End Sub

End Class
