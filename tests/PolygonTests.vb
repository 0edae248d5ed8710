Imports Microsoft.VisualBasic.Compatibility.VB6

''' <summary>The polygon windows of 5 sides (Form6) and of 8 sides (Form7).</summary>
Public Class PolygonTests

    ''' <summary>Fills in one order as a user does: the size chosen from its list, then each side.</summary>
    Private Shared Sub Order(ByVal number As TextBox, ByVal size As ComboBox, ByVal count As TextBox, ByVal sides As TextBox, ByVal lengths As TextBoxArray, ByVal angles As TextBoxArray, ByVal sizeName As String, ByVal length As String, ByVal angle As String, ByVal filled As Integer)
        number.Text = "1"
        ' Choosing through SelectedItem raises SelectedIndexChanged, so the default pin diameter
        ' is filled in just as when a user picks from the list.
        size.SelectedItem = sizeName
        count.Text = "10"
        sides.Text = CStr(filled)
        ' Only boxes 1 to filled get values, and the loop variable is a Short because the array
        ' indexer takes one.
        For side As Short = 1 To filled
            lengths(side).Text = length
            angles(side).Text = angle
        Next
    End Sub

    Private Shared Function Texts(ByVal labels As LabelArray, ByVal count As Integer) As String()
        ' The label arrays are indexed from 1, so Range(1, count) reads sides 1 to count in order.
        Return Enumerable.Range(1, count).Select(Function(side) labels(CShort(side)).Text).ToArray()
    End Function

    Private Shared Function Polygon5() As Form6
        Dim window As New Form6()
        window.Show()
        ' Order 1 has four sides at 90 degrees, and the next two lines make it a 300 by 200
        ' rectangle; order 2 has three sides at 60 degrees and order 3 has five at 108.
        Order(window.IraiNo1, window.Size1, window.Honsu1, window.HenKazu1, window.HenNagasa1, window.NaiKakudo1, "D10", "300", "90", 4)
        window.HenNagasa1(2).Text = "200"
        window.HenNagasa1(4).Text = "200"
        Order(window.IraiNo2, window.Size2, window.Honsu2, window.HenKazu2, window.HenNagasa2, window.NaiKakudo2, "D13", "300", "60", 3)
        Order(window.IraiNo3, window.Size3, window.Honsu3, window.HenKazu3, window.HenNagasa3, window.NaiKakudo3, "D16", "200", "108", 5)
        Return window
    End Function

    <Fact>
    Public Sub Polygon5ComputesEveryOrder()
        Dim window = Polygon5()
        window.F6Command1.PerformClick()
        ' The expected values follow bend = 180 - inner angle: 180 - 90 = 90, 180 - 60 = 120 and
        ' 180 - 108 = 72.
        Assert.Equal({"90", "90", "90", "90"}, Texts(window.MageKakudo1, 4))
        Assert.Equal("920", window.SetudanNagasa1.Text)
        Assert.Equal({"762", "583", "304", "125"}, Texts(window.Stopper1, 4))
        Assert.Equal({"120", "120", "120"}, Texts(window.MageKakudo2, 3))
        Assert.Equal("708", window.SetudanNagasa2.Text)
        Assert.Equal({"558", "323", "88"}, Texts(window.Stopper2, 3))
        Assert.Equal({"72", "72", "72", "72", "72"}, Texts(window.MageKakudo3, 5))
        Assert.Equal("903", window.SetudanNagasa3.Text)
        Assert.Equal({"788", "608", "428", "249", "69"}, Texts(window.Stopper3, 5))
        window.Close()
    End Sub

    Private Shared Function Polygon8() As Form7
        Dim window As New Form7()
        window.Show()
        Order(window.IraiNo1, window.Size1, window.Honsu1, window.HenKazu1, window.HenNagasa1, window.NaiKakudo1, "D10", "150", "135", 8)
        Order(window.IraiNo2, window.Size2, window.Honsu2, window.HenKazu2, window.HenNagasa2, window.NaiKakudo2, "D13", "200", "120", 6)
        Return window
    End Function

    <Fact>
    Public Sub Polygon8ComputesEveryOrder()
        Dim window = Polygon8()
        window.F7Command1.PerformClick()
        ' Same rule: 180 - 135 = 45 for each of the 8 sides, and 180 - 120 = 60 for each of the 6.
        Assert.Equal(Enumerable.Repeat("45", 8), Texts(window.MageKakudo1, 8))
        Assert.Equal("1159", window.SetudanNagasa1.Text)
        Assert.Equal({"1077", "934", "790", "646", "502", "358", "214", "70"}, Texts(window.Stopper1, 8))
        Assert.Equal(Enumerable.Repeat("60", 6), Texts(window.MageKakudo2, 6))
        Assert.Equal("1135", window.SetudanNagasa2.Text)
        Assert.Equal({"1025", "837", "648", "460", "272", "84"}, Texts(window.Stopper2, 6))
        window.Close()
    End Sub

    <Fact>
    Public Sub ChoosingASizeFillsInItsPinDiameter()
        Dim polygon5 As New Form6()
        Dim polygon8 As New Form7()
        polygon5.Show()
        polygon8.Show()
        Dim pairs = {Tuple.Create(polygon5.Size1, polygon5.SitenKei1), Tuple.Create(polygon5.Size2, polygon5.SitenKei2), Tuple.Create(polygon5.Size3, polygon5.SitenKei3), Tuple.Create(polygon8.Size1, polygon8.SitenKei1), Tuple.Create(polygon8.Size2, polygon8.SitenKei2)}
        For Each pair In pairs
            For Each size In {"D10", "D13", "D16", "P6", "D8"}
                ' Typing 99 first shows that picking a size replaces a typed diameter, because the
                ' handler compares against a previous size it has just emptied.
                pair.Item2.Text = "99"
                pair.Item1.SelectedItem = size
                Assert.Equal(New Dictionary(Of String, String) From {{"D10", "36.2"}, {"D13", "47.6"}, {"D16", "63.4"}, {"P6", "30"}, {"D8", "30"}}(size), pair.Item2.Text)
            Next
        Next
        polygon5.Close()
        polygon8.Close()
    End Sub

    <Fact>
    Public Sub AnInputErrorStopsAtItsOrder()
        Dim window = Polygon5()
        ' Order 2 fails with an empty size, while order 1 keeps its result and orders 2 and 3 stay
        ' empty, so checking stops at the first failing order.
        window.Size2.Text = ""
        Assert.Equal("入力チェック", CloseModal(AddressOf window.F6Command1.PerformClick))
        Assert.Equal("920", window.SetudanNagasa1.Text)
        Assert.Equal({"", ""}, {window.SetudanNagasa2.Text, window.SetudanNagasa3.Text})
        window.Size2.SelectedItem = "D13"
        ' Five sides with only four filled leaves side 5 empty, so order 1 now fails; its cut
        ' length is emptied first, so an empty result proves nothing was written.
        window.HenKazu1.Text = "5"
        window.SetudanNagasa1.Text = ""
        Assert.Equal("入力チェック", CloseModal(AddressOf window.F6Command1.PerformClick))
        Assert.Equal({"", "", ""}, {window.SetudanNagasa1.Text, window.SetudanNagasa2.Text, window.SetudanNagasa3.Text})
        window.Close()
        Dim polygon8 = PolygonTests.Polygon8()
        ' Order 2 of Form7 has six sides filled, so seven leaves one of them empty, while order 1
        ' is still computed.
        polygon8.HenKazu2.Text = "7"
        Assert.Equal("入力チェック", CloseModal(AddressOf polygon8.F7Command1.PerformClick))
        Assert.Equal({"1159", ""}, {polygon8.SetudanNagasa1.Text, polygon8.SetudanNagasa2.Text})
        ' An empty count now makes order 1 fail, so neither order is computed.
        polygon8.Honsu1.Text = ""
        polygon8.SetudanNagasa1.Text = ""
        Assert.Equal("入力チェック", CloseModal(AddressOf polygon8.F7Command1.PerformClick))
        Assert.Equal({"", ""}, {polygon8.SetudanNagasa1.Text, polygon8.SetudanNagasa2.Text})
        polygon8.Close()
    End Sub

    ''' <summary>Sets one field, calculates: the input check shows and each order's cut length is as given.</summary>
    Private Shared Sub AssertInputCheck(ByVal field As TextBox, ByVal text As String, ByVal calculate As Button, ByVal cuts As Label(), ByVal expected As String())
        ' The field is restored at the end, so each call starts from the valid orders that
        ' Polygon5 or Polygon8 filled in.
        Dim before = field.Text
        field.Text = text
        ' Clearing the cut labels first means any text found after the click was written by this
        ' calculation.
        Array.ForEach(cuts, Sub(cut) cut.Text = "")
        Assert.Equal("入力チェック", CloseModal(AddressOf calculate.PerformClick))
        Assert.Equal(expected, cuts.Select(Function(cut) cut.Text))
        field.Text = before
    End Sub

    <Fact>
    Public Sub TooManySidesOrANumberWithAUnitShowsTheInputCheck()
        Dim polygon5 = PolygonTests.Polygon5()
        Dim cuts5 = {polygon5.SetudanNagasa1, polygon5.SetudanNagasa2, polygon5.SetudanNagasa3}
        ' Six sides are more than the five boxes per order of Form6, so only order 3 fails and
        ' orders 1 and 2 keep their lengths.
        AssertInputCheck(polygon5.HenKazu3, "6", polygon5.F6Command1, cuts5, {"920", "708", ""})
        AssertInputCheck(polygon5.HenNagasa2(2), "300mm", polygon5.F6Command1, cuts5, {"920", "", ""})
        ' A unit on the pin diameter makes order 1 fail, so no order is computed.
        AssertInputCheck(polygon5.SitenKei1, "36.2mm", polygon5.F6Command1, cuts5, {"", "", ""})
        polygon5.Close()
        Dim polygon8 = PolygonTests.Polygon8()
        Dim cuts8 = {polygon8.SetudanNagasa1, polygon8.SetudanNagasa2}
        ' Nine is more than the eight boxes per order of Form7; on order 1 this leaves both cuts
        ' empty, and on order 2 only the second.
        AssertInputCheck(polygon8.HenKazu1, "9", polygon8.F7Command1, cuts8, {"", ""})
        AssertInputCheck(polygon8.HenKazu2, "9", polygon8.F7Command1, cuts8, {"1159", ""})
        AssertInputCheck(polygon8.NaiKakudo2(3), "120度", polygon8.F7Command1, cuts8, {"1159", ""})
        polygon8.Close()
    End Sub

    <Fact>
    Public Sub AStraightCornerOfThePolygon5BendsByZero()
        Dim window = Polygon5()
        ' A straight 180 degree corner bends by 180 - 180 = 0, and the cut length changes from 920
        ' to 940.
        window.NaiKakudo1(2).Text = "180"
        window.F6Command1.PerformClick()
        Assert.Equal({"90", "0", "90", "90"}, Texts(window.MageKakudo1, 4))
        Assert.Equal("940", window.SetudanNagasa1.Text)
        window.Close()
    End Sub

    ''' <summary>Every text box and combo box, and every label that a calculation fills.</summary>
    Private Shared Function Fields(ByVal parent As Control) As String()
        Dim texts As New List(Of String)
        For Each field As Control In parent.Controls
            ' Names are matched by pattern because the bend and stopper labels belong to arrays
            ' whose members carry an underscore prefix; the recursion reaches fields inside
            ' container controls.
            If TypeOf field Is TextBox OrElse TypeOf field Is ComboBox OrElse field.Name Like "_MageKakudo*" OrElse field.Name Like "_Stopper*" OrElse field.Name Like "SetudanNagasa*" Then texts.Add(field.Text)
            texts.AddRange(Fields(field))
        Next
        Return texts.ToArray()
    End Function

    ''' <summary>Computes, moves the focus away, clears: every field is empty and the focus is on the first.</summary>
    Private Shared Sub AssertClearEmpties(ByVal window As Form, ByVal calculate As Button, ByVal clear As Button, ByVal first As TextBox, ByVal other As TextBox, ByVal fieldCount As Integer)
        calculate.PerformClick()
        ' The focus is moved to a field of another order, so the last assert shows that clear put
        ' it back on the first field.
        window.ActiveControl = other
        clear.PerformClick()
        ' 26 per order for Form6 fits five single fields (number, size, count, sides, pin
        ' diameter), five each of lengths, angles, bends and stoppers, and one cut length, so 5 +
        ' 4 * 5 + 1; Form7 gives 5 + 4 * 8 + 1 = 38.
        Assert.Equal(fieldCount, Fields(window).Length)
        Assert.All(Fields(window), Sub(text) Assert.Equal("", text))
        Assert.Same(first, window.ActiveControl)
        window.Close()
    End Sub

    <Fact>
    Public Sub ClearEmptiesEveryFieldOfEveryOrder()
        Dim polygon5 = PolygonTests.Polygon5()
        AssertClearEmpties(polygon5, polygon5.F6Command1, polygon5.F6Command3, polygon5.IraiNo1, polygon5.Honsu2, 26 * 3)
        Dim polygon8 = PolygonTests.Polygon8()
        AssertClearEmpties(polygon8, polygon8.F7Command1, polygon8.F7Command3, polygon8.IraiNo1, polygon8.Honsu2, 38 * 2)
    End Sub

    ''' <summary>Leaves each box with only a caret, moves away and back: entering it selects its whole text.</summary>
    Private Shared Sub AssertEntrySelects(ByVal window As Form, ByVal elsewhere As TextBox, ByVal boxes As TextBox())
        For Each box In boxes
            window.ActiveControl = box
            ' Select(1, 0) leaves a caret with nothing selected, so a full selection afterwards
            ' can only come from the Enter handler.
            box.Select(1, 0)
            window.ActiveControl = elsewhere
            ' Leaving and re-entering raises Enter, which the control array relays to the form's
            ' handler for that array.
            window.ActiveControl = box
            Assert.Equal(box.Text, box.SelectedText)
        Next
        window.Close()
    End Sub

    <Fact>
    Public Sub EnteringAFieldOfAControlArraySelectsItsText()
        Dim polygon5 = PolygonTests.Polygon5()
        AssertEntrySelects(polygon5, polygon5.IraiNo1, {polygon5.HenNagasa1(2), polygon5.HenNagasa2(3), polygon5.HenNagasa3(5), polygon5.NaiKakudo1(1), polygon5.NaiKakudo2(2), polygon5.NaiKakudo3(4)})
        Dim polygon8 = PolygonTests.Polygon8()
        AssertEntrySelects(polygon8, polygon8.IraiNo1, {polygon8.HenNagasa1(8), polygon8.HenNagasa2(1), polygon8.NaiKakudo1(5), polygon8.NaiKakudo2(6)})
    End Sub
End Class
