''' <summary>
''' Shows a new-version dialog whose captions are loaded from shared strings on
''' frm_convertor_valutar. Choosing download opens a web page, deletes a fixed file and quits the
''' whole application. Declining only closes this dialog.
''' </summary>
Public Class frm_confirmare_versiune

    Private Sub btn_descarcare_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_descarcare.Click
        Process.Start("http://www.weldator.example/produse/convertor-valutar/")
        Try
            ' Any error is swallowed, so a missing or locked file never blocks the exit below.
            System.IO.File.Delete("c:\temp\vr.soldafen")
        Catch ex As Exception

        End Try

        Application.Exit()
    End Sub

    Private Sub btn_nu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_nu.Click
        ' Leaves the rest of the application running.
        Me.Close()
    End Sub

    Private Sub frm_confirmare_versiune_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lbl_header_versiune_noua.Text = frm_convertor_valutar.wnd_nvs_new_version
        lbl_versiune_noua_disponibila.Text = frm_convertor_valutar.wnd_nvs_new_version_available
        txt_mesaj.Text = frm_convertor_valutar.wnd_nvs_new_version_message
        btn_nu.Text = frm_convertor_valutar.wnd_nvs_btn_no_thanks
        btn_descarcare.Text = frm_convertor_valutar.wnd_nvs_btn_download
    End Sub

End Class
