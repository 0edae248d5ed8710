Imports System.IO
Imports System.Threading

Public Class PrintTests

    <Fact>
    Public Sub PrintMakesAPdfOfTheWindowOnTheDefaultPrinter()
        ' The test counts the files in the PDF folder under HOME before printing and expects the
        ' default printer to add one there.
        Dim folder = Path.Combine(Environment.GetEnvironmentVariable("HOME"), "PDF")
        Dim before = If(Directory.Exists(folder), Directory.GetFiles(folder).Length, 0)
        Dim window As New Form2()
        window.Show()
        window.MageKakudo.Text = "90"
        window.KaburiSita.Text = "10"
        window.KaburiNaname.Text = "10"
        window.F2Command1.PerformClick()
        window.F2Command2.PerformClick()
        window.Close()
        ' Polling up to 300 times at 100 ms gives the print job 30 seconds to write its file.
        For wait = 1 To 300
            If Directory.Exists(folder) AndAlso Directory.GetFiles(folder).Length > before Then Return
            Thread.Sleep(100)
        Next
        Assert.Fail("no new PDF in " & folder)
    End Sub
End Class
