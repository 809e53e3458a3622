' Applies the interface language by mapping the saved language setting to a file name and reading
' a .lng text file from the "languages" folder under the application's startup path. The file is
' read line by line: a line holding a bracketed key announces that the next line is its translated
' text. Each recognised text is kept in a field and written into a control on this form, or into
' controls and members of frm_personalizare, frm_spune_unui_prieten, frm_despre and
' frm_confirmare_versiune. Some texts also fill message fields instead of controls. Any failure
' ends loading quietly, so texts applied before it stay in place.
Imports System.IO
Imports System.Security.Permissions

Partial Public Class frm_convertor_valutar
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Translates this form and the other forms in one pass. The order of keys in the file decides
    ''' which text wins where two keys write the same control.
    ''' </summary>
    Public Sub incarcare_limbaj()
        ' Every exception is swallowed by the empty Catch, including a missing file, a missing
        ' folder or an unreadable line. Texts already applied before the failure remain, and the
        ' rest keep their earlier values.
        Try
            ' Only "ro", "en" and an empty setting are mapped. Any other value matches no branch,
            ' so limbaj_selectat keeps whatever it held before this call and that file name is
            ' used.
            If My.Settings.limbaj = "ro" Then
                limbaj_selectat = "romanian"
            ElseIf My.Settings.limbaj = "en" Then
                limbaj_selectat = "english"
            ElseIf My.Settings.limbaj = String.Empty Then
                limbaj_selectat = "english"
            End If

            'citire informatii din fisier
            Using reader As New System.IO.StreamReader(Application.StartupPath + "\languages\" + limbaj_selectat + ".lng")

                ' Holds the current trimmed line, which is compared against every known key below.
                Dim cheie As String = String.Empty

                ' Peek returns -1 once no characters remain, so the loop reads until the end of
                ' the file.
                While reader.Peek > -1

                    ' Trimming lets keys match even with leading or trailing spaces. A line that
                    ' matches no key, such as a blank line, is skipped without effect.
                    cheie = reader.ReadLine.Trim

                    ' Each matching branch consumes the following line as the value, so a value
                    ' line is never tested as a key itself. If a key is the last line of the file,
                    ' ReadLine returns Nothing, Trim throws, and the Catch ends loading there.
                    If cheie = "[WND_COV_MNU_FILE]" Then
                        wnd_cov_mnu_file = reader.ReadLine.Trim
                        fisier_tsm.Text = wnd_cov_mnu_file
                    ElseIf cheie = "[WND_COV_MNU_EXIT]" Then
                        wnd_cov_mnu_exit = reader.ReadLine.Trim
                        iesire_tsmi.Text = wnd_cov_mnu_exit
                    ElseIf cheie = "[WND_COV_MNU_OPTIONS]" Then
                        wnd_cov_mnu_options = reader.ReadLine.Trim
                        optiuni_tsm.Text = wnd_cov_mnu_options
                    ElseIf cheie = "[WND_COV_MNU_PERSONALIZATION]" Then
                        wnd_cov_mnu_personalization = reader.ReadLine.Trim
                        personalizare_tsmi.Text = wnd_cov_mnu_personalization
                    ElseIf cheie = "[WND_COV_MNU_TELL_A_FRIEND]" Then
                        wnd_cov_mnu_tell_a_friend = reader.ReadLine.Trim
                        spune_unui_prieten_tsmi.Text = wnd_cov_mnu_tell_a_friend
                    ElseIf cheie = "[WND_COV_MNU_UPDATE_CURRENCY]" Then
                        wnd_cov_mnu_update_currency = reader.ReadLine.Trim
                        actualizare_curs_tsmi.Text = wnd_cov_mnu_update_currency
                    ElseIf cheie = "[WND_COV_MNU_HELP]" Then
                        wnd_cov_mnu_help = reader.ReadLine.Trim
                        ajutor_tsm.Text = wnd_cov_mnu_help
                    ElseIf cheie = "[WND_COV_MNU_ABOUT]" Then
                        wnd_cov_mnu_about = reader.ReadLine.Trim
                        despre_tsmi.Text = wnd_cov_mnu_about
                    ElseIf cheie = "[WND_COV_MNU_UPDATE_APP]" Then
                        wnd_cov_mnu_update_app = reader.ReadLine.Trim
                        verificare_versiune_tsmi.Text = wnd_cov_mnu_update_app
                    ElseIf cheie = "[WND_COV_MNU_SEND_FEEDBACK]" Then
                        wnd_cov_mnu_send_feedback = reader.ReadLine.Trim
                        propune_imbunatatire_tsmi.Text = wnd_cov_mnu_send_feedback
                    ElseIf cheie = "[WND_COV_MNU_REPORT_AN_ERROR]" Then
                        wnd_cov_mnu_report_an_error = reader.ReadLine.Trim
                        raporteaza_eroare_tsmi.Text = wnd_cov_mnu_report_an_error
                    ElseIf cheie = "[WND_COV_MNU_MBM_WEBPAGE]" Then
                        wnd_cov_mnu_soldafen_webpage = reader.ReadLine.Trim
                        pagina_weldator_tsmi.Text = wnd_cov_mnu_soldafen_webpage
                    ElseIf cheie = "[WND_COV_BDY_CURRENCY_VALUES]" Then
                        wnd_cov_bdy_currency_values = reader.ReadLine.Trim
                        msg_cursul_valutar_la = wnd_cov_bdy_currency_values
                    ElseIf cheie = "[WND_COV_BDY_SOURCE]" Then
                        wnd_cov_bdy_source = reader.ReadLine.Trim
                        lbl_sursa.Text = wnd_cov_bdy_source
                    ElseIf cheie = "[WND_COV_BDY_BNR]" Then
                        wnd_cov_bdy_bnr = reader.ReadLine.Trim
                        lkl_bnr.Text = wnd_cov_bdy_bnr
                    ElseIf cheie = "[WND_COV_BDY_CURRENCY_CONVERTER]" Then
                        wnd_cov_bdy_currency_converter = reader.ReadLine.Trim
                        GroupBox2.Text = wnd_cov_bdy_currency_converter
                    ElseIf cheie = "[WND_COV_BDY_CURRENCY]" Then
                        wnd_cov_bdy_currency = reader.ReadLine.Trim
                        lbl_valuta.Text = wnd_cov_bdy_currency
                    ElseIf cheie = "[WND_COV_BDY_RATE]" Then
                        wnd_cov_bdy_rate = reader.ReadLine.Trim
                        lbl_rata.Text = wnd_cov_bdy_rate
                    ElseIf cheie = "[WND_COV_BDY_VALUE]" Then
                        wnd_cov_bdy_value = reader.ReadLine.Trim
                        lbl_valoare.Text = wnd_cov_bdy_value
                    ElseIf cheie = "[WND_COV_BDY_VAT]" Then
                        ' A fixed " %" is appended, so a value line "TVA" shows as "TVA %" on the
                        ' label. The stored field keeps the text without the suffix.
                        wnd_cov_bdy_vat = reader.ReadLine.Trim
                        lbl_tva.Text = wnd_cov_bdy_vat & " %"
                    ElseIf cheie = "[WND_COV_BDY_ADDED]" Then
                        ' Same rule as the VAT label: the label gets the text plus " %", and the
                        ' field keeps it without.
                        wnd_cov_bdy_added = reader.ReadLine.Trim
                        lbl_adaos.Text = wnd_cov_bdy_added & " %"
                    ElseIf cheie = "[WND_COV_BDY_VALUE_IN_RON]" Then
                        wnd_cov_bdy_value_in_ron = reader.ReadLine.Trim
                        lbl_valoare_in_ron.Text = wnd_cov_bdy_value_in_ron
                    ElseIf cheie = "[WND_COV_BDY_TELL_A_FRIEND_ABOUT_CV]" Then
                        wnd_cov_bdy_tell_a_friend = reader.ReadLine.Trim
                        lkl_spune_unui_prieten.Text = wnd_cov_bdy_tell_a_friend
                    ElseIf cheie = "[WND_COV_BDY_SEND_FEEDBACK]" Then
                        wnd_cov_bdy_send_feedback = reader.ReadLine.Trim
                        lkl_propune_o_imbunatatire.Text = wnd_cov_bdy_send_feedback
                    ElseIf cheie = "[WND_COV_BAR_UPDATING]" Then
                        wnd_cov_bar_updating = reader.ReadLine.Trim
                        tls_actualizare_curs.Text = wnd_cov_bar_updating
                        msg_actualizare_in_curs = wnd_cov_bar_updating
                    ElseIf cheie = "[WND_COV_BAR_LAST_UPDATE]" Then
                        ' The status text ends with the clock time at which the language is
                        ' loaded, e.g. the text followed by a space and DateTime.Now. The bare
                        ' text is kept in msg_valuta_actualizata_la.
                        wnd_cov_bar_last_update = reader.ReadLine.Trim
                        tls_actualizare_curs.Text = wnd_cov_bar_last_update & " " & System.DateTime.Now
                        msg_valuta_actualizata_la = wnd_cov_bar_last_update
                    ElseIf cheie = "[WND_COV_BAR_VERSION]" Then
                        ' msg_versiune is appended as it stands when this line runs, so it must
                        ' already hold its value before the language loads.
                        wnd_cov_bar_version = reader.ReadLine.Trim
                        tls_convertor_valutar.Text = wnd_cov_bar_version & " " & msg_versiune
                    ElseIf cheie = "[WND_COV_BTN_COPY]" Then
                        wnd_cov_btn_copy = reader.ReadLine.Trim
                        btn_copiere.Text = wnd_cov_btn_copy
                    ElseIf cheie = "[WND_COV_BTN_CLOSE]" Then
                        wnd_cov_btn_exit = reader.ReadLine.Trim
                        btn_iesire.Text = wnd_cov_btn_exit
                    ElseIf cheie = "[WND_NOT_SHOW]" Then
                        wnd_not_show = reader.ReadLine.Trim
                        ntsm_afisare.Text = wnd_not_show
                    ElseIf cheie = "[WND_NOT_UPDATE_CURRENCY]" Then
                        wnd_not_update_currency = reader.ReadLine.Trim
                        ntsm_actualizare_curs.Text = wnd_not_update_currency
                    ElseIf cheie = "[WND_NOT_TELL_A_FRIEND]" Then
                        wnd_not_tell_a_friend = reader.ReadLine.Trim
                        ntsm_spune_unui_prieten.Text = wnd_not_tell_a_friend
                    ElseIf cheie = "[WND_NOT_EXIT]" Then
                        wnd_not_exit = reader.ReadLine.Trim
                        ntsm_iesire.Text = wnd_not_exit
                    ElseIf cheie = "[WND_NOT_VALUE]" Then
                        ' The "Convertorul Valutar" prefix is fixed and does not come from the
                        ' language file.
                        wnd_not_value = reader.ReadLine.Trim
                        ' The tray tooltip takes the converted value as it stands when the
                        ' language loads; it is not refreshed here. NotifyIcon.Text allows at most
                        ' 63 characters, so a longer text is cut there.
                        NotifyIcon.Text = Strings.Left("Convertorul Valutar" + vbCrLf + wnd_not_value + ": " + txt_valoare_rezultata.Text, 63)
                    ElseIf cheie = "[WND_CMZ_CUSTOMIZE]" Then
                        ' From here on the texts belong to frm_personalizare, written into its
                        ' labels, checkboxes, textbox and button.
                        wnd_cmz_customize = reader.ReadLine.Trim
                        frm_personalizare.lbl_header_personalizare.Text = wnd_cmz_customize
                    ElseIf cheie = "[WND_CMZ_AUTO_START]" Then
                        wnd_cmz_auto_start = reader.ReadLine.Trim
                        frm_personalizare.chb_pornire_automata.Text = wnd_cmz_auto_start
                    ElseIf cheie = "[WND_CMZ_AUTO_UPDATE_CURRENCY]" Then
                        wnd_cmz_auto_update_currency = reader.ReadLine.Trim
                        frm_personalizare.chb_actualizare_automata.Text = wnd_cmz_auto_update_currency
                    ElseIf cheie = "[WND_CMZ_LANGUAGE]" Then
                        wnd_cmz_language = reader.ReadLine.Trim
                        frm_personalizare.lbl_limbaj.Text = wnd_cmz_language
                    ElseIf cheie = "[WND_CMZ_VAT_VALUE]" Then
                        wnd_cmz_vat_value = reader.ReadLine.Trim
                        frm_personalizare.lbl_cota_tva.Text = wnd_cmz_vat_value
                    ElseIf cheie = "[WND_CMZ_ADDED_VALUE]" Then
                        wnd_cmz_added_value = reader.ReadLine.Trim
                        frm_personalizare.lbl_adaos.Text = wnd_cmz_added_value
                    ElseIf cheie = "[WND_CMZ_MESSAGE_AUTO_START]" Then
                        wnd_cmz_message_auto_start = reader.ReadLine.Trim
                        frm_personalizare.txt_mesaj.Text = wnd_cmz_message_auto_start
                    ElseIf cheie = "[WND_CMZ_MESSAGE_AUTO_UPDATE_CURRENCY]" Then
                        wnd_cmz_message_auto_update_currency = reader.ReadLine.Trim
                        frm_personalizare.txt_mesaj.Text = wnd_cmz_message_auto_update_currency
                    ElseIf cheie = "[WND_CMZ_BTN_CLOSE]" Then
                        wnd_cmz_btn_close = reader.ReadLine.Trim
                        frm_personalizare.btn_iesire.Text = wnd_cmz_btn_close
                    ElseIf cheie = "[WND_CMZ_CMB_PERIOD_MINUTES]" Then
                        wnd_cmz_cmb_period_minutes = reader.ReadLine.Trim
                        frm_personalizare.cmb_period_minutes = wnd_cmz_cmb_period_minutes
                    ElseIf cheie = "[WND_CMZ_CMB_PERIOD_HOURS]" Then
                        wnd_cmz_cmb_period_hours = reader.ReadLine.Trim
                        frm_personalizare.cmb_period_hours = wnd_cmz_cmb_period_hours
                    ElseIf cheie = "[WND_TAF_TELL_A_FRIEND]" Then
                        ' The keys below, up to the close button, fill the labels and buttons of
                        ' frm_spune_unui_prieten.
                        wnd_taf_tell_a_friend = reader.ReadLine.Trim
                        frm_spune_unui_prieten.lbl_header_spune_unui_prieten.Text = wnd_taf_tell_a_friend
                    ElseIf cheie = "[WND_TAF_BDY_YOUR_NAME]" Then
                        wnd_taf_bdy_your_name = reader.ReadLine.Trim
                        frm_spune_unui_prieten.lbl_numele_dumneavoastra.Text = wnd_taf_bdy_your_name
                    ElseIf cheie = "[WND_TAF_BDY_YOUR_EMAIL]" Then
                        wnd_taf_bdy_your_email = reader.ReadLine.Trim
                        frm_spune_unui_prieten.lbl_emailul_dumneavoastra.Text = wnd_taf_bdy_your_email
                    ElseIf cheie = "[WND_TAF_BDY_FRIENDS_NAME]" Then
                        wnd_taf_bdy_friends_name = reader.ReadLine.Trim
                        frm_spune_unui_prieten.lbl_numele_prietenului.Text = wnd_taf_bdy_friends_name
                    ElseIf cheie = "[WND_TAF_BDY_FRIENDS_EMAIL]" Then
                        wnd_taf_bdy_friends_email = reader.ReadLine.Trim
                        frm_spune_unui_prieten.lbl_emailul_prietenului.Text = wnd_taf_bdy_friends_email
                    ElseIf cheie = "[WND_TAF_BDY_MESSAGE]" Then
                        wnd_taf_bdy_message = reader.ReadLine.Trim
                        frm_spune_unui_prieten.lbl_mesaj.Text = wnd_taf_bdy_message
                    ElseIf cheie = "[WND_TAF_BTN_SEND]" Then
                        wnd_taf_btn_send = reader.ReadLine.Trim
                        frm_spune_unui_prieten.btn_trimite.Text = wnd_taf_btn_send
                    ElseIf cheie = "[WND_TAF_BTN_CLOSE]" Then
                        wnd_taf_btn_close = reader.ReadLine.Trim
                        frm_spune_unui_prieten.btn_iesire.Text = wnd_taf_btn_close
                    ElseIf cheie = "[WND_ABT_ABOUT]" Then
                        ' The keys below, up to the close button, fill the labels, licence textbox
                        ' and button of frm_despre.
                        wnd_abt_about = reader.ReadLine.Trim
                        frm_despre.lbl_header_despre.Text = wnd_abt_about
                    ElseIf cheie = "[WND_ABT_VERSION]" Then
                        wnd_abt_version = reader.ReadLine.Trim
                        frm_despre.lbl_versiunea.Text = wnd_abt_version
                    ElseIf cheie = "[WND_ABT_COPYRIGHT]" Then
                        ' The label is built as the text, then " © 2005 - ", then the year taken
                        ' from ceas.Year, so the end year follows ceas rather than the file.
                        wnd_abt_copyright = reader.ReadLine.Trim
                        frm_despre.lbl_copyright.Text = wnd_abt_copyright & " © 2005 - " & ceas.Year
                    ElseIf cheie = "[WND_ABT_PHONE]" Then
                        wnd_abt_phone = reader.ReadLine.Trim
                        frm_despre.lbl_telefon.Text = wnd_abt_phone
                    ElseIf cheie = "[WND_ABT_FAX]" Then
                        wnd_abt_fax = reader.ReadLine.Trim
                        frm_despre.lbl_fax.Text = wnd_abt_fax
                    ElseIf cheie = "[WND_ABT_LICENCE]" Then
                        ' The whole licence text must fit on the single line after its key, since
                        ' only one line is read as its value.
                        wnd_abt_licence = reader.ReadLine.Trim
                        frm_despre.txt_licence.Text = wnd_abt_licence
                    ElseIf cheie = "[WND_ABT_BTN_CLOSE]" Then
                        wnd_abt_btn_close = reader.ReadLine.Trim
                        frm_despre.btn_iesire.Text = wnd_abt_btn_close
                    ElseIf cheie = "[WND_NVS_NEW_VERSION]" Then
                        ' The keys below fill the labels, message textbox and buttons of
                        ' frm_confirmare_versiune.
                        wnd_nvs_new_version = reader.ReadLine.Trim
                        frm_confirmare_versiune.lbl_header_versiune_noua.Text = wnd_nvs_new_version
                    ElseIf cheie = "[WND_NVS_NEW_VERSION_AVAILABLE]" Then
                        wnd_nvs_new_version_available = reader.ReadLine.Trim
                        frm_confirmare_versiune.lbl_versiune_noua_disponibila.Text = wnd_nvs_new_version_available
                    ElseIf cheie = "[WND_NVS_NEW_VERSION_MESSAGE]" Then
                        wnd_nvs_new_version_message = reader.ReadLine.Trim
                        frm_confirmare_versiune.txt_mesaj.Text = wnd_nvs_new_version_message
                    ElseIf cheie = "[WND_NVS_NEW_VERSION_LATEST_VERSION]" Then
                        ' This text is only stored in its field; no control is set from it here.
                        wnd_nvs_new_version_latest_version = reader.ReadLine.Trim
                    ElseIf cheie = "[WND_NVS_BTN_NO_THANKS]" Then
                        wnd_nvs_btn_no_thanks = reader.ReadLine.Trim
                        frm_confirmare_versiune.btn_nu.Text = wnd_nvs_btn_no_thanks
                    ElseIf cheie = "[WND_NVS_BTN_DOWNLOAD]" Then
                        ' This is the last recognised key. Any other key after it is read as an
                        ' ordinary line and ignored.
                        wnd_nvs_btn_download = reader.ReadLine.Trim
                        frm_confirmare_versiune.btn_descarcare.Text = wnd_nvs_btn_download
                    End If
                End While

            End Using

        Catch ex As Exception
        End Try
    End Sub

End Class
