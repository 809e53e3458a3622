' Shows the national bank's daily exchange rates on a currency-converter form, computes converted
' amounts with VAT and markup, and keeps a few values in application settings.
' preluare_curs_bnr_actual picks a feed address from the date picker, streams its Rate elements
' and writes the text of each recognized currency into a matching label. calculare reads the rate
' box, the amount, the selected-currency value label and the VAT and markup boxes (filled from
' settings by verificare_tva_adaos_salvat) and writes a four-decimal result.
' obtinere_numar_rulari_aplicatie counts launches in settings and runs the online version check on
' every tenth call, and afisare_versiune derives a short version string from the same stored
' version the check compares against.
Partial Public Class frm_convertor_valutar
    Inherits System.Windows.Forms.Form

#Region "Declarari"

#End Region

#Region "Functii"

#Region "Preluare curs BNR"

    ''' <summary>
    ''' Any non-empty saved text is copied as it stands, even if it is not a number, and calculare
    ''' later reads these boxes through Val. Empty settings fall back to zero for both boxes.
    ''' </summary>
    Private Sub verificare_tva_adaos_salvat()

        If My.Settings.cota_tva <> String.Empty Then
            Me.txt_tva.Text = My.Settings.cota_tva
        Else
            Me.txt_tva.Text = "0"
        End If

        If My.Settings.adaos_standard <> String.Empty Then
            Me.txt_adaos.Text = My.Settings.adaos_standard
        Else
            Me.txt_adaos.Text = "0.00"
        End If

    End Sub

    ''' <summary>
    ''' Runs entirely on the calling thread: the wait cursor and status text are set first, the feed
    ''' is read to its end, and the status and cursor are restored only after the last label is
    ''' written or in the Catch.
    ''' </summary>
    Private Sub preluare_curs_bnr_actual()

        Try

            Cursor = Cursors.WaitCursor

            tls_actualizare_curs.Text = msg_actualizare_in_curs

            ' The picker's display format is forced to day/month/year on every call, independent
            ' of the system's date format.
            DateTimePicker1.Format = DateTimePickerFormat.Custom

            DateTimePicker1.CustomFormat = "dd/MM/yyyy"

            Dim data_curenta As DateTime = DateTime.Now
            Dim data_selectata As DateTime = DateTimePicker1.Value

            ' DateTime.Now and the picker value both carry a time of day, so only their dates are
            ' compared. An earlier day loads the archive file for that date, a later one is pulled
            ' back to yesterday, and today selects the current-day feed. Month and day are not
            ' zero-padded, so the seventh of March in 2013 gives curs_2013_3_7.xml.
            If data_curenta.Date > data_selectata.Date Then
                url_bnr = "http://www.bnro.ro/files/xml/curs_" & DateTimePicker1.Value.Year.ToString & "_" & DateTimePicker1.Value.Month.ToString & "_" & DateTimePicker1.Value.Day.ToString & ".xml"
            ElseIf data_curenta.Date < data_selectata.Date Then
                DateTimePicker1.Value = data_curenta.AddDays(-1)
            ElseIf data_curenta.Date = data_selectata.Date Then
                url_bnr = "http://www.bnr.ro/nbrfxrates.xml"
            End If

            ' XmlReader.Create downloads the document at the URL. Using disposes the reader even
            ' when reading throws, and the exception then reaches the Catch below.
            Using cursprelucrare = Xml.XmlReader.Create(url_bnr)

                Do Until cursprelucrare.EOF

                    ' ReadToFollowing moves forward to the next Rate element. When none is left
                    ' the reader ends up at EOF, where GetAttribute returns Nothing.
                    cursprelucrare.ReadToFollowing("Rate")

                    ' In Visual Basic, Nothing compares equal to String.Empty, so this ends the
                    ' loop both at the end of the feed and at a Rate element that has no currency
                    ' attribute.
                    If cursprelucrare.GetAttribute("currency") = String.Empty Then
                        Exit Do
                    End If

                    If cursprelucrare.GetAttribute("currency") = "AUD" Then

                        ' ReadElementContentAsString returns the element's text unchanged and
                        ' leaves the reader past its closing tag, so each label holds the feed's
                        ' own text. The later checks in this same pass then test whatever node
                        ' follows.
                        lbl_aud.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "BGN" Then

                        lbl_bgn.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "CAD" Then

                        lbl_cad.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "CHF" Then

                        lbl_chf.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "CZK" Then

                        lbl_czk.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "DKK" Then

                        lbl_dkk.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "EGP" Then

                        lbl_egp.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "EUR" Then

                        lbl_eur.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "GBP" Then

                        lbl_gbp.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "HUF" Then

                        lbl_huf.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "JPY" Then

                        lbl_jpy.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "MDL" Then

                        lbl_mdl.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "NOK" Then

                        lbl_nok.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "PLN" Then

                        lbl_pln.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "RUB" Then

                        lbl_rub.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "SEK" Then

                        lbl_sek.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "TRY" Then

                        lbl_try.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "USD" Then

                        lbl_usd.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "ZAR" Then

                        lbl_zar.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "BRL" Then

                        lbl_brl.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "CNY" Then

                        lbl_cny.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "INR" Then

                        lbl_inr.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "KRW" Then

                        lbl_krw.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "MXN" Then

                        lbl_mxn.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "NZD" Then

                        lbl_nzd.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "RSD" Then

                        lbl_rsd.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "UAH" Then

                        lbl_uah.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "AED" Then

                        lbl_aed.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "XAU" Then

                        lbl_xau.Text = cursprelucrare.ReadElementContentAsString

                    End If

                    If cursprelucrare.GetAttribute("currency") = "XDR" Then

                        lbl_xdr.Text = cursprelucrare.ReadElementContentAsString

                    End If

                Loop

            End Using

            ' The Date is joined to the message through Visual Basic's string conversion, so it
            ' appears in the current culture's date and time format.
            tls_actualizare_curs.Text = msg_valuta_actualizata_la & " " & DateTime.Now

            Cursor = Cursors.Default

        Catch ex As Exception

            Cursor = Cursors.Default

            ' Err is filled from the caught exception. For number 5 the picker is stepped back one
            ' day and no message is shown. Every other failure, such as a network error or a
            ' malformed document, shows the message box with the exception text appended.
            If Err.Number = 5 Then

                DateTimePicker1.Value = DateTimePicker1.Value.AddDays(-1)

            Else
                MessageBox.Show("Serverul BNR nu poate fi accesat pentru preluarea valutelor." & vbCrLf & _
                            "Vă rugăm să încercați puțin mai târziu și/sau să verificați conexiunea la internet." & vbCrLf & vbCrLf & _
                            "Dacă această problemă persistă vă rugăm să contactați Northwind Labs accesând adresa http://www.northwindlabs.example la secțiunea Suport." & vbCrLf & vbCrLf & vbCrLf & _
                            ex.Message, "Eroare",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End Try

    End Sub

#End Region

#Region "Functii legate de operatii"

    ''' <summary>
    ''' The result is rate × amount × selected value × (1 + VAT/100) × (1 + markup/100). With rate
    ''' 4.5, amount 10, selected value 1, VAT 19 and markup 0 this gives 4.5 × 10 × 1 × 1.19 × 1 =
    ''' 53.55, shown as "53.5500". No Try wraps it, so any conversion error goes to the caller.
    ''' </summary>
    Private Sub calculare()

        Dim rata_de_schimb As String = txt_rata.Text
        Dim rezultat As Decimal
        Dim valoare_de_convertit As String = txt_valoare_moneda.Text
        Dim cota_tva As String = txt_tva.Text
        Dim adaos_standard As String = txt_adaos.Text

        ' The match is exact and case-sensitive, so only the upper-case codes take the divided
        ' branch.
        If Me.txt_moneda.Text = "HUF" OrElse Me.txt_moneda.Text = "JPY" Then
            ' Here the rate goes through CDbl, which follows the current culture and throws on
            ' empty or non-numeric text, and it is divided by 10000. Rate 1.5 with amount 100,
            ' value 1 and no VAT or markup gives 1.5 / 10000 × 100 = 0.015, shown as "0.0150".
            rezultat = (CDbl(rata_de_schimb) / 10000 * Val(valoare_de_convertit) * Val(Me.lbl_valoare_valuta.Text)) * ((Val(cota_tva) + 100) / 100) * ((Val(adaos_standard) + 100) / 100)
        Else
            ' Val reads only a dot as the decimal separator and stops at the first other
            ' character, so "19,5" counts as 19 and an empty box counts as 0. A product beyond the
            ' Decimal range throws on assignment.
            rezultat = (Val(rata_de_schimb) * Val(valoare_de_convertit) * Val(Me.lbl_valoare_valuta.Text)) * ((Val(cota_tva) + 100) / 100) * ((Val(adaos_standard) + 100) / 100)
        End If

        ' Decimal.Round without a mode rounds midpoints to the even digit, so 0.12345 becomes
        ' 0.1234 and 0.12355 becomes 0.1236. "f4" always prints four decimals with the current
        ' culture's separator.
        Me.txt_valoare_rezultata.Text = Decimal.Round(rezultat, 4).ToString("f4")

    End Sub

    ''' <summary>
    ''' Sets each rate label and its paired code label to the same SeaGreen colour, so afterward no
    ''' currency pair is shown in a different colour from the rest.
    ''' </summary>
    Private Sub deselectare_valute()

        Me.lbl_aud.ForeColor = Color.SeaGreen
        Me.lbl_aud_aud.ForeColor = Color.SeaGreen

        Me.lbl_bgn.ForeColor = Color.SeaGreen
        Me.lbl_bgn_bgn.ForeColor = Color.SeaGreen

        Me.lbl_cad.ForeColor = Color.SeaGreen
        Me.lbl_cad_cad.ForeColor = Color.SeaGreen

        Me.lbl_chf.ForeColor = Color.SeaGreen
        Me.lbl_chf_chf.ForeColor = Color.SeaGreen

        Me.lbl_czk.ForeColor = Color.SeaGreen
        Me.lbl_czk_czk.ForeColor = Color.SeaGreen

        Me.lbl_dkk.ForeColor = Color.SeaGreen
        Me.lbl_dkk_dkk.ForeColor = Color.SeaGreen

        Me.lbl_egp.ForeColor = Color.SeaGreen
        Me.lbl_egp_egp.ForeColor = Color.SeaGreen

        Me.lbl_eur.ForeColor = Color.SeaGreen
        Me.lbl_eur_eur.ForeColor = Color.SeaGreen

        Me.lbl_gbp.ForeColor = Color.SeaGreen
        Me.lbl_gbp_gbp.ForeColor = Color.SeaGreen

        Me.lbl_huf.ForeColor = Color.SeaGreen
        Me.lbl_huf_huf.ForeColor = Color.SeaGreen

        Me.lbl_jpy.ForeColor = Color.SeaGreen
        Me.lbl_jpy_jpy.ForeColor = Color.SeaGreen

        Me.lbl_mdl.ForeColor = Color.SeaGreen
        Me.lbl_mdl_mdl.ForeColor = Color.SeaGreen

        Me.lbl_nok.ForeColor = Color.SeaGreen
        Me.lbl_nok_nok.ForeColor = Color.SeaGreen

        Me.lbl_pln.ForeColor = Color.SeaGreen
        Me.lbl_pln_pln.ForeColor = Color.SeaGreen

        Me.lbl_rub.ForeColor = Color.SeaGreen
        Me.lbl_rub_rub.ForeColor = Color.SeaGreen

        Me.lbl_sek.ForeColor = Color.SeaGreen
        Me.lbl_sek_sek.ForeColor = Color.SeaGreen

        Me.lbl_try.ForeColor = Color.SeaGreen
        Me.lbl_try_try.ForeColor = Color.SeaGreen

        Me.lbl_usd.ForeColor = Color.SeaGreen
        Me.lbl_usd_usd.ForeColor = Color.SeaGreen

        Me.lbl_zar.ForeColor = Color.SeaGreen
        Me.lbl_zar_zar.ForeColor = Color.SeaGreen

        Me.lbl_brl.ForeColor = Color.SeaGreen
        Me.lbl_brl_brl.ForeColor = Color.SeaGreen

        Me.lbl_cny.ForeColor = Color.SeaGreen
        Me.lbl_cny_cny.ForeColor = Color.SeaGreen

        Me.lbl_inr.ForeColor = Color.SeaGreen
        Me.lbl_inr_inr.ForeColor = Color.SeaGreen

        Me.lbl_krw.ForeColor = Color.SeaGreen
        Me.lbl_krw_krw.ForeColor = Color.SeaGreen

        Me.lbl_mxn.ForeColor = Color.SeaGreen
        Me.lbl_mxn_mxn.ForeColor = Color.SeaGreen

        Me.lbl_nzd.ForeColor = Color.SeaGreen
        Me.lbl_nzd_nzd.ForeColor = Color.SeaGreen

        Me.lbl_rsd.ForeColor = Color.SeaGreen
        Me.lbl_rsd_rsd.ForeColor = Color.SeaGreen

        Me.lbl_uah.ForeColor = Color.SeaGreen
        Me.lbl_uah_uah.ForeColor = Color.SeaGreen

        Me.lbl_aed.ForeColor = Color.SeaGreen
        Me.lbl_aed_aed.ForeColor = Color.SeaGreen

        Me.lbl_xau.ForeColor = Color.SeaGreen
        Me.lbl_xau_xau.ForeColor = Color.SeaGreen

        Me.lbl_xdr.ForeColor = Color.SeaGreen
        Me.lbl_xdr_xdr.ForeColor = Color.SeaGreen

    End Sub

