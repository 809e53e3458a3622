<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_spune_unui_prieten
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_spune_unui_prieten))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_header_spune_unui_prieten = New System.Windows.Forms.Label()
        Me.txt_numele_dumneavoastra = New System.Windows.Forms.TextBox()
        Me.txt_adresa_dumneavoastra_de_email = New System.Windows.Forms.TextBox()
        Me.txt_numele_prietenului = New System.Windows.Forms.TextBox()
        Me.txt_adresa_de_email_a_prietenului = New System.Windows.Forms.TextBox()
        Me.txt_mesaj = New System.Windows.Forms.TextBox()
        Me.lbl_numele_dumneavoastra = New System.Windows.Forms.Label()
        Me.lbl_emailul_dumneavoastra = New System.Windows.Forms.Label()
        Me.lbl_numele_prietenului = New System.Windows.Forms.Label()
        Me.lbl_emailul_prietenului = New System.Windows.Forms.Label()
        Me.lbl_mesaj = New System.Windows.Forms.Label()
        Me.btn_trimite = New System.Windows.Forms.Button()
        Me.btn_iesire = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.lbl_logo_weldator = New System.Windows.Forms.Label()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = My.Resources.Resources.head
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lbl_header_spune_unui_prieten)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(537, 75)
        Me.Panel1.TabIndex = 5
        '
        'lbl_header_spune_unui_prieten
        '
        Me.lbl_header_spune_unui_prieten.AutoSize = True
        Me.lbl_header_spune_unui_prieten.BackColor = System.Drawing.Color.Transparent
        Me.lbl_header_spune_unui_prieten.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_header_spune_unui_prieten.ForeColor = System.Drawing.Color.White
        Me.lbl_header_spune_unui_prieten.Location = New System.Drawing.Point(15, 25)
        Me.lbl_header_spune_unui_prieten.Name = "lbl_header_spune_unui_prieten"
        Me.lbl_header_spune_unui_prieten.Size = New System.Drawing.Size(168, 24)
        Me.lbl_header_spune_unui_prieten.TabIndex = 1
        Me.lbl_header_spune_unui_prieten.Text = "spune unui prieten"
        '
        'txt_numele_dumneavoastra
        '
        Me.txt_numele_dumneavoastra.Location = New System.Drawing.Point(19, 128)
        Me.txt_numele_dumneavoastra.Name = "txt_numele_dumneavoastra"
        Me.txt_numele_dumneavoastra.Size = New System.Drawing.Size(240, 20)
        Me.txt_numele_dumneavoastra.TabIndex = 6
        '
        'txt_adresa_dumneavoastra_de_email
        '
        Me.txt_adresa_dumneavoastra_de_email.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_adresa_dumneavoastra_de_email.Location = New System.Drawing.Point(274, 128)
        Me.txt_adresa_dumneavoastra_de_email.Name = "txt_adresa_dumneavoastra_de_email"
        Me.txt_adresa_dumneavoastra_de_email.Size = New System.Drawing.Size(240, 20)
        Me.txt_adresa_dumneavoastra_de_email.TabIndex = 7
        '
        'txt_numele_prietenului
        '
        Me.txt_numele_prietenului.Location = New System.Drawing.Point(19, 185)
        Me.txt_numele_prietenului.Name = "txt_numele_prietenului"
        Me.txt_numele_prietenului.Size = New System.Drawing.Size(240, 20)
        Me.txt_numele_prietenului.TabIndex = 8
        '
        'txt_adresa_de_email_a_prietenului
        '
        Me.txt_adresa_de_email_a_prietenului.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_adresa_de_email_a_prietenului.Location = New System.Drawing.Point(274, 185)
        Me.txt_adresa_de_email_a_prietenului.Name = "txt_adresa_de_email_a_prietenului"
        Me.txt_adresa_de_email_a_prietenului.Size = New System.Drawing.Size(240, 20)
        Me.txt_adresa_de_email_a_prietenului.TabIndex = 9
        '
        'txt_mesaj
        '
        Me.txt_mesaj.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txt_mesaj.Location = New System.Drawing.Point(19, 246)
        Me.txt_mesaj.Multiline = True
        Me.txt_mesaj.Name = "txt_mesaj"
        Me.txt_mesaj.Size = New System.Drawing.Size(495, 130)
        Me.txt_mesaj.TabIndex = 10
        '
        'lbl_numele_dumneavoastra
        '
        Me.lbl_numele_dumneavoastra.AutoSize = True
        Me.lbl_numele_dumneavoastra.Location = New System.Drawing.Point(16, 112)
        Me.lbl_numele_dumneavoastra.Name = "lbl_numele_dumneavoastra"
        Me.lbl_numele_dumneavoastra.Size = New System.Drawing.Size(119, 13)
        Me.lbl_numele_dumneavoastra.TabIndex = 11
        Me.lbl_numele_dumneavoastra.Text = "Numele dumneavoastră"
        '
        'lbl_emailul_dumneavoastra
        '
        Me.lbl_emailul_dumneavoastra.AutoSize = True
        Me.lbl_emailul_dumneavoastra.Location = New System.Drawing.Point(271, 112)
        Me.lbl_emailul_dumneavoastra.Name = "lbl_emailul_dumneavoastra"
        Me.lbl_emailul_dumneavoastra.Size = New System.Drawing.Size(161, 13)
        Me.lbl_emailul_dumneavoastra.TabIndex = 12
        Me.lbl_emailul_dumneavoastra.Text = "Adresa dumneavoastră de e-mail"
        '
        'lbl_numele_prietenului
        '
        Me.lbl_numele_prietenului.AutoSize = True
        Me.lbl_numele_prietenului.Location = New System.Drawing.Point(16, 169)
        Me.lbl_numele_prietenului.Name = "lbl_numele_prietenului"
        Me.lbl_numele_prietenului.Size = New System.Drawing.Size(94, 13)
        Me.lbl_numele_prietenului.TabIndex = 13
        Me.lbl_numele_prietenului.Text = "Numele prietenului"
        '
        'lbl_emailul_prietenului
        '
        Me.lbl_emailul_prietenului.AutoSize = True
        Me.lbl_emailul_prietenului.Location = New System.Drawing.Point(271, 169)
        Me.lbl_emailul_prietenului.Name = "lbl_emailul_prietenului"
        Me.lbl_emailul_prietenului.Size = New System.Drawing.Size(212, 13)
        Me.lbl_emailul_prietenului.TabIndex = 14
        Me.lbl_emailul_prietenului.Text = "Adresa prietenului dumneavoastră de e-mail"
        '
        'lbl_mesaj
        '
        Me.lbl_mesaj.AutoSize = True
        Me.lbl_mesaj.Location = New System.Drawing.Point(16, 230)
        Me.lbl_mesaj.Name = "lbl_mesaj"
        Me.lbl_mesaj.Size = New System.Drawing.Size(119, 13)
        Me.lbl_mesaj.TabIndex = 15
        Me.lbl_mesaj.Text = "Mesajul dumneavoastră"
        '
        'btn_trimite
        '
        Me.btn_trimite.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_trimite.Location = New System.Drawing.Point(328, 399)
        Me.btn_trimite.Name = "btn_trimite"
        Me.btn_trimite.Size = New System.Drawing.Size(90, 25)
        Me.btn_trimite.TabIndex = 16
        Me.btn_trimite.Text = "&Trimite"
        Me.btn_trimite.UseVisualStyleBackColor = True
        '
        'btn_iesire
        '
        Me.btn_iesire.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_iesire.Location = New System.Drawing.Point(424, 399)
        Me.btn_iesire.Name = "btn_iesire"
        Me.btn_iesire.Size = New System.Drawing.Size(90, 25)
        Me.btn_iesire.TabIndex = 17
        Me.btn_iesire.Text = "&Ieșire"
        Me.btn_iesire.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackgroundImage = My.Resources.Resources.shdw_up
        Me.Panel3.Location = New System.Drawing.Point(0, 430)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(537, 16)
        Me.Panel3.TabIndex = 33
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackgroundImage = My.Resources.Resources.shdw
        Me.Panel2.Location = New System.Drawing.Point(-2, 75)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(539, 16)
        Me.Panel2.TabIndex = 34
        '
        'lbl_logo_weldator
        '
        Me.lbl_logo_weldator.AutoSize = True
        Me.lbl_logo_weldator.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_logo_weldator.ForeColor = System.Drawing.Color.Gainsboro
        Me.lbl_logo_weldator.Location = New System.Drawing.Point(14, 399)
        Me.lbl_logo_weldator.Name = "lbl_logo_weldator"
        Me.lbl_logo_weldator.Size = New System.Drawing.Size(113, 25)
        Me.lbl_logo_weldator.TabIndex = 35
        Me.lbl_logo_weldator.Text = "weldator"
        '
        'frm_spune_unui_prieten
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(534, 446)
        Me.Controls.Add(Me.lbl_logo_weldator)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.btn_iesire)
        Me.Controls.Add(Me.btn_trimite)
        Me.Controls.Add(Me.lbl_mesaj)
        Me.Controls.Add(Me.lbl_emailul_prietenului)
        Me.Controls.Add(Me.lbl_numele_prietenului)
        Me.Controls.Add(Me.lbl_emailul_dumneavoastra)
        Me.Controls.Add(Me.lbl_numele_dumneavoastra)
        Me.Controls.Add(Me.txt_mesaj)
        Me.Controls.Add(Me.txt_adresa_de_email_a_prietenului)
        Me.Controls.Add(Me.txt_numele_prietenului)
        Me.Controls.Add(Me.txt_adresa_dumneavoastra_de_email)
        Me.Controls.Add(Me.txt_numele_dumneavoastra)
        Me.Controls.Add(Me.Panel1)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(550, 484)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(550, 484)
        Me.Name = "frm_spune_unui_prieten"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WeldaTor - Convertor Valutar"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents txt_numele_dumneavoastra As System.Windows.Forms.TextBox
    Friend WithEvents txt_adresa_dumneavoastra_de_email As System.Windows.Forms.TextBox
    Friend WithEvents txt_numele_prietenului As System.Windows.Forms.TextBox
    Friend WithEvents txt_adresa_de_email_a_prietenului As System.Windows.Forms.TextBox
    Friend WithEvents txt_mesaj As System.Windows.Forms.TextBox
    Friend WithEvents lbl_numele_dumneavoastra As System.Windows.Forms.Label
    Friend WithEvents lbl_emailul_dumneavoastra As System.Windows.Forms.Label
    Friend WithEvents lbl_numele_prietenului As System.Windows.Forms.Label
    Friend WithEvents lbl_emailul_prietenului As System.Windows.Forms.Label
    Friend WithEvents lbl_mesaj As System.Windows.Forms.Label
    Friend WithEvents btn_trimite As System.Windows.Forms.Button
    Friend WithEvents btn_iesire As System.Windows.Forms.Button
    Friend WithEvents lbl_header_spune_unui_prieten As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents lbl_logo_weldator As System.Windows.Forms.Label
End Class
