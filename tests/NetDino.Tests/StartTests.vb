''' <summary>
''' Drives SplashScreen1, the start screen. Shown without a key, it asks for one and creates the
''' folder again. Wrong or expired keys are refused with messages that show briefly in TextBox1,
''' which Texte captures. The demo button fetches data, closes the start screen and opens Form1.
''' </summary>
Public Class StartTests
    Inherits Ablauf

    ' Collects every text that the start screen's key box shows during a click.
    Private Function Texte(ByVal start As SplashScreen1) As List(Of String)
        Dim liste As New List(Of String)
        ' Each change is recorded because a message is replaced before the click returns; the
        ' expired case ends on a different text than the message.
        AddHandler start.TextBox1.TextChanged, Sub() liste.Add(start.TextBox1.Text)
        Return liste
    End Function

    <Fact>
    Public Sub StartWithoutKeyAsksForOne()
        IO.Directory.Delete(Ordner, True)
        Dim start As SplashScreen1 = Forms.SplashScreen1
        start.Show()
        Assert.True(IO.Directory.Exists(Ordner))
        Assert.Equal("License key enter:", start.Label3.Text)
        Assert.True(start.TextBox1.Enabled)
        Assert.True(start.Button1.Visible And start.Button1.Enabled)
        Assert.Equal("OK", start.Button1.Text)
        Assert.True(start.Button2.Visible)
        Assert.True(start.Button3.Visible)
        Assert.True(start.LinkLabel1.Visible)
    End Sub

    <Fact>
    Public Sub WrongKeyIsRefused()
        Dim start As SplashScreen1 = Forms.SplashScreen1
        start.Show()
        Dim gezeigt As List(Of String) = Texte(start)

        ' A click on an empty box shows no message.
        start.Button1.PerformClick()
        Assert.Empty(gezeigt)

        start.TextBox1.Text = "12345"
        start.Button1.PerformClick()
        Assert.Contains("NO correct license key !!!", gezeigt)
        ' After a refusal, liccode is 1 and the box is cleared for a new try.
        Assert.Equal(1L, Settings.liccode)
        Assert.Equal("", start.TextBox1.Text)
        Assert.True(start.Button1.Enabled And start.Button3.Visible)
    End Sub

    <Fact>
    Public Sub ExpiredTimeLimitedKeyIsRefused()
        Dim start As SplashScreen1 = Forms.SplashScreen1
        start.Show()
        Dim gezeigt As List(Of String) = Texte(start)
        start.TextBox1.Text = "1579562142"
        start.Button1.PerformClick()
        Assert.Contains("License key run off !", gezeigt)
        Assert.Equal("NEW license key input !", start.TextBox1.Text)
        ' Label4 shows the expiry month of the time-limited key.
        Assert.Equal("Time-limited Lizens: 200801", start.Label4.Text)
        Assert.Equal(1L, Settings.liccode)
    End Sub

    ' Needs the data server stand-in, reached through http_proxy.
    <Fact>
    Public Sub DemoFetchesTheDataAndOpensTheBrowser()
        Dim start As SplashScreen1 = Forms.SplashScreen1
        start.Show()
        start.Button3.PerformClick()
        Assert.True(start.IsDisposed)
        Assert.True(Forms.Form1.Visible)
        ' datum becomes the current year and month as a yyyyMM number, taken from the dat element
        ' that the data server sends. The file netdino.bmc is written into the folder.
        Assert.Equal(CLng(Now.ToString("yyyyMM")), Settings.datum)
        Assert.True(Settings.dm)
        Assert.True(IO.File.Exists(IO.Path.Combine(Ordner, "netdino.bmc")))
    End Sub

End Class
