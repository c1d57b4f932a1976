''' <summary>
''' Password gate over Form1, with a timeout mode and an exit mode chosen by My.Settings.exito. Each
''' action accepts input that passes Kennwort.Passt or equals a fixed master text; anything else
''' plays a sound, clears pww and keeps the form open. On success, an action either closes Form1 and
''' this form, or re-enables Form1, stops Form1.Timer1, resets Dialog1's button to START, swaps the
''' timeoff/timeon indicators and shows Form1. The link handlers reset exito to False and restore
''' the labels and title, so the next showing starts in timeout mode.
''' </summary>
Public Class timeout

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        If Kennwort.Passt(pww.Text) Or pww.Text = "MASTER_PASSWORD_PLACEHOLDER" Then

            Form1.Close()
            Me.Close()

        Else
            My.Computer.Audio.Play("e.w1w")
            pww.Clear()

        End If
    End Sub

    Private Sub timeout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        My.Computer.Audio.Play("e.w1w")

        ' In exit mode the timeout notes Label1 and Label2 are hidden and the title changes; the
        ' link handlers undo both before closing.
        If My.Settings.exito Then
            Label1.Visible = False
            Label2.Visible = False
            Me.Text = "NetDino - EXIT / beenden"
        End If


        ' The default-password notes stay visible only while the password is still the default.
        If Kennwort.Passt("netdino") Then
            Label3.Visible = True
            Label4.Visible = True
        Else
            Label3.Visible = False
            Label4.Visible = False
        End If


    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If Kennwort.Passt(pww.Text) Or pww.Text = "MASTER_PASSWORD_PLACEHOLDER" Then

            Form1.Enabled = True
            Form1.Timer1.Enabled = False
            Dialog1.Button2.Text = "START"
            Form1.timeoff.Visible = True
            Form1.timeon.Visible = False
            Form1.Show()
            Me.Close()

        Else
            My.Computer.Audio.Play("e.w1w")
            pww.Clear()

        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' VB's Or does not short-circuit, so Passt runs even when the master text matches.
        If Kennwort.Passt(pww.Text) Or pww.Text = "MASTER_PASSWORD_PLACEHOLDER" Then
            ' Clearing exito here matters because the next timeout_Load reads it to choose the
            ' mode.
            My.Settings.exito = False
            Label1.Visible = True
            Label2.Visible = True
            Label3.Visible = False
            Me.Text = "NetDino - timeout"
            Form1.Enabled = True ' Mono does not close a disabled form.
            Form1.Close()
            Me.Close()
        Else
            My.Computer.Audio.Play("e.w1w")
            pww.Clear()

        End If
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel3.LinkClicked
        ' Same path as LinkLabel1: Form1 and this form close.
        If Kennwort.Passt(pww.Text) Or pww.Text = "MASTER_PASSWORD_PLACEHOLDER" Then
            My.Settings.exito = False
            Label1.Visible = True
            Label2.Visible = True
            Label3.Visible = False
            Me.Text = "NetDino - timeout"
            Form1.Enabled = True ' Mono does not close a disabled form.
            Form1.Close()
            Me.Close()
        Else
            My.Computer.Audio.Play("e.w1w")
            pww.Clear()

        End If
    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel2.LinkClicked
        ' Unlike LinkLabel1 and LinkLabel3, exito being True lets this through without a password,
        ' so in exit mode this link cancels the exit and returns to Form1.
        If Kennwort.Passt(pww.Text) Or pww.Text = "MASTER_PASSWORD_PLACEHOLDER" Or My.Settings.exito Then
            My.Settings.exito = False
            Label1.Visible = True
            Label2.Visible = True
            Label3.Visible = False
            Me.Text = "NetDino - timeout"
            Form1.Enabled = True
            ' Stopping Timer1 and setting START with timeoff visible leaves Form1 showing its
            ' stopped state.
            Form1.Timer1.Enabled = False
            Dialog1.Button2.Text = "START"
            Form1.timeoff.Visible = True
            Form1.timeon.Visible = False
            Form1.Show()
            Me.Close()
        Else
            ' A wrong entry keeps exito and the labels as they were, so the user can try again in
            ' the same mode.
            My.Computer.Audio.Play("e.w1w")
            pww.Clear()

        End If
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel4.LinkClicked
        ' Same as LinkLabel2, but this path also hides Label4.
        If Kennwort.Passt(pww.Text) Or pww.Text = "MASTER_PASSWORD_PLACEHOLDER" Or My.Settings.exito Then
            My.Settings.exito = False
            Label1.Visible = True
            Label2.Visible = True
            Label3.Visible = False
            Label4.Visible = False
            Me.Text = "NetDino - timeout"
            Form1.Enabled = True
            Form1.Timer1.Enabled = False
            Dialog1.Button2.Text = "START"
            Form1.timeoff.Visible = True
            Form1.timeon.Visible = False
            Form1.Show()
            Me.Close()
        Else
            My.Computer.Audio.Play("e.w1w")
            pww.Clear()

        End If
    End Sub
End Class
