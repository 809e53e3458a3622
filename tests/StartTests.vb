''' <summary>
''' Checks the first showing of the main window: the newest served day's rates, today in the date
''' picker, and the three status bar texts.
''' </summary>
Public Class StartTests
    Inherits FormTest

    <Fact>
    Public Sub Start_ShowsTheNewestServedDaysRatesAndTheStatusBar()
        Dim main = Start()

        Assert.Equal("5.0915", main.lbl_eur.Text)
        Assert.Equal("2.9050", main.lbl_jpy.Text)
        Assert.Equal("590.1230", main.lbl_xau.Text)
        Assert.Equal(Date.Today, main.DateTimePicker1.Value.Date)
        Assert.StartsWith("Rates updated on " & Date.Now.ToString("d"), main.tls_actualizare_curs.Text)
        Assert.Equal("Currency Converter - Version 1.0", main.tls_convertor_valutar.Text)
        Assert.EndsWith("2005 - " & Date.Now.Year, main.tls_copyright.Text)
    End Sub

End Class
