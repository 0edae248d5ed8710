Imports System.Reflection

Public Class FocusTests

    ''' <summary>
    ''' Hands the window the character of a key, as KeyPreview does: Mono here drops the character of Esc
    ''' typed through X when its input method failed to start, so the key is handed on directly.
    ''' </summary>
    Private Shared Sub Press(ByVal window As Form, ByVal key As Char)
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(window, {New KeyPressEventArgs(key)})
    End Sub

    <Fact>
    Public Sub EnterMovesToTheNextFieldAndEscBack()
        Dim window As New Form2()
        Dim expected = {window.MageKakudo, window.KaburiSita, window.MageKakudo}
        Dim keys = {ChrW(13), ChrW(27)}
        Dim reached = 0, ticks = 0, last = ""
        Dim timer As New Timer() With {.Interval = 50}
        AddHandler timer.Tick,
            Sub()
                ticks += 1
                last = window.ActiveControl.Name
                If window.ActiveControl Is expected(reached) Then
                    reached += 1
                    ' With no window manager, the X server gives the keys that keybd_event sends to the
                    ' window under the pointer.
                    Cursor.Position = window.PointToScreen(Point.Empty)
                    If reached <= keys.Length Then Press(window, keys(reached - 1)) : Return
                End If
                If reached = expected.Length OrElse ticks = 100 Then
                    timer.Stop()
                    window.Close()
                End If
            End Sub
        timer.Start()
        window.ShowDialog()
        timer.Dispose()
        Assert.True(reached = expected.Length, "focus stayed on " & last & " after " & reached & " of 3 steps")
    End Sub
End Class
