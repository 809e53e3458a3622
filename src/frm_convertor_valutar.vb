Imports System.Threading
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frm_convertor_valutar
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause attach to these controls. If a field is given
    ''' a new control object, those handlers move to the new object and stop firing for the old one.
    ''' </summary>
    Friend WithEvents FisierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents IesireToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Each currency has a pair of labels: one named by its code and one with the code doubled. A
    ''' new currency needs both fields, and each must be created and placed on the form before use.
    ''' </summary>
    Friend WithEvents lbl_usd_usd As System.Windows.Forms.Label
    Friend WithEvents lbl_eur_eur As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lbl_usd As System.Windows.Forms.Label
    Friend WithEvents lbl_eur As System.Windows.Forms.Label
    Friend WithEvents lbl_aud As System.Windows.Forms.Label
    Friend WithEvents lbl_aud_aud As System.Windows.Forms.Label
    Friend WithEvents lbl_chf As System.Windows.Forms.Label
    Friend WithEvents lbl_chf_chf As System.Windows.Forms.Label
    Friend WithEvents lbl_cad As System.Windows.Forms.Label
    Friend WithEvents lbl_cad_cad As System.Windows.Forms.Label
    Friend WithEvents lbl_bgn As System.Windows.Forms.Label
    Friend WithEvents lbl_bgn_bgn As System.Windows.Forms.Label
    Friend WithEvents lbl_czk As System.Windows.Forms.Label
    Friend WithEvents lbl_czk_czk As System.Windows.Forms.Label
    Friend WithEvents lbl_dkk As System.Windows.Forms.Label
    Friend WithEvents lbl_dkk_dkk As System.Windows.Forms.Label
    ''' <summary>
    ''' ShapeContainer and LineShape come from Visual Basic Power Packs, which is not part of the
    ''' .NET Framework. That library must be present at run time or the form cannot load.
    ''' </summary>
    Friend WithEvents ShapeContainer1 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    ''' <summary>
    ''' The LineShape objects draw only inside ShapeContainer1, so a line added without that
    ''' container as its parent is not shown.
    ''' </summary>
    Friend WithEvents LineShape1 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape5 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape4 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape3 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents LineShape2 As Microsoft.VisualBasic.PowerPacks.LineShape
    Friend WithEvents lbl_gbp As System.Windows.Forms.Label
    Friend WithEvents lbl_gbp_gbp As System.Windows.Forms.Label
    Friend WithEvents lbl_jpy As System.Windows.Forms.Label
    Friend WithEvents lbl_jpy_jpy As System.Windows.Forms.Label
    Friend WithEvents lbl_mdl As System.Windows.Forms.Label
    Friend WithEvents lbl_mdl_mdl As System.Windows.Forms.Label
    Friend WithEvents lbl_nok As System.Windows.Forms.Label
    Friend WithEvents lkl_propune_o_imbunatatire As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A tray icon stays in the notification area until Visible is set to False or the icon is
    ''' disposed. If the process ends first, the icon can linger until the mouse passes over it.
    ''' </summary>
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' A ContextMenuStrip shows only when a control or the tray icon uses it as its context menu.
    ''' </summary>
    Friend WithEvents meniu_tray As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ntsm_afisare As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ntsm_actualizare_curs As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ntsm_spune_unui_prieten As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ntsm_iesire As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents lbl_sursa As System.Windows.Forms.Label
    ''' <summary>
    ''' A DateTimePicker starts with the date and time at which it was created.
    ''' </summary>
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    ''' <summary>
    ''' The tls_ status labels and lbl_ultima_actualizare are items of this status strip, not
    ''' separate controls on the form.
    ''' </summary>
    Friend WithEvents bara_status As System.Windows.Forms.StatusStrip
    Friend WithEvents meniu_superior As System.Windows.Forms.MenuStrip
    Friend WithEvents fisier_tsm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents iesire_tsmi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents optiuni_tsm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents personalizare_tsmi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents actualizare_curs_tsmi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ajutor_tsm As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents despre_tsmi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents verificare_versiune_tsmi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents spune_unui_prieten_tsmi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents propune_imbunatatire_tsmi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents pagina_weldator_tsmi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tls_copyright As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tls_actualizare_curs As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents tls_convertor_valutar As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents raporteaza_eroare_tsmi As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' A Windows Forms timer raises Tick on the UI thread, so its handler can update labels
    ''' directly. Tick waits while that thread is busy. Interval is in milliseconds and must be at
    ''' least 1, or an ArgumentOutOfRangeException is thrown.
    ''' </summary>
    Friend WithEvents tmr_actualizare As System.Windows.Forms.Timer
    Friend WithEvents lkl_indici_tranzactii_forex As System.Windows.Forms.LinkLabel

    'Declaratii variabile publice pentru aplicatia client
    Public Shared limbaj_selectat As String                 'Retine valoarea limbajului selectat
    ''' <summary>
    ''' These fields are Shared, so there is one value per process, seen and changed by every form.
    ''' They hold Nothing until assigned, and a control whose Text is set to Nothing shows an empty
    ''' string.
    ''' </summary>
    Public Shared msg_actualizare_in_curs As String         'Retine textul utilizat pe toate formele pentru a comunica despre procesul de actualizare
    Public Shared msg_cursul_valutar_la As String           'Retine textul utilizat pe toate formele pentru a afisa data ultimei actualizari
    Public Shared msg_valuta_actualizata_la As String    'Retine textul utilizat in bara de stare a ferestrei principale pentru a afisa data ultimei actualizari
    Public Shared msg_versiune As String                    'Retine textul utilizat pe toate formele pentru a afisa versiunea aplicatiei
    Public Shared msg_eroare_server As String               'Retine textul utilizat in cazul erorii de server
    ''' <summary>
    ''' Any code in the process can read or replace this address, because the field is Shared and
    ''' Public.
    ''' </summary>
    Public Shared url_bnr As String                         'Retine adresa web de unde se actualizeaza cursul

    'Declaratii variabile publice pentru traducerea ferestrei convertor valutar
    Public Shared wnd_cov_mnu_file As String                            'Retine textul utilizat in fereastra convertor valutar, meniul Fisier
    Public Shared wnd_cov_mnu_exit As String                            'Retine textul utilizat in fereastra convertor valutar, meniul Iesire
    Public Shared wnd_cov_mnu_options As String                         'Retine textul utilizat in fereastra convertor valutar, meniul Optiuni
    Public Shared wnd_cov_mnu_personalization As String                 'Retine textul utilizat in fereastra convertor valutar, meniul Personalizare
    Public Shared wnd_cov_mnu_tell_a_friend As String                   'Retine textul utilizat in fereastra convertor valutar, meniul Spune unui prieten
    Public Shared wnd_cov_mnu_update_currency As String                 'Retine textul utilizat in fereastra convertor valutar, meniul Actualizare curs
    Public Shared wnd_cov_mnu_help As String                            'Retine textul utilizat in fereastra convertor valutar, meniul Ajutor
    Public Shared wnd_cov_mnu_about As String                           'Retine textul utilizat in fereastra convertor valutar, meniul Despre
    Public Shared wnd_cov_mnu_update_app As String                      'Retine textul utilizat in fereastra convertor valutar, meniul Verificare versiune
    Public Shared wnd_cov_mnu_send_feedback As String                   'Retine textul utilizat in fereastra convertor valutar, meniul Trimite propunere
    Public Shared wnd_cov_mnu_report_an_error As String                'Retine textul utilizat in fereastra convertor valutar, meniul Raporteaza eroare
    ''' <summary>
    ''' The name is used as it stands; the menu item it labels is the web page entry.
    ''' </summary>
    Public Shared wnd_cov_mnu_soldafen_webpage As String                     'Retine textul utilizat in fereastra convertor valutar, meniul Pagina web
    ''' <summary>
    ''' The wnd_cov_bdy_ entries hold text for the body of the window, the wnd_cov_bar_ entries for
    ''' the title and status bars, and the wnd_cov_btn_ entries for buttons.
    ''' </summary>
    Public Shared wnd_cov_bdy_currency_values As String                 'Retine textul utilizat in fereastra convertor valutar, in body Valori curs
    Public Shared wnd_cov_bdy_source As String                          'Retine textul utilizat in fereastra convertor valutar, in body Sursa al paginii
    Public Shared wnd_cov_bdy_bnr As String                             'Retine textul utilizat in fereastra convertor valutar, in body BNR
    Public Shared wnd_cov_bdy_currency_converter As String              'Retine textul utilizat in fereastra convertor valutar, in body Convertor valutar
    Public Shared wnd_cov_bdy_currency As String                        'Retine textul utilizat in fereastra convertor valutar, in body Valuta
    Public Shared wnd_cov_bdy_rate As String                            'Retine textul utilizat in fereastra convertor valutar, in body Curs 
    Public Shared wnd_cov_bdy_value As String                           'Retine textul utilizat in fereastra convertor valutar, in body Valoare 
    Public Shared wnd_cov_bdy_vat As String                             'Retine textul utilizat in fereastra convertor valutar, in body TVA
    Public Shared wnd_cov_bdy_added As String                           'Retine textul utilizat in fereastra convertor valutar, in body Adaos
    Public Shared wnd_cov_bdy_value_in_ron As String                    'Retine textul utilizat in fereastra convertor valutar, in body Valoare in RON
    Public Shared wnd_cov_bdy_tell_a_friend As String                   'Retine textul utilizat in fereastra convertor valutar, in body Spune unui prieten
    Public Shared wnd_cov_bdy_send_feedback As String                   'Retine textul utilizat in fereastra convertor valutar, in body Trimite propunere
    Public Shared wnd_cov_bar_updating As String                        'Retine textul utilizat in fereastra convertor valutar, in bara de titlu Actualizare
    Public Shared wnd_cov_bar_last_update As String                     'Retine textul utilizat in fereastra convertor valutar, in bara de status Ultima actualizare
    Public Shared wnd_cov_bar_version As String                         'Retine textul utilizat in fereastra convertor valutar, in bara de status Versiunea 
    Public Shared wnd_cov_btn_copy As String                            'Retine textul utilizat in fereastra convertor valutar, la butonul Copy
    Public Shared wnd_cov_btn_exit As String                            'Retine textul utilizat in fereastra convertor valutar, la butonul Iesire

    'Declaratii variabile publice pentru traducerea ferestrei Spune unui prieten
    Public Shared wnd_taf_tell_a_friend As String                       'Retine textul utilizat in fereastra spune unui prieten, in bara de titlu Spune unui prieten
    Public Shared wnd_taf_bdy_your_name As String                       'Retine textul utilizat in fereastra spune unui prieten, in body Numele tau 
    Public Shared wnd_taf_bdy_your_email As String                      'Retine textul utilizat in fereastra spune unui prieten, in body E-mailul tau 
    Public Shared wnd_taf_bdy_friends_name As String                    'Retine textul utilizat in fereastra spune unui prieten, in body Numele prietenului 
    Public Shared wnd_taf_bdy_friends_email As String                   'Retine textul utilizat in fereastra spune unui prieten, in body E-mailul prietenului 
    Public Shared wnd_taf_bdy_message As String                         'Retine textul utilizat in fereastra spune unui prieten, in body Mesajul 
    Public Shared wnd_taf_btn_send As String                            'Retine textul utilizat in fereastra spune unui prieten, la butonul Trimite 
    Public Shared wnd_taf_btn_close As String                           'Retine textul utilizat in fereastra spune unui prieten, la butonul Inchide 

    'Declaratii variabile publice pentru traducerea ferestrei Personalizare
    Public Shared wnd_cmz_customize As String                           'Retine textul utilizat in fereastra personalizare, in bara de titlu Personalizare
    Public Shared wnd_cmz_auto_start As String                          'Retine textul utilizat in fereastra personalizare, in body Pornire automata 
    Public Shared wnd_cmz_auto_update_currency As String                'Retine textul utilizat in fereastra personalizare, in body Actualizare automata a cursului 
    Public Shared wnd_cmz_language As String                            'Retine textul utilizat in fereastra personalizare, in body Limba 
    Public Shared wnd_cmz_vat_value As String                           'Retine textul utilizat in fereastra personalizare, in body Valoarea tva 
    Public Shared wnd_cmz_added_value As String                         'Retine textul utilizat in fereastra personalizare, in body Valoarea adaosului 
    Public Shared wnd_cmz_message_auto_start As String                  'Retine textul utilizat in fereastra personalizare, in body Se porneste daca optiunea Pornire automata este bifata 
    Public Shared wnd_cmz_message_auto_update_currency As String        'Retine textul utilizat in fereastra personalizare, in body Se porneste daca optiunea Actualizare automata a cursului este bifata 
    Public Shared wnd_cmz_btn_close As String                           'Retine textul utilizat in fereastra personalizare, la butonul Inchide 
    ''' <summary>
    ''' Unit names for the update period list. The minutes entry and the hours entry should name
    ''' units in the same order as the list items they label.
    ''' </summary>
    Public Shared wnd_cmz_cmb_period_minutes As String                  'Retine textul utilizat in fereastra personalizare, la drop-down-ul perioada minute
    Public Shared wnd_cmz_cmb_period_hours As String                    'Retine textul utilizat in fereastra personalizare, la drop-down-ul perioada ore

    'Declaratii variabile publice pentru traducerea ferestrei Despre
    Public Shared wnd_abt_about As String                               'Retine textul utilizat in fereastra despre, in bara de titlu Despre 
    Public Shared wnd_abt_version As String                             'Retine textul utilizat in fereastra despre, in body Versiunea 
    Public Shared wnd_abt_copyright As String                           'Retine textul utilizat in fereastra despre, in body Drepturile de autor 
    Public Shared wnd_abt_phone As String                               'Retine textul utilizat in fereastra despre, in body Telefon 
    Public Shared wnd_abt_fax As String                                 'Retine textul utilizat in fereastra despre, in body Fax 
    Public Shared wnd_abt_licence As String                             'Retine textul utilizat in fereastra despre, in body Licenta 
    Public Shared wnd_abt_btn_close As String                           'Retine textul utilizat in fereastra despre, la butonul Inchide 

    'Declaratii variabile publice pentru traducerea ferestrei Versiune noua disponibila
    Public Shared wnd_nvs_new_version As String                         'Retine textul utilizat in fereastra versiune noua disponibila, in bara de titlu Versiune noua 
    Public Shared wnd_nvs_new_version_available As String               'Retine textul utilizat in fereastra versiune noua disponibila, in body Versiune noua disponibila 
    Public Shared wnd_nvs_new_version_message As String                 'Retine textul utilizat in fereastra versiune noua disponibila, in body Doriti descarcarea versiunii
    Public Shared wnd_nvs_new_version_latest_version As String          'Retine textul utilizat in fereastra versiune noua disponibila, in body Ultima versiune disponibila
    Public Shared wnd_nvs_btn_no_thanks As String                       'Retine textul utilizat in fereastra versiune noua disponibila, la butonul Nu, multumesc
    Public Shared wnd_nvs_btn_download As String                        'Retine textul utilizat in fereastra versiune noua disponibila, la butonul Descarca

    'Declaratii variabile publice pentru traducerea notificarilor
    Public Shared wnd_not_show As String                                'Retine textul utilizat in MenuItem-ul Afisare
    Public Shared wnd_not_update_currency As String                     'Retine textul utilizat in MenuItem-ul Actualizare curs 
    Public Shared wnd_not_tell_a_friend As String                       'Retine textul utilizat in MenuItem-ul Spune unui prieten 
    Public Shared wnd_not_exit As String                                'Retine textul utilizat in MenuItem-ul Iesire 
    Public Shared wnd_not_value As String                               'Retine textul utilizat in mesajul la click pe branding

    'Declaratii variabile private pentru aplicatia client
	Private ActualizareDisponibila As Boolean                       'Flag care determina daca o versiune noua a aplicatiei este disponibila
    ''' <summary>
    ''' The version is a fixed string literal here. It does not follow the assembly version, so the
    ''' two must be changed together.
    ''' </summary>
    Private versiune_curenta_aplicatie As String = "1.0.0.1"           'Retine versiunea curenta a aplicatiei
    ''' <summary>
    ''' The field initializer runs when the form instance is built, before the constructor body and
    ''' InitializeComponent. It holds local time, not UTC, and keeps that moment until code assigns
    ''' it again.
    ''' </summary>
    Private ceas As DateTime = DateTime.Now                         'Obiect folosit pentru actualizarea informatiilor din bara de status

    ''' <summary>
    ''' InitializeComponent creates every control, so all control fields are Nothing until this call
    ''' returns. Nothing placed before this call may touch a control.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base Dispose run even when disposing the components throws.
        ' Without it, the form's window handle and controls could be left undisposed.
        Try
            ' The Boolean is False when the call comes from finalization. Managed objects must not
            ' be touched then, so the components are released only when it is True. The container
            ' can be Nothing when no component on the form needed one.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base class disposes the controls and the window handle. It runs last, after the
            ' components that may depend on the form.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
