Imports System.Xml
Imports System.IO
Imports System.Security.Principal
Imports System.Net

''' <summary>
''' Start-up form: it checks the install files and the stored licence key, then checks the key again
''' against a downloaded data file. On success it opens Form1; otherwise it switches itself to key
''' entry.
''' </summary>
Public NotInheritable Class SplashScreen1

    ''' <summary>
    ''' Runs the whole start-up check when the form loads. The order is: required files, stored key,
    ''' time limit, divisibility, the online sx checks, the per-user marker upload, and the data and
    ''' version checks. Success opens Form1, a key problem jumps to richtig for manual entry, and
    ''' any runtime error after On Error is set jumps to Information.
    ''' </summary>
    Private Sub SplashScreen1_Load(ByVal sender As System.Object,
    ByVal e As System.EventArgs) Handles Me.Load
        Dim print As Long
        Dim gw As Long
        Dim gs As Long
        Dim g As Long
        Dim gt As Long
        Dim networkc As Long
        Dim versiongit As Long
        Dim SR As StreamWriter ' Erstellt eine StreamWriter-Variable.
        Dim sicherheit As String
        Dim mainrfile As String
        Dim ufile As String
        Dim identity As WindowsIdentity
        Dim netd As Long
        ' The key-entry controls stay hidden until a check jumps to richtig, which makes them
        ' visible.
        Button3.Visible = False
        ' The demo flag is cleared on every load; in this form only Button3 sets it to True.
        My.Settings.dm = False
        LinkLabel1.Visible = False
        ' Durch das folgende Code wird die Versionsnummer, die auf der Laufzeit
        ' basiert, dem Umfeld hinzug?gt. Sie k?en diese Einstellung aus
        ' nderung der Formatzeichenfolge im folgenden Code ndern.
        ' Wenn Sie keine Version in Ihrem Startbildschirm anzeigen mchten,
        ' Sie die folgende Zeile einfach aus.
        Version.Text = String.Format(Version.Text, My.Application.Info.Version.Major, My.Application.Info.Version.Minor)


        Copyright.Text = "Jan Beispiel - beispielsoft.example"

        ' Overwrites the text formatted just above, so the label shows major.minor.build, for
        ' example "Version: 2.1.0".
        Version.Text = "Version: " & My.Application.Info.Version.Major & "." & My.Application.Info.Version.Minor & "." & My.Application.Info.Version.Build

        ' Load runs before the form is first displayed. Showing and refreshing it here makes the
        ' splash visible before the file checks, sleeps and downloads below, which all block the
        ' UI thread.
        Me.Show()
        Me.Refresh()

        ' Each of the six data files is looked up relative to the current working directory. The
        ' first missing one has its name shown, and End stops the application at once.
        If Microsoft.VisualBasic.FileIO.FileSystem.FileExists("s.w1w") = False Then

            MsgBox("File error. NetDino new install. Daten-Fehler. Es fehlen Daten. Neuinstallation ! Error: " & "s.w1w", MsgBoxStyle.OkOnly, "NetDino - File-Error")
            End
        End If
        If Microsoft.VisualBasic.FileIO.FileSystem.FileExists("m.w1w") = False Then

            MsgBox("File error. NetDino new install. Daten-Fehler. Es fehlen Daten. Neuinstallation ! Error: " & "m.w1w", MsgBoxStyle.OkOnly, "NetDino - File-Error")
            End
        End If
        If Microsoft.VisualBasic.FileIO.FileSystem.FileExists("y.w1w") = False Then
            MsgBox("File error. NetDino new install. Daten-Fehler. Es fehlen Daten. Neuinstallation ! Error: " & "y.w1w", MsgBoxStyle.OkOnly, "NetDino - File-Error")
            End
        End If
        If Microsoft.VisualBasic.FileIO.FileSystem.FileExists("n.w1w") = False Then
            MsgBox("File error. NetDino new install. Daten-Fehler. Es fehlen Daten. Neuinstallation ! Error: " & "n.w1w", MsgBoxStyle.OkOnly, "NetDino - File-Error")
            End
        End If
        If Microsoft.VisualBasic.FileIO.FileSystem.FileExists("e.w1w") = False Then
            MsgBox("File error. NetDino new install. Daten-Fehler. Es fehlen Daten. Neuinstallation ! Error: " & "e.w1w", MsgBoxStyle.OkOnly, "NetDino - File-Error")
            End
        End If
        If Microsoft.VisualBasic.FileIO.FileSystem.FileExists("l.w1w") = False Then
            MsgBox("File error. NetDino new install. Daten-Fehler. Es fehlen Daten. Neuinstallation ! Error: " & "l.w1w", MsgBoxStyle.OkOnly, "NetDino - File-Error")
            End
        End If
        ' s.w1w is handed to My.Computer.Audio.Play, so it must be a sound file that method
        ' accepts; playback runs in the background by default and does not delay the checks.
        My.Computer.Audio.Play("s.w1w")


        ' The NetDino folder under My Documents receives the downloaded netdino.bmc and the
        ' per-user marker files, so it must exist before GetXMLStream saves there.
        If Microsoft.VisualBasic.FileIO.FileSystem.DirectoryExists(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NetDino") = False Then

            Microsoft.VisualBasic.FileSystem.MkDir(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NetDino")

        End If

        ProgressBar2.Value = 20 : ProgressBar2.Refresh()

        ' The value 1 is what Button1_Click stores after a rejected key, so a start after a bad
        ' entry goes straight to key input.
        netd = My.Settings.liccode
        If netd = 1 Then
            TextBox1.Text = "NO license key !!!" : TextBox1.Refresh()

            System.Threading.Thread.Sleep(2000)
            GoTo richtig
        End If

        ''''''''''''''''''timelimited-Check
        networkc = 200001
        ' g holds the datum value saved from the dat element of the last successful online check.
        ' Every time limit below is compared against it, and Label6 displays it.
        g = My.Settings.datum : Me.Label6.Text = g : Me.Label6.Refresh()


        ' Ten fixed keys are time-limited, each mapped to its own limit value; two of them share
        ' 200803. A key matching none of them keeps the 200001 set above.
        gs = 1579562142
        If netd = gs Then
            networkc = 200801
        End If
        gs = 1288754221
        If netd = gs Then
            networkc = 200810
        End If
        gs = 1545882288
        If netd = gs Then
            networkc = 200812
        End If
        gs = 7785224954
        If netd = gs Then
            networkc = 200907
        End If
        gs = 9154122666
        If netd = gs Then
            networkc = 200912
        End If
        gs = 8762225665
        If netd = gs Then
            networkc = 201006
        End If
        gs = 7736322447
        If netd = gs Then
            networkc = 201012
        End If
        gs = 7335870123
        If netd = gs Then
            networkc = 200803
        End If
        gs = 7344254712
        If netd = gs Then
            networkc = 200806
        End If
        gs = 1998050216
        If netd = gs Then
            networkc = 200803
        End If

        ' Expired case: for key 1288754221 the limit is 200810, so a stored datum of 200811 makes
        ' g >= networkc true. The limit is shown and the user is sent to key entry. A key with no
        ' table entry keeps 200001 and fails networkc > 200002.
        If networkc > 200002 And g >= networkc Then
            TextBox1.Text = "License key run off !" : TextBox1.Refresh()
            Label4.Enabled = True
            Label4.Visible = True
            Label4.Text = "Time-limited Lizens: " & networkc
            Label4.Refresh()

            System.Threading.Thread.Sleep(2000)
            TextBox1.Text = "NEW license key input !" : TextBox1.Refresh()
            System.Threading.Thread.Sleep(2000)
            GoTo richtig
        End If
        If networkc > 20002 And g < networkc Then
            Label4.Enabled = True
            Label4.Visible = True
            Label4.Text = "Time-limited Lizens: " & networkc
            Label4.Refresh()
            GoTo second
        End If

        ' Keys that took neither time-limit branch get the limit label hidden before the
        ' divisibility test.
        Label4.Enabled = False
        Label4.Visible = False
        Label4.Refresh()


        ' A key is accepted only if it is an exact multiple of 1109512. For 2219024 the quotient
        ' is 2, and 2 * 1109512 gives the key back, so it passes. For 2219025 the quotient is
        ' about 2.0000009, CLng rounds it to 2, and 2219024 differs from the key, so it is
        ' rejected.
        gt = CLng(netd / 1109512) ' Lizenz-Code-Check START
        g = gt * 1109512
        If g <> netd Then
            TextBox1.Text = "NO correct license key !!!" : TextBox1.Refresh()
            System.Threading.Thread.Sleep(3000)
            GoTo richtig

        End If

' Reached by a key that passed the divisibility test or by a time-limited key that has not
' expired. From here on the key is shown read-only and checked online.
second:

        ProgressBar2.Value = 50 : ProgressBar2.Refresh()
        Label3.Text = "License key:" : Label3.Refresh()
        TextBox1.Enabled = False
        ' Str puts a leading space before a positive number, so the box shows " 2219024" rather
        ' than "2219024".
        TextBox1.Text = Str(netd)

        TextBox1.Refresh()
        Button1.Enabled = False
        ' From here any runtime error jumps to Information. That includes a failed download, a
        ' missing XML element or a failed upload.
        On Error GoTo Information ' Online-Check Standart START

        Dim bytZufall As Byte
        Dim zufallsGen As Random = New Random()

        ' Next(1, 6) returns 1 to 5, so one of five server data files, data.xl1 to data.xl5, is
        ' fetched.
        bytZufall = zufallsGen.Next(1, 6)

        If bytZufall < 1 Or bytZufall > 5 Then bytZufall = 1 'Datenzugriff Zufallszahl fehler

        ' GetXMLStream saves the downloaded document as netdino.bmc. The returned object is not
        ' read here; the saved file is measured and re-read with an XmlReader below.
        Dim xmlDok As XmlDocument = GetXMLStream("http://www.kidsweb.example/daten/data.xl" & bytZufall)
        Dim dateiInfo As IO.FileInfo = My.Computer.FileSystem. _
            GetFileInfo(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\NetDino\netdino.bmc")


        Dim dateigroesse As Long
        ' The byte length of the saved file is later compared with the nds element.
        dateigroesse = dateiInfo.Length

        Dim reader As XmlReader
        ' The reader only moves forward, so the file must contain sx1 to sx5, nds, vs and dat in
        ' that order. If ReadToFollowing finds no such element, ReadElementContentAsLong throws
        ' and the error handler runs.
        reader = XmlReader.Create(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NetDino\netdino.bmc")


        ' JETZT SICHERHEITS-CHECK
        reader.ReadToFollowing("sx1")
        gw = reader.ReadElementContentAsLong()

        ' Each sx value is a divisor, and zero is skipped so no division by zero occurs. The key
        ' is flagged if key / sx rounds to 1109512: an sx of 3 flags key 3328536, since 3328536 /
        ' 3 = 1109512.
        If gw <> 0 Then
            gs = netd / gw
            If gs = 1109512 Then
                TextBox1.Text = "Licence key hacked !!!" : TextBox1.Refresh()
                System.Threading.Thread.Sleep(3000)
                GoTo richtig

            End If

        End If

        ProgressBar2.Value = 60 : ProgressBar1.Refresh()
        ' sx2 to sx5 repeat the same test with the same flag rule, each advancing the key progress
        ' bar by ten.
        reader.ReadToFollowing("sx2")
        gw = reader.ReadElementContentAsLong()

        If gw <> 0 Then
            gs = netd / gw
            If gs = 1109512 Then
                TextBox1.Text = "Licence key hacked !!!" : TextBox1.Refresh()
                System.Threading.Thread.Sleep(4000)
                GoTo richtig

            End If


        End If
        ProgressBar2.Value = 70 : ProgressBar1.Refresh()
        reader.ReadToFollowing("sx3")
        gw = reader.ReadElementContentAsLong()
        If gw <> 0 Then
            gs = netd / gw
            If gs = 1109512 Then
                TextBox1.Text = "Licence key hacked !!!" : TextBox1.Refresh()
                System.Threading.Thread.Sleep(4000)
                GoTo richtig

            End If


        End If
        ProgressBar2.Value = 80 : ProgressBar1.Refresh()
        reader.ReadToFollowing("sx4")
        gw = reader.ReadElementContentAsLong()
        If gw <> 0 Then
            gs = netd / gw
            If gs = 1109512 Then
                TextBox1.Text = "Licence key hacked !!!" : TextBox1.Refresh()
                System.Threading.Thread.Sleep(4000)
                GoTo richtig

            End If


        End If

        ProgressBar2.Value = 90 : ProgressBar1.Refresh()
        reader.ReadToFollowing("sx5")

        gw = reader.ReadElementContentAsLong()
        If gw <> 0 Then
            gs = netd / gw

            If gs = 1109512 Then
                TextBox1.Text = "Licence key hacked !!!" : TextBox1.Refresh()
                System.Threading.Thread.Sleep(4000)
                GoTo richtig

            End If
        End If

        ' The current Windows account's SID is combined with the licence key to name a marker
        ' file, of the form key---SID.w1w, in the NetDino folder.
        identity = WindowsIdentity.GetCurrent() ' User-Check
        Console.WriteLine("Name: {0}", identity.Name)
        Console.WriteLine("SID : {0}", identity.User.Value)
        Console.WriteLine()

        ' An existing marker means this key and account were already handled, so nothing is done.
        ' Otherwise an empty marker is created and uploaded once.
        If My.Computer.FileSystem.FileExists(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NetDino\" & My.Settings.liccode & "---" & identity.User.Value & ".w1w") = True Then
        Else
            Dim ndatei As New System.IO.FileInfo(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NetDino\" & My.Settings.liccode & "---" & identity.User.Value & ".w1w")
            sicherheit = "licenceupload@upload.example"
            ufile = "YOUR_FTP_PASSWORD"
            mainrfile = "ftp://ftp.upload.example/" & ndatei.Name
            ' Opening and closing a StreamWriter creates the empty marker file on disk, which
            ' UploadFile needs as its source.
            SR = New StreamWriter(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NetDino\" & My.Settings.liccode & "---" & identity.User.Value & ".w1w") ' Die StreamWriter-Klasse wird zugewiesen.
            SR.Close() ' Schliet die StreamWriter Klasse.
            SR = Nothing ' Lschen Sie den Inhalt von S.
            ' The upload runs without a progress dialog and with a 5000 ms timeout; any failure
            ' goes to Information.
            My.Computer.Network.UploadFile(ndatei.ToString, mainrfile, sicherheit, ufile, False, 5000)

        End If

        ProgressBar2.Value = 100 : ProgressBar1.Refresh()

        ProgressBar1.Value = 10 : ProgressBar1.Refresh()


        reader.ReadToFollowing("nds")
        versiongit = reader.ReadElementContentAsLong()

        ' nds must equal the saved file's size plus 1109; for example, a 2000-byte netdino.bmc
        ' needs nds 3109. On a mismatch Form1 is not opened, and Button2 is made visible.
        If versiongit <> dateigroesse + 1109 Then
            Label1.Text = "Data-ERROR !"
        Else

            ProgressBar1.Value = 50 : ProgressBar1.Refresh()



            reader.ReadToFollowing("vs")
            print = reader.ReadElementContentAsLong()


            ' A vs value above the stored version only shows a notice, and start-up continues.
            If print > My.Settings.version Then

                Label1.Text = "NEW VERSION ! Check: kidsweb.example !" : Label1.Refresh()
                System.Threading.Thread.Sleep(2000)
            End If

            ProgressBar1.Value = 90 : ProgressBar1.Refresh()

            reader.ReadToFollowing("dat")
            g = reader.ReadElementContentAsLong()
            ' The stored datum becomes the g value that the time-limit checks compare against on
            ' the next start or key entry.
            My.Settings.datum = g


            ProgressBar1.Value = 100 : ProgressBar1.Refresh()
            System.Threading.Thread.Sleep(3000)
            ' start is set before Form1 is shown and this form closes.
            My.Settings.start = True
            Form1.Show()
            Me.Close()
        End If

        ' After a data error this leaves Button2 as the visible way to close the form.
        Button2.Visible = True
        Button2.Refresh()

        Exit Sub
' Error handler: plays e.w1w, shows a message about a possible missing internet connection and
' closes the form.
Information:

        My.Computer.Audio.Play("e.w1w")

        MsgBox("Unknown error. Restart. Unbekannter Fehler ! Eventuell besteht keine Internetverbindung ? Eventuell Neustart. Support mit FAQ bei www.kidsweb.example !", MsgBoxStyle.OkOnly, "NetDino - Error")
        Me.Close()

' Switches the form to key entry: the box is cleared and enabled, and Button1 to Button3 and the
' purchase link are shown.
richtig:
        Label3.Text = "License key enter:"
        TextBox1.Enabled = True
        TextBox1.Text = ""
        TextBox1.Refresh()
        Button1.Visible = True
        Button1.Enabled = True
        Button2.Visible = True
        Button3.Visible = True
        LinkLabel1.Visible = True

        Button1.Refresh()
        Button2.Refresh()
        Button3.Refresh()

    End Sub

    ''' <summary>
    ''' Downloads the XML at sURL, loads it, saves it as netdino.bmc in the NetDino folder and
    ''' returns it, moving ProgressBar1 from 20 to 80 along the way.
    ''' </summary>
    Public Function GetXMLStream(ByVal sURL As String) As XmlDocument
        Dim myxmlDocument As XmlDocument

        ProgressBar1.Value = 20 : ProgressBar1.Refresh()
        Try
            ' Ruft die Datei (XML-Stream) ab.
            Dim myRequest As WebRequest = WebRequest.Create(sURL)
            Dim myResponse As WebResponse = myRequest.GetResponse()

            ' Liest falls mglich den Responsestrom.
            Dim rr As IO.Stream = myResponse.GetResponseStream()

            ' Laden Sie das XML-Dokument aus dem Stream.
            myxmlDocument = New XmlDocument()
            ' With no resolver, external DTDs and entities referenced by the downloaded file are
            ' not fetched while loading.
            myxmlDocument.XmlResolver = Nothing
            ProgressBar1.Value = 40 : ProgressBar1.Refresh()
            myxmlDocument.Load(rr)
            ProgressBar1.Value = 60 : ProgressBar1.Refresh()

            ' Saving overwrites any netdino.bmc from an earlier run. Callers read this file rather
            ' than the returned object, and the folder must already exist, which Load ensures.
            myxmlDocument.Save(FileIO.SpecialDirectories.MyDocuments & "\NetDino\netdino.bmc")
            ProgressBar1.Value = 80 : ProgressBar1.Refresh()

            Return myxmlDocument
        Catch ex As Exception
            ' Any failure is rethrown as a plain Exception with the same message, so it lands in
            ' the caller's On Error handler.
            Throw New Exception(ex.Message)
        End Try
    End Function



    ''' <summary>
    ''' Builds the designer controls; Load then does all the checking.
    ''' </summary>
    Public Sub New()

        InitializeComponent()

    End Sub

    Private Sub MainLayoutPanel_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs)


    End Sub

    Private Sub ApplicationTitle_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    Private Sub Copyright_Click(sender As System.Object, e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Checks a key typed by the user with the same rules as Load, with three differences. It saves
    ''' the key, it always creates and uploads the marker, and it jumps to weiter instead of richtig
    ''' on rejection.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim netd As Long
        Dim g As Long
        Dim gw As Long
        Dim gs As Long
        Dim gt As Long
        Dim networkc As Long
        Dim versiongit As Long
        Dim print As Long
        ' Val reads the leading number from the text; empty or non-numeric input gives 0, and the
        ' click is ignored.
        netd = Val(TextBox1.Text)
        If netd = 0 Then
            Exit Sub
        End If


        networkc = 200001
        ' This is the same time-limit table as in Load, compared with the datum from the last
        ' successful online check.
        g = My.Settings.datum : Me.Label6.Text = g : Me.Label6.Refresh()


        gs = 1579562142
        If netd = gs Then
            networkc = 200801
        End If
        gs = 1288754221
        If netd = gs Then
            networkc = 200810
        End If
        gs = 1545882288
        If netd = gs Then
            networkc = 200812
        End If
        gs = 7785224954
        If netd = gs Then
            networkc = 200907
        End If
        gs = 9154122666
        If netd = gs Then
            networkc = 200912
        End If
        gs = 8762225665
        If netd = gs Then
            networkc = 201006
        End If
        gs = 7736322447
        If netd = gs Then
            networkc = 201012
        End If
        gs = 7335870123
        If netd = gs Then
            networkc = 200803
        End If
        gs = 7344254712
        If netd = gs Then
            networkc = 200806
        End If
        gs = 1998050216
        If netd = gs Then
            networkc = 200803
        End If
        ' For an expired time-limited key, the handler returns with the box holding "NEW license
        ' key input !". TextBox1_MouseClick clears that text on the next click.
        If networkc > 200002 And g >= networkc Then
            TextBox1.Text = "License key run off !" : TextBox1.Refresh()

            Label4.Enabled = True : Label4.Visible = True
            Label4.Text = "Time-limited Lizens: " & networkc : Label4.Refresh()
            System.Threading.Thread.Sleep(2000)
            TextBox1.Text = "NEW license key input !" : TextBox1.Refresh()
            System.Threading.Thread.Sleep(2000)
            Exit Sub

        End If
        ' A time-limited key that has not expired skips the divisibility test and goes straight to
        ' the online checks.
        If networkc > 200002 And g < networkc Then
            Label4.Enabled = True
            Label4.Visible = True
            Label4.Text = "Time-limited Lizens: " & networkc
            Label4.Refresh()
            GoTo richtig
        End If

        Label4.Enabled = False : Label4.Visible = False : Label4.Refresh()


        ' Same divisibility rule as in Load: only exact multiples of 1109512 pass.
        gt = CLng(netd / 1109512) ' Lizenz-Code-Check START
        g = gt * 1109512
        If g <> netd Then
            TextBox1.Text = "NO correct license key !!!" : TextBox1.Refresh()

            Button1.Enabled = False
            Button2.Enabled = False
            ' Storing 1 marks the settings as having no key, so the next Load goes straight to key
            ' entry.
            netd = 1
            My.Settings.liccode = netd
            System.Threading.Thread.Sleep(2000)
            TextBox1.Text = "license key -> kidsweb.example !" : TextBox1.Refresh()
            System.Threading.Thread.Sleep(2000)

            Button1.Enabled = True
            Button2.Enabled = True
            GoTo weiter

        End If
' The key is saved before the online checks. The sx branches jump to weiter without changing it,
' and the next Load runs the same checks on it again.
richtig:


        My.Settings.liccode = netd
        ProgressBar2.Value = 50 : ProgressBar2.Refresh()
        Label3.Text = "License key:          " : Label3.Refresh()
        TextBox1.Enabled = False
        TextBox1.Text = Str(netd)

        TextBox1.Refresh()
        Button1.Enabled = False
        Button1.Visible = False
        Button2.Visible = False
        Button3.Visible = False
        LinkLabel1.Visible = False
        Button1.Refresh()
        Button2.Refresh()
        Button3.Refresh()
        System.Threading.Thread.Sleep(500)

        On Error GoTo Information ' --- Behandlung von unerwarteten Fehlern

        Dim bytZufall As Byte
        Dim zufallsGen As Random = New Random()

        ' As in Load, one of data.xl1 to data.xl5 is chosen.
        bytZufall = zufallsGen.Next(1, 6)

        If bytZufall < 1 Or bytZufall > 5 Then bytZufall = 1 'Datenzugriff Zufallszahl fehler

        Dim xmlDok As XmlDocument = GetXMLStream("http://www.kidsweb.example/daten/data.xl" & bytZufall)
        Dim dateiInfo As IO.FileInfo = My.Computer.FileSystem. _
            GetFileInfo(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\NetDino\netdino.bmc")


        Dim dateigroesse As Long
        dateigroesse = dateiInfo.Length

        Dim reader As XmlReader
        reader = XmlReader.Create(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NetDino\netdino.bmc")


        reader.ReadToFollowing("sx1")
        gw = reader.ReadElementContentAsLong()

        If gw <> 0 Then
            ' The divisor is applied to the saved setting, which holds the same value as netd at
            ' this point.
            gs = My.Settings.liccode / gw
            If gs = 1109512 Then
                TextBox1.Text = "Licence key hacked !!!" : TextBox1.Refresh()
                System.Threading.Thread.Sleep(4000)
                GoTo weiter

            End If

        End If

        ProgressBar2.Value = 60 : ProgressBar1.Refresh()

        reader.ReadToFollowing("sx2")
        gw = reader.ReadElementContentAsLong()

        If gw <> 0 Then
            gs = My.Settings.liccode / gw
            If gs = 1109512 Then
                TextBox1.Text = "Licence key hacked !!!" : TextBox1.Refresh()
                System.Threading.Thread.Sleep(4000)
                GoTo weiter

            End If

        End If

        ProgressBar2.Value = 70 : ProgressBar1.Refresh()

        reader.ReadToFollowing("sx3")
        gw = reader.ReadElementContentAsLong()
        If gw <> 0 Then
            gs = My.Settings.liccode / gw
            If gs = 1109512 Then
                TextBox1.Text = "Licence key hacked !!!" : TextBox1.Refresh()
                System.Threading.Thread.Sleep(4000)
                GoTo weiter

            End If


        End If

        ProgressBar2.Value = 80 : ProgressBar1.Refresh()

        reader.ReadToFollowing("sx4")
        gw = reader.ReadElementContentAsLong()
        If gw <> 0 Then
            gs = My.Settings.liccode / gw
            If gs = 1109512 Then
                TextBox1.Text = "Licence key hacked !!!" : TextBox1.Refresh()
                System.Threading.Thread.Sleep(4000)
                GoTo weiter

            End If

        End If

        ProgressBar2.Value = 90 : ProgressBar1.Refresh()

        reader.ReadToFollowing("sx5")

        gw = reader.ReadElementContentAsLong()
        If gw <> 0 Then
            gs = My.Settings.liccode / gw

            If gs = 1109512 Then
                TextBox1.Text = "Licence key hacked !!!" : TextBox1.Refresh()
                System.Threading.Thread.Sleep(4000)
                GoTo weiter

            End If
        End If


        ProgressBar2.Value = 100 : ProgressBar1.Refresh()


        ProgressBar1.Value = 10 : ProgressBar1.Refresh()
        reader.ReadToFollowing("nds")
        versiongit = reader.ReadElementContentAsLong()

        ' Same rule as in Load: nds must equal the saved file size plus 1109.
        If versiongit <> dateigroesse + 1109 Then
            Label1.Text = "Data-ERROR!"
        Else

            ProgressBar1.Value = 50 : ProgressBar1.Refresh()

            reader.ReadToFollowing("vs")
            print = reader.ReadElementContentAsLong()

            If print > My.Settings.version Then

                Label1.Text = "NEW VERSION ! Check: kidsweb.example !" : Label1.Refresh()
                System.Threading.Thread.Sleep(3000)
            End If
            ProgressBar1.Value = 90 : ProgressBar1.Refresh()

            reader.ReadToFollowing("dat")
            gs = reader.ReadElementContentAsLong()
            ' The new datum is what the time limits are compared with on the next start or entry.
            My.Settings.datum = gs

            Button1.Enabled = False
            Button2.Enabled = False
            Button3.Enabled = False
            LinkLabel1.Visible = False

            Dim ufile As String
            Dim identity As WindowsIdentity
            Dim SR As StreamWriter ' Erstellt eine StreamWriter-Variable.
            Dim sicherheit As String
            Dim mainrfile As String
            identity = WindowsIdentity.GetCurrent() ' User-Check
            Console.WriteLine("Name: {0}", identity.Name)
            Console.WriteLine("SID : {0}", identity.User.Value)
            Console.WriteLine()

            ' Unlike Load, the marker is created and uploaded on every accepted entry. The
            ' StreamWriter replaces an existing marker with an empty file.
            Dim ndatei As New System.IO.FileInfo(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NetDino\" & My.Settings.liccode & "---" & identity.User.Value & ".w1w")
            sicherheit = "licenceupload@upload.example"
            ufile = "YOUR_FTP_PASSWORD"
            mainrfile = "ftp://ftp.upload.example/" & ndatei.Name
            SR = New StreamWriter(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NetDino\" & My.Settings.liccode & "---" & identity.User.Value & ".w1w") ' Die StreamWriter-Klasse wird zugewiesen.
            SR.Close() ' Schliet die StreamWriter Klasse.
            SR = Nothing ' Lschen Sie den Inhalt von S.
            My.Computer.Network.UploadFile(ndatei.ToString, mainrfile, sicherheit, ufile, False, 5000)

            ProgressBar1.Value = 100 : ProgressBar1.Refresh()


            System.Threading.Thread.Sleep(3000)
            My.Settings.start = True
            Form1.Show()
            Me.Close()
        End If


        Button2.Visible = True
        Button2.Refresh()

        Exit Sub
' Same error handling as in Load: sound, message and closing the form.
Information:


        My.Computer.Audio.Play("e.w1w")

        MsgBox("Unknown error. Restart. Unbekannter Fehler ! Eventuell besteht keine Internetverbindung ? Eventuell Neustart. Support mit FAQ bei www.kidsweb.example !", MsgBoxStyle.OkOnly, "NetDino - Error")
        Me.Close()

' Returns the form to key entry after a rejected or flagged key.
weiter:
        Label3.Text = "License key enter:"
        TextBox1.Enabled = True
        TextBox1.Clear()
        TextBox1.Refresh()
        Button1.Visible = True
        Button1.Enabled = True
        Button2.Visible = True
        Button3.Visible = True
        LinkLabel1.Visible = True

        Button1.Refresh()
        Button2.Refresh()
        Button3.Refresh()
    End Sub

    ''' <summary>
    ''' Closes the splash without opening Form1. The controls are disabled first so no further click
    ''' starts a check while the form closes.
    ''' </summary>
    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        LinkLabel1.Visible = False
        Me.Close()

    End Sub

    ''' <summary>
    ''' Clears only the "NEW license key input !" prompt, so a key the user has already typed is not
    ''' wiped by clicking in the box.
    ''' </summary>
    Private Sub TextBox1_MouseClick(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseClick

        If TextBox1.Text = "NEW license key input !" Then
            TextBox1.Clear()

        End If

    End Sub

    ''' <summary>
    ''' Demo start: sets the dm flag and skips every key and sx check. It runs only the download,
    ''' the nds size check, the version notice and the datum update before opening Form1.
    ''' </summary>
    Private Sub Button3_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click ' Demo-Check
        Dim g As Long
        Dim versiongit As Long
        Dim print As Long
        My.Settings.dm = True
        Button1.Enabled = False
        Button2.Enabled = False
        Button3.Enabled = False
        LinkLabel1.Visible = False

        On Error GoTo Information

        Dim bytZufall As Byte
        Dim zufallsGen As Random = New Random()

        ' Next(1, 5) returns 1 to 4, so the demo draws only from data.xl1 to data.xl4.
        bytZufall = zufallsGen.Next(1, 5)

        If bytZufall < 1 Or bytZufall > 5 Then
            bytZufall = 1
            GoTo dat
        End If
dat:
        ' Datenzugriff Zufallszahl fehler

        Dim xmlDok As XmlDocument = GetXMLStream("http://www.kidsweb.example/daten/data.xl" & bytZufall)
        Dim dateiInfo As IO.FileInfo = My.Computer.FileSystem. _
            GetFileInfo(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\NetDino\netdino.bmc")

        Dim dateigroesse As Long
        dateigroesse = dateiInfo.Length

        Dim reader As XmlReader
        reader = XmlReader.Create(System.Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments) & "\NetDino\netdino.bmc")


        ' No key checks run in demo mode, so the key progress bar jumps straight to 100.
        ProgressBar2.Value = 100 : ProgressBar2.Refresh()


        ProgressBar1.Value = 50 : ProgressBar1.Refresh()
        reader.ReadToFollowing("nds")
        versiongit = reader.ReadElementContentAsLong()

        ' Same nds rule as the key paths: saved file size plus 1109.
        If versiongit <> dateigroesse + 1109 Then
            Label1.Text = "Data-ERROR!"
        Else

            ProgressBar1.Value = 70 : ProgressBar1.Refresh()

            reader.ReadToFollowing("vs")
            print = reader.ReadElementContentAsLong()

            If print > My.Settings.version Then

                Label1.Text = "NEW VERSION ! Check: kidsweb.example !" : Label1.Refresh()
                System.Threading.Thread.Sleep(2000)
            End If
            ProgressBar1.Value = 90 : ProgressBar1.Refresh()

            reader.ReadToFollowing("dat")
            g = reader.ReadElementContentAsLong()
            My.Settings.datum = g

            ProgressBar1.Value = 100 : ProgressBar1.Refresh()
            System.Threading.Thread.Sleep(3000)
            My.Settings.start = True
            Form1.Show()
            Me.Close()
        End If

        Button2.Visible = True
        Button2.Refresh()

        Exit Sub

' Same error handling as the other two paths: sound, message and closing the form.
Information:

        My.Computer.Audio.Play("e.w1w")

        MsgBox("Unknown error. Restart. Unbekannter Fehler ! Eventuell besteht keine Internetverbindung ? Eventuell Neustart. Support mit FAQ bei www.kidsweb.example !", MsgBoxStyle.OkOnly, "NetDino - Error")
        Me.Close()
    End Sub


    ''' <summary>
    ''' Runs on every mouse release inside the box and clears the masking character, so the key is
    ''' shown as typed.
    ''' </summary>
    Private Sub TextBox1_MouseUp(sender As System.Object, e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseUp
        TextBox1.PasswordChar = ""

    End Sub

    ''' <summary>
    ''' An exception from opening the browser is caught here and reported in a message box.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(sender As System.Object, e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Try
            VisitLink()
        Catch ex As Exception
            MessageBox.Show("Unable to open link that was clicked.")
        End Try
    End Sub
    ''' <summary>
    ''' Marks the link as visited, which changes its colour, and opens the purchase page in the
    ''' default browser. Any error propagates to LinkLabel1_LinkClicked.
    ''' </summary>
    Public Sub VisitLink()
        ' Change the color of the link text by setting LinkVisited  
        ' to True.  
        LinkLabel1.LinkVisited = True
        'Call the Process.Start method to open the default browser   
        'with a URL:  
        System.Diagnostics.Process.Start("https://secure.shareit.com/shareit/checkout.html?PRODUCT[YOUR_PRODUCT_ID]=1&cartcoupon=1&COUPON1=rainbowstart&DELIVERY[YOUR_PRODUCT_ID]=EML&stylefrom=YOUR_PRODUCT_ID&backlink=http%3A%2F%2Fwww.kidsweb.example")
    End Sub

End Class
