''' <summary>The parallelogram (Form3), trapezoid (Form4) and half-round (Form5) windows.</summary>
Public Class ShapeTests

    ''' <summary>
    ''' Fills in the angle, the height and both widths, then clicks calculate; the width left empty
    ''' is the one the form works out.
    ''' </summary>
    Private Shared Function Parallelogram(ByVal angle As String, ByVal height As String, ByVal shortSide As String, ByVal longSide As String) As Form3
        Dim window As New Form3()
        window.Show()
        window.Kakudo.Text = angle
        window.Tate.Text = height
        window.YokoShort.Text = shortSide
        window.YokoLong.Text = longSide
        window.F3Command1.PerformClick()
        Return window
    End Function

    <Fact>
    Public Sub ParallelogramComputesFromTheShortSide()
        ' The expected values fit an offset of the height over tan 60, about 57.7: the long side
        ' is 200 + 57.7, shown as 258, and the slanted side is about 100 / sin 60, or 115.47.
        Dim window = Parallelogram("60", "100", "200", "")
        Assert.Equal("258", window.YokoLong.Text)
        Assert.Equal({"200", "115.4699", "200", "115.4699"}, {window.Nagasa1.Text, window.Nagasa2.Text, window.Nagasa3.Text, window.Nagasa4.Text})
        ' Adjacent corners add up to 180, so 60 alternates with 120.
        Assert.Equal({"60", "120", "60", "120"}, {window.Kakudo1.Text, window.Kakudo2.Text, window.Kakudo3.Text, window.Kakudo4.Text})
        Assert.Equal("57.7347", window.W90A.Text)
        window.Close()
    End Sub

    <Fact>
    Public Sub ParallelogramAndTrapezoidComputeFromTheLongSideAlone()
        Dim parallelogram = ShapeTests.Parallelogram("60", "100", "", "300")
        ' From the long side alone, 300 - 57.7 gives a short side of 242.
        Assert.Equal({"242", "300", "242"}, {parallelogram.YokoShort.Text, parallelogram.YokoLong.Text, parallelogram.Nagasa1.Text})
        parallelogram.Close()
        Dim trapezoid = ShapeTests.Trapezoid("60", "10", "", "120")
        ' The trapezoid's offset is 10 / tan 60, about 5.77, so a bottom of 120 gives a top of
        ' 114.
        Assert.Equal({"114", "120", "120", "114"}, {trapezoid.Chohen.Text, trapezoid.Teihen.Text, trapezoid.Nagasa1.Text, trapezoid.Nagasa3.Text})
        trapezoid.Close()
    End Sub

    Private Shared Function Trapezoid(ByVal angle As String, ByVal height As String, ByVal top As String, ByVal bottom As String) As Form4
        Dim window As New Form4()
        window.Show()
        window.Kakudo.Text = angle
        window.Tate.Text = height
        window.Chohen.Text = top
        window.Teihen.Text = bottom
        window.F4Command1.PerformClick()
        Return window
    End Function

    <Fact>
    Public Sub TrapezoidComputesFromTheTopEdge()
        Dim window = Trapezoid("60", "10", "100", "")
        ' Only one side slants here: 100 + 5.77 rounds to 106, and Whensa holds that offset.
        Assert.Equal("106", window.Teihen.Text)
        Assert.Equal({"106", "11.547", "100", "10"}, {window.Nagasa1.Text, window.Nagasa2.Text, window.Nagasa3.Text, window.Nagasa4.Text})
        ' Two right angles, plus 60 and its supplement 120 at the ends of the slanted side.
        Assert.Equal({"120", "60", "90", "90"}, {window.Kakudo1.Text, window.Kakudo2.Text, window.Kakudo3.Text, window.Kakudo4.Text})
        Assert.Equal("5.7735", window.Whensa.Text)
        window.Close()
    End Sub

    Private Shared Function HalfRound(ByVal shape As String, ByVal size As String, ByVal width As String, ByVal height As String, ByVal radius As String) As Form5
        Dim window As New Form5()
        window.Show()
        ' The shape is chosen first because choosing 1/2R empties and disables the height box, as
        ' a later test shows.
        window.Hanmaru.SelectedItem = shape
        window.Size_Renamed.SelectedItem = size
        window.Haba.Text = width
        ' An empty height leaves the box untouched instead of typing into a disabled box.
        If height <> "" Then window.Tate.Text = height
        window.Hankei.Text = radius
        window.F5Command1.PerformClick()
        Return window
    End Function

    <Theory>
    <InlineData("D10", "300", "100", "866.992", "914.16", "638.452", "114.27")>
    <InlineData("D16", "400", "150", "1206.072", "1271.24", "874.1072", "165.9824")>
    Public Sub HalfRoundOfHalfRComputesCutLengthAndBends(ByVal size As String, ByVal width As String, ByVal radius As String, ByVal cut As String, ByVal daily As String, ByVal centre As String, ByVal ends As String)
        Dim window = HalfRound("1/2R", size, width, "", radius)
        Assert.Equal({cut, daily, centre, ends}, {window.Setudan.Text, window.Nippou.Text, window.Magecen.Text, window.Mageend.Text})
        ' For 1/2R the stoppers stay empty and the bend labels are filled; the 1/4R cases below
        ' are the reverse.
        Assert.Equal({"", "", ""}, {window.Stopper1.Text, window.Stopper2.Text, window.Stopper3.Text})
        window.Close()
    End Sub

    ''' <summary>
    ''' The third row shows that widths typed with mm give the same results as plain numbers.
    ''' </summary>
    <Theory>
    <InlineData("D10", "300", "200", "100", "899.4824", "957.08", "736.297", "556.2115", "421.126")>
    <InlineData("D13", "300", "200", "100", "881.8555", "957.08", "714.5603", "540.565", "410.0698")>
    <InlineData("D10", "300mm", "200mm", "100", "899.4824", "957.08", "736.297", "556.2115", "421.126")>
    Public Sub HalfRoundOfQuarterRComputesCutLengthAndStoppers(ByVal size As String, ByVal width As String, ByVal height As String, ByVal radius As String, ByVal cut As String, ByVal daily As String, ByVal stopper1 As String, ByVal stopper2 As String, ByVal stopper3 As String)
        Dim window = HalfRound("1/4R", size, width, height, radius)
        Assert.Equal({cut, daily, stopper1, stopper2, stopper3}, {window.Setudan.Text, window.Nippou.Text, window.Stopper1.Text, window.Stopper2.Text, window.Stopper3.Text})
        ' The form writes both widths back as bare numbers, including for the row typed with mm.
        Assert.Equal({"300", "200"}, {window.Haba.Text, window.Tate.Text})
        Assert.Equal({"", ""}, {window.Magecen.Text, window.Mageend.Text})
        window.Close()
    End Sub

    <Fact>
    Public Sub ChoosingHalfREmptiesAndLocksTheHeight()
        Dim window As New Form5()
        window.Show()
        window.Hanmaru.SelectedItem = "1/4R"
        window.Tate.Text = "200"
        ' Switching to 1/2R clears the typed 200 and disables the box.
        window.Hanmaru.SelectedItem = "1/2R"
        Assert.Equal("", window.Tate.Text)
        Assert.False(window.Tate.Enabled)
        window.Hanmaru.SelectedItem = "1/4R"
        Assert.True(window.Tate.Enabled)
        window.Close()
    End Sub

    <Fact>
    Public Sub EachWindowChecksItsInput()
        Dim parallelogram As Form3 = Nothing
        ' With neither width given, the check fires and no side is computed.
        Assert.Equal("入力チェック", CloseModal(Sub() parallelogram = ShapeTests.Parallelogram("60", "100", "", "")))
        Assert.Equal("", parallelogram.Nagasa1.Text)
        parallelogram.Close()
        ' Unlike the half-round widths, a unit on the parallelogram's width makes the check fail.
        Assert.Equal("入力チェック", CloseModal(Sub() parallelogram = ShapeTests.Parallelogram("60", "100", "200mm", "")))
        parallelogram.Close()
        Dim trapezoid As Form4 = Nothing
        Assert.Equal("入力チェック", CloseModal(Sub() trapezoid = ShapeTests.Trapezoid("60", "", "100", "")))
        Assert.Equal("", trapezoid.Nagasa1.Text)
        trapezoid.Close()
        Assert.Equal("入力チェック", CloseModal(Sub() trapezoid = ShapeTests.Trapezoid("60", "10", "", "120mm")))
        trapezoid.Close()
        Dim halfRound As Form5 = Nothing
        ' 1/4R needs a height, so leaving it empty makes the check fail.
        Assert.Equal("入力チェック", CloseModal(Sub() halfRound = ShapeTests.HalfRound("1/4R", "D10", "300", "", "100")))
        Assert.Equal("", halfRound.Setudan.Text)
        halfRound.Close()
    End Sub

    ''' <summary>Every text box and combo box, and every label that a calculation fills.</summary>
    Private Shared Function Fields(ByVal parent As Control, ByVal results As Control()) As String()
        ' The caller passes in these windows' result labels instead of this function matching them
        ' by name.
        Dim texts As New List(Of String)
        For Each field As Control In parent.Controls
            If TypeOf field Is TextBox OrElse TypeOf field Is ComboBox Then texts.Add(field.Text)
            ' The recursion passes no results, so each result label is added only once, at the top
            ' level.
            texts.AddRange(Fields(field, {}))
        Next
        texts.AddRange(results.Select(Function(result) result.Text))
        Return texts.ToArray()
    End Function

    <Fact>
    Public Sub ClearEmptiesEveryFieldAndFocusesTheFirst()
        Dim parallelogram = ShapeTests.Parallelogram("60", "100", "200", "")
        ' The focus goes elsewhere before clearing, so the last assert of each block shows that
        ' clear moved it to the first field.
        parallelogram.ActiveControl = parallelogram.Tate
        parallelogram.F3Command3.PerformClick()
        Assert.All(Fields(parallelogram, {parallelogram.Nagasa1, parallelogram.Nagasa2, parallelogram.Nagasa3, parallelogram.Nagasa4, parallelogram.Kakudo1, parallelogram.Kakudo2, parallelogram.Kakudo3, parallelogram.Kakudo4, parallelogram.W90A}), Sub(text) Assert.Equal("", text))
        Assert.Same(parallelogram.Kakudo, parallelogram.ActiveControl)
        parallelogram.Close()
        Dim trapezoid = ShapeTests.Trapezoid("60", "10", "100", "")
        trapezoid.ActiveControl = trapezoid.Tate
        trapezoid.F4Command3.PerformClick()
        Assert.All(Fields(trapezoid, {trapezoid.Nagasa1, trapezoid.Nagasa2, trapezoid.Nagasa3, trapezoid.Nagasa4, trapezoid.Kakudo1, trapezoid.Kakudo2, trapezoid.Kakudo3, trapezoid.Kakudo4, trapezoid.Whensa}), Sub(text) Assert.Equal("", text))
        Assert.Same(trapezoid.Kakudo, trapezoid.ActiveControl)
        trapezoid.Close()
        Dim halfRound = ShapeTests.HalfRound("1/4R", "D10", "300", "200", "100")
        halfRound.ActiveControl = halfRound.Haba
        halfRound.F5Command3.PerformClick()
        Assert.All(Fields(halfRound, {halfRound.Setudan, halfRound.Nippou, halfRound.Magecen, halfRound.Mageend, halfRound.Stopper1, halfRound.Stopper2, halfRound.Stopper3}), Sub(text) Assert.Equal("", text))
        ' For the half-round window the first field is the shape list, not a text box.
        Assert.Same(halfRound.Hanmaru, halfRound.ActiveControl)
        halfRound.Close()
    End Sub
End Class
