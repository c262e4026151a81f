Imports System.Drawing
Imports System.Windows.Forms
Imports Xunit

' Form1 is shown as the program shows it, under Xvfb; its controls are found by name.
Public Class Form1Tests

    Private Shared Function Find(ByVal form As Form, ByVal name As String) As Control
        ' Searches nested controls too, and takes the first match; a missing name throws here, so
        ' a renamed control fails at this lookup.
        Return form.Controls.Find(name, True)(0)
    End Function

    <Fact()> _
    Public Sub LoadLaysOutTheFormAndFillsTheClock()
        Using form As New Form1
            form.Show()
            Dim browser As Control = Find(form, "WebBrowser1")
            Dim uyari As Control = Find(form, "pnluyari")
            Dim zaman As Control = Find(form, "lblzaman")
            ' Load's layout, then the same once the window grows after Load, as a later maximize makes it.
            For Each grow As Integer In New Integer() {0, 200}
                ' A grow of 0 checks the layout left by Load; 200 checks it again after a resize,
                ' so the layout must follow later size changes.
                form.Size = New Size(form.Width + grow, form.Height + grow)
                Assert.Equal(New Size(form.Width, form.Height - 45), browser.Size)
                Assert.Equal(form.Width, Find(form, "pnlheader").Width)
                Assert.Equal(New Point(CInt(form.Width / 2 - uyari.Width / 2), form.Height - 140), uyari.Location)
                ' The clock keeps a fixed offset from the right edge: an 800-wide form puts it at
                ' x 620.
                Assert.Equal(New Point(form.Width - 180, 20), zaman.Location)
            Next
            ' The text is parsed in the current culture and must lie within two seconds before
            ' now.
            Assert.InRange(Now - Date.Parse(zaman.Text), TimeSpan.Zero, TimeSpan.FromSeconds(2))
            For Each name As String In New String() {"btnanamenu", "btntamsurum", "btniletisim", "btnwebsitesi", "pnlheader"}
                Assert.NotNull(Find(form, name).BackgroundImage)
            Next
        End Using
    End Sub

    <Fact()> _
    Public Sub TimerAdvancesTheClock()
        Using form As New Form1
            form.Show()
            Dim zaman As Control = Find(form, "lblzaman")
            Dim first As Date = Date.Parse(zaman.Text)
            Dim deadline As Date = Now.AddSeconds(3)
            ' Polls for up to three seconds and stops once the shown time moves past the first
            ' reading.
            While Date.Parse(zaman.Text) <= first AndAlso Now < deadline
                ' The test holds the UI thread, so pumping messages here is what lets the form's
                ' timer ticks run.
                Application.DoEvents()
                Threading.Thread.Sleep(50)
            End While
            Assert.True(Date.Parse(zaman.Text) > first, "lblzaman still shows " & zaman.Text)
        End Using
    End Sub
End Class
