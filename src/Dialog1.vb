''' <summary>
''' A password-locked settings dialog that copies stored options from My.Settings into its controls
''' and writes them back when OK is pressed. Load sets the captions, fills each control from its
''' setting and disables the editable ones. Button4 checks the password and enables them again.
''' OK_Button copies each control back to its setting and also changes the matching controls on
''' Form1. Several handlers act on Form1 directly: they start or stop Form1.Timer1, switch its
''' category and print controls, and re-enable and show Form1 on close. The protocol file under My
''' Documents is used by the unlock step and by the view and delete buttons, and each of them checks
''' that the file exists before touching it.
''' </summary>
Public Class Dialog1

    ''' <summary>
    ''' Writes every control back to My.Settings and mirrors the category and printing choices onto
    ''' Form1 before closing. It reads the controls even if they were never unlocked, so confirming
    ''' a locked dialog rewrites each setting with the value Load put into it.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click


        ' Val returns 0 for text that does not start with a number, so empty or non-numeric input
        ' falls below 1 and is reset. For example, "abc" gives 0 and becomes 15, "120" gives 120
        ' and becomes 15, while "2.5" passes unchanged.
        If Val(timelimit.Text) < 1 Or Val(timelimit.Text) > 99 Then

            timelimit.Text = 15


        End If
        ' The limit is stored in milliseconds, the unit Timer.Interval uses, so 15 minutes gives
        ' 15 × 60000 = 900000. Load divides by 60000 to show minutes again.
        My.Settings.timel1 = (Val(timelimit.Text) * 60000)

        Me.DialogResult = Windows.Forms.DialogResult.OK

        My.Settings.savelevel = TrackBar1.Value


        ' The list is written into the five fixed slots bw1 to bw5 in list order. Unused slots are
        ' cleared so that words removed with Button5 do not survive. Button1 stops the list at
        ' five items, so the five count cases cover every list this dialog can build.
        If ListBox1.Items.Count = 0 Then
            My.Settings.bw1 = ""
            My.Settings.bw2 = ""
            My.Settings.bw3 = ""
            My.Settings.bw4 = ""
            My.Settings.bw5 = ""
        End If

        If ListBox1.Items.Count = 1 Then


            My.Settings.bw1 = ListBox1.Items.Item(0)
            My.Settings.bw2 = ""
            My.Settings.bw3 = ""
            My.Settings.bw4 = ""
            My.Settings.bw5 = ""
        End If


        If ListBox1.Items.Count = 2 Then

            My.Settings.bw1 = ListBox1.Items.Item(0)
            My.Settings.bw2 = ListBox1.Items.Item(1)
            My.Settings.bw3 = ""
            My.Settings.bw4 = ""
            My.Settings.bw5 = ""
        End If

        If ListBox1.Items.Count = 3 Then
            My.Settings.bw1 = ListBox1.Items.Item(0)
            My.Settings.bw2 = ListBox1.Items.Item(1)
            My.Settings.bw3 = ListBox1.Items.Item(2)
            My.Settings.bw4 = ""
            My.Settings.bw5 = ""
        End If

        If ListBox1.Items.Count = 4 Then
            My.Settings.bw1 = ListBox1.Items.Item(0)
            My.Settings.bw2 = ListBox1.Items.Item(1)
            My.Settings.bw3 = ListBox1.Items.Item(2)
            My.Settings.bw4 = ListBox1.Items.Item(3)
            My.Settings.bw5 = ""
        End If

        If ListBox1.Items.Count = 5 Then
            My.Settings.bw1 = ListBox1.Items.Item(0)
            My.Settings.bw2 = ListBox1.Items.Item(1)
            My.Settings.bw3 = ListBox1.Items.Item(2)
            My.Settings.bw4 = ListBox1.Items.Item(3)
            My.Settings.bw5 = ListBox1.Items.Item(4)
        End If

        ' Restores the locked-state pair of picture boxes that Button4 swaps on a successful
        ' unlock.
        PictureBox6.Enabled = True

        PictureBox4.Enabled = False
        My.Settings.startadi = sadresse.Text



        ' Each category check box sets its r setting and enables or disables the matching control
        ' on Form1: cat1 goes with abenteuer, cat2 with lernen, cat3 with spiele, cat4 with
        ' fanseite and cat5 with umwelt.
        If cat1.Checked = True Then


            My.Settings.r1 = True
            Form1.abenteuer.Enabled = True


        Else

            My.Settings.r1 = False
            Form1.abenteuer.Enabled = False

        End If


        If cat2.Checked = True Then


            My.Settings.r2 = True
            Form1.lernen.Enabled = True

        Else

            My.Settings.r2 = False
            Form1.lernen.Enabled = False

        End If


        If cat3.Checked = True Then

            My.Settings.r3 = True
            Form1.spiele.Enabled = True

        Else

            My.Settings.r3 = False
            Form1.spiele.Enabled = False

        End If

        If cat4.Checked = True Then


            My.Settings.r4 = True

            Form1.fanseite.Enabled = True

        Else

            My.Settings.r4 = False

            Form1.fanseite.Enabled = False

        End If


        If cat5.Checked = True Then

            My.Settings.r5 = True

            Form1.umwelt.Enabled = True

        Else

            My.Settings.r5 = False

            Form1.umwelt.Enabled = False

        End If


        If searchh.Checked = True Then


            My.Settings.searchhtml = True


        Else

            My.Settings.searchhtml = False

        End If



        ' Only the first button of each of these pairs is read. The setting depends solely on
        ' whether that button is checked: RadioButton9 decides reden and RadioButton11 decides
        ' proto.
        If RadioButton9.Checked = False Then

            My.Settings.reden = False

        Else

            My.Settings.reden = True

        End If



        If RadioButton11.Checked = False Then

            My.Settings.proto = False

        Else

            My.Settings.proto = True

        End If

        If CheckBox1.Checked = True Then

            My.Settings.webxxx = True
        Else

            My.Settings.webxxx = False

        End If

        If CheckBox2.Checked = True Then

            My.Settings.mailxxx = True
        Else

            My.Settings.mailxxx = False

        End If


        ' tasten is written only when one of its two buttons is checked. If neither is checked,
        ' the stored value is left as it was.
        If RadioButton13.Checked = True Then

            My.Settings.tasten = True

        End If


        If RadioButton14.Checked = True Then


            My.Settings.tasten = False

        End If


        ' In this pair the first button means off. RadioButton5 checked stores badwords False,
        ' which matches Load checking RadioButton5 when badwords is False. The same holds for
        ' RadioButton7 and mailtosperr below.
        If RadioButton5.Checked = True Then

            My.Settings.badwords = False

        Else

            My.Settings.badwords = True
        End If

        If RadioButton7.Checked = True Then

            My.Settings.mailtosperr = False

        Else

            My.Settings.mailtosperr = True

        End If


        If searchh.Checked = True Then


            My.Settings.searchhtml = True


        Else

            My.Settings.searchhtml = False

        End If


        ' With printing off (RadioButton3), Form1.print0 is shown and enabled and print1 is
        ' hidden. Otherwise the reverse happens, so exactly one of the two Form1 controls is
        ' visible after OK.
        If RadioButton3.Checked = True Then

            My.Settings.printing = False
            Form1.print0.Visible = True
            Form1.print0.Enabled = True
            Form1.print1.Enabled = False
            Form1.print1.Visible = False
        End If

        If RadioButton3.Checked = False Then

            My.Settings.printing = True
            Form1.print0.Visible = False
            Form1.print0.Enabled = False
            Form1.print1.Enabled = True
            Form1.print1.Visible = True

        End If

        ' RadioButton1 checked stores rechtemaus False; any other state stores True.
        If RadioButton1.Checked = True Then

            My.Settings.rechtemaus = False
        Else
            My.Settings.rechtemaus = True



        End If


        ' Form1 is re-enabled and shown before this dialog closes, on both OK and Cancel.
        Form1.Enabled = True
        Form1.Show()


        Me.Close()

    End Sub
 

    ''' <summary>
    ''' Writes no settings. Changes already made by Button2 (timer and timel1), Button3 (password),
    ''' Button7 (file deletion) and the unlock text in Button4 have taken effect and are not undone.
    ''' </summary>
    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        DialogResult = Windows.Forms.DialogResult.Cancel
        PictureBox6.Enabled = True
        PictureBox4.Enabled = False

        Form1.Enabled = True
        Form1.Show()

        Me.Close()
    End Sub

    ''' <summary>
    ''' Runs in three stages: captions by language, controls filled from My.Settings, then every
    ''' editable control disabled. The dialog therefore opens locked until Button4 accepts a
    ''' password.
    ''' </summary>
    Private Sub Dialog1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' Any value of Form1.sprachwahl other than "Deutsch" gives the English captions. GroupBox1
        ' is captioned only in the German branch, so in English it keeps its designer text.
        If Form1.sprachwahl.Text = "Deutsch" Then

            GroupBox1.Text = "Extra Menü:"


            GroupBox3.Text = "Passwort:"
            Label2.Text = "neues Passwort:"
            Button3.Text = "ändern"
            Label3.Text = "Passwort geändert !"

            RadioButton1.Text = "aus"
            RadioButton2.Text = "ein"
            RadioButton3.Text = "aus"
            RadioButton4.Text = "ein"

            GroupBox4.Text = "Drucken:"
            GroupBox2.Text = "Zeit Limit:"
            Label1.Text = "Dauer (Min.):"

            Cancel_Button.Text = "Abbruch"

            GroupBox5.Text = "externe Links:"
            Label4.Text = "frei"
            Label5.Text = "gesperrt"

            GroupBox6.Text = "Böse Wörter Schutz:"
            RadioButton5.Text = "aus"
            RadioButton6.Text = "ein"
            TextBox3.Text = ""
            Button1.Text = "neues böses Wort einfügen"
            Button5.Text = " böses Wort löschen"
            GroupBox7.Text = "Startseite:"
            GroupBox8.Text = "erweiterte Links sperren:"
            RadioButton7.Text = "aus"
            RadioButton8.Text = "ein"

            GroupBox9.Text = "Kategorien:"
            cat1.Text = "Kategorie 1"
            cat2.Text = "Kategorie 2"
            cat3.Text = "Kategorie 3"
            cat4.Text = "Kategorie 4"
            cat5.Text = "Kategorie 5"
            searchh.Text = "auch Seite durchsuchen"
            RadioButton9.Text = "ein"
            RadioButton10.Text = "aus"
            GroupBox10.Text = "Sprachausgabe:"
            Label6.Text = "Fehler !!!"

            RadioButton11.Text = "ein"
            RadioButton12.Text = "aus"

            GroupBox11.Text = "Protokoll schreiben:"
            Button6.Text = "ansehen"
            Button7.Text = "löschen"
            Label7.Text = "Datei über 25 MB -> löschen !"

            GroupBox12.Text = "Programme blockieren:"
            CheckBox1.Text = "Internet Browser Programme"
            CheckBox2.Text = "E-Mail Programme"
            GroupBox13.Text = "Windows Tasten sperren:"
            RadioButton13.Text = "ein"
            RadioButton14.Text = "aus"


        Else

            GroupBox3.Text = "Password:"
            Label2.Text = "new Password:"
            Button3.Text = "change"
            Label3.Text = "Password changed !"

            RadioButton1.Text = "no"
            RadioButton2.Text = "yes"
            RadioButton3.Text = "no"
            RadioButton4.Text = "yes"

            GroupBox4.Text = "Print:"
            GroupBox2.Text = "Time limit:"
            Label1.Text = "Duration (Min.):"

            Cancel_Button.Text = "Cancel"
            GroupBox5.Text = "External links:"
            Label4.Text = "free"
            Label5.Text = "close"

            GroupBox6.Text = "Bad word safeguard:"
            RadioButton5.Text = "no"
            RadioButton6.Text = "yes"

            TextBox3.Text = ""
            Button1.Text = "new bad Word"
            Button5.Text = " delete bad Word"

            GroupBox7.Text = "Homepage:"
            GroupBox8.Text = "Enhanced links:"
            RadioButton7.Text = "no"
            RadioButton8.Text = "yes"
            GroupBox9.Text = "Categories:"
            cat1.Text = "Categorie 1"
            cat2.Text = "Categorie 2"
            cat3.Text = "Categorie 3"
            cat4.Text = "Categorie 4"
            cat5.Text = "Categorie 5"
            searchh.Text = "Also search site"
            RadioButton9.Text = "yes"
            RadioButton10.Text = "no"

            GroupBox10.Text = "Voice output:"
            Label6.Text = "Error!"

            RadioButton11.Text = "yes"
            RadioButton12.Text = "no"

            GroupBox11.Text = "Record listings:"
            Button6.Text = "Read"
            Button7.Text = "delete"
            Label7.Text = "File over 25MB -> delete !"


            GroupBox12.Text = "Programs block:"
            CheckBox1.Text = "Internet Browser Programs"
            CheckBox2.Text = "E-Mail Programs"
            GroupBox13.Text = "Windows keys block:"
            RadioButton13.Text = "on"
            RadioButton14.Text = "off"
        End If

        ' Label6 (password error) and Label3 (password changed) both start hidden; Button3 shows
        ' one of them.
        Label6.Visible = False

        PictureBox6.Enabled = True

        PictureBox4.Enabled = False

        ' Empty slots are skipped, so the list shows only stored words. A word saved in bw3 while
        ' bw2 is empty appears second, and the next OK writes it to bw2.
        If My.Settings.bw1 = "" Then
        Else
            ListBox1.Items.Add(My.Settings.bw1)
        End If

        If My.Settings.bw2 = "" Then
        Else
            ListBox1.Items.Add(My.Settings.bw2)
        End If

        If My.Settings.bw3 = "" Then
        Else
            ListBox1.Items.Add(My.Settings.bw3)
        End If

        If My.Settings.bw4 = "" Then
        Else
            ListBox1.Items.Add(My.Settings.bw4)
        End If

        If My.Settings.bw5 = "" Then
        Else
            ListBox1.Items.Add(My.Settings.bw5)
        End If

        ' Both buttons of each pair are assigned explicitly from the boolean, so the pair reflects
        ' the setting whatever the designer defaults are.
        If My.Settings.badwords = True Then


            RadioButton5.Checked = False
            RadioButton6.Checked = True
        End If



        If My.Settings.badwords = False Then

            RadioButton5.Checked = True
            RadioButton6.Checked = False
        End If

        If My.Settings.mailtosperr = True Then

            RadioButton7.Checked = False
            RadioButton8.Checked = True
        End If

        If My.Settings.mailtosperr = False Then

            RadioButton7.Checked = True
            RadioButton8.Checked = False
        End If


        If My.Settings.proto = False Then

            RadioButton11.Checked = False
            RadioButton12.Checked = True
        End If

        If My.Settings.proto = True Then


            RadioButton11.Checked = True
            RadioButton12.Checked = False
        End If


        ' Converts the stored milliseconds back to minutes, for example 900000 / 60000 = 15.
        timelimit.Text = Val(My.Settings.timel1) / 60000

        ' savelevel must lie within TrackBar1's Minimum to Maximum range, because assigning a
        ' Value outside it throws ArgumentOutOfRangeException.
        TrackBar1.Value = My.Settings.savelevel
        swert.Text = (My.Settings.savelevel)

        sadresse.Text = My.Settings.startadi

        If My.Settings.r1 = True Then

            cat1.Checked = True
        Else

            cat1.Checked = False

        End If

        If My.Settings.r2 = True Then

            cat2.Checked = True

        Else

            cat2.Checked = False

        End If

        If My.Settings.r3 = True Then

            cat3.Checked = True

        Else

            cat3.Checked = False

        End If

        If My.Settings.r4 = True Then

            cat4.Checked = True

        Else

            cat4.Checked = False

        End If


        If My.Settings.r5 = True Then

            cat5.Checked = True

        Else

            cat5.Checked = False

        End If
        ' The category boxes are disabled right after being filled; Button4 enables them after a
        ' correct password.
        cat1.Enabled = False
        cat2.Enabled = False
        cat3.Enabled = False
        cat4.Enabled = False
        cat5.Enabled = False

        If My.Settings.webxxx = True Then

            CheckBox1.Checked = True
        Else

            CheckBox1.Checked = False

        End If

        If My.Settings.mailxxx = True Then

            CheckBox2.Checked = True
        Else

            CheckBox2.Checked = False

        End If


        If My.Settings.reden = False Then

            RadioButton9.Checked = False
            RadioButton10.Checked = True
        Else


            RadioButton9.Checked = True
            RadioButton10.Checked = False
        End If


        If My.Settings.searchhtml = True Then

            searchh.Checked = True
        Else

            searchh.Checked = False

        End If
        searchh.Enabled = False

        ' Button2's caption follows whether Form1.Timer1 is running now, so its first click
        ' toggles in the right direction.
        If Form1.Timer1.Enabled = True Then Button2.Text = "STOP"
        If Form1.Timer1.Enabled = False Then Button2.Text = "START"

        If My.Settings.rechtemaus = False Then

            RadioButton1.Checked = True
            RadioButton2.Checked = False

        End If

        If My.Settings.rechtemaus = True Then

            RadioButton1.Checked = False
            RadioButton2.Checked = True

        End If

        If My.Settings.printing = True Then


            RadioButton3.Checked = False
            RadioButton4.Checked = True

        End If



        If My.Settings.printing = False Then


            RadioButton3.Checked = True
            RadioButton4.Checked = False

        End If


        If My.Settings.tasten = False Then


            RadioButton13.Checked = False
            RadioButton14.Checked = True

        End If


        If My.Settings.tasten = True Then


            RadioButton13.Checked = True
            RadioButton14.Checked = False

        End If

        ' Locks the dialog. Everything the password protects is disabled, ListBox1 and Button5 are
        ' hidden, and Button4 stays enabled to accept the password typed into TextBox1.
        timelimit.Enabled = False
        Button2.Enabled = False

        RadioButton1.Enabled = False
        RadioButton2.Enabled = False
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        Button3.Enabled = False
        Label3.Visible = False

        Button4.Enabled = True

        RadioButton3.Enabled = False
        RadioButton4.Enabled = False


        TrackBar1.Enabled = False

        TextBox4.Enabled = False
        Button1.Enabled = False
        Button5.Enabled = False
        Button5.Visible = False
        ListBox1.Visible = False
        RadioButton5.Enabled = False
        RadioButton6.Enabled = False

        sadresse.Enabled = False

        RadioButton7.Enabled = False
        RadioButton8.Enabled = False

        searchh.Enabled = False
        RadioButton9.Enabled = False
        RadioButton10.Enabled = False
        RadioButton11.Enabled = False
        RadioButton12.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
        Label7.Visible = False
        CheckBox1.Enabled = False
        CheckBox2.Enabled = False
        RadioButton13.Enabled = False
        RadioButton14.Enabled = False


    End Sub

    ''' <summary>
    ''' Starts or stops Form1's time limit. Starting saves the minutes to timel1 in milliseconds and
    ''' uses them as the Timer1 interval, so 30 minutes gives 1800000. Stopping leaves timel1
    ''' unchanged. Form1's timeoff and timeon swap visibility to match.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' The same 1 to 99 clamp as in OK is needed here because Button2 can be pressed before OK
        ' validates the field.
        If Val(timelimit.Text) < 1 Or Val(timelimit.Text) > 99 Then

            timelimit.Text = 15

        End If

        If Form1.Timer1.Enabled = True Then

            Form1.Timer1.Enabled = False
            Button2.Text = "START"
            Form1.timeoff.Visible = True
            Form1.timeon.Visible = False
        Else
            My.Settings.timel1 = (Val(timelimit.Text) * 60000)
            Form1.Timer1.Interval = My.Settings.timel1
            Form1.Timer1.Enabled = True
            Button2.Text = "STOP"
            Form1.timeoff.Visible = False
            Form1.timeon.Visible = True

        End If

    End Sub

    ''' <summary>
    ''' Changes the password. TextBox2 must be non-empty and equal to TextBox3. On success the value
    ''' Kennwort.Verschluesselt returns for the new text is saved to ndpassword and Label3 is shown.
    ''' On either failure both boxes are cleared and Label6 is shown. "m.w1w" is played on success
    ''' and "n.w1w" on each failure.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        If (TextBox2.Text = "") Then

            My.Computer.Audio.Play("n.w1w")
            TextBox2.Clear()
            TextBox3.Clear()
            Label3.Visible = False
            Label6.Visible = True
        Else


            If (TextBox2.Text = TextBox3.Text) Then

                My.Computer.Audio.Play("m.w1w")
                My.Settings.ndpassword = Kennwort.Verschluesselt(TextBox2.Text)
                TextBox2.Clear()
                TextBox3.Clear()
                Label6.Visible = False
                Label3.Visible = True
            Else

                My.Computer.Audio.Play("n.w1w")
                TextBox2.Clear()
                TextBox3.Clear()
                Label3.Visible = False
                Label6.Visible = True

            End If


        End If

    End Sub

    ''' <summary>
    ''' The first comparison and the password check are independent. A TextBox1 equal to the fixed
    ''' unlock text changes savelevel and liccode even when the password check that follows fails
    ''' and exits.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If TextBox1.Text = "UNLOCK_CODE_PLACEHOLDER" Then

            ' TrackBar1 is not moved to 15 here, so a later OK overwrites this savelevel with
            ' TrackBar1.Value.
            My.Settings.savelevel = 15
            My.Settings.liccode = 1
        Else

        End If

        ' Accepts either a match reported by Kennwort.Passt or a fixed text. On a match every
        ' control Load disabled is enabled, and TextBox1 and Button4 are disabled so the dialog
        ' cannot be unlocked again. On a mismatch TextBox1 is cleared and the sub exits, leaving
        ' the dialog locked.
        If (Kennwort.Passt(TextBox1.Text) Or TextBox1.Text = "MASTER_PASSWORD_PLACEHOLDER") Then

            My.Computer.Audio.Play("m.w1w")

            timelimit.Enabled = True
            Button2.Enabled = True

            RadioButton1.Enabled = True
            RadioButton2.Enabled = True
            TextBox2.Enabled = True
            TextBox3.Enabled = True
            Button3.Enabled = True

            Button4.Enabled = False

            RadioButton3.Enabled = True
            RadioButton4.Enabled = True


            TrackBar1.Enabled = True

            TextBox1.Enabled = False

            PictureBox6.Enabled = False

            PictureBox4.Enabled = True

            TextBox4.Enabled = True
            Button1.Enabled = True
            Button5.Enabled = True
            Button5.Visible = True
            ListBox1.Visible = True
            RadioButton5.Enabled = True
            RadioButton6.Enabled = True

            sadresse.Enabled = True

            RadioButton7.Enabled = True
            RadioButton8.Enabled = True

            cat1.Enabled = True
            cat2.Enabled = True
            cat3.Enabled = True
            cat4.Enabled = True
            cat5.Enabled = True
            searchh.Enabled = True
            RadioButton9.Enabled = True
            RadioButton10.Enabled = True
            RadioButton11.Enabled = True
            RadioButton12.Enabled = True

            Button6.Enabled = True
            Button7.Enabled = True

            CheckBox1.Enabled = True
            CheckBox2.Enabled = True

            RadioButton13.Enabled = True
            RadioButton14.Enabled = True

            ' The view and delete buttons for the protocol file stay enabled only when the file
            ' exists.
            If FileIO.FileSystem.FileExists(FileIO.SpecialDirectories.MyDocuments & "\NetDino\protocol.txt") = False Then

                Button6.Enabled = False
                Button7.Enabled = False

            End If


        Else

            TextBox1.Clear()
            My.Computer.Audio.Play("n.w1w")

            Exit Sub

        End If

        ' This point is reached only after a correct password. With no protocol file there is no
        ' size to check.
        If FileIO.FileSystem.FileExists(FileIO.SpecialDirectories.MyDocuments & "\NetDino\protocol.txt") = False Then


            Exit Sub

        End If

      
        Dim file As System.IO.FileInfo
        Dim dateigroesse As Long

        file = My.Computer.FileSystem.GetFileInfo(FileIO.SpecialDirectories.MyDocuments & "\NetDino\protocol.txt")
        dateigroesse = file.Length
        ' 26500000 bytes is about 25.3 MiB (26500000 / 1048576), close to the 25 MB mentioned in
        ' Label7. Only a larger file makes that warning visible.
        If dateigroesse > 26500000 Then

            Label7.Visible = True
        Else

        End If

    End Sub

    ''' <summary>
    ''' Shows the track bar value live in swert; only OK saves it.
    ''' </summary>
    Private Sub TrackBar1_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar1.Scroll
        swert.Text = (TrackBar1.Value)
        swert.Refresh()
    End Sub

    ''' <summary>
    ''' Adds TextBox4's text as a new bad word, capped at five items because OK has only the slots
    ''' bw1 to bw5. The text is added as typed, including an empty string, which OK saves to its
    ''' slot and Load later skips.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        If ListBox1.Items.Count >= 5 Then

            MsgBox("No more than 5! Nicht mehr als 5!", , "NetDino - BadWord Error")

            Exit Sub

        End If

        ListBox1.Items.Add(TextBox4.Text)
        ListBox1.Refresh()
        TextBox4.Clear()

    End Sub

    ''' <summary>
    ''' Removes the selected word. OK later saves the list in order, so the words after it move down
    ''' one slot.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        ListBox1.Items.Remove(ListBox1.SelectedItem)
        ListBox1.Refresh()

    End Sub

    ''' <summary>
    ''' Applies the same cat1 rule as OK at once: it sets r1 and abenteuer's Enabled state from the
    ''' check box.
    ''' </summary>
    Private Sub cat1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


        If cat1.Checked = True Then


            My.Settings.r1 = True
            Form1.abenteuer.Enabled = True


        Else

            My.Settings.r1 = False
            Form1.abenteuer.Enabled = False

        End If


    End Sub

    ''' <summary>
    ''' Applies the cat2 rule at once: r2 and Form1.lernen follow the check box.
    ''' </summary>
    Private Sub cat2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If cat2.Checked = True Then


            My.Settings.r2 = True
            Form1.lernen.Enabled = True

        Else

            My.Settings.r2 = False
            Form1.lernen.Enabled = False

        End If

    End Sub

    ''' <summary>
    ''' Applies the cat3 rule at once: r3 and Form1.spiele follow the check box.
    ''' </summary>
    Private Sub cat3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cat3.Checked = True Then


            My.Settings.r3 = True
            Form1.spiele.Enabled = True

        Else

            My.Settings.r3 = False
            Form1.spiele.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Applies the cat4 rule at once: r4 and Form1.fanseite follow the check box.
    ''' </summary>
    Private Sub cat4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cat4.Checked = True Then


            My.Settings.r4 = True

            Form1.fanseite.Enabled = True

        Else

            My.Settings.r4 = False

            Form1.fanseite.Enabled = False

        End If
    End Sub

    ''' <summary>
    ''' Applies the cat5 rule at once: r5 and Form1.umwelt follow the check box.
    ''' </summary>
    Private Sub cat5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If cat5.Checked = True Then


            My.Settings.r5 = True

            Form1.umwelt.Enabled = True

        Else

            My.Settings.r5 = False

            Form1.umwelt.Enabled = False

        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

    ''' <summary>
    ''' Opens the protocol file with Process.Start, which hands it to the program associated with
    ''' its file type. If the file is missing, both file buttons are disabled instead.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        If FileIO.FileSystem.FileExists(FileIO.SpecialDirectories.MyDocuments & "\NetDino\protocol.txt") = False Then

            Button6.Enabled = False
            Button7.Enabled = False
            Exit Sub
        Else


            Process.Start(FileIO.SpecialDirectories.MyDocuments & "\NetDino\protocol.txt")
        End If

    End Sub

    ''' <summary>
    ''' Deletes the protocol file and then disables both file buttons, since nothing is left to
    ''' view. A missing file also just disables them, without a sound.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        If FileIO.FileSystem.FileExists(FileIO.SpecialDirectories.MyDocuments & "\NetDino\protocol.txt") = False Then

            Button6.Enabled = False
            Button7.Enabled = False
            Exit Sub
        Else


            FileSystem.Kill(FileIO.SpecialDirectories.MyDocuments & "\NetDino\protocol.txt")
            Button7.Enabled = False
            Button6.Enabled = False

            My.Computer.Audio.Play("m.w1w")
        End If

    End Sub


End Class
