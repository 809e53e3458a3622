''' <summary>
''' Drives the main window's conversion panel with simulated clicks and typed text against the
''' served rates, and checks currency selection, the RON result, handling of emptied fields and
''' copying to the clipboard.
''' </summary>
Public Class CurrencyTests
    Inherits FormTest

    ''' <summary>
    ''' Each code has two labels, lbl_&lt;code&gt; holding the rate and
    ''' lbl_&lt;code&gt;_&lt;code&gt; holding the code, and clicking either one must select the
    ''' currency.
    ''' </summary>
    Private Shared ReadOnly Currencies() As String = {"AUD", "BGN", "CAD", "CHF", "CZK", "DKK", "EGP", "EUR", "GBP", "HUF", "JPY", "MDL", "NOK", "PLN", "RUB", "SEK", "TRY", "USD", "ZAR", "BRL", "CNY", "INR", "KRW", "MXN", "NZD", "RSD", "UAH", "AED", "XAU", "XDR"}

    <Fact>
    Public Sub EveryCodeAndRateLabel_PicksItsCurrency()
        Dim main = Start()
        Dim previous() As Control = {}
        For Each code In Currencies
            Dim rate = main.Controls.Find("lbl_" & code.ToLower(), True)(0)
            Dim pair() As Control = {main.Controls.Find("lbl_" & code.ToLower() & "_" & code.ToLower(), True)(0), rate}
            For Each label In pair
                Click(label)
                Assert.Equal(code, main.txt_moneda.Text)
                Assert.Equal(rate.Text, main.lbl_valoare_valuta.Text)
                ' HUF, JPY and KRW are quoted per 100 units, so their count field shows 100.
                Assert.Equal(If(code = "HUF" OrElse code = "JPY" OrElse code = "KRW", "100", "1"), main.txt_rata.Text)
                Assert.All(pair, Sub(c) Assert.Equal(Color.Red, c.ForeColor))
                ' Only the pair clicked last is red; the pair clicked before it turns back to sea
                ' green.
                Assert.All(previous, Sub(c) Assert.Equal(Color.SeaGreen, c.ForeColor))
            Next
            previous = pair
        Next
    End Sub

    <Fact>
    Public Sub Convert_AmountTimesRateWithVatAndMarkup_InRon()
        Dim main = Start()
        Click(main.lbl_eur_eur)
        main.txt_tva.Text = "19"
        main.txt_adaos.Text = "10"
        main.txt_valoare_moneda.Text = "200"

        ' With the served EUR rate 5.0915: 200 × 5.0915 = 1018.3, × 1.19 = 1211.777, × 1.10 =
        ' 1332.9547.
        Assert.Equal("1332.9547", main.txt_valoare_rezultata.Text)
    End Sub

    <Fact>
    Public Sub Convert_DividesHufAndJpyBy10000_NotKrw()
        Dim main = Start()
        Click(main.lbl_jpy)
        main.txt_tva.Text = "19"
        main.txt_valoare_moneda.Text = "1000"
        ' 1000 × 2.9050 (the JPY rate) × 1.19 = 3456.95, and dividing by the 100-unit quote gives
        ' 34.5695.
        Assert.Equal("34.5695", main.txt_valoare_rezultata.Text)
        Click(main.lbl_huf)
        Assert.Equal("15.7556", main.txt_valoare_rezultata.Text)
        Click(main.lbl_krw)
        Assert.Equal("36414.0000", main.txt_valoare_rezultata.Text)
    End Sub

    <Fact>
    Public Sub Convert_EmptiedFieldBecomesZero_AndNoCurrencyWarns()
        Dim main = Start()
        ' With no currency chosen, typing an amount opens a box titled "Selectare valuta" and the
        ' result stays zero.
        Assert.Equal("Selectare valuta", CloseMessageBox(Sub() main.txt_valoare_moneda.Text = "5"))
        Assert.Equal("0.0000", main.txt_valoare_rezultata.Text)

        Click(main.lbl_usd)
        main.txt_tva.Text = ""
        Assert.Equal("0.00", main.txt_tva.Text)
        main.txt_adaos.Text = ""
        Assert.Equal("0.00", main.txt_adaos.Text)
        ' 5 USD with both percentages zeroed gives 21.8900, so the served USD rate is 4.378.
        Assert.Equal("21.8900", main.txt_valoare_rezultata.Text)
        main.txt_valoare_moneda.Text = ""
        Assert.Equal("0.00", main.txt_valoare_moneda.Text)
        Assert.Equal("0.0000", main.txt_valoare_rezultata.Text)
    End Sub

    <Fact>
    Public Sub Copy_ButtonAndEnterInMarkup_PutTheResultOnTheClipboard()
        Dim main = Start()
        Click(main.lbl_usd)
        main.txt_valoare_moneda.Text = "10"

        main.btn_copiere.PerformClick()
        Assert.Equal("43.7800", Clipboard.GetText())

        Clipboard.SetText("-")
        ' The clipboard is overwritten first, so the next assertion passes only if Enter copied
        ' the result again.
        Raise(main.txt_adaos, "OnKeyDown", New KeyEventArgs(Keys.Enter))
        Assert.Equal("43.7800", Clipboard.GetText())
    End Sub

End Class
