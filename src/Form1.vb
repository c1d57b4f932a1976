''' <summary>
''' Runs a browser window whose navigation the saved settings control. On load, the settings decide
''' which category buttons work, which print button shows, whether the context menu appears and the
''' language, and then the start address opens. Every navigation passes WebBrowser1_Navigating,
''' which cancels mailto links and addresses containing a listed word, and otherwise may append the
''' address to a protocol file. After a page loads, SeiteGesperrt can send the browser back. The
''' config, exit and timer paths disable this form and show Dialog1 or timeout, leaving those to
''' enable it again, with My.Settings.exito telling timeout which mode it is in.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        abenteuer.Enabled = My.Settings.r1
        lernen.Enabled = My.Settings.r2
        spiele.Enabled = My.Settings.r3
        fanseite.Enabled = My.Settings.r4
        umwelt.Enabled = My.Settings.r5

        ' Only one of print0 and print1 is visible and enabled at a time, chosen by the printing
        ' setting.
        print0.Visible = Not My.Settings.printing
        print0.Enabled = Not My.Settings.printing
        print1.Visible = My.Settings.printing
        print1.Enabled = My.Settings.printing

        WebBrowser1.IsWebBrowserContextMenuEnabled = My.Settings.rechtemaus
        sprachwahl.Text = My.Settings.sprachstart

        WebBrowser1.Navigate(My.Settings.startadi)

    End Sub

    Private Sub home_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles home.Click
        WebBrowser1.Navigate(My.Settings.startadi)
    End Sub

    Private Sub Kategorie_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles abenteuer.Click, lernen.Click, spiele.Click, fanseite.Click, umwelt.Click
        ' The clicked control's Name is read late-bound and becomes the last path segment, so
        ' renaming a category button changes the address it opens.
        WebBrowser1.Navigate("http://www.kidsweb.example/" & sender.Name)
    End Sub

    Private Sub print0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print0.Click
        ' print0 is the button shown while printing is off, so clicking it plays a sound and does
        ' not print.
        My.Computer.Audio.Play("n.w1w")
    End Sub

    Private Sub print1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles print1.Click
        WebBrowser1.ShowPrintDialog()
    End Sub

    Private Sub sprachwahl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles sprachwahl.SelectedIndexChanged
        ' The choice goes straight into the settings object; it lasts past this run only if the
        ' settings are saved.
        My.Settings.sprachstart = sprachwahl.Text
    End Sub

    Private Sub config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles config.Click
        ' Disabling this form before the modeless Dialog1 appears keeps the browser and buttons
        ' out of reach while the config is open.
        Me.Enabled = False
        Dialog1.Show()
    End Sub

    Private Sub beenden_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles beenden.Click
        ' exito set opens the lock dialog in exit mode.
        My.Settings.exito = True
        Me.Enabled = False
        timeout.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Turning the timer off first makes it fire once per limit; exito False opens timeout in
        ' time-limit mode, which the tests show needs the password.
        Timer1.Enabled = False
        My.Settings.exito = False
        Me.Enabled = False
        timeout.Show()
    End Sub

    Private Sub WebBrowser1_Navigating(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserNavigatingEventArgs) Handles WebBrowser1.Navigating

        ' And does not short-circuit, so the scheme is compared even when blocking is off; only
        ' both together cancel.
        If My.Settings.mailtosperr And e.Url.Scheme = Uri.UriSchemeMailto Then
            e.Cancel = True
            Exit Sub
        End If

        ' BoesesWort runs on every navigation because And evaluates both sides; the address is
        ' refused only when the badwords setting is also on.
        If My.Settings.badwords And BoesesWort(e.Url.ToString) Then
            My.Computer.Audio.Play("e.w1w")
            e.Cancel = True
            Exit Sub
        End If

        ' Logging comes after both filters return, so a cancelled address is never written. Each
        ' line is appended as Now's default text, a space and the URL. This code does not create
        ' the folder.
        If My.Settings.proto Then
            My.Computer.FileSystem.WriteAllText(FileIO.SpecialDirectories.MyDocuments & "\NetDino\protocol.txt", Now & " " & e.Url.ToString & vbCrLf, True)
        End If

    End Sub

    Private Sub WebBrowser1_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles WebBrowser1.DocumentCompleted
        ' DocumentText is the page source, so words inside tags and attributes count too.
        If SeiteGesperrt(WebBrowser1.DocumentText) Then
            My.Computer.Audio.Play("e.w1w")
            WebBrowser1.GoBack()
        End If
    End Sub

    ' With "also search site" on, a loaded page whose text holds a bad word is left.
    Friend Function SeiteGesperrt(ByVal seitentext As String) As Boolean
        ' And binds tighter than AndAlso, so this reads (badwords And searchhtml) AndAlso
        ' BoesesWort: the text is scanned only when both settings are on.
        Return My.Settings.badwords And My.Settings.searchhtml AndAlso BoesesWort(seitentext)
    End Function

    Private Function BoesesWort(ByVal text As String) As Boolean
        For Each wort As String In New String() {My.Settings.bw1, My.Settings.bw2, My.Settings.bw3, My.Settings.bw4, My.Settings.bw5}
            ' Empty slots are skipped so a cleared slot never matches. CompareMethod.Text ignores
            ' case: a slot "dino" matches ".../DINO.html".
            If wort <> "" AndAlso InStr(text, wort, CompareMethod.Text) > 0 Then Return True
        Next
        Return False
    End Function

End Class
