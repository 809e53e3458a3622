<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_personalizare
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_header_personalizare = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.chb_pornire_automata = New System.Windows.Forms.CheckBox()
        Me.chb_actualizare_automata = New System.Windows.Forms.CheckBox()
        Me.cmb_perioada = New System.Windows.Forms.ComboBox()
        Me.lbl_limbaj = New System.Windows.Forms.Label()
        Me.cmb_limbaj = New System.Windows.Forms.ComboBox()
        Me.lbl_cota_tva = New System.Windows.Forms.Label()
        Me.txt_cota_tva = New System.Windows.Forms.TextBox()
        Me.lbl_adaos = New System.Windows.Forms.Label()
        Me.txt_adaos_standard = New System.Windows.Forms.TextBox()
        Me.txt_mesaj = New System.Windows.Forms.TextBox()
        Me.btn_iesire = New System.Windows.Forms.Button()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = My.Resources.Resources.head
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lbl_header_personalizare)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(488, 75)
        Me.Panel1.TabIndex = 0
        '
        'lbl_header_personalizare
        '
        Me.lbl_header_personalizare.AutoSize = True
        Me.lbl_header_personalizare.BackColor = System.Drawing.Color.Transparent
        Me.lbl_header_personalizare.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_header_personalizare.ForeColor = System.Drawing.Color.White
        Me.lbl_header_personalizare.Location = New System.Drawing.Point(15, 25)
        Me.lbl_header_personalizare.Name = "lbl_header_personalizare"
        Me.lbl_header_personalizare.TabIndex = 0
        Me.lbl_header_personalizare.Text = "personalizare"
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackgroundImage = My.Resources.Resources.shdw
        Me.Panel2.Location = New System.Drawing.Point(0, 75)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(488, 16)
        Me.Panel2.TabIndex = 1
        '
        'chb_pornire_automata
        '
        Me.chb_pornire_automata.AutoSize = True
        Me.chb_pornire_automata.Location = New System.Drawing.Point(19, 105)
        Me.chb_pornire_automata.Name = "chb_pornire_automata"
        Me.chb_pornire_automata.TabIndex = 2
        Me.chb_pornire_automata.Text = "Pornire automată"
        '
        'chb_actualizare_automata
        '
        Me.chb_actualizare_automata.AutoSize = True
        Me.chb_actualizare_automata.Location = New System.Drawing.Point(19, 132)
        Me.chb_actualizare_automata.Name = "chb_actualizare_automata"
        Me.chb_actualizare_automata.TabIndex = 3
        Me.chb_actualizare_automata.Text = "Actualizare automată a cursului"
        '
        'cmb_perioada
        '
        Me.cmb_perioada.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_perioada.Location = New System.Drawing.Point(250, 130)
        Me.cmb_perioada.Name = "cmb_perioada"
        Me.cmb_perioada.Size = New System.Drawing.Size(121, 21)
        Me.cmb_perioada.TabIndex = 4
        '
        'lbl_limbaj
        '
        Me.lbl_limbaj.AutoSize = True
        Me.lbl_limbaj.Location = New System.Drawing.Point(16, 165)
        Me.lbl_limbaj.Name = "lbl_limbaj"
        Me.lbl_limbaj.TabIndex = 5
        Me.lbl_limbaj.Text = "Limba"
        '
        'cmb_limbaj
        '
        Me.cmb_limbaj.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_limbaj.Items.AddRange(New Object() {"Română", "English"})
        Me.cmb_limbaj.Location = New System.Drawing.Point(250, 162)
        Me.cmb_limbaj.Name = "cmb_limbaj"
        Me.cmb_limbaj.Size = New System.Drawing.Size(121, 21)
        Me.cmb_limbaj.TabIndex = 6
        '
        'lbl_cota_tva
        '
        Me.lbl_cota_tva.AutoSize = True
        Me.lbl_cota_tva.Location = New System.Drawing.Point(16, 193)
        Me.lbl_cota_tva.Name = "lbl_cota_tva"
        Me.lbl_cota_tva.TabIndex = 7
        Me.lbl_cota_tva.Text = "Valoarea TVA"
        '
        'txt_cota_tva
        '
        Me.txt_cota_tva.Location = New System.Drawing.Point(250, 190)
        Me.txt_cota_tva.Name = "txt_cota_tva"
        Me.txt_cota_tva.Size = New System.Drawing.Size(121, 20)
        Me.txt_cota_tva.TabIndex = 8
        '
        'lbl_adaos
        '
        Me.lbl_adaos.AutoSize = True
        Me.lbl_adaos.Location = New System.Drawing.Point(16, 219)
        Me.lbl_adaos.Name = "lbl_adaos"
        Me.lbl_adaos.TabIndex = 9
        Me.lbl_adaos.Text = "Valoarea adaosului"
        '
        'txt_adaos_standard
        '
        Me.txt_adaos_standard.Location = New System.Drawing.Point(250, 216)
        Me.txt_adaos_standard.Name = "txt_adaos_standard"
        Me.txt_adaos_standard.Size = New System.Drawing.Size(121, 20)
        Me.txt_adaos_standard.TabIndex = 10
        '
        'txt_mesaj
        '
        Me.txt_mesaj.Location = New System.Drawing.Point(19, 250)
        Me.txt_mesaj.Multiline = True
        Me.txt_mesaj.Name = "txt_mesaj"
        Me.txt_mesaj.ReadOnly = True
        Me.txt_mesaj.Size = New System.Drawing.Size(447, 70)
        Me.txt_mesaj.TabIndex = 11
        '
        'btn_iesire
        '
        Me.btn_iesire.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_iesire.Location = New System.Drawing.Point(376, 335)
        Me.btn_iesire.Name = "btn_iesire"
        Me.btn_iesire.Size = New System.Drawing.Size(90, 25)
        Me.btn_iesire.TabIndex = 12
        Me.btn_iesire.Text = "&Ieșire"
        Me.btn_iesire.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackgroundImage = My.Resources.Resources.shdw_up
        Me.Panel3.Location = New System.Drawing.Point(0, 366)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(488, 16)
        Me.Panel3.TabIndex = 13
        '
        'frm_personalizare
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(484, 382)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.btn_iesire)
        Me.Controls.Add(Me.txt_mesaj)
        Me.Controls.Add(Me.txt_adaos_standard)
        Me.Controls.Add(Me.lbl_adaos)
        Me.Controls.Add(Me.txt_cota_tva)
        Me.Controls.Add(Me.lbl_cota_tva)
        Me.Controls.Add(Me.cmb_limbaj)
        Me.Controls.Add(Me.lbl_limbaj)
        Me.Controls.Add(Me.cmb_perioada)
        Me.Controls.Add(Me.chb_actualizare_automata)
        Me.Controls.Add(Me.chb_pornire_automata)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frm_personalizare"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WeldaTor - Convertor Valutar"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_header_personalizare As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents chb_pornire_automata As System.Windows.Forms.CheckBox
    Friend WithEvents chb_actualizare_automata As System.Windows.Forms.CheckBox
    Friend WithEvents cmb_perioada As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_limbaj As System.Windows.Forms.Label
    Friend WithEvents cmb_limbaj As System.Windows.Forms.ComboBox
    Friend WithEvents lbl_cota_tva As System.Windows.Forms.Label
    Friend WithEvents txt_cota_tva As System.Windows.Forms.TextBox
    Friend WithEvents lbl_adaos As System.Windows.Forms.Label
    Friend WithEvents txt_adaos_standard As System.Windows.Forms.TextBox
    Friend WithEvents txt_mesaj As System.Windows.Forms.TextBox
    Friend WithEvents btn_iesire As System.Windows.Forms.Button
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
End Class