#End Region

#Region "Functii C-L-I-E-N-T - automatizate "

    Private Sub copyright()

        ' The end year comes from the system clock, so the range advances each year without
        ' changes to the code.
        tls_copyright.Text = "Northwind Labs" & " " & Chr(169) & " 2005 - " & Year(Now)

    End Sub

    ''' <summary>
    ''' The counter lives in settings and is saved on each step, so it survives restarts. Starting
    ''' from 0, calls one to nine raise it to 9, and the tenth call resets it to 0 and runs the
    ''' version check.
    ''' </summary>
    Private Sub obtinere_numar_rulari_aplicatie()

        Select Case My.Settings.numar_rulari
            Case 0
                My.Settings.numar_rulari = 1
                My.Settings.Save()
            ' Case 0 is tested first, so this branch takes 1 to 8 as well as any negative value,
            ' which counts up toward 9.
            Case Is < 9
                My.Settings.numar_rulari = My.Settings.numar_rulari + 1
                My.Settings.Save()
            ' The check runs only after the reset has been saved. A stored value above 9 matches
            ' no case, so the counter stays there and the check never runs.
            Case 9
                My.Settings.numar_rulari = 0
                My.Settings.Save()
                verificare_disponibilitate_versiune_noua()
        End Select

    End Sub

    ''' <summary>
    ''' Seeds the stored version if it is empty, makes sure a local file exists, downloads the
    ''' online version file over it, and compares its first line with the stored version. The
    ''' outcome is kept in ActualizareDisponibila, which decides whether the confirmation form
    ''' opens.
    ''' </summary>
    Private Sub verificare_disponibilitate_versiune_noua()

        Dim update_versiune As New Net.WebClient
        Dim locatie_director As New IO.DirectoryInfo("c:\temp\")
        Dim locatie_fisier As String = "c:\temp\vr.soldafen"

        ' afisare_versiune seeds the stored version in the same way, so whichever of the two runs
        ' first fills it.
        If My.Settings.versiune_curenta = String.Empty Then
            My.Settings.versiune_curenta = versiune_curenta_aplicatie
            My.Settings.Save()
        End If

        ' Failures while creating the folder or file are swallowed. If the location cannot be
        ' written, the download below fails and is handled by its own Catch.
        Try

            If locatie_director.Exists Then

            Else
                locatie_director.Create()
            End If

            If System.IO.File.Exists(locatie_fisier) = False Then
                ' File.Create returns an open stream. Disposing it at once releases the file so
                ' the download can overwrite it.
                System.IO.File.Create(locatie_fisier).Dispose()
            Else

            End If

        Catch ex As Exception

        End Try

        Try
            ' DownloadFile replaces the local file's contents with the server's reply.
            update_versiune.DownloadFile("http://actualizare.northwindlabs.example/convertor-valutar/vr.soldafen", locatie_fisier)

            Dim pointer_fisier As IO.StreamReader = IO.File.OpenText(locatie_fisier)

            Dim versiunea_curenta As String
            Dim versiunea_online As String

            versiunea_curenta = My.Settings.versiune_curenta
            versiunea_online = pointer_fisier.ReadLine
            ' Closed before the line is parsed, so a parse failure leaves no file open.
            pointer_fisier.Close()

            ' Versions are compared part by part, so "1.2.10" is newer than "1.2.9" and older than
            ' "1.3.0". A line that is empty, missing or not a version throws and lands in the Catch.
            Dim numar_versiune_curenta As Version = New Version(versiunea_curenta)
            Dim numar_versiune_online As Version = New Version(versiunea_online)

            ' The three comparisons cover less, equal and greater, so exactly one of them decides
            ' the flag for a successfully parsed pair.
            If numar_versiune_curenta < numar_versiune_online Then
                ActualizareDisponibila = True
            End If

            ' Matching versions always show the up-to-date message. The flag is cleared here only
            ' when the form is visible, and otherwise it keeps its earlier value until the final
            ' check below.
            If numar_versiune_curenta = numar_versiune_online Then
                If Me.Visible = True Then
                    MessageBox.Show(wnd_nvs_new_version_latest_version, "Convertor Valutar", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ActualizareDisponibila = False
                Else
                    MessageBox.Show(wnd_nvs_new_version_latest_version, "Convertor Valutar", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

            If numar_versiune_curenta > numar_versiune_online Then
                ActualizareDisponibila = False
            End If

        Catch ex As Exception
            ' Only errors whose message mentions 404 are reported, with a friendly text when the
            ' form is visible and the raw message when it is not. Every other error, including an
            ' unparsable version line, is ignored, and the flag keeps its prior value.
            If ex.Message.Contains("404") Then
                If Me.Visible = True Then
                    MessageBox.Show("EROARE" & vbCrLf & vbCrLf & "Conexiunea cu serverul Northwind Labs nu poate fi stabilita." & vbCrLf & _
                                    "Va rugam sa incercati mai tarziu!", "Eroare conexiune", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Else
                    MessageBox.Show(ex.Message, "Eroare", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            End If
        End Try

        ' Show opens the confirmation form without blocking, so this method returns while that
        ' form stays open.
        If ActualizareDisponibila = True Then
            frm_confirmare_versiune.Show()
        Else
            ActualizareDisponibila = False
        End If

    End Sub

    ''' <summary>
    ''' Keeps the first three characters of the stored version, so "1.2.10" gives "1.2". A stored
    ''' value shorter than three characters makes Substring throw, and the empty Catch leaves
    ''' msg_versiune unchanged.
    ''' </summary>
    Private Sub afisare_versiune()

        Try

            If My.Settings.versiune_curenta = String.Empty Then
                My.Settings.versiune_curenta = versiune_curenta_aplicatie
                My.Settings.Save()
            End If

            msg_versiune = My.Settings.versiune_curenta.Substring(0, 3)

        Catch ex As Exception

        End Try

    End Sub

#End Region

#End Region

End Class
