<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_confirmare_versiune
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_confirmare_versiune))
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.lbl_header_versiune_noua = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.btn_descarcare = New System.Windows.Forms.Button()
        Me.btn_nu = New System.Windows.Forms.Button()
        Me.lbl_versiune_noua_disponibila = New System.Windows.Forms.Label()
        Me.txt_mesaj = New System.Windows.Forms.TextBox()
        Me.lbl_logo_weldator = New System.Windows.Forms.Label()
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
        Me.Panel2.Size = New System.Drawing.Size(387, 16)
        Me.Panel2.TabIndex = 33
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.head
        Me.Panel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Panel1.Controls.Add(Me.lbl_header_versiune_noua)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(387, 75)
        Me.Panel1.TabIndex = 32
        '
        'lbl_header_versiune_noua
        '
        Me.lbl_header_versiune_noua.AutoSize = True
        Me.lbl_header_versiune_noua.BackColor = System.Drawing.Color.Transparent
        Me.lbl_header_versiune_noua.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_header_versiune_noua.ForeColor = System.Drawing.Color.White
        Me.lbl_header_versiune_noua.Location = New System.Drawing.Point(15, 25)
        Me.lbl_header_versiune_noua.Name = "lbl_header_versiune_noua"
        Me.lbl_header_versiune_noua.Size = New System.Drawing.Size(130, 24)
        Me.lbl_header_versiune_noua.TabIndex = 1
        Me.lbl_header_versiune_noua.Text = "versiune nouă"
        '
        'Panel3
        '
        Me.Panel3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Panel3.BackgroundImage = My.Resources.Resources.shdw_up
        Me.Panel3.Location = New System.Drawing.Point(0, 246)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(387, 16)
        Me.Panel3.TabIndex = 34
        '
        'btn_descarcare
        '
        Me.btn_descarcare.Location = New System.Drawing.Point(274, 215)
        Me.btn_descarcare.Name = "btn_descarcare"
        Me.btn_descarcare.Size = New System.Drawing.Size(90, 25)
        Me.btn_descarcare.TabIndex = 1
        Me.btn_descarcare.Text = "&Descărcare >"
        Me.btn_descarcare.UseVisualStyleBackColor = True
        '
        'btn_nu
        '
        Me.btn_nu.Location = New System.Drawing.Point(168, 215)
        Me.btn_nu.Name = "btn_nu"
        Me.btn_nu.Size = New System.Drawing.Size(100, 25)
        Me.btn_nu.TabIndex = 2
        Me.btn_nu.Text = "&Nu mulțumesc X"
        Me.btn_nu.UseVisualStyleBackColor = True
        '
        'lbl_versiune_noua_disponibila
        '
        Me.lbl_versiune_noua_disponibila.AutoSize = True
        Me.lbl_versiune_noua_disponibila.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_versiune_noua_disponibila.Location = New System.Drawing.Point(16, 108)
        Me.lbl_versiune_noua_disponibila.Name = "lbl_versiune_noua_disponibila"
        Me.lbl_versiune_noua_disponibila.Size = New System.Drawing.Size(192, 13)
        Me.lbl_versiune_noua_disponibila.TabIndex = 37
        Me.lbl_versiune_noua_disponibila.Text = "O versiune nouă este disponibilă"
        '
        'txt_mesaj
        '
        Me.txt_mesaj.Location = New System.Drawing.Point(19, 124)
        Me.txt_mesaj.Multiline = True
        Me.txt_mesaj.Name = "txt_mesaj"
        Me.txt_mesaj.Size = New System.Drawing.Size(345, 71)
        Me.txt_mesaj.TabIndex = 3
        Me.txt_mesaj.Text = resources.GetString("txt_mesaj.Text")
        '
        'lbl_logo_weldator
        '
        Me.lbl_logo_weldator.AutoSize = True
        Me.lbl_logo_weldator.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_logo_weldator.ForeColor = System.Drawing.Color.Gainsboro
        Me.lbl_logo_weldator.Location = New System.Drawing.Point(14, 215)
        Me.lbl_logo_weldator.Name = "lbl_logo_weldator"
        Me.lbl_logo_weldator.Size = New System.Drawing.Size(113, 25)
        Me.lbl_logo_weldator.TabIndex = 40
        Me.lbl_logo_weldator.Text = "weldator"
        '
        'frm_confirmare_versiune
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(384, 262)
        Me.Controls.Add(Me.lbl_logo_weldator)
        Me.Controls.Add(Me.txt_mesaj)
        Me.Controls.Add(Me.lbl_versiune_noua_disponibila)
        Me.Controls.Add(Me.btn_nu)
        Me.Controls.Add(Me.btn_descarcare)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(400, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(400, 300)
        Me.Name = "frm_confirmare_versiune"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "WeldaTor - Convertor Valutar"
        Me.TopMost = True
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lbl_header_versiune_noua As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents btn_descarcare As System.Windows.Forms.Button
    Friend WithEvents btn_nu As System.Windows.Forms.Button
    Friend WithEvents lbl_versiune_noua_disponibila As System.Windows.Forms.Label
    Friend WithEvents txt_mesaj As System.Windows.Forms.TextBox
    Friend WithEvents lbl_logo_weldator As System.Windows.Forms.Label
End Class
