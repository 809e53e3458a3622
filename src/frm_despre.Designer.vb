<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_despre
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_despre))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_header_despre = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btn_iesire = New System.Windows.Forms.Button()
        Me.lbl_produs = New System.Windows.Forms.Label()
        Me.lbl_versiunea = New System.Windows.Forms.Label()
        Me.lbl_copyright = New System.Windows.Forms.Label()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.lbl_telefon = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.lbl_fax = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.lbl_numar_versiune = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lbl_logo_weldator = New System.Windows.Forms.Label()
        Me.txt_licence = New System.Windows.Forms.TextBox()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel2
        '
        Me.Panel2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel2.BackgroundImage = My.Resources.Resources.shdw
        Me.Panel2.Location = New System.Drawing.Point(0, 75)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(488, 16)
        Me.Panel2.TabIndex = 27
        '
        'Panel1
        '
        Me.Panel1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel1.BackgroundImage = My.Resources.Resources.head
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lbl_header_despre)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(488, 75)
        Me.Panel1.TabIndex = 26
        '
        'lbl_header_despre
        '
        Me.lbl_header_despre.AutoSize = True
        Me.lbl_header_despre.BackColor = System.Drawing.Color.Transparent
        Me.lbl_header_despre.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_header_despre.ForeColor = System.Drawing.Color.White
        Me.lbl_header_despre.Location = New System.Drawing.Point(15, 25)
        Me.lbl_header_despre.Name = "lbl_header_despre"
        Me.lbl_header_despre.Size = New System.Drawing.Size(69, 24)
        Me.lbl_header_despre.TabIndex = 0
        Me.lbl_header_despre.Text = "despre"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackgroundImage = My.Resources.Resources.shdw_up
        Me.Panel3.Location = New System.Drawing.Point(0, 466)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(488, 16)
        Me.Panel3.TabIndex = 28
        '
        'btn_iesire
        '
        Me.btn_iesire.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_iesire.Location = New System.Drawing.Point(376, 435)
        Me.btn_iesire.Name = "btn_iesire"
        Me.btn_iesire.Size = New System.Drawing.Size(90, 25)
        Me.btn_iesire.TabIndex = 29
        Me.btn_iesire.Text = "&Ieșire"
        Me.btn_iesire.UseVisualStyleBackColor = True
        '
        'lbl_produs
        '
        Me.lbl_produs.AutoSize = True
        Me.lbl_produs.Location = New System.Drawing.Point(16, 111)
        Me.lbl_produs.Name = "lbl_produs"
        Me.lbl_produs.Size = New System.Drawing.Size(140, 13)
        Me.lbl_produs.TabIndex = 30
        Me.lbl_produs.Text = "Northwind Soft Convertor Valutar"
        '
        'lbl_versiunea
        '
        Me.lbl_versiunea.AutoSize = True
        Me.lbl_versiunea.Location = New System.Drawing.Point(16, 130)
        Me.lbl_versiunea.Name = "lbl_versiunea"
        Me.lbl_versiunea.Size = New System.Drawing.Size(54, 13)
        Me.lbl_versiunea.TabIndex = 31
        Me.lbl_versiunea.Text = "Versiunea"
        '
        'lbl_copyright
        '
        Me.lbl_copyright.AutoSize = True
        Me.lbl_copyright.Location = New System.Drawing.Point(74, 164)
        Me.lbl_copyright.Name = "lbl_copyright"
        Me.lbl_copyright.Size = New System.Drawing.Size(200, 13)
        Me.lbl_copyright.TabIndex = 32
        Me.lbl_copyright.Text = "Toate drepturile rezervate © 2005 - 2011"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(16, 183)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(88, 13)
        Me.LinkLabel1.TabIndex = 33
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "www.northwindsoft.example"
        '
        'lbl_telefon
        '
        Me.lbl_telefon.AutoSize = True
        Me.lbl_telefon.Location = New System.Drawing.Point(16, 204)
        Me.lbl_telefon.Name = "lbl_telefon"
        Me.lbl_telefon.Size = New System.Drawing.Size(43, 13)
        Me.lbl_telefon.TabIndex = 34
        Me.lbl_telefon.Text = "Telefon"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(65, 204)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 13)
        Me.Label1.TabIndex = 35
        Me.Label1.Text = "+4 0700 000 101"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(65, 223)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(88, 13)
        Me.Label2.TabIndex = 36
        Me.Label2.Text = "+4 0700 000 102"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(65, 242)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 13)
        Me.Label3.TabIndex = 37
        Me.Label3.Text = "+4 0700 000 103"
        '
        'lbl_fax
        '
        Me.lbl_fax.AutoSize = True
        Me.lbl_fax.Location = New System.Drawing.Point(16, 261)
        Me.lbl_fax.Name = "lbl_fax"
        Me.lbl_fax.Size = New System.Drawing.Size(24, 13)
        Me.lbl_fax.TabIndex = 38
        Me.lbl_fax.Text = "Fax"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(65, 261)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(88, 13)
        Me.Label5.TabIndex = 39
        Me.Label5.Text = "+4 0700 000 104"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 289)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(250, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "Strada Exemplului, Nr. 1, Orașul Exemplu, XX, 000000, România"
        '
        'lbl_numar_versiune
        '
        Me.lbl_numar_versiune.AutoSize = True
        Me.lbl_numar_versiune.Location = New System.Drawing.Point(67, 130)
        Me.lbl_numar_versiune.Name = "lbl_numar_versiune"
        Me.lbl_numar_versiune.Size = New System.Drawing.Size(16, 13)
        Me.lbl_numar_versiune.TabIndex = 41
        Me.lbl_numar_versiune.Text = ",,,"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 164)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(61, 13)
        Me.Label7.TabIndex = 42
        Me.Label7.Text = "Northwind Soft -"
        '
        'lbl_logo_weldator
        '
        Me.lbl_logo_weldator.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lbl_logo_weldator.AutoSize = True
        Me.lbl_logo_weldator.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_logo_weldator.ForeColor = System.Drawing.Color.Gainsboro
        Me.lbl_logo_weldator.Location = New System.Drawing.Point(14, 435)
        Me.lbl_logo_weldator.Name = "lbl_logo_weldator"
        Me.lbl_logo_weldator.Size = New System.Drawing.Size(113, 25)
        Me.lbl_logo_weldator.TabIndex = 43
        Me.lbl_logo_weldator.Text = "northwind soft"
        '
        'txt_licence
        '
        Me.txt_licence.Location = New System.Drawing.Point(19, 330)
        Me.txt_licence.Multiline = True
        Me.txt_licence.Name = "txt_licence"
        Me.txt_licence.Size = New System.Drawing.Size(447, 89)
        Me.txt_licence.TabIndex = 44
        '
        'frm_despre
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(484, 482)
        Me.Controls.Add(Me.txt_licence)
        Me.Controls.Add(Me.lbl_logo_weldator)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.lbl_numar_versiune)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lbl_fax)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lbl_telefon)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.lbl_copyright)
        Me.Controls.Add(Me.lbl_versiunea)
        Me.Controls.Add(Me.lbl_produs)
        Me.Controls.Add(Me.btn_iesire)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(500, 520)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(500, 520)
        Me.Name = "frm_despre"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Northwind Soft - Convertor Valutar"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_header_despre As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_iesire As System.Windows.Forms.Button
    Friend WithEvents lbl_produs As System.Windows.Forms.Label
    Friend WithEvents lbl_versiunea As System.Windows.Forms.Label
    Friend WithEvents lbl_copyright As System.Windows.Forms.Label
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents lbl_telefon As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lbl_fax As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents lbl_numar_versiune As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lbl_logo_weldator As System.Windows.Forms.Label
    Friend WithEvents txt_licence As System.Windows.Forms.TextBox
End Class
