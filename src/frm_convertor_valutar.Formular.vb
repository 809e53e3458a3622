Partial Public Class frm_convertor_valutar
    Inherits System.Windows.Forms.Form

#Region "Actiunile formularului"

    ''' <summary>
    ''' Escape goes through the exit button, which hides to the tray rather than ending the process.
    ''' </summary>
    Private Sub frm_convertor_valutar_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyUp
        ' Buton Iesire - Esc
        If e.KeyCode = System.Windows.Forms.Keys.Escape Then
            btn_iesire.PerformClick()
        End If
    End Sub

    Private Sub frm_convertor_valutar_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' This runs first in Load; an auto-started window is hidden as soon as Load ends.
        verificare_pornire_automata()
        afisare_versiune()
        incarcare_limbaj()
        copyright()
        preluare_curs_bnr_actual()
        deselectare_valute()
        verificare_tva_adaos_salvat()

        txt_valoare_moneda.Select()

        obtinere_numar_rulari_aplicatie()
    End Sub

    ' Set when the window is first created, so that Load runs once per window.
    Private fereastra_creata As Boolean

    ''' <summary>
    ''' Under Mono a change of ShowInTaskbar recreates the window and then creates the form again,
    ''' which would raise Load once more. As on Windows, Load runs once per window.
    ''' </summary>
    Protected Overrides Sub OnCreateControl()
        If Not fereastra_creata Then
            fereastra_creata = True
            MyBase.OnCreateControl()
        End If
    End Sub

    ''' <summary>
    ''' Raised when the window's styles are applied: as each handle is created, and last in a
    ''' ShowInTaskbar change, after the recreation, which under Mono leaves the recreated children
    ''' stacked in reverse (the rates group's lines over its labels). As on Windows, they are
    ''' stacked in their order again.
    ''' </summary>
    Protected Overrides Sub OnStyleChanged(ByVal e As EventArgs)
        MyBase.OnStyleChanged(e)
        restivuire_controale(Me)
    End Sub

    ''' <summary>Stacks the container's children as its Controls order them, the first on top.</summary>
    Private Shared Sub restivuire_controale(ByVal container As Control)
        For Each control As Control In container.Controls.Cast(Of Control)().Reverse().ToList()
            control.BringToFront()
            restivuire_controale(control)
        Next
    End Sub

#Region "Inchidere Application"
    Private Sub frm_convertor_valutar_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' End exits at once during a Windows shutdown. Otherwise the close would be cancelled
        ' below, and the app would not exit with the session.
        If e.CloseReason = CloseReason.WindowsShutDown Then
            End
        Else
            If My.Forms.frm_indici_tranzactii_forex.Visible = True Then
                My.Forms.frm_indici_tranzactii_forex.Close()
            End If
            WindowState = FormWindowState.Minimized
            ' The close is cancelled, so the process keeps running with only the tray icon
            ' visible.
            e.Cancel = True
            ' ShowInTaskbar recreates the window, so it goes first: under Mono a window recreated
            ' after the hide is shown again.
            Me.ShowInTaskbar = False
            Me.Visible = False
            NotifyIcon.Visible = True
            ' NotifyIcon.Text allows at most 63 characters and throws ArgumentException beyond
            ' that, so a longer text is cut there. The tooltip shows the result box as it is at
            ' this moment.
            NotifyIcon.Text = Strings.Left("Convertorul Valutar" & vbCrLf & wnd_not_value & ": " & txt_valoare_rezultata.Text, 63)
        End If
    End Sub


#End Region

#Region "Butoanele din formular"

#Region "Copiere Valoare Convertita"
    Private Sub btn_copiere_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_copiere.Click
        ' The clipboard is cleared first, so an empty result leaves it empty instead of keeping
        ' earlier content.
        Clipboard.Clear()
        txt_valoare_rezultata.SelectAll()
        txt_valoare_rezultata.Copy()
    End Sub
#End Region

#Region "Inchide Aplicatia"
    Private Sub btn_iesire_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btn_iesire.Click
        Close()
    End Sub

#End Region

#End Region

#Region "Verificare Conditii Formular"

#Region "Verificare Pornire Automata"
    ''' <summary>
    ''' Closing runs FormClosing, which cancels the close and hides the form to the tray. With
    ''' auto-start set to "1", the app therefore starts hidden, and the rest of Load still runs. The
    ''' close is posted to run when Load ends: under Mono, FormClosing's ShowInTaskbar change hangs
    ''' while the window is still being created.
    ''' </summary>
    Private Sub verificare_pornire_automata()
        If My.Settings.pornire_automata = "1" Then
            Me.BeginInvoke(New MethodInvoker(AddressOf Me.Close))
        Else
            Exit Sub
        End If
    End Sub

#End Region

#End Region

#End Region

End Class
