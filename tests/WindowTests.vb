''' <summary>
''' Exercises the rest of the main window's behaviour through its own controls and menus: hiding to
''' the tray, the cut tray tooltip, auto start, language files, the personalization window, the
''' version check, the about box, the tell-a-friend mail and the forex indices window. Settings
''' changed before Start shape how the window loads, because the base constructor has already reset
''' and saved every default. Where a test needs a second start, it sets Forms.frm_convertor_valutar
''' to Nothing so that the next Start makes and loads a new window.
''' </summary>
Public Class WindowTests
    Inherits FormTest

    <Fact>
    Public Sub ExitAndEscape_HideToTheTray_AndShowBringsItBack_WithoutLoadingAgain()
        Dim main = Start()
        ' numar_rulari changes on each start, as the version check test shows, so an unchanged
        ' count proves that hiding and showing did not start the window again.
        Dim runs = Settings.numar_rulari
        main.btn_iesire.PerformClick()
        Assert.False(main.Visible)
        Assert.True(main.NotifyIcon.Visible)
        Assert.False(main.IsDisposed)

        main.ntsm_afisare.PerformClick()
        Assert.True(main.Visible)
        Assert.False(main.NotifyIcon.Visible)
        ' Confirms that the re-shown window is actually painted, not only flagged visible.
        Assert.True(ShownOnScreen(main.lbl_usd))

        Raise(main, "OnKeyUp", New KeyEventArgs(Keys.Escape))
        Assert.False(main.Visible)
        Assert.True(main.NotifyIcon.Visible)
        Assert.Equal(runs, Settings.numar_rulari)
    End Sub

    <Fact>
    Public Sub TrayTooltipLongerThan63Characters_IsCut_AtExitAndLanguageLoad()
        Dim main = Start()
        Click(main.lbl_eur)
        main.txt_valoare_moneda.Text = "10000000000000000000000000000"
        Settings.limbaj = "ro"
        main.incarcare_limbaj()
        ' The language load also relabels the personalization window, here in Romanian.
        Assert.Equal("personalizare", Forms.frm_personalizare.lbl_header_personalizare.Text)

        main.txt_valoare_moneda.Text = "15000000000000000000000000000"
        main.btn_iesire.PerformClick()
        Assert.False(main.Visible)
        ' 15×10^27 × 5.0915 = 76372500000000000000000000000; with ".000" appended, the expected
        ' text is 19 + 2 + 9 + 33 = 63 characters.
        Assert.Equal("Convertorul Valutar" & vbCrLf & "Valoare: 76372500000000000000000000000.000", main.NotifyIcon.Text)
    End Sub

    <Fact>
    Public Sub AutoStart_StartsHiddenInTheTray_WithTheRatesLoaded_AndShowBringsItBack()
        Settings.pornire_automata = "1"
        Dim main = Start()
        ' Pumps pending messages before visibility is checked.
        Application.DoEvents()

        Assert.False(main.Visible)
        Assert.True(main.NotifyIcon.Visible)
        Assert.Equal("5.0915", main.lbl_eur.Text)

        Dim runs = Settings.numar_rulari
        main.ntsm_afisare.PerformClick()
        Application.DoEvents()
        Assert.True(main.Visible)
        Assert.Equal(runs, Settings.numar_rulari)
    End Sub

    <Fact>
    Public Sub Language_EnglishOrRomanianFile()
        Settings.limbaj = "en"
        Dim main = Start()
        Assert.Equal("&File", main.fisier_tsm.Text)
        Assert.Equal("Value in RON", main.lbl_valoare_in_ron.Text)
        Assert.Equal("&Show", main.ntsm_afisare.Text)

        Settings.limbaj = "ro"
        main.incarcare_limbaj()
        Assert.Equal("&Fișier", main.fisier_tsm.Text)
        Assert.Equal("Valoare in RON", main.lbl_valoare_in_ron.Text)
    End Sub

    <Fact>
    Public Sub Language_UnknownKeyIsSkipped()
        Dim main = Start()
        Dim file = Path.Combine(Application.StartupPath, "languages", "unknown_key.lng")
        ' The middle key matches nothing; the pairs on either side of it must still be applied.
        IO.File.WriteAllLines(file, {"[WND_COV_MNU_FILE]", "A", "[WND_NO_SUCH_KEY]", "B", "[WND_COV_MNU_EXIT]", "C"})
        Try
            Settings.limbaj = "xx"
            CV.frm_convertor_valutar.limbaj_selectat = "unknown_key"
            main.incarcare_limbaj()
        Finally
            IO.File.Delete(file)
        End Try

        Assert.Equal("A", main.fisier_tsm.Text)
        Assert.Equal("C", main.iesire_tsmi.Text)
    End Sub

    <Fact>
    Public Sub Personalization_SavesEachChoice_AndShowsItAgain()
        Dim main = Start()
        ' Turned off first, so the later true can only come from ticking the automatic refresh
        ' box.
        main.tmr_actualizare.Enabled = False
        main.personalizare_tsmi.PerformClick()
        Dim window = Forms.frm_personalizare
        Assert.True(window.Visible)
        window.chb_pornire_automata.Checked = True
        window.chb_actualizare_automata.Checked = True
        ' Index 2 is saved as "60" and, once Romanian is chosen next, shown as "1 ore".
        window.cmb_perioada.SelectedIndex = 2
        window.cmb_limbaj.SelectedIndex = 0
        window.txt_cota_tva.Text = "19"
        window.txt_adaos_standard.Text = "5"

        Assert.True(main.tmr_actualizare.Enabled)
        Assert.Equal("&Fișier", main.fisier_tsm.Text)
        Assert.Equal("1 ore", window.cmb_perioada.Text)
        window.btn_iesire.PerformClick()
        Assert.True(window.IsDisposed)
        ' Reload reads back what was saved, so these values prove that each handler called Save.
        Settings.Reload()
        Assert.Equal({"1", "1", "60", "ro", "19", "5"}, {Settings.pornire_automata, Settings.actualizare_automata, Settings.perioada_actualizare, Settings.limbaj, Settings.cota_tva, Settings.adaos_standard})

        ' The closed window was disposed, so this opens a new one whose Load fills the controls
        ' from the settings.
        main.personalizare_tsmi.PerformClick()
        window = Forms.frm_personalizare
        Assert.True(window.chb_pornire_automata.Checked)
        Assert.True(window.chb_actualizare_automata.Checked)
        Assert.Equal("1 ore", window.cmb_perioada.Text)
        Assert.Equal("Română", window.cmb_limbaj.Text)
        Assert.Equal("19", window.txt_cota_tva.Text)
        Assert.Equal("5", window.txt_adaos_standard.Text)
    End Sub

    <Fact>
    Public Sub VersionCheck_NewerServedVersion_OpensTheConfirmation()
        Dim main = Start()
        main.verificare_versiune_tsmi.PerformClick()

        Dim window = Forms.frm_confirmare_versiune
        Assert.True(window.Visible)
        Assert.Equal("A new version is available", window.lbl_versiune_noua_disponibila.Text)
        Assert.Equal("&Download >", window.btn_descarcare.Text)
    End Sub

    <Fact>
    Public Sub VersionCheck_SameVersionSaysSo_AndRunsEveryTenthStart()
        Settings.versiune_curenta = "1.0.0.2"
        Dim main = Start()
        ' A saved version equal to the served one answers with a box titled "Convertor Valutar"
        ' instead of the confirmation window.
        Assert.Equal("Convertor Valutar", CloseMessageBox(AddressOf main.verificare_versiune_tsmi.PerformClick))
        Assert.False(Forms.frm_confirmare_versiune.Visible)
        Forms.frm_convertor_valutar = Nothing

        Settings.versiune_curenta = "1.0.0.1"
        ' 8 becomes 9 with no check; the next start resets the count to 0 and opens the
        ' confirmation, because the served version is newer.
        Settings.numar_rulari = 8
        Start()
        Assert.Equal(9, Settings.numar_rulari)
        Assert.False(Forms.frm_confirmare_versiune.Visible)
        Forms.frm_convertor_valutar = Nothing

        Start()
        Assert.Equal(0, Settings.numar_rulari)
        Assert.True(Forms.frm_confirmare_versiune.Visible)
    End Sub

    <Fact>
    Public Sub About_ShowsItsTextsAndTheSavedVersion()
        Settings.versiune_curenta = "2.3.4.5"
        Dim main = Start()
        main.despre_tsmi.PerformClick()

        Dim window = Forms.frm_despre
        Assert.True(window.Visible)
        Assert.Equal("Version", window.lbl_versiunea.Text)
        Assert.Equal("2.3.4.5", window.lbl_numar_versiune.Text)
        Assert.Equal("Currency Converter - Version 2.3", main.tls_convertor_valutar.Text)
    End Sub

    <Fact>
    Public Sub TellAFriend_ComposesAndSendsTheMessage()
        Dim main = Start()
        main.spune_unui_prieten_tsmi.PerformClick()
        Dim window = Forms.frm_spune_unui_prieten
        window.txt_numele_dumneavoastra.Text = "Ana"
        window.txt_adresa_dumneavoastra_de_email.Text = "ana@example.com"
        window.txt_numele_prietenului.Text = "Ion"
        Assert.StartsWith("Salut Ion, ", window.txt_mesaj.Text)
        Assert.Contains("sunt Ana si iti trimit", window.txt_mesaj.Text)
        ' Points mail at the loopback address; each message accepted there appears as a file in
        ' the CV_MAIL folder, which the assertions below read.
        Settings("server_smtp") = "127.0.0.1"
        window.txt_adresa_de_email_a_prietenului.Text = "ion"
        ' An address the window rejects gets a box with an empty title, and no mail file is
        ' written.
        Assert.Equal("", CloseMessageBox(AddressOf window.btn_trimite.PerformClick))
        Assert.Empty(Directory.GetFiles(Environment.GetEnvironmentVariable("CV_MAIL")))

        window.txt_adresa_de_email_a_prietenului.Text = "ion@example.com"

        Assert.Equal("Mesaj", CloseMessageBox(AddressOf window.btn_trimite.PerformClick))
        Dim mail = IO.File.ReadAllText(Directory.GetFiles(Environment.GetEnvironmentVariable("CV_MAIL")).Single())
        Assert.Contains("To: ion@example.com", mail)
        Assert.Contains("Subject: Salut Ion - Convertorul Valutar", mail)
    End Sub

    <Fact>
    Public Sub TellAFriend_EmptyFieldStopsTheSendAndIsFocused()
        Dim main = Start()
        main.spune_unui_prieten_tsmi.PerformClick()
        Dim window = Forms.frm_spune_unui_prieten
        Dim fields() As TextBox = {window.txt_numele_dumneavoastra, window.txt_adresa_dumneavoastra_de_email, window.txt_numele_prietenului, window.txt_adresa_de_email_a_prietenului, window.txt_mesaj}
        For Each field In fields
            ' The message is composed from the names, so it is emptied only when its turn comes;
            ' every field before it has already been set to x.
            If field Is window.txt_mesaj Then field.Text = ""
            Assert.Equal("Completare", CloseMessageBox(AddressOf window.btn_trimite.PerformClick))
            Assert.Same(field, window.ActiveControl)
            field.Text = "x"
        Next
    End Sub

    <Fact>
    Public Sub ForexIndices_OpensBesideTheMainWindow_AndFollowsIt()
        Dim main = Start()
        Dim link = main.lkl_indici_tranzactii_forex
        Raise(link, "OnLinkClicked", New LinkLabelLinkClickedEventArgs(link.Links(0)))
        Dim window = Forms.frm_indici_tranzactii_forex
        Assert.True(window.Visible)
        ' The indices window stands 610 pixels right of and 5 pixels above the main window's
        ' corner, and it moves with that window.
        Assert.Equal(New Point(main.Left + 610, main.Top - 5), window.Location)

        main.Location = New Point(main.Left + 20, main.Top + 10)
        Assert.Equal(New Point(main.Left + 610, main.Top - 5), window.Location)
    End Sub

End Class
