<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.lblzaman = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.pnluyari = New System.Windows.Forms.Panel
        Me.lnklink = New System.Windows.Forms.LinkLabel
        Me.btnwebsitesi = New System.Windows.Forms.Button
        Me.btniletisim = New System.Windows.Forms.Button
        Me.btntamsurum = New System.Windows.Forms.Button
        Me.pnlheader = New System.Windows.Forms.Panel
        Me.btnanamenu = New System.Windows.Forms.Button
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.pnluyari.SuspendLayout()
        Me.pnlheader.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblzaman
        '
        Me.lblzaman.AutoSize = True
        Me.lblzaman.BackColor = System.Drawing.Color.Transparent
        Me.lblzaman.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(162, Byte))
        Me.lblzaman.ForeColor = System.Drawing.Color.Azure
        Me.lblzaman.Location = New System.Drawing.Point(499, 24)
        Me.lblzaman.Name = "lblzaman"
        Me.lblzaman.Size = New System.Drawing.Size(50, 17)
        Me.lblzaman.TabIndex = 4
        Me.lblzaman.Text = "zaman"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(269, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Bu program Demo sürümdür.  1 ay ücretsiz kullanım için "
        '
        'pnluyari
        '
        Me.pnluyari.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.pnluyari.Controls.Add(Me.lnklink)
        Me.pnluyari.Controls.Add(Me.Label1)
        Me.pnluyari.Location = New System.Drawing.Point(50, 222)
        Me.pnluyari.Name = "pnluyari"
        Me.pnluyari.Size = New System.Drawing.Size(437, 53)
        Me.pnluyari.TabIndex = 7
        '
        'lnklink
        '
        Me.lnklink.AutoSize = True
        Me.lnklink.Location = New System.Drawing.Point(278, 20)
        Me.lnklink.Name = "lnklink"
        Me.lnklink.Size = New System.Drawing.Size(49, 13)
        Me.lnklink.TabIndex = 1
        Me.lnklink.TabStop = True
        Me.lnklink.Text = "tıklayınız."
        '
        'btnwebsitesi
        '
        Me.btnwebsitesi.BackColor = System.Drawing.Color.Transparent
        Me.btnwebsitesi.BackgroundImage = CType(resources.GetObject("btnwebsitesi.BackgroundImage"), System.Drawing.Image)
        Me.btnwebsitesi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnwebsitesi.FlatAppearance.BorderSize = 0
        Me.btnwebsitesi.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnwebsitesi.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnwebsitesi.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnwebsitesi.ForeColor = System.Drawing.Color.Azure
        Me.btnwebsitesi.Location = New System.Drawing.Point(303, 14)
        Me.btnwebsitesi.Name = "btnwebsitesi"
        Me.btnwebsitesi.Size = New System.Drawing.Size(89, 23)
        Me.btnwebsitesi.TabIndex = 3
        Me.btnwebsitesi.Text = "Web Sitesi"
        Me.btnwebsitesi.UseVisualStyleBackColor = False
        '
        'btniletisim
        '
        Me.btniletisim.BackColor = System.Drawing.Color.Transparent
        Me.btniletisim.BackgroundImage = CType(resources.GetObject("btniletisim.BackgroundImage"), System.Drawing.Image)
        Me.btniletisim.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btniletisim.FlatAppearance.BorderSize = 0
        Me.btniletisim.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btniletisim.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btniletisim.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btniletisim.ForeColor = System.Drawing.Color.Azure
        Me.btniletisim.Location = New System.Drawing.Point(206, 14)
        Me.btniletisim.Name = "btniletisim"
        Me.btniletisim.Size = New System.Drawing.Size(89, 23)
        Me.btniletisim.TabIndex = 2
        Me.btniletisim.Text = "İletişim"
        Me.btniletisim.UseVisualStyleBackColor = False
        '
        'btntamsurum
        '
        Me.btntamsurum.BackColor = System.Drawing.Color.Transparent
        Me.btntamsurum.BackgroundImage = CType(resources.GetObject("btntamsurum.BackgroundImage"), System.Drawing.Image)
        Me.btntamsurum.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btntamsurum.FlatAppearance.BorderSize = 0
        Me.btntamsurum.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btntamsurum.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btntamsurum.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btntamsurum.ForeColor = System.Drawing.Color.Azure
        Me.btntamsurum.Location = New System.Drawing.Point(109, 14)
        Me.btntamsurum.Name = "btntamsurum"
        Me.btntamsurum.Size = New System.Drawing.Size(89, 23)
        Me.btntamsurum.TabIndex = 1
        Me.btntamsurum.Text = "Tam Sürüm"
        Me.btntamsurum.UseVisualStyleBackColor = False
        '
        'pnlheader
        '
        Me.pnlheader.BackgroundImage = CType(resources.GetObject("pnlheader.BackgroundImage"), System.Drawing.Image)
        Me.pnlheader.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pnlheader.Controls.Add(Me.lblzaman)
        Me.pnlheader.Controls.Add(Me.btnwebsitesi)
        Me.pnlheader.Controls.Add(Me.btniletisim)
        Me.pnlheader.Controls.Add(Me.btntamsurum)
        Me.pnlheader.Controls.Add(Me.btnanamenu)
        Me.pnlheader.Location = New System.Drawing.Point(0, 0)
        Me.pnlheader.Name = "pnlheader"
        Me.pnlheader.Size = New System.Drawing.Size(569, 52)
        Me.pnlheader.TabIndex = 6
        '
        'btnanamenu
        '
        Me.btnanamenu.BackColor = System.Drawing.Color.Transparent
        Me.btnanamenu.BackgroundImage = CType(resources.GetObject("btnanamenu.BackgroundImage"), System.Drawing.Image)
        Me.btnanamenu.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.btnanamenu.FlatAppearance.BorderSize = 0
        Me.btnanamenu.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.btnanamenu.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.btnanamenu.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnanamenu.ForeColor = System.Drawing.Color.Azure
        Me.btnanamenu.Location = New System.Drawing.Point(13, 14)
        Me.btnanamenu.Name = "btnanamenu"
        Me.btnanamenu.Size = New System.Drawing.Size(94, 23)
        Me.btnanamenu.TabIndex = 0
        Me.btnanamenu.Text = "Ana Menü"
        Me.btnanamenu.UseVisualStyleBackColor = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 45)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(250, 250)
        Me.WebBrowser1.TabIndex = 5
        Me.WebBrowser1.Url = New System.Uri("http://www.hotelpanel.example/paneldemo", System.UriKind.Absolute)
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.Controls.Add(Me.pnluyari)
        Me.Controls.Add(Me.pnlheader)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.Text = "TORRELIO Hotel Management Systems"
        Me.pnluyari.ResumeLayout(False)
        Me.pnluyari.PerformLayout()
        Me.pnlheader.ResumeLayout(False)
        Me.pnlheader.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lblzaman As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents pnluyari As System.Windows.Forms.Panel
    Friend WithEvents lnklink As System.Windows.Forms.LinkLabel
    Friend WithEvents btnwebsitesi As System.Windows.Forms.Button
    Friend WithEvents btniletisim As System.Windows.Forms.Button
    Friend WithEvents btntamsurum As System.Windows.Forms.Button
    Friend WithEvents pnlheader As System.Windows.Forms.Panel
    Friend WithEvents btnanamenu As System.Windows.Forms.Button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser

End Class
