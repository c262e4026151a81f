''' <summary>
''' A maximized window hosts a web browser with a header panel, a bottom panel and a clock label,
''' whose positions are computed from the form's size and then kept by anchors. Each button and the
''' link label sends the browser to a fixed address, and a timer keeps the clock text current.
''' </summary>
Public Class Form1
   
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The maximize may only be applied once the form is shown, after Load: the layout below is
        ' computed from the current size, and the anchors keep it when the window's size changes.
        Me.WindowState = FormWindowState.Maximized
        WebBrowser1.Width = Me.Width
        WebBrowser1.Height = Me.Height - 45 
        WebBrowser1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        ' The panel is centred horizontally and placed 140 pixels above the bottom edge; for
        ' example, a 1000-wide form and a 200-wide panel give x = 500 - 100 = 400.
        pnluyari.Location = New Point(Me.Width / 2 - pnluyari.Width / 2, Me.Height - 140)
        pnluyari.Anchor = AnchorStyles.Bottom
        pnlheader.Width = Me.Width
        pnlheader.Anchor = AnchorStyles.Top Or AnchorStyles.Left Or AnchorStyles.Right
        ' The time is filled in here so the label shows it before the timer's first tick.
        lblzaman.Text = Now().ToString
        lblzaman.Location = New Point(Me.Width - 180, 20)
        lblzaman.Anchor = AnchorStyles.Top Or AnchorStyles.Right
    End Sub

    Private Sub btnanamenu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnanamenu.Click
        WebBrowser1.Navigate("http://www.hotelpanel.example/paneldemo")
    End Sub

    Private Sub btntamsurum_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btntamsurum.Click
        WebBrowser1.Navigate("http://www.hotelpanel.example/iletisimformu.php?fislem=demo")
    End Sub

    Private Sub btniletisim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btniletisim.Click
        WebBrowser1.Navigate("http://www.hotelpanel.example/iletisimformu.php")
    End Sub

    Private Sub btnwebsitesi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnwebsitesi.Click
        WebBrowser1.Navigate("http://www.hotelpanel.example")
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The text uses the current culture's default date and time format.
        lblzaman.Text = Now().ToString
    End Sub

    Private Sub lnklink_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lnklink.LinkClicked
        ' This opens the same address as the btntamsurum button.
        WebBrowser1.Navigate("http://www.hotelpanel.example/iletisimformu.php?fislem=demo")
    End Sub
End Class
