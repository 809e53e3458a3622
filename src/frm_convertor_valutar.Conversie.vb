' Converts amounts between currencies on this form. Each currency has a pair of labels. Clicking
' either label writes the currency code into txt_moneda, copies the text of the plain lbl_xxx
' label into lbl_valoare_valuta, and then calls calculare. Writing txt_moneda first runs its
' TextChanged handler, which highlights that currency's labels and sets txt_rata before the
' calculation reads them. The amount, VAT and markup boxes accept only digits, dots and backspace,
' and they recompute on every change. Pressing Enter moves from amount to VAT to markup and then
' to the copy button. A date picker moves weekend dates back to Friday and reloads the rates,
' while the remaining handlers open links, show another form or restore the window from the tray
' icon.
Partial Public Class frm_convertor_valutar
    Inherits Form

    'selectare moneda
    Private Sub txt_moneda_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_moneda.TextChanged
        'deselectare valuta selectata
        deselectare_valute()
        ' Clears every highlight through deselectare_valute, then compares the code exactly and
        ' case-sensitively, so "eur" or "-" matches no branch. The first matching branch paints
        ' both labels of that pair red and writes the rate factor into txt_rata. HUF, JPY and KRW
        ' set "100" and every other listed code sets "1". When nothing matches, all labels stay
        ' deselected and txt_rata keeps its previous text. Label clicks rely on this handler
        ' running while txt_moneda is assigned, so the new factor is in place before calculare
        ' runs.
        If txt_moneda.Text = "EUR" Then
            'selectare moneda in interfata
            lbl_eur.ForeColor = Color.Red : lbl_eur_eur.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "AUD" Then
            'selectare moneda in interfata
            lbl_aud_aud.ForeColor = Color.Red : lbl_aud.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "BGN" Then
            'selectare moneda in interfata
            lbl_bgn_bgn.ForeColor = Color.Red : lbl_bgn.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "CAD" Then
            'selectare moneda in interfata
            lbl_cad.ForeColor = Color.Red : lbl_cad_cad.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "CHF" Then
            'selectare moneda in interfata
            lbl_chf.ForeColor = Color.Red : lbl_chf_chf.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "CZK" Then
            'selectare moneda in interfata
            lbl_czk.ForeColor = Color.Red : lbl_czk_czk.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "DKK" Then
            'selectare moneda in interfata
            lbl_dkk.ForeColor = Color.Red : lbl_dkk_dkk.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "EGP" Then
            'selectare moneda in interfata
            lbl_egp.ForeColor = Color.Red : lbl_egp_egp.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "EUR" Then
            'selectare moneda in interfata
            lbl_eur.ForeColor = Color.Red : lbl_eur_eur.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "GBP" Then
            'selectare moneda in interfata
            lbl_gbp.ForeColor = Color.Red : lbl_gbp_gbp.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "HUF" Then
            'selectare moneda in interfata
            lbl_huf.ForeColor = Color.Red : lbl_huf_huf.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "100"
        ElseIf txt_moneda.Text = "CAD" Then
            'selectare moneda in interfata
            lbl_cad.ForeColor = Color.Red : lbl_cad_cad.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "JPY" Then
            'selectare moneda in interfata
            lbl_jpy.ForeColor = Color.Red : lbl_jpy_jpy.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "100"
        ElseIf txt_moneda.Text = "MDL" Then
            'selectare moneda in interfata
            lbl_mdl.ForeColor = Color.Red : lbl_mdl_mdl.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "NOK" Then
            'selectare moneda in interfata
            lbl_nok.ForeColor = Color.Red : lbl_nok_nok.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "PLN" Then
            'selectare moneda in interfata
            lbl_pln.ForeColor = Color.Red : lbl_pln_pln.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "RUB" Then
            'selectare moneda in interfata
            lbl_rub.ForeColor = Color.Red : lbl_rub_rub.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "SEK" Then
            'selectare moneda in interfata
            lbl_sek.ForeColor = Color.Red : lbl_sek_sek.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "TRY" Then
            'selectare moneda in interfata
            lbl_try.ForeColor = Color.Red : lbl_try_try.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "USD" Then
            'selectare moneda in interfata
            lbl_usd.ForeColor = Color.Red : lbl_usd_usd.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "ZAR" Then
            'selectare moneda in interfata
            lbl_zar.ForeColor = Color.Red : lbl_zar_zar.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "BRL" Then
            'selectare moneda in interfata
            lbl_brl.ForeColor = Color.Red : lbl_brl_brl.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "CNY" Then
            'selectare moneda in interfata
            lbl_cny.ForeColor = Color.Red : lbl_cny_cny.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "INR" Then
            'selectare moneda in interfata
            lbl_inr.ForeColor = Color.Red : lbl_inr_inr.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "KRW" Then
            'selectare moneda in interfata
            lbl_krw.ForeColor = Color.Red : lbl_krw_krw.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "100"
        ElseIf txt_moneda.Text = "MXN" Then
            'selectare moneda in interfata
            lbl_mxn.ForeColor = Color.Red : lbl_mxn_mxn.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "NZD" Then
            'selectare moneda in interfata
            lbl_nzd.ForeColor = Color.Red : lbl_nzd_nzd.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "RSD" Then
            'selectare moneda in interfata
            lbl_rsd.ForeColor = Color.Red : lbl_rsd_rsd.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "UAH" Then
            'selectare moneda in interfata
            lbl_uah.ForeColor = Color.Red : lbl_uah_uah.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "AED" Then
            'selectare moneda in interfata
            lbl_aed.ForeColor = Color.Red : lbl_aed_aed.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "CAD" Then
            'selectare moneda in interfata
            lbl_cad.ForeColor = Color.Red : lbl_cad_cad.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "XAU" Then
            'selectare moneda in interfata
            lbl_xau.ForeColor = Color.Red : lbl_xau_xau.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"
        ElseIf txt_moneda.Text = "XDR" Then
            'selectare moneda in interfata
            lbl_xdr.ForeColor = Color.Red : lbl_xdr_xdr.ForeColor = Color.Red
            'schimbare valoare rata
            txt_rata.Text = "1"

        End If
    End Sub


    ''' <summary>
    ''' Enter is the first step of the keyboard chain: amount, then VAT, then markup, then the copy
    ''' button. KeyData includes modifier flags, so Shift+Enter or Ctrl+Enter does not match and
    ''' does not advance.
    ''' </summary>
    Private Sub txt_valoare_moneda_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_valoare_moneda.KeyDown
        If e.KeyData = Keys.Enter Then
            ' Marks the Enter keystroke as consumed, so no KeyPress is raised for it and the box
            ' does not process it after focus has moved.
            e.SuppressKeyPress = True
            'selectare tva
            txt_tva.Select()
            ' Selecting the whole VAT text means the next typed digit replaces the old value
            ' instead of being appended to it.
            txt_tva.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Filters typed characters for the amount box. Any character outside the allowed set is marked
    ''' handled, so it never reaches the text.
    ''' </summary>
    Private Sub txt_valoare_moneda_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_valoare_moneda.KeyPress
        ' vbBack is included so that backspace still works while the filter is active. Only typed
        ' keys pass through this check, and the filter says nothing about text that arrives
        ' another way.
        Dim chars As String = "0123456789." & vbBack
        If chars.IndexOf(e.KeyChar) = -1 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Recomputes on every edit of the amount, which means each keystroke triggers a full
    ''' calculation.
    ''' </summary>
    Private Sub txt_valoare_moneda_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_valoare_moneda.TextChanged

        ' This check comes before the empty check. With no currency chosen ("-"), every change to
        ' the amount shows the warning, calculare is not called, and an emptied box is not
        ' refilled with "0.00".
        If txt_moneda.Text = "-" Then
            MessageBox.Show("Selectati o valuta pentru efectuarea calculelor.", "Selectare valuta", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        ElseIf txt_valoare_moneda.Text = String.Empty Then
            ' An emptied box is refilled at once. The assignment raises TextChanged again, and
            ' that nested call finds "0.00", takes the Else branch and runs calculare with a zero
            ' amount.
            txt_valoare_moneda.Text = "0.00"
            ' Leaves "0.00" selected so the next digit overwrites it. For example, deleting
            ' everything and then typing 5 gives "5", not "0.005".
            txt_valoare_moneda.SelectAll()
        Else
            'functia de calculare
            calculare()

        End If
    End Sub

    ''' <summary>
    ''' The link label opens its address through Process.Start, which hands the string to the shell
    ''' so it opens in the default browser.
    ''' </summary>
    Private Sub lkl_bnr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lkl_bnr.Click
        Process.Start("http://www.bnr.ro")
    End Sub

    ''' <summary>
    ''' This click opens the developer's page in the default browser, in the same way as
    ''' lkl_copyright.
    ''' </summary>
    Private Sub pct_logo_weldator_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Process.Start("http://www.developer.example")
    End Sub

    Private Sub pct_logo_weldator_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Setting the cursor on the form shows the hand while the pointer is over the logo, as a
        ' cue that it can be clicked.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub pct_logo_weldator_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Restores the normal arrow once the pointer leaves, so the hand does not stay over the
        ' rest of the form.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Second step of the Enter chain: from VAT to markup.
    ''' </summary>
    Private Sub txt_tva_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_tva.KeyDown
        If e.KeyData = Keys.Enter Then
            ' Consumes the Enter so that the VAT box's KeyPress filter and the box itself never
            ' see it.
            e.SuppressKeyPress = True
            'selectare adaos
            txt_adaos.Select()
            ' Selects all of the markup text so that typing replaces it.
            txt_adaos.SelectAll()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same character filter as the amount box: digits, dot and backspace.
    ''' </summary>
    Private Sub txt_tva_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_tva.KeyPress
        Dim chars As String = "0123456789." & vbBack
        If chars.IndexOf(e.KeyChar) = -1 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Unlike the amount handler, this one does not check for "-". It calls calculare even when no
    ''' currency is selected.
    ''' </summary>
    Private Sub txt_tva_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_tva.TextChanged

        If txt_tva.Text = String.Empty Then
            ' Setting "0.00" re-enters this handler with non-empty text, and that nested call runs
            ' calculare. An empty VAT box therefore never reaches the calculation.
            txt_tva.Text = "0.00"
            ' Leaves the placeholder selected so the first typed digit replaces it.
            txt_tva.SelectAll()
        Else
            'functia de calculare
            calculare()

        End If
    End Sub

    ''' <summary>
    ''' Last step of the Enter chain: instead of moving to another box, it copies the result.
    ''' </summary>
    Private Sub txt_adaos_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_adaos.KeyDown
        If e.KeyData = Keys.Enter Then
            ' Consumes the Enter so it is not handled again after the click has run.
            e.SuppressKeyPress = True
            'COPIERE VALOARE CALCULATA
            btn_copiere.Focus()
            ' Moves focus to the copy button and then raises its Click handler in code, so
            ' pressing Enter in the markup box acts as a click on the copy button.
            btn_copiere.PerformClick()
        End If
    End Sub

    ''' <summary>
    ''' Uses the same digit, dot and backspace filter as the other two input boxes.
    ''' </summary>
    Private Sub txt_adaos_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txt_adaos.KeyPress
        Dim chars As String = "0123456789." & vbBack
        If chars.IndexOf(e.KeyChar) = -1 Then e.Handled = True
    End Sub

    ''' <summary>
    ''' Follows the same rule as VAT: empty text becomes "0.00", and any other text triggers
    ''' calculare.
    ''' </summary>
    Private Sub txt_adaos_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_adaos.TextChanged

        If txt_adaos.Text = String.Empty Then
            ' The reassignment raises TextChanged again, and the nested call performs the
            ' calculation with zero markup.
            txt_adaos.Text = "0.00"
            ' Selecting the placeholder lets the next keystroke replace it.
            txt_adaos.SelectAll()
        Else
            'functia de calculare
            calculare()

        End If
    End Sub

    Private Sub lkl_copyright_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lkl_copyright.Click
        ' Opens the developer's page in the default browser, the same address the logo click uses.
        Process.Start("http://www.developer.example")

    End Sub

    Private Sub lkl_propune_o_imbunatatire_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkl_propune_o_imbunatatire.LinkClicked
        ' Opens the support page of the developer's site in the default browser.
        Process.Start("http://www.developer.example/suport/")
    End Sub

    Private Sub lkl_spune_unui_prieten_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lkl_spune_unui_prieten.LinkClicked
        ' Calling Show on the form's class name uses Visual Basic's default instance of that form,
        ' so repeated clicks reuse that one window while it is open.
        frm_spune_unui_prieten.Show()
    End Sub

    ''' <summary>
    ''' Brings the window back from the tray. Each step undoes one part of the hidden state:
    ''' visibility, the taskbar button, the tray icon and the minimized state.
    ''' </summary>
    Private Sub NotifyIcon_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NotifyIcon.DoubleClick
        'restaureaza fereastra prin dubluclick pe notifyicon
        Me.Visible = True
        Me.ShowInTaskbar = True
        ' Hides the tray icon once the window is back, so the application is not shown in the tray
        ' and on the taskbar at the same time.
        Me.NotifyIcon.Visible = False
        ' Sets Normal after the form is visible again, so the window reappears restored rather
        ' than minimized.
        Me.WindowState = FormWindowState.Normal
        ' Gives the restored window focus so keyboard input goes to it straight away.
        Me.Focus()
    End Sub


    ''' <summary>
    ''' Every date change ends up on a weekday. Weekend dates are moved back, and only weekdays load
    ''' rates.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged



        ' Saturday moves back 1 day and Sunday moves back 2 days, so both land on the Friday
        ' before. Assigning Value re-enters this handler, and the nested call, now on Friday,
        ' takes the final Else branch and loads the rates. The outer call never loads rates
        ' itself. Any weekday goes straight to that Else branch.
        If DateTimePicker1.Value.DayOfWeek = DayOfWeek.Saturday Then
            'pentru a afisa mesaj doar o singura data
            If Me.Visible = True AndAlso DateTimePicker1.Focused = True Then
                ' The check on Visible and Focused limits the notice to a date the user picked
                ' while the window is shown.
                MessageBox.Show("In zilele de weekend BNR foloseste cursul valutar din ziua de Vineri.", "WeekEnd", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' This assignment re-enters the handler with a weekday. The message is shown
                ' before the change, so the nested call has no weekend left to warn about. When
                ' the form is hidden or the picker does not hold the focus, as while the date is
                ' set during startup, only the date is moved and no message appears.
                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-1)
            Else
                ' No notice here: the date is moved back a day silently, and the re-entered call
                ' still loads Friday's rates.
                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-1)
            End If
        ElseIf DateTimePicker1.Value.DayOfWeek = DayOfWeek.Sunday Then
            'pentru a afisa mesaj doar o singura data
            If Me.Visible = True AndAlso DateTimePicker1.Focused = True Then
                ' The Sunday notice works like the Saturday one. It is shown once before the date
                ' moves.
                MessageBox.Show("In zilele de weekend BNR foloseste cursul valutar din ziua de Vineri.", "WeekEnd", MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' Two days back from Sunday is Friday. For example, a Sunday date becomes the
                ' Friday two days earlier, and the nested call then loads the rates.
                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-2)
            Else
                ' This assignment is the silent form of the same two-day shift, used when the
                ' picker is not the focused control of a visible form.
                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-2)
            End If
        Else


            'preluare curs valutar de la bnr
            preluare_curs_bnr_actual()
            'deselectare valute
            deselectare_valute()
        End If

    End Sub


    ''' <summary>
    ''' Both AUD labels set the same state. The code is written first, so txt_moneda_TextChanged
    ''' highlights AUD and sets txt_rata to "1". The value always comes from lbl_aud, not from the
    ''' label that was clicked.
    ''' </summary>
    Private Sub lbl_aud_aud_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_aud_aud.MouseClick
        'selectare moneda
        txt_moneda.Text = "AUD" : lbl_valoare_valuta.Text = lbl_aud.Text
        ' Runs after the code and value are in place, so the calculation uses the new rate factor
        ' and the new value.
        calculare()
    End Sub

    Private Sub lbl_aud_aud_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_aud_aud.MouseEnter
        ' Shows the hand while the pointer is over the label, so it reads as clickable.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_aud_aud_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_aud_aud.MouseLeave
        ' Puts the normal cursor back when the pointer leaves the label.
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' This is the second label of the AUD pair. It does exactly what lbl_aud_aud's click does.
    ''' </summary>
    Private Sub lbl_aud_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_aud.MouseClick
        'selectare moneda
        txt_moneda.Text = "AUD" : lbl_valoare_valuta.Text = lbl_aud.Text
        ' The calculation runs with AUD's factor of "1", which was set a moment earlier by the
        ' txt_moneda handler.
        calculare()
    End Sub

    Private Sub lbl_aud_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_aud.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_aud_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_aud.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects BGN. The txt_moneda handler highlights lbl_bgn and lbl_bgn_bgn, and the value is
    ''' copied from lbl_bgn.
    ''' </summary>
    Private Sub lbl_bgn_bgn_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_bgn_bgn.MouseClick
        'selectare moneda
        txt_moneda.Text = "BGN" : lbl_valoare_valuta.Text = lbl_bgn.Text
        calculare()
    End Sub

    Private Sub lbl_bgn_bgn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_bgn_bgn.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_bgn_bgn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_bgn_bgn.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The other BGN label gives the same result: code "BGN" with the value from lbl_bgn.
    ''' </summary>
    Private Sub lbl_bgn_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_bgn.MouseClick
        'selectare moneda
        txt_moneda.Text = "BGN" : lbl_valoare_valuta.Text = lbl_bgn.Text
        calculare()
    End Sub

    Private Sub lbl_bgn_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_bgn.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_bgn_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_bgn.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects CAD. The txt_moneda handler sets txt_rata to "1" before calculare reads it.
    ''' </summary>
    Private Sub lbl_cad_cad_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_cad_cad.MouseClick
        'selectare moneda
        txt_moneda.Text = "CAD" : lbl_valoare_valuta.Text = lbl_cad.Text
        calculare()
    End Sub

    Private Sub lbl_cad_cad_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_cad_cad.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_cad_cad_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_cad_cad.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The plain CAD label. Its value comes from its own text, which is the same source the paired
    ''' label uses.
    ''' </summary>
    Private Sub lbl_cad_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_cad.MouseClick
        'selectare moneda
        txt_moneda.Text = "CAD" : lbl_valoare_valuta.Text = lbl_cad.Text
        calculare()
    End Sub

    Private Sub lbl_cad_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_cad.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_cad_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_cad.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects CHF. The rate factor becomes "1", and the value is copied from lbl_chf.
    ''' </summary>
    Private Sub lbl_chf_chf_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_chf_chf.MouseClick
        'selectare moneda
        txt_moneda.Text = "CHF" : lbl_valoare_valuta.Text = lbl_chf.Text
        calculare()
    End Sub

    Private Sub lbl_chf_chf_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_chf_chf.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_chf_chf_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_chf_chf.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The plain CHF label, which produces the same selection as lbl_chf_chf.
    ''' </summary>
    Private Sub lbl_chf_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_chf.MouseClick
        'selectare moneda
        txt_moneda.Text = "CHF" : lbl_valoare_valuta.Text = lbl_chf.Text
        calculare()
    End Sub

    Private Sub lbl_chf_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_chf.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_chf_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_chf.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects CZK. The red highlight moves to the CZK pair, and every other pair is cleared by
    ''' deselectare_valute.
    ''' </summary>
    Private Sub lbl_czk_czk_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_czk_czk.MouseClick
        'selectare moneda
        txt_moneda.Text = "CZK" : lbl_valoare_valuta.Text = lbl_czk.Text
        calculare()
    End Sub

    Private Sub lbl_czk_czk_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_czk_czk.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_czk_czk_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_czk_czk.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The plain CZK label, which takes its value from lbl_czk just as its pair does.
    ''' </summary>
    Private Sub lbl_czk_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_czk.MouseClick
        'selectare moneda
        txt_moneda.Text = "CZK" : lbl_valoare_valuta.Text = lbl_czk.Text
        calculare()
    End Sub

    Private Sub lbl_czk_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_czk.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_czk_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_czk.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects DKK. The rate factor becomes "1", and the value is copied from lbl_dkk.
    ''' </summary>
    Private Sub lbl_dkk_dkk_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_dkk_dkk.MouseClick
        'selectare moneda
        txt_moneda.Text = "DKK" : lbl_valoare_valuta.Text = lbl_dkk.Text
        calculare()
    End Sub

    Private Sub lbl_dkk_dkk_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_dkk_dkk.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_dkk_dkk_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_dkk_dkk.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The plain DKK label, identical in effect to lbl_dkk_dkk.
    ''' </summary>
    Private Sub lbl_dkk_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_dkk.MouseClick
        'selectare moneda
        txt_moneda.Text = "DKK" : lbl_valoare_valuta.Text = lbl_dkk.Text
        calculare()
    End Sub

    Private Sub lbl_dkk_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_dkk.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_dkk_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_dkk.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects EGP. The code is written before the value, so the highlight and txt_rata are already
    ''' updated when calculare runs.
    ''' </summary>
    Private Sub lbl_egp_egp_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_egp_egp.MouseClick
        'selectare moneda
        txt_moneda.Text = "EGP" : lbl_valoare_valuta.Text = lbl_egp.Text
        calculare()
    End Sub

    Private Sub lbl_egp_egp_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_egp_egp.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_egp_egp_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_egp_egp.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The plain EGP label. Its value comes from lbl_egp.
    ''' </summary>
    Private Sub lbl_egp_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_egp.MouseClick
        'selectare moneda
        txt_moneda.Text = "EGP" : lbl_valoare_valuta.Text = lbl_egp.Text
        calculare()
    End Sub

    Private Sub lbl_egp_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_egp.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_egp_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_egp.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects EUR. The txt_moneda handler matches "EUR" in its first branch and sets the factor to
    ''' "1".
    ''' </summary>
    Private Sub lbl_eur_eur_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_eur_eur.MouseClick
        'selectare moneda
        txt_moneda.Text = "EUR" : lbl_valoare_valuta.Text = lbl_eur.Text
        calculare()
    End Sub

    Private Sub lbl_eur_eur_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_eur_eur.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_eur_eur_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_eur_eur.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The plain EUR label gives the same code and value as lbl_eur_eur.
    ''' </summary>
    Private Sub lbl_eur_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_eur.MouseClick
        'selectare moneda
        txt_moneda.Text = "EUR" : lbl_valoare_valuta.Text = lbl_eur.Text
        calculare()
    End Sub

    Private Sub lbl_eur_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_eur.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_eur_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_eur.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects GBP. The rate factor becomes "1", and the value is copied from lbl_gbp.
    ''' </summary>
    Private Sub lbl_gbp_gbp_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_gbp_gbp.MouseClick
        'selectare moneda
        txt_moneda.Text = "GBP" : lbl_valoare_valuta.Text = lbl_gbp.Text
        calculare()
    End Sub

    Private Sub lbl_gbp_gbp_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_gbp_gbp.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_gbp_gbp_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_gbp_gbp.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The plain GBP label, which behaves the same as its pair.
    ''' </summary>
    Private Sub lbl_gbp_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_gbp.MouseClick
        'selectare moneda
        txt_moneda.Text = "GBP" : lbl_valoare_valuta.Text = lbl_gbp.Text
        calculare()
    End Sub

    Private Sub lbl_gbp_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_gbp.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_gbp_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_gbp.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects HUF, one of three codes whose rate factor is "100". Clicking it writes "HUF", the
    ''' txt_moneda handler sets txt_rata to "100", lbl_valoare_valuta gets lbl_huf.Text, and
    ''' calculare runs with that factor.
    ''' </summary>
    Private Sub lbl_huf_huf_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_huf_huf.MouseClick
        'selectare moneda
        txt_moneda.Text = "HUF" : lbl_valoare_valuta.Text = lbl_huf.Text
        calculare()
    End Sub

    Private Sub lbl_huf_huf_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_huf_huf.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_huf_huf_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_huf_huf.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' The plain HUF label. It also leaves txt_rata at "100" before the calculation.
    ''' </summary>
    Private Sub lbl_huf_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_huf.MouseClick
        'selectare moneda
        txt_moneda.Text = "HUF" : lbl_valoare_valuta.Text = lbl_huf.Text
        calculare()
    End Sub

    Private Sub lbl_huf_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_huf.MouseEnter
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_huf_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lbl_huf.MouseLeave
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Selects JPY. Like HUF, the txt_moneda handler sets its rate factor to "100" before calculare
    ''' runs.
    ''' </summary>
    Private Sub lbl_jpy_jpy_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lbl_jpy_jpy.MouseClick
        'selectare moneda
        txt_moneda.Text = "JPY" : lbl_valoare_valuta.Text = lbl_jpy.Text
        calculare()
    End Sub

    Private Sub lbl_jpy_jpy_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_jpy_jpy.MouseEnter
        ' This is the same hover cue as on the other currency labels: the hand appears while the
        ' pointer is over the label.
        Me.Cursor = Cursors.Hand
    End Sub

    Private Sub lbl_jpy_jpy_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbl_jpy_jpy.MouseLeave
        ' Restores the default cursor when the pointer leaves the JPY label.
        Me.Cursor = Cursors.Default
    End Sub
End Class
