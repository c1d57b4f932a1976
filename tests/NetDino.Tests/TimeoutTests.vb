''' <summary>
''' Puts Form1 into one of the two lock modes and drives timeout's four link labels through Rufe.
''' ZeitUm invokes Timer1_Tick directly for timeout mode. Beenden clicks the exit button with the
''' timer running for exit mode, so a test can check that continuing stops the timer.
''' </summary>
Public Class TimeoutTests
    Inherits Ablauf

    Private Function ZeitUm() As timeout
        Forms.Form1.Show()
        Rufe(Forms.Form1, "Timer1_Tick", EventArgs.Empty)
        Return Forms.timeout
    End Function

    Private Function Beenden() As timeout
        Forms.Form1.Show()
        Forms.Form1.Timer1.Enabled = True
        Forms.Form1.beenden.PerformClick()
        Return Forms.timeout
    End Function

    Private Sub Link(ByVal sperre As timeout, ByVal name As String)
        ' A LinkLabelLinkClickedEventArgs with no link is enough to raise the handlers.
        Rufe(sperre, name & "_LinkClicked", New LinkLabelLinkClickedEventArgs(Nothing))
    End Sub

    <Fact>
    Public Sub WrongPasswordClearsTheBoxAndChangesNothing()
        Dim sperre As timeout = ZeitUm()
        ' With a wrong password, every link clears pww and leaves both forms as they were.
        For Each name As String In New String() {"LinkLabel1", "LinkLabel2", "LinkLabel3", "LinkLabel4"}
            sperre.pww.Text = "wrong"
            Link(sperre, name)
            Assert.Equal("", sperre.pww.Text)
            Assert.True(sperre.Visible)
            Assert.False(Forms.Form1.Enabled)
            Assert.True(Forms.Form1.Visible)
        Next
    End Sub

    <Fact>
    Public Sub ExitModeContinuesWithoutPassword()
        Dim sperre As timeout = Beenden()
        ' In exit mode, LinkLabel1 leaves the lock open. LinkLabel2 continues without a password,
        ' enabling Form1, stopping its timer and resetting exito.
        Link(sperre, "LinkLabel1")
        Assert.True(sperre.Visible)
        Assert.True(Forms.Form1.Visible)

        Link(sperre, "LinkLabel2")
        Assert.True(sperre.IsDisposed)
        Assert.True(Forms.Form1.Enabled)
        Assert.False(Forms.Form1.Timer1.Enabled)
        Assert.True(Forms.Form1.timeoff.Visible)
        Assert.False(Settings.exito)
    End Sub

    <Fact>
    Public Sub TimeoutModeEndsWithThePassword()
        Dim haupt As Form1 = Forms.Form1
        Dim sperre As timeout = ZeitUm()
        sperre.pww.Text = "netdino"
        ' With the right password, LinkLabel3 disposes both Form1 and timeout.
        Link(sperre, "LinkLabel3")
        Assert.True(haupt.IsDisposed)
        Assert.True(sperre.IsDisposed)
    End Sub

    <Fact>
    Public Sub TimeoutModeContinuesWithThePassword()
        Dim sperre As timeout = ZeitUm()
        sperre.pww.Text = "netdino"
        ' LinkLabel4 with the password closes the lock and enables Form1 with its timer stopped.
        Link(sperre, "LinkLabel4")
        Assert.True(sperre.IsDisposed)
        Assert.True(Forms.Form1.Enabled)
        Assert.False(Forms.Form1.Timer1.Enabled)
    End Sub

    <Fact>
    Public Sub ChangedPasswordContinuesAndHidesTheNotes()
        ' A hashed password is stored first. Then Label3 stays hidden, and the plain text still
        ' matches through Kennwort.Passt's hash check.
        Settings.ndpassword = Global.NetDino.Kennwort.Verschluesselt("dino1")
        Dim sperre As timeout = ZeitUm()
        Assert.False(sperre.Label3.Visible)
        sperre.pww.Text = "dino1"
        Link(sperre, "LinkLabel4")
        Assert.True(sperre.IsDisposed)
    End Sub

End Class
