''' <summary>
''' Drives the menu and gap windows through their buttons as a user would. Each menu button opens a
''' modal window, which CloseModal identifies by its title and closes, or hands to a callback that
''' types into it and presses its back button. Gap shows a Form2, fills the angle and both cover
''' fields, and clicks calculate, so each gap test starts from a computed window.
''' </summary>
Public Class MenuAndGapTests

    <Fact>
    Public Sub EachMenuButtonOpensItsWindow()
        Dim menu As New Form1()
        menu.Show()
        Dim buttons = {menu.MenuCommand1, menu.MenuCommand2, menu.MenuCommand3, menu.MenuCommand4, menu.MenuCommand5, menu.MenuCommand6}
        Dim titles = {"ギャップ計算 VB.NET", "平行四辺形計算 VB.NET", "台形計算 VB.NET", "半丸計算 VB.NET", "多角形計算５ VB.NET", "多角形計算８ VB.NET"}
        For i = 0 To 5
            ' PerformClick blocks until the modal window closes; CloseModal's timer closes it and
            ' returns its title, which is compared in button order.
            Assert.Equal(titles(i), CloseModal(AddressOf buttons(i).PerformClick))
        Next
        menu.Close()
    End Sub

    <Fact>
    Public Sub BackClosesEachWindowAndTheMenuOpensAFreshOne()
        Dim menu As New Form1()
        menu.Show()
        For Each button In {menu.MenuCommand1, menu.MenuCommand2, menu.MenuCommand3, menu.MenuCommand4, menu.MenuCommand5, menu.MenuCommand6}
            Dim first As Form = Nothing
            CloseModal(AddressOf button.PerformClick,
                Sub(window)
                    first = window
                    ' Typing into the focused field lets the second click show, through an empty
                    ' text, that the menu builds a new window rather than reusing this one.
                    window.ActiveControl.Text = "1/2R"
                    window.Controls.OfType(Of Button)().Single(Function(b) b.Text = "戻る").PerformClick()
                End Sub)
            ' Because first is set inside the callback, this proves the back button disposed the
            ' window and did not just hide it.
            Assert.True(first.IsDisposed)
            CloseModal(AddressOf button.PerformClick,
                Sub(window)
                    Assert.NotSame(first, window)
                    Assert.Equal("", window.ActiveControl.Text)
                    window.Close()
                End Sub)
        Next
        menu.Close()
    End Sub

    Private Shared Function Gap(ByVal angle As String, ByVal bottom As String, ByVal slanted As String) As Form2
        Dim window As New Form2()
        window.Show()
        window.MageKakudo.Text = angle
        window.KaburiSita.Text = bottom
        window.KaburiNaname.Text = slanted
        window.F2Command1.PerformClick()
        Return window
    End Function

    <Theory>
    <InlineData("120", "10", "10", "17.3205", "17.3205")>
    <InlineData("60", "10", "30", "28.8675", "-5.7734")>
    <InlineData("120", "10", "20", "28.8674", "23.0939")>
    Public Sub GapComputesBothGapsOnEachBranch(ByVal angle As String, ByVal bottom As String, ByVal slanted As String, ByVal gapBottom As String, ByVal gapSlanted As String)
        Dim window = Gap(angle, bottom, slanted)
        Assert.Equal(gapBottom, window.GapSita.Text)
        Assert.Equal(gapSlanted, window.GapNaname.Text)
        window.Close()
    End Sub

    <Theory>
    <InlineData("10", "")>
    <InlineData("10mm", "10")>
    Public Sub GapWithAFieldThatIsNoNumberShowsTheInputCheck(ByVal bottom As String, ByVal slanted As String)
        Dim window As Form2 = Nothing
        ' Gap runs inside CloseModal because the input check box would otherwise block
        ' PerformClick; window is assigned in the lambda so its fields can be read afterwards.
        Assert.Equal("入力チェック", CloseModal(Sub() window = Gap("90", bottom, slanted)))
        Assert.Equal("", window.GapSita.Text)
        window.Close()
    End Sub

    <Fact>
    Public Sub GapClearEmptiesEveryFieldAndFocusesTheFirst()
        Dim window = Gap("120", "10", "20")
        ' Moving the focus away first means the later check that MageKakudo is active shows the
        ' clear button moved it.
        window.ActiveControl = window.KaburiNaname
        window.F2Command3.PerformClick()
        Assert.Equal({"", "", "", "", ""}, {window.MageKakudo.Text, window.KaburiSita.Text, window.KaburiNaname.Text, window.GapSita.Text, window.GapNaname.Text})
        Assert.Same(window.MageKakudo, window.ActiveControl)
        window.Close()
    End Sub

    <Fact>
    Public Sub LogicOpensTheDocumentInWord()
        Assert.True(ExecWord("KakoLogic.docx"))
    End Sub
End Class
