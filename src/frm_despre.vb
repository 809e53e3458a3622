''' <summary>
''' Fills the about window's labels, licence box and close button caption from text read off
''' frm_convertor_valutar when the form loads, then shows the saved current version setting; the
''' close button closes the form.
''' </summary>
Public Class frm_despre

    Private Sub frm_despre_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        lbl_header_despre.Text = frm_convertor_valutar.wnd_abt_about
        lbl_versiunea.Text = frm_convertor_valutar.wnd_abt_version
        lbl_copyright.Text = frm_convertor_valutar.wnd_abt_copyright
        lbl_telefon.Text = frm_convertor_valutar.wnd_abt_phone
        lbl_fax.Text = frm_convertor_valutar.wnd_abt_fax
        txt_licence.Text = frm_convertor_valutar.wnd_abt_licence
        btn_iesire.Text = frm_convertor_valutar.wnd_abt_btn_close

        afisare_versiune()
    End Sub

    Private Sub btn_iesire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_iesire.Click
        Me.Close()
    End Sub

    Private Sub afisare_versiune()
        Try
            ' Any exception here is caught and ignored, so the label keeps its previous text.
            lbl_numar_versiune.Text = My.Settings.versiune_curenta.ToString
        Catch ex As Exception

        End Try

  
    End Sub

End Class
