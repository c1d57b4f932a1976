''' <summary>
''' Checks Form1 against the settings. Geoeffnet imitates a navigation by invoking the private
''' Navigating handler through Rufe, so no page is really loaded, and it reports whether the handler
''' let the address through. The tests cover load, both lock modes, filtering addresses and page
''' text, mailto blocking and the protocol file.
''' </summary>
Public Class Form1Tests
    Inherits Ablauf

    ' Opens an address in Form1's browser as its engine would: the Navigating event first.
    Private Function Geoeffnet(ByVal haupt As Form1, ByVal adresse As String) As Boolean
        ' The second argument is the target frame name, left empty.
        Dim e As New WebBrowserNavigatingEventArgs(New Uri(adresse), "")
        Rufe(haupt, "WebBrowser1_Navigating", e)
        Return Not e.Cancel
    End Function

    <Fact>
    Public Sub LoadFollowsTheSettings()
        ' The settings are changed before Forms.Form1 first creates the form, so Load, which runs
        ' on Show, reads them.
        Settings.r2 = False
        Settings.printing = True
        Settings.sprachstart = "Deutsch"
        Dim haupt As Form1 = Forms.Form1
        haupt.Show()
        Assert.True(haupt.abenteuer.Enabled)
        Assert.False(haupt.lernen.Enabled)
        Assert.True(haupt.print1.Visible)
        Assert.False(haupt.print0.Visible)
        Assert.Equal("Deutsch", haupt.sprachwahl.Text)
        Assert.True(haupt.timeoff.Visible)
        Assert.False(haupt.timeon.Visible)

        ' Setting SelectedItem raises SelectedIndexChanged, which writes sprachstart.
        haupt.sprachwahl.SelectedItem = "English"
        Assert.Equal("English", Settings.sprachstart)
    End Sub

    <Fact>
    Public Sub TimeLimitReachedLocksInTimeoutMode()
        Dim haupt As Form1 = Forms.Form1
        haupt.Show()
        ' A 1 ms interval and pumping messages let the timer tick. The 5-second cap ends the loop
        ' if it never does.
        haupt.Timer1.Interval = 1
        haupt.Timer1.Enabled = True
        Dim ende As Date = Now.AddSeconds(5)
        Do While haupt.Timer1.Enabled And Now < ende
            Application.DoEvents()
        Loop
        Assert.False(haupt.Timer1.Enabled)
        Assert.False(haupt.Enabled)
        Assert.True(Forms.timeout.Visible)
        ' Label1 shows in timeout mode and is hidden in exit mode.
        Assert.True(Forms.timeout.Label1.Visible)
    End Sub

    <Fact>
    Public Sub ExitButtonLocksInExitMode()
        Dim haupt As Form1 = Forms.Form1
        haupt.Show()
        haupt.beenden.PerformClick()
        Assert.True(Settings.exito)
        Assert.False(haupt.Enabled)
        Assert.True(Forms.timeout.Visible)
        Assert.False(Forms.timeout.Label1.Visible)
        Assert.Equal("NetDino - EXIT / beenden", Forms.timeout.Text)
    End Sub

    <Fact>
    Public Sub BadWordInTheAddressIsNotOpened()
        Dim haupt As Form1 = Forms.Form1
        ' Matching ignores case, so the upper-case word is refused. After all slots are emptied,
        ' the same word opens; with badwords off, even a listed word opens.
        Assert.False(Geoeffnet(haupt, "http://www.example.org/WORD3.html"))
        Assert.True(Geoeffnet(haupt, "http://www.example.org/good.html"))

        Settings.bw1 = ""
        Settings.bw2 = ""
        Settings.bw3 = ""
        Settings.bw4 = ""
        Settings.bw5 = ""
        Assert.True(Geoeffnet(haupt, "http://www.example.org/word3.html"))

        Settings.bw5 = "dino"
        Settings.badwords = False
        Assert.True(Geoeffnet(haupt, "http://www.example.org/dino.html"))
    End Sub

    <Fact>
    Public Sub BadWordInThePageTextOnlyWithSearchSite()
        Dim haupt As Form1 = Forms.Form1
        ' SeiteGesperrt is Friend, so the test calls it with text directly; searchhtml is on by
        ' default.
        Assert.True(haupt.SeiteGesperrt("<p>a Word2 here</p>"))
        Assert.False(haupt.SeiteGesperrt("<p>nothing here</p>"))
        Settings.searchhtml = False
        Assert.False(haupt.SeiteGesperrt("<p>a Word2 here</p>"))
    End Sub

    <Fact>
    Public Sub MailtoLinksAreBlocked()
        Dim haupt As Form1 = Forms.Form1
        Assert.False(Geoeffnet(haupt, "mailto:kid@example.org"))
        Settings.mailtosperr = False
        Assert.True(Geoeffnet(haupt, "mailto:kid@example.org"))
    End Sub

    <Fact>
    Public Sub ProtocolListsTheOpenedAddresses()
        Dim haupt As Form1 = Forms.Form1
        Dim protokoll As String = IO.Path.Combine(Ordner, "protocol.txt")
        ' With proto off, no file is written.
        Geoeffnet(haupt, "http://www.example.org/first.html")
        Assert.False(IO.File.Exists(protokoll))

        Settings.proto = True
        Geoeffnet(haupt, "http://www.example.org/second.html")
        ' The blocked address is cancelled before logging, so only the allowed one gives a line,
        ' and its text before the last space parses as a date.
        Geoeffnet(haupt, "http://www.example.org/word1.html")
        Dim zeilen As String() = IO.File.ReadAllLines(protokoll)
        Assert.Single(zeilen)
        Assert.EndsWith(" http://www.example.org/second.html", zeilen(0))
        Assert.True(IsDate(zeilen(0).Substring(0, zeilen(0).LastIndexOf(" "c))))
    End Sub

End Class
