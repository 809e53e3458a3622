''' <summary>
''' Edits the saved options (auto start, automatic refresh and its period, language, VAT rate,
''' standard markup) and writes each change to My.Settings as soon as it is made. Load fills the
''' controls while incarcare is raised, so the change handlers fired by that filling return early
''' instead of writing back. The two combos are positional: a selected index picks the entry of
''' perioade or limbaje, and that string is what gets stored. A language change reruns the main
''' window's incarcare_limbaj and rebuilds the period texts from cmb_period_minutes and
''' cmb_period_hours.
''' </summary>
Public Class frm_personalizare

    'Textele pentru unitatile perioadei, completate de incarcare_limbaj din fereastra principala
    Friend cmb_period_minutes As String
    Friend cmb_period_hours As String

    'Valorile perioadei pe care le cunoaste tmr_actualizare_Tick, in ordinea listei
    Private ReadOnly perioade() As String = {"15", "30", "60", "120", "240", "480"}
    Private ReadOnly limbaje() As String = {"ro", "en"}
    'Cat timp controalele se completeaza din setari, nimic nu se salveaza
    Private incarcare As Boolean

    Private Sub frm_personalizare_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        incarcare = True
        ' Runs first so that the unit texts are set before completare_perioade builds the items
        ' from them.
        My.Forms.frm_convertor_valutar.incarcare_limbaj()
        completare_perioade()
        chb_pornire_automata.Checked = My.Settings.pornire_automata = "1"
        chb_actualizare_automata.Checked = My.Settings.actualizare_automata = "1"
        ' A saved value missing from the list makes IndexOf return -1, which leaves the combo with
        ' no selection.
        cmb_perioada.SelectedIndex = Array.IndexOf(perioade, My.Settings.perioada_actualizare)
        cmb_limbaj.SelectedIndex = Array.IndexOf(limbaje, My.Settings.limbaj)
        txt_cota_tva.Text = My.Settings.cota_tva
        txt_adaos_standard.Text = My.Settings.adaos_standard
        incarcare = False
    End Sub

    Private Sub completare_perioade()
        ' Clear drops the selection, so the index is kept and put back; the rebuilt items change
        ' only their text, not their order.
        Dim selectie As Integer = cmb_perioada.SelectedIndex
        cmb_perioada.Items.Clear()
        cmb_perioada.Items.AddRange(New Object() {"15 " & cmb_period_minutes, "30 " & cmb_period_minutes, "1 " & cmb_period_hours, "2 " & cmb_period_hours, "4 " & cmb_period_hours, "8 " & cmb_period_hours})
        cmb_perioada.SelectedIndex = selectie
    End Sub

    Private Sub chb_pornire_automata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_pornire_automata.CheckedChanged
        If incarcare Then Exit Sub
        ' Booleans are stored as the strings "1" and "0", the form Load compares against.
        My.Settings.pornire_automata = If(chb_pornire_automata.Checked, "1", "0")
        My.Settings.Save()
    End Sub

    Private Sub chb_actualizare_automata_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chb_actualizare_automata.CheckedChanged
        If incarcare Then Exit Sub
        My.Settings.actualizare_automata = If(chb_actualizare_automata.Checked, "1", "0")
        My.Settings.Save()
        'tmr_actualizare_Tick doar opreste timerul; pornirea lui se face aici
        If chb_actualizare_automata.Checked Then
            My.Forms.frm_convertor_valutar.tmr_actualizare.Enabled = True
        End If
    End Sub

    Private Sub cmb_perioada_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_perioada.SelectedIndexChanged
        ' SelectedIndex is -1 while the items are cleared, so the guard keeps perioade from being
        ' indexed with -1.
        If incarcare OrElse cmb_perioada.SelectedIndex < 0 Then Exit Sub
        My.Settings.perioada_actualizare = perioade(cmb_perioada.SelectedIndex)
        My.Settings.Save()
    End Sub

    Private Sub cmb_limbaj_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmb_limbaj.SelectedIndexChanged
        If incarcare OrElse cmb_limbaj.SelectedIndex < 0 Then Exit Sub
        My.Settings.limbaj = limbaje(cmb_limbaj.SelectedIndex)
        My.Settings.Save()
        'toate ferestrele trec la limba aleasa
        incarcare = True
        My.Forms.frm_convertor_valutar.incarcare_limbaj()
        completare_perioade()
        incarcare = False
    End Sub

    Private Sub txt_cota_tva_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_cota_tva.TextChanged
        If incarcare Then Exit Sub
        My.Settings.cota_tva = txt_cota_tva.Text
        My.Settings.Save()
    End Sub

    Private Sub txt_adaos_standard_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_adaos_standard.TextChanged
        If incarcare Then Exit Sub
        My.Settings.adaos_standard = txt_adaos_standard.Text
        My.Settings.Save()
    End Sub

    Private Sub btn_iesire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_iesire.Click
        Me.Close()
    End Sub

End Class
