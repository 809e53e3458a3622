Partial Public Class frm_convertor_valutar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Tick counter for tmr_actualizare_Tick. It rises by one on every tick and goes back to 0 only
    ''' right after an automatic refresh. A refresh fires once it reaches the chosen period.
    ''' </summary>
    Dim numar_tickuri As Integer

    'JPY
    Private Sub lbl_jpy_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_jpy.MouseClick
        ' Code and rate are set before calculare() so the recalculation works from the newly
        ' picked pair. Every currency handler below keeps this same order.
        txt_moneda.Text = "JPY"
        ' The rate is copied as text from lbl_jpy rather than stored as a number, so calculare()
        ' later works from whatever string that label shows at the moment of the click.
        lbl_valoare_valuta.Text = lbl_jpy.Text
        ' Clicking the label that is already selected runs the same three steps again. Nothing
        ' checks whether the pair actually changed, so the recalculation simply repeats.
        calculare()
    End Sub

    ''' <summary>
    ''' The hand cursor is the only hover feedback for these labels. Their own colour and font are
    ''' left as they are.
    ''' </summary>
    Private Sub lbl_jpy_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_jpy.MouseEnter
        ' The cursor is set on the whole form, not on the label. MouseLeave must put it back to
        ' Default, or the hand cursor stays over the entire window.
        Me.Cursor = Cursors.Hand
    End Sub

    ''' <summary>
    ''' Default is set outright rather than restoring the cursor the form had before MouseEnter, so
    ''' any other form-wide cursor is replaced once the pointer leaves a currency label.
    ''' </summary>
    Private Sub lbl_jpy_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_jpy.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'MDL
    Private Sub lbl_mdl_mdl_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_mdl_mdl.MouseClick
        ' MDL has two labels, lbl_mdl_mdl and lbl_mdl, and their click handlers are identical. A
        ' change to one must be mirrored in the other, or the two labels stop selecting the same
        ' pair.
        txt_moneda.Text = "MDL"
        ' As with every doubled label, the rate is read from lbl_mdl, the plain label, so only
        ' that one needs to hold the current rate.
        lbl_valoare_valuta.Text = lbl_mdl.Text
        calculare()
    End Sub

    ''' <summary>
    ''' Each clickable label has its own MouseEnter and MouseLeave pair. A new currency label needs
    ''' both, or the cursor either never turns to a hand or never turns back.
    ''' </summary>
    Private Sub lbl_mdl_mdl_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_mdl_mdl.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_mdl_mdl_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_mdl_mdl.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This ends in the same state as lbl_mdl_mdl_MouseClick: txt_moneda holds "MDL" and
    ''' lbl_valoare_valuta equals lbl_mdl.Text before the recalculation.
    ''' </summary>
    Private Sub lbl_mdl_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_mdl.MouseClick
        txt_moneda.Text = "MDL"
        lbl_valoare_valuta.Text = lbl_mdl.Text
        calculare()
    End Sub

    Private Sub lbl_mdl_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_mdl.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_mdl_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_mdl.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'NOK
    Private Sub lbl_nok_nok_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_nok_nok.MouseClick
        ' Clicking either NOK label gives the same result. The rate always comes from lbl_nok,
        ' never from the clicked label itself.
        txt_moneda.Text = "NOK"
        ' Since both NOK handlers read lbl_nok, updating lbl_nok.Text alone is enough for either
        ' label to pick up a new rate on the next click.
        lbl_valoare_valuta.Text = lbl_nok.Text
        calculare()
    End Sub

    Private Sub lbl_nok_nok_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_nok_nok.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_nok_nok_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_nok_nok.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The plain NOK label's own Text is both what the user clicks here and the rate source for
    ''' both NOK handlers.
    ''' </summary>
    Private Sub lbl_nok_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_nok.MouseClick
        txt_moneda.Text = "NOK"
        lbl_valoare_valuta.Text = lbl_nok.Text
        calculare()
    End Sub

    Private Sub lbl_nok_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_nok.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_nok_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_nok.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'PLN
    Private Sub lbl_pln_pln_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_pln_pln.MouseClick
        ' The currency code is a literal, not read from any label, so changing a label's caption
        ' never changes which code ends up in txt_moneda.
        txt_moneda.Text = "PLN"
        lbl_valoare_valuta.Text = lbl_pln.Text
        calculare()
    End Sub

    Private Sub lbl_pln_pln_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_pln_pln.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_pln_pln_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_pln_pln.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_pln_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_pln.MouseClick
        txt_moneda.Text = "PLN"
        lbl_valoare_valuta.Text = lbl_pln.Text
        calculare()
    End Sub

    Private Sub lbl_pln_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_pln.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_pln_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_pln.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'RUB
    Private Sub lbl_rub_rub_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_rub_rub.MouseClick
        ' These handlers fetch nothing. They reuse the rate already shown in lbl_rub, so the
        ' result is only as current as the last refresh.
        txt_moneda.Text = "RUB"
        lbl_valoare_valuta.Text = lbl_rub.Text
        calculare()
    End Sub

    Private Sub lbl_rub_rub_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_rub_rub.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_rub_rub_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_rub_rub.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_rub_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_rub.MouseClick
        txt_moneda.Text = "RUB"
        lbl_valoare_valuta.Text = lbl_rub.Text
        calculare()
    End Sub

    Private Sub lbl_rub_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_rub.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_rub_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_rub.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'SEK
    Private Sub lbl_sek_sek_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_sek_sek.MouseClick
        txt_moneda.Text = "SEK"
        lbl_valoare_valuta.Text = lbl_sek.Text
        calculare()
    End Sub

    Private Sub lbl_sek_sek_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_sek_sek.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_sek_sek_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_sek_sek.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' If lbl_sek is empty when clicked, lbl_valoare_valuta becomes empty too. Nothing here checks
    ''' the text before calculare() runs.
    ''' </summary>
    Private Sub lbl_sek_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_sek.MouseClick
        txt_moneda.Text = "SEK"
        lbl_valoare_valuta.Text = lbl_sek.Text
        calculare()
    End Sub

    Private Sub lbl_sek_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_sek.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_sek_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_sek.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'TRY
    Private Sub lbl_try_try_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_try_try.MouseClick
        txt_moneda.Text = "TRY"
        lbl_valoare_valuta.Text = lbl_try.Text
        calculare()
    End Sub

    Private Sub lbl_try_try_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_try_try.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_try_try_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_try_try.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_try_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_try.MouseClick
        txt_moneda.Text = "TRY"
        lbl_valoare_valuta.Text = lbl_try.Text
        calculare()
    End Sub

    Private Sub lbl_try_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_try.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_try_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_try.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'USD
    Private Sub lbl_usd_usd_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_usd_usd.MouseClick
        ' MouseClick is raised for any mouse button, so a right or middle click on a USD label
        ' selects USD just like a left click.
        txt_moneda.Text = "USD"
        lbl_valoare_valuta.Text = lbl_usd.Text
        calculare()
    End Sub

    Private Sub lbl_usd_usd_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_usd_usd.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_usd_usd_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_usd_usd.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_usd_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_usd.MouseClick
        txt_moneda.Text = "USD"
        lbl_valoare_valuta.Text = lbl_usd.Text
        calculare()
    End Sub

    Private Sub lbl_usd_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_usd.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_usd_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_usd.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'ZAR
    Private Sub lbl_zar_zar_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_zar_zar.MouseClick
        ' Labels do not take keyboard focus, so these MouseClick handlers let a currency be picked
        ' only with the mouse.
        txt_moneda.Text = "ZAR"
        lbl_valoare_valuta.Text = lbl_zar.Text
        calculare()
    End Sub

    Private Sub lbl_zar_zar_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_zar_zar.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_zar_zar_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_zar_zar.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Handles binds this method to the WithEvents field lbl_zar. Renaming or removing that label
    ''' in the designer also means changing this clause, or the project no longer compiles.
    ''' </summary>
    Private Sub lbl_zar_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_zar.MouseClick
        txt_moneda.Text = "ZAR"
        lbl_valoare_valuta.Text = lbl_zar.Text
        calculare()
    End Sub

    Private Sub lbl_zar_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_zar.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_zar_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_zar.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'BRL
    Private Sub lbl_brl_brl_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_brl_brl.MouseClick
        txt_moneda.Text = "BRL"
        lbl_valoare_valuta.Text = lbl_brl.Text
        calculare()
    End Sub

    Private Sub lbl_brl_brl_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_brl_brl.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_brl_brl_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_brl_brl.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The sender and e arguments go unused. The result depends only on which label's handler runs,
    ''' not on where inside the label the click landed.
    ''' </summary>
    Private Sub lbl_brl_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_brl.MouseClick
        txt_moneda.Text = "BRL"
        lbl_valoare_valuta.Text = lbl_brl.Text
        calculare()
    End Sub

    Private Sub lbl_brl_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_brl.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_brl_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_brl.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'CNY
    Private Sub lbl_cny_cny_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_cny_cny.MouseClick
        ' Both CNY labels write the same three-letter string, so anything that later reads
        ' txt_moneda cannot tell which of the two was clicked.
        txt_moneda.Text = "CNY"
        lbl_valoare_valuta.Text = lbl_cny.Text
        calculare()
    End Sub

    Private Sub lbl_cny_cny_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_cny_cny.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_cny_cny_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_cny_cny.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_cny_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_cny.MouseClick
        txt_moneda.Text = "CNY"
        lbl_valoare_valuta.Text = lbl_cny.Text
        calculare()
    End Sub

    Private Sub lbl_cny_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_cny.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_cny_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_cny.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'INR
    Private Sub lbl_inr_inr_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_inr_inr.MouseClick
        txt_moneda.Text = "INR"
        lbl_valoare_valuta.Text = lbl_inr.Text
        calculare()
    End Sub

    Private Sub lbl_inr_inr_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_inr_inr.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_inr_inr_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_inr_inr.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The plain label is the rate source and the doubled label is only a second click target.
    ''' lbl_inr_inr's own Text is never read in this file.
    ''' </summary>
    Private Sub lbl_inr_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_inr.MouseClick
        txt_moneda.Text = "INR"
        lbl_valoare_valuta.Text = lbl_inr.Text
        calculare()
    End Sub

    Private Sub lbl_inr_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_inr.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_inr_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_inr.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'KRW
    Private Sub lbl_krw_krw_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_krw_krw.MouseClick
        txt_moneda.Text = "KRW"
        lbl_valoare_valuta.Text = lbl_krw.Text
        calculare()
    End Sub

    Private Sub lbl_krw_krw_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_krw_krw.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_krw_krw_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_krw_krw.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_krw_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_krw.MouseClick
        txt_moneda.Text = "KRW"
        lbl_valoare_valuta.Text = lbl_krw.Text
        calculare()
    End Sub

    Private Sub lbl_krw_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_krw.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_krw_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_krw.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'MXN
    Private Sub lbl_mxn_mxn_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_mxn_mxn.MouseClick
        txt_moneda.Text = "MXN"
        lbl_valoare_valuta.Text = lbl_mxn.Text
        calculare()
    End Sub

    Private Sub lbl_mxn_mxn_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_mxn_mxn.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_mxn_mxn_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_mxn_mxn.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_mxn_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_mxn.MouseClick
        txt_moneda.Text = "MXN"
        lbl_valoare_valuta.Text = lbl_mxn.Text
        calculare()
    End Sub

    Private Sub lbl_mxn_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_mxn.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_mxn_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_mxn.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'NZD
    Private Sub lbl_nzd_nzd_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_nzd_nzd.MouseClick
        txt_moneda.Text = "NZD"
        lbl_valoare_valuta.Text = lbl_nzd.Text
        calculare()
    End Sub

    Private Sub lbl_nzd_nzd_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_nzd_nzd.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_nzd_nzd_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_nzd_nzd.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_nzd_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_nzd.MouseClick
        txt_moneda.Text = "NZD"
        lbl_valoare_valuta.Text = lbl_nzd.Text
        calculare()
    End Sub

    Private Sub lbl_nzd_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_nzd.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_nzd_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_nzd.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'RSD
    Private Sub lbl_rsd_rsd_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_rsd_rsd.MouseClick
        txt_moneda.Text = "RSD"
        lbl_valoare_valuta.Text = lbl_rsd.Text
        calculare()
    End Sub

    Private Sub lbl_rsd_rsd_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_rsd_rsd.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_rsd_rsd_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_rsd_rsd.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_rsd_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_rsd.MouseClick
        txt_moneda.Text = "RSD"
        lbl_valoare_valuta.Text = lbl_rsd.Text
        calculare()
    End Sub

    Private Sub lbl_rsd_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_rsd.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_rsd_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_rsd.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'UAH
    Private Sub lbl_uah_uah_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_uah_uah.MouseClick
        txt_moneda.Text = "UAH"
        lbl_valoare_valuta.Text = lbl_uah.Text
        calculare()
    End Sub

    Private Sub lbl_uah_uah_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_uah_uah.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_uah_uah_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_uah_uah.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Among these handlers the last click wins. txt_moneda and lbl_valoare_valuta reflect
    ''' whichever currency label was clicked most recently.
    ''' </summary>
    Private Sub lbl_uah_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_uah.MouseClick
        txt_moneda.Text = "UAH"
        lbl_valoare_valuta.Text = lbl_uah.Text
        calculare()
    End Sub

    Private Sub lbl_uah_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_uah.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_uah_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_uah.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub
    'AED
    Private Sub lbl_aed_aed_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_aed_aed.MouseClick
        txt_moneda.Text = "AED"
        lbl_valoare_valuta.Text = lbl_aed.Text
        calculare()
    End Sub

    Private Sub lbl_aed_aed_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_aed_aed.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_aed_aed_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_aed_aed.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_aed_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_aed.MouseClick
        txt_moneda.Text = "AED"
        lbl_valoare_valuta.Text = lbl_aed.Text
        calculare()
    End Sub

    Private Sub lbl_aed_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_aed.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_aed_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_aed.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub
    'XAU
    Private Sub lbl_xau_xau_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_xau_xau.MouseClick
        ' XAU is handled exactly like the currency codes. The literal goes to txt_moneda and the
        ' rate text comes from lbl_xau, with no special case before calculare().
        txt_moneda.Text = "XAU"
        lbl_valoare_valuta.Text = lbl_xau.Text
        calculare()
    End Sub

    Private Sub lbl_xau_xau_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_xau_xau.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_xau_xau_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_xau_xau.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_xau_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_xau.MouseClick
        txt_moneda.Text = "XAU"
        lbl_valoare_valuta.Text = lbl_xau.Text
        calculare()
    End Sub

    Private Sub lbl_xau_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_xau.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_xau_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_xau.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    'XDR

    Private Sub lbl_xdr_xdr_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_xdr_xdr.MouseClick
        ' XDR is the last of the doubled pairs. JPY is the only code in this file with a single
        ' label and three handlers, while every other code has two labels and six handlers.
        txt_moneda.Text = "XDR"
        lbl_valoare_valuta.Text = lbl_xdr.Text
        calculare()
    End Sub

    Private Sub lbl_xdr_xdr_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_xdr_xdr.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_xdr_xdr_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_xdr_xdr.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub lbl_xdr_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles lbl_xdr.MouseClick
        txt_moneda.Text = "XDR"
        lbl_valoare_valuta.Text = lbl_xdr.Text
        calculare()
    End Sub

    Private Sub lbl_xdr_MouseEnter(sender As Object, e As System.EventArgs) Handles lbl_xdr.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_xdr_MouseLeave(sender As Object, e As System.EventArgs) Handles lbl_xdr.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    '===============================================================================================================================
    'form

    'iesire
    Private Sub iesire_tsmi_Click(sender As System.Object, e As System.EventArgs) Handles iesire_tsmi.Click
        ' Application.Exit closes every open form, including the indices window and any windows
        ' opened from the menus. The tray menu's exit item does the same.
        Application.Exit()
    End Sub

    'actualizare curs
    Private Sub actualizare_curs_tsmi_Click(sender As System.Object, e As System.EventArgs) Handles actualizare_curs_tsmi.Click
        ' The menu, the toolbar, the tray menu and the timer all refresh through
        ' preluare_curs_bnr_actual. A change there affects every refresh path at once.
        preluare_curs_bnr_actual()
    End Sub

    ''' <summary>
    ''' Process.Start with a web address hands it to the shell, which opens it in the default
    ''' browser. The call returns at once without waiting for the page.
    ''' </summary>
    Private Sub pagina_weldator_tsmi_Click(sender As System.Object, e As System.EventArgs) Handles pagina_weldator_tsmi.Click
        Process.Start("http://www.vendor.example")
    End Sub

    'propune imbunatatire
    Private Sub propune_imbunatatire_tsmi_Click(sender As System.Object, e As System.EventArgs) Handles propune_imbunatatire_tsmi.Click
        ' This is the same address that raporteaza_eroare_tsmi_Click opens, so both menu items
        ' lead to one page.
        Process.Start("http://www.vendor.example/suport/")
    End Sub

    'spune unui prieten
    Private Sub spune_unui_prieten_tsmi_Click(sender As System.Object, e As System.EventArgs) Handles spune_unui_prieten_tsmi.Click
        ' Show uses the Visual Basic default form instance, so repeated clicks reuse one window
        ' instead of opening copies. A window that was closed is created again on the next access.
        frm_spune_unui_prieten.Show()
    End Sub

    Private Sub personalizare_tsmi_Click(sender As System.Object, e As System.EventArgs) Handles personalizare_tsmi.Click
        ' Show is non-modal, so the main form and its timer keep running while the personalization
        ' window is open.
        frm_personalizare.Show()
    End Sub

    Private Sub tls_copyright_Click(sender As Object, e As System.EventArgs) Handles tls_copyright.Click
        ' This opens the same address as pagina_weldator_tsmi_Click, so the status-strip label and
        ' the menu item are interchangeable.
        Process.Start("http://www.vendor.example")
    End Sub

    Private Sub tls_actualizare_curs_Click(sender As Object, e As System.EventArgs) Handles tls_actualizare_curs.Click
        ' A manual refresh leaves numar_tickuri alone, so it neither delays nor brings forward the
        ' next timed refresh. Unlike the timer path, it does not set DateTimePicker1 to now first.
        preluare_curs_bnr_actual()
    End Sub

    Private Sub tls_convertor_valutar_Click(sender As Object, e As System.EventArgs) Handles tls_convertor_valutar.Click
        ' Clicking the product name in the status strip runs the same version check as the menu
        ' item.
        verificare_disponibilitate_versiune_noua()
    End Sub

    '==============================================================================================================================================================
    'notify icon
    Private Sub ntsm_iesire_Click(sender As System.Object, e As System.EventArgs) Handles ntsm_iesire.Click
        ' This is the same call as iesire_tsmi_Click, so the tray menu can close the program while
        ' the main form is hidden.
        Application.Exit()
    End Sub

    Private Sub ntsm_spune_unui_prieten_Click(sender As System.Object, e As System.EventArgs) Handles ntsm_spune_unui_prieten.Click
        ' It uses the same default instance as spune_unui_prieten_tsmi_Click, so the tray item and
        ' the main menu item show one shared window.
        frm_spune_unui_prieten.Show()
    End Sub

    Private Sub ntsm_actualizare_curs_Click(sender As System.Object, e As System.EventArgs) Handles ntsm_actualizare_curs.Click
        ' This works while the main form is hidden in the tray, since it calls the fetch directly
        ' and nothing here shows the form first.
        preluare_curs_bnr_actual()
    End Sub

    Private Sub ntsm_afisare_Click(sender As System.Object, e As System.EventArgs) Handles ntsm_afisare.Click
        ' This reverses the minimize-to-tray state. The form and its taskbar button come back and
        ' the tray icon is hidden, so only one of the two is shown at a time.
        Me.Visible = True
        Me.ShowInTaskbar = True
        ' Once hidden, this tray icon and its menu cannot be reached until something sets
        ' NotifyIcon.Visible back to True.
        NotifyIcon.Visible = False
        ' Without resetting WindowState, a form that was hidden while minimized would come back
        ' still minimized.
        Me.WindowState = FormWindowState.Normal
        ' Focus comes last, after the window is visible and no longer minimized, because a hidden
        ' form cannot take focus.
        Me.Focus()
    End Sub
    '=================================================================================================================================================================

    Private Sub raporteaza_eroare_tsmi_Click(sender As System.Object, e As System.EventArgs) Handles raporteaza_eroare_tsmi.Click
        Process.Start("http://www.vendor.example/suport/")
    End Sub

    Private Sub verificare_versiune_tsmi_Click(sender As System.Object, e As System.EventArgs) Handles verificare_versiune_tsmi.Click
        verificare_disponibilitate_versiune_noua()
    End Sub

    ''' <summary>
    ''' tmr_actualizare raises Tick, so the handler runs on the UI thread and can set
    ''' DateTimePicker1 directly. While a slow fetch runs, no further tick is handled.
    ''' </summary>
    Private Sub tmr_actualizare_Tick(sender As System.Object, e As System.EventArgs) Handles tmr_actualizare.Tick
        ' The count rises on every tick before any setting is read, including ticks where no
        ' refresh is due.
        numar_tickuri += 1

        ' Both settings are stored as strings. "1" turns automatic refresh on, while "0" or an
        ' empty string turn the timer off. Any other value leaves the timer ticking without
        ' refreshing.
        If My.Settings.actualizare_automata = "1" Then
            ' In Visual Basic, comparing a string to String.Empty with = is also true when the
            ' string is Nothing, so an unset period stops the timer the same way.
            If My.Settings.perioada_actualizare = String.Empty Then
                ' An empty or "0" period stops the timer. This handler never enables it again, so
                ' refreshing stays off until tmr_actualizare is started from elsewhere.
                tmr_actualizare.Enabled = False

            ElseIf My.Settings.perioada_actualizare = "0" Then
                ' Disabling the timer leaves numar_tickuri at its current value. If the timer is
                ' started again, the count resumes from there, so the first refresh can come
                ' sooner than a full period.
                tmr_actualizare.Enabled = False

            ElseIf My.Settings.perioada_actualizare = "15" Then
                ' Periods are counted in ticks, not in time: with "15" the refresh runs on the
                ' 15th tick after the last one, or on the next tick when a shorter period is chosen
                ' after more ticks than that have passed. The real interval is that count times
                ' tmr_actualizare.Interval. For example, a 60000 ms interval would make "15" a
                ' refresh every 15 minutes.
                If numar_tickuri >= 15 Then
                    ' The picker is set to the current moment before the fetch runs.
                    DateTimePicker1.Value = DateTime.Now
                    ' The fetch runs inside the tick handler, so the reset below waits for it to
                    ' return. Counting towards the next period starts on the tick after that.
                    preluare_curs_bnr_actual()
                    ' The reset comes after the fetch, so the next refresh is a full period later.
                    ' With "30", refreshes land on ticks 30, 60, 90 counted from start.
                    numar_tickuri = 0
                End If

            ElseIf My.Settings.perioada_actualizare = "30" Then
                ' With "30", a count of 29 does nothing. The tick that brings it to 30 runs both
                ' the refresh and the reset.
                If numar_tickuri >= 30 Then
                    ' Each branch repeats the same three steps with its own threshold. The number
                    ' in the If must equal the string in its ElseIf, or the chosen setting and the
                    ' actual period disagree.
                    DateTimePicker1.Value = DateTime.Now
                    preluare_curs_bnr_actual()
                    numar_tickuri = 0
                End If

            ElseIf My.Settings.perioada_actualizare = "60" Then
                ' Switching from "120" to "60" while the count stands at 75 makes the next tick
                ' reach 76, which is at least 60, so the refresh runs at once.
                If numar_tickuri >= 60 Then
                    DateTimePicker1.Value = DateTime.Now
                    preluare_curs_bnr_actual()
                    ' Because the count goes back to 0, timed refreshes never bunch up. While "60"
                    ' stays selected, two timed refreshes are at least 60 ticks apart.
                    numar_tickuri = 0
                End If

            ElseIf My.Settings.perioada_actualizare = "120" Then
                ' With "120" and, say, a 30000 ms interval, the refresh would come every 120 × 30
                ' seconds, which is once an hour.
                If numar_tickuri >= 120 Then
                    DateTimePicker1.Value = DateTime.Now
                    preluare_curs_bnr_actual()
                    numar_tickuri = 0
                End If

            ElseIf My.Settings.perioada_actualizare = "240" Then
                ' The settings are compared as exact strings, so " 240" or "240.0" would match
                ' none of these branches.
                If numar_tickuri >= 240 Then
                    DateTimePicker1.Value = DateTime.Now
                    preluare_curs_bnr_actual()
                    numar_tickuri = 0
                End If

            ElseIf My.Settings.perioada_actualizare = "480" Then
                ' "480" is the largest period handled here. A string that matches no branch, such
                ' as "45", runs no refresh while numar_tickuri keeps rising.
                If numar_tickuri >= 480 Then
                    DateTimePicker1.Value = DateTime.Now
                    preluare_curs_bnr_actual()
                    ' If preluare_curs_bnr_actual throws, this reset is skipped and the count
                    ' stays at or above 480. If the program keeps running, the next tick tries
                    ' again.
                    numar_tickuri = 0
                End If

            Else

            End If

        ElseIf My.Settings.actualizare_automata = "0" Then
            ' Turning automatic refresh off stops the timer on its next tick rather than at once.
            tmr_actualizare.Enabled = False

        ElseIf My.Settings.actualizare_automata = String.Empty Then
            ' The same Nothing rule as for the period applies here. An unset actualizare_automata
            ' equals String.Empty and stops the timer just like "0".
            tmr_actualizare.Enabled = False

        End If
    End Sub

    Private Sub despre_tsmi_Click(sender As System.Object, e As System.EventArgs) Handles despre_tsmi.Click
        ' Show is non-modal and uses the default instance, so the About window can stay open
        ' beside the converter.
        frm_despre.Show()
    End Sub

    Private Sub lkl_indici_tranzactii_forex_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkl_indici_tranzactii_forex.LinkClicked
        ' Position is set after Show so the form's start position does not override Left and Top.
        frm_indici_tranzactii_forex.Show()
        ' The +610 and -5 offsets must match those in frm_convertor_valutar_Move, or the window
        ' jumps when the main form moves. For example, a main form at (100, 200) puts the indices
        ' window at (710, 195).
        frm_indici_tranzactii_forex.Left = Me.Location.X + 610
        ' Top sits 5 pixels above the main form's top edge. Both values come from screen
        ' coordinates of top-level forms, so this offset holds wherever the main form is.
        frm_indici_tranzactii_forex.Top = Me.Location.Y - 5
    End Sub

    ''' <summary>
    ''' Move fires repeatedly while the main form is dragged, so a visible indices window is placed
    ''' again at each step and follows along.
    ''' </summary>
    Private Sub frm_convertor_valutar_Move(sender As Object, e As System.EventArgs) Handles Me.Move
        ' Only a visible indices window follows the main form. A hidden one stays put and is
        ' placed again when the link shows it. Reading Visible on the default instance creates the
        ' form if none exists, without showing it.
        If frm_indici_tranzactii_forex.Visible Then
            ' This uses the same formula as the link handler and keeps the indices window 610
            ' pixels right of the main form's left edge.
            frm_indici_tranzactii_forex.Left = Me.Location.X + 610
            frm_indici_tranzactii_forex.Top = Me.Location.Y - 5
        End If

    End Sub
End Class
