''' <summary>
''' Sets Form1's number boxes under a decimal-comma culture and checks three result boxes, whose
''' expected values carry each row's result into the next.
''' </summary>
Public Class Form1Tests
    <Fact>
    Public Sub RowsChainWithValReadings()
        Dim culture = Threading.Thread.CurrentThread.CurrentCulture
        Try
            ' A decimal-comma culture must not cut the fraction from the rows below.
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Using form As New Test.Form1()
                Dim box = Function(n As Integer) form.Controls("TextBox" & n)
                box(1).Text = "10"
                box(2).Text = "3"
                box(3).Text = "2.5"
                ' Val reads only leading digits, so "12ab" counts as 12; the asserted values fit
                ' 10 - 3 + 2.5 = 9.5, then 9.5 - 12 = -2.5, then 100 + -2.5 = 97.5.
                box(5).Text = "12ab"
                box(9).Text = "100"
                Assert.Equal("9.5", box(4).Text)
                Assert.Equal("-2.5", box(7).Text)
                Assert.Equal("97.5", box(10).Text)
            End Using
        Finally
            ' Restoring in Finally keeps de-DE from leaking into later tests on this thread, even
            ' when an assertion fails.
            Threading.Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub
End Class
