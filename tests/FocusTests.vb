Public Class FocusTests

    Private Declare Function XOpenDisplay Lib "libX11.so.6" (ByVal name As IntPtr) As IntPtr
    Private Declare Function XKeysymToKeycode Lib "libX11.so.6" (ByVal display As IntPtr, ByVal keysym As IntPtr) As Byte
    Private Declare Function XFlush Lib "libX11.so.6" (ByVal display As IntPtr) As Integer
    Private Declare Function XTestFakeKeyEvent Lib "libXtst.so.6" (ByVal display As IntPtr, ByVal keycode As Integer, ByVal isPress As Boolean, ByVal delay As IntPtr) As Integer

    ''' <summary>Types a key through the X server, as the keyboard does.</summary>
    Private Shared Sub TypeKey(ByVal keysym As Integer)
        Dim display = XOpenDisplay(IntPtr.Zero)
        Dim keycode = XKeysymToKeycode(display, New IntPtr(keysym))
        XTestFakeKeyEvent(display, keycode, True, IntPtr.Zero)
        XTestFakeKeyEvent(display, keycode, False, IntPtr.Zero)
        XFlush(display)
    End Sub

    <Fact>
    Public Sub EnterMovesToTheNextFieldAndEscBack()
        Dim window As New Form2()
        Dim focused As New List(Of Control)
        Dim timer As New Timer() With {.Interval = 300}
        AddHandler timer.Tick,
            Sub()
                focused.Add(window.ActiveControl)
                Select Case focused.Count
                    Case 1
                        ' With no window manager, the X server gives the keys to the window under the pointer.
                        Cursor.Position = window.PointToScreen(Point.Empty)
                        TypeKey(&HFF0D)
                    Case 2
                        TypeKey(&HFF1B)
                    Case Else
                        timer.Stop()
                        window.Close()
                End Select
            End Sub
        timer.Start()
        window.ShowDialog()
        timer.Dispose()
        Assert.Equal(New Control() {window.MageKakudo, window.KaburiSita, window.MageKakudo}, focused)
    End Sub
End Class
