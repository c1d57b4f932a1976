''' <summary>
''' Opens Dialog1 through Form1's config button and checks what the config changes. Konfig types a
''' password and clicks Button4 to unlock. The tests then check locking after a wrong password, the
''' time limit driving Form1's Timer1, password change, editing the word list, OK against Cancel,
''' and deleting the protocol file. Ablauf resets the settings for each test, so the default
''' password unlocks.
''' </summary>
Public Class Dialog1Tests
    Inherits Ablauf

    ' Opens the config from Form1's config button, unlocked with the password when one is given.
    Private Function Konfig(Optional ByVal passwort As String = "netdino") As Dialog1
        ' Form1 must be shown first so its Load runs and its config button can take PerformClick.
        Forms.Form1.Show()
        Forms.Form1.config.PerformClick()
        ' config_Click shows the default instance, so Forms.Dialog1 is that same open dialog.
        Dim dialog As Dialog1 = Forms.Dialog1
        dialog.TextBox1.Text = passwort
        dialog.Button4.PerformClick()
        Return dialog
    End Function

    <Fact>
    Public Sub PasswordUnlocksTheControls()
        ' A wrong password leaves Form1 disabled, clears the box and keeps the editing controls
        ' locked.
        Dim dialog As Dialog1 = Konfig("wrong")
        Assert.False(Forms.Form1.Enabled)
        Assert.Equal("", dialog.TextBox1.Text)
        Assert.False(dialog.timelimit.Enabled)
        Assert.False(dialog.cat1.Enabled)
        Assert.False(dialog.Button1.Enabled)

        dialog.TextBox1.Text = "netdino"
        dialog.Button4.PerformClick()
        Assert.True(dialog.timelimit.Enabled)
        Assert.True(dialog.cat1.Enabled)
        Assert.True(dialog.Button1.Enabled)
        ' After unlocking, the password box is disabled. Button6 and Button7 stay off because the
        ' fixture leaves no protocol file; compare ProtocolFileIsDeleted.
        Assert.False(dialog.TextBox1.Enabled)
        Assert.False(dialog.Button6.Enabled Or dialog.Button7.Enabled)
    End Sub

    <Fact>
    Public Sub TimeLimitStartsAndStopsTheTimer()
        Dim dialog As Dialog1 = Konfig()
        Dim haupt As Form1 = Forms.Form1
        ' 120 is not kept: the box shows 15 and the interval is 15 × 60000 = 900000 ms, also
        ' stored in timel1 in milliseconds.
        dialog.timelimit.Text = "120"
        dialog.Button2.PerformClick()
        Assert.Equal("15", dialog.timelimit.Text)
        Assert.True(haupt.Timer1.Enabled)
        Assert.Equal(900000, haupt.Timer1.Interval)
        Assert.Equal(900000L, Settings.timel1)
        Assert.True(haupt.timeon.Visible)
        Assert.False(haupt.timeoff.Visible)
        Assert.Equal("STOP", dialog.Button2.Text)

        ' A second click on the STOP button stops the timer and swaps timeon for timeoff.
        dialog.Button2.PerformClick()
        Assert.False(haupt.Timer1.Enabled)
        Assert.True(haupt.timeoff.Visible)
        Assert.False(haupt.timeon.Visible)

        dialog.timelimit.Text = "2"
        dialog.Button2.PerformClick()
        ' 2 minutes gives 2 × 60000 = 120000 ms.
        Assert.Equal(120000, haupt.Timer1.Interval)
    End Sub

    <Fact>
    Public Sub PasswordChangeNeedsTwoEqualEntries()
        Dim dialog As Dialog1 = Konfig()
        dialog.TextBox2.Text = "dino1"
        dialog.TextBox3.Text = "dino2"
        ' Unequal entries show Label6 and leave the stored password as it was.
        dialog.Button3.PerformClick()
        Assert.True(dialog.Label6.Visible)
        Assert.Equal("netdino", Settings.ndpassword)

        ' Clicking again with whatever the boxes now hold still fails.
        dialog.Button3.PerformClick()
        Assert.True(dialog.Label6.Visible)
        Assert.Equal("netdino", Settings.ndpassword)

        dialog.TextBox2.Text = "dino1"
        dialog.TextBox3.Text = "dino1"
        dialog.Button3.PerformClick()
        ' After a matching pair, the stored value no longer contains the plain text, and Label3
        ' confirms the change.
        Assert.DoesNotContain("dino1", Settings.ndpassword)
        Assert.True(dialog.Label3.Visible)
        Assert.False(dialog.Label6.Visible)
        Assert.Equal("Password changed !", dialog.Label3.Text)

        ' After OK, the old password no longer unlocks. Cancel closes that dialog before the new
        ' password is tried.
        dialog.OK_Button.PerformClick()
        Assert.False(Konfig("netdino").Button1.Enabled)
        Forms.Dialog1.Cancel_Button.PerformClick()
        Assert.True(Konfig("dino1").Button1.Enabled)
    End Sub

    <Fact>
    Public Sub BadWordsAreAddedAndDeleted()
        Dim dialog As Dialog1 = Konfig()
        ' Deleting index 0 four times leaves one of the five words in the list.
        For i As Integer = 1 To 4
            dialog.ListBox1.SelectedIndex = 0
            dialog.Button5.PerformClick()
        Next
        dialog.TextBox4.Text = "monster"
        dialog.Button1.PerformClick()
        Assert.Equal("", dialog.TextBox4.Text)
        dialog.OK_Button.PerformClick()
        ' After OK, the added word sits in bw1, the remaining word in bw2, and the other slots are
        ' emptied.
        Assert.Equal("monster", Settings.bw1)
        Assert.Equal("word5", Settings.bw2)
        Assert.Equal("", Settings.bw3)
        Assert.Equal("", Settings.bw4)
        Assert.Equal("", Settings.bw5)
    End Sub

    <Fact>
    Public Sub OkAppliesTheSettingsAndCancelKeepsThem()
        Dim dialog As Dialog1 = Konfig()
        Dim haupt As Form1 = Forms.Form1
        ' OK disposes the dialog and enables Form1 again, applying the changes at once: cat2 off
        ' disables lernen and r2, and RadioButton4 turns printing on.
        dialog.cat2.Checked = False
        dialog.RadioButton4.Checked = True
        dialog.timelimit.Text = "0"
        dialog.OK_Button.PerformClick()
        Assert.True(dialog.IsDisposed)
        Assert.True(haupt.Enabled)
        Assert.False(haupt.lernen.Enabled)
        Assert.True(haupt.abenteuer.Enabled)
        Assert.True(haupt.print1.Visible)
        Assert.False(haupt.print0.Visible)
        Assert.False(Settings.r2)
        Assert.True(Settings.printing)
        ' A time limit of 0 ends up as 900000 ms, the same 15 minutes as an entry of 120.
        Assert.Equal(900000L, Settings.timel1)

        dialog = Konfig()
        dialog.cat1.Checked = False
        dialog.RadioButton3.Checked = True
        ' Cancel also enables Form1 again but discards the edits, so cat1 and printing keep their
        ' values.
        dialog.Cancel_Button.PerformClick()
        Assert.True(haupt.Enabled)
        Assert.True(haupt.abenteuer.Enabled)
        Assert.True(Settings.r1)
        Assert.True(Settings.printing)
    End Sub

    <Fact>
    Public Sub ProtocolFileIsDeleted()
        Dim protokoll As String = IO.Path.Combine(Ordner, "protocol.txt")
        ' The file exists before the dialog opens, so the unlock step enables Button6.
        IO.File.WriteAllText(protokoll, "12/15/2026 10:00:00 http://www.example.org/" & vbCrLf)
        Dim dialog As Dialog1 = Konfig()
        Assert.True(dialog.Button6.Enabled)
        ' Button7 deletes the file and then disables both protocol buttons.
        dialog.Button7.PerformClick()
        Assert.False(IO.File.Exists(protokoll))
        Assert.False(dialog.Button6.Enabled)
        Assert.False(dialog.Button7.Enabled)
    End Sub

End Class
