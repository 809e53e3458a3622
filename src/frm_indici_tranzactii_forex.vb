''' <summary>
''' Form whose link label, when clicked, opens an external web page through the shell's default
''' handler.
''' </summary>
Public Class frm_indici_tranzactii_forex

    Private Sub lkl_bforex_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lkl_bforex.Click
        Process.Start("http://ro.bforex.com/")
    End Sub
End Class
