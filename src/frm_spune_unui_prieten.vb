' Lets the user email a friend a recommendation of the converter. The send button runs
' verificare_campuri, which checks five text boxes in a fixed order and stops at the first empty
' one. Only when all are filled does it call expediere_mesaj, which builds an HTML message, sends
' it over SMTP and reports either success or the exception text. Typing the friend's name rebuilds
' the whole message text from a template.
Imports System.Net.Mail

Public Class frm_spune_unui_prieten

    Private Sub btn_iesire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_iesire.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Only an exact empty string fails a check, so text made only of spaces passes. If both names
    ''' are blank, only the first warning shows and focus moves to the sender's name box.
    ''' </summary>
    Private Sub verificare_campuri()
        If txt_numele_dumneavoastra.Text = String.Empty Then
            MessageBox.Show("Va rugam sa completati numele dumneavoastra.", "Completare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_numele_dumneavoastra.Select()
            Exit Sub
        End If

        If txt_adresa_dumneavoastra_de_email.Text = String.Empty Then
            MessageBox.Show("Va rugam sa completati adresa dumneavoastra de e-mail.", "Completare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_adresa_dumneavoastra_de_email.Select()
            Exit Sub
        End If

        If txt_numele_prietenului.Text = String.Empty Then
            MessageBox.Show("Va rugam sa specificati numele prietenului dumneavoastra.", "Completare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_numele_prietenului.Select()
            Exit Sub
        End If

        If txt_adresa_de_email_a_prietenului.Text = String.Empty Then
            MessageBox.Show("Va rugam sa specificati adresa de e-mail a prietenului dumneavoastra.", "Completare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_adresa_de_email_a_prietenului.Select()
            Exit Sub
        End If

        If txt_mesaj.Text = String.Empty Then
            MessageBox.Show("Va rugam sa adaugati un mesaj scurt.", "Completare", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            txt_mesaj.Select()
            Exit Sub
        End If

        ' Reached only after all five checks pass, so sending never starts with an empty field.
        expediere_mesaj()

    End Sub

    Private Sub expediere_mesaj()
        ' Declared outside the Try so the Finally can dispose them. They stay Nothing if
        ' construction throws, which is why the Finally checks for Nothing.
        Dim message As MailMessage
        Dim client As SmtpClient

        Try
            ' A malformed address throws here, inside the Try, so it is shown like any other failure.
            message = New MailMessage(txt_numele_dumneavoastra.Text + "<" + txt_adresa_dumneavoastra_de_email.Text + ">", txt_adresa_de_email_a_prietenului.Text)
            ' The wait cursor is set only after the message is built, so a bad address fails
            ' before the cursor changes.
            Cursor = Cursors.WaitCursor

            message.Subject = "Salut " + txt_numele_prietenului.Text + " - Convertorul Valutar"
            message.IsBodyHtml = True
            ' Blind copy, so the friend does not see this extra recipient.
            message.Bcc.Add("infoaplicatie@weldator.ro")
            ' The friend's name and the message are HTML-encoded because the body is sent as HTML,
            ' so markup the user types shows as text. They are format arguments, so braces in them stay text.
            message.Body = String.Format("<font face='Microsoft Sans Serif'><h1>Salut {0}</h1><p>{1}.</p><br><br>Mesaj expediat cu ajutorul Convertorului Valutar disponibil la <a href='http://www.weldator.ro'>www.weldator.ro</a></font>", System.Net.WebUtility.HtmlEncode(txt_numele_prietenului.Text), System.Net.WebUtility.HtmlEncode(txt_mesaj.Text))
            message.Priority = MailPriority.High

            ' The host comes from application settings, but the port is fixed to 25 just below.
            client = New SmtpClient(My.Settings.server_smtp)

            client.Credentials = New System.Net.NetworkCredential("infoaplicatie@weldator.ro", "SMTP_PASSWORD_PLACEHOLDER")
            client.Port = 25
            ' The send is synchronous and blocks the form until the server answers; the wait
            ' cursor is the only sign of progress.
            client.Send(message)

            Cursor = Cursors.Default

            MessageBox.Show("Mesajul dumneavoastra a fost expediat cu succes catre " + txt_numele_prietenului.Text, "Mesaj", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' The cursor is reset on both paths because the Finally block does not reset it.
            Cursor = Cursors.Default
            MessageBox.Show(ex.Message)
        Finally
            If client IsNot Nothing Then client.Dispose()
            If message IsNot Nothing Then message.Dispose()
        End Try

    End Sub

    Private Sub btn_trimite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_trimite.Click
        verificare_campuri()
    End Sub

    Private Sub txt_numele_prietenului_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txt_numele_prietenului.TextChanged
        ' Replaces the whole message on each keystroke in the friend's name, so any edits to the
        ' message are lost. The sender's name is read only at that moment, so changing it later
        ' leaves the message text unchanged.
        txt_mesaj.Text = "Salut " + txt_numele_prietenului.Text + ", " + vbNewLine + vbNewLine + "sunt " + txt_numele_dumneavoastra.Text + " si iti trimit acest mesaj deoarece folosesc Convertorul Valutar de la WeldaTor si m-am gandit ca poate iti este folositor si tie pentru activitatea ta." + vbNewLine + vbNewLine + "Acest Convertor Valutar se actualizeaza in mod automat, preluand cursul BNR, calculand valori cu TVA si cu Adaos Comercial. Sunt mult mai multe lucruri despre el de spus si pe deasupra este si gratuit." + vbNewLine + vbNewLine + "Daca esti interesat de acest program gratuit il gasesti pe pagina http://www.weldator.ro/ la sectiunea produse." + vbNewLine + vbNewLine + "Te salut inca odata si tinem legatura!" + vbNewLine + vbNewLine + txt_numele_dumneavoastra.Text + ""
    End Sub

    Private Sub frm_spune_unui_prieten_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Calls into the converter form's default instance each time this form loads.
        My.Forms.frm_convertor_valutar.incarcare_limbaj()
    End Sub
End Class
