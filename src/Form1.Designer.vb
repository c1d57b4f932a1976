<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.home = New System.Windows.Forms.Button
        Me.abenteuer = New System.Windows.Forms.Button
        Me.lernen = New System.Windows.Forms.Button
        Me.spiele = New System.Windows.Forms.Button
        Me.fanseite = New System.Windows.Forms.Button
        Me.umwelt = New System.Windows.Forms.Button
        Me.print0 = New System.Windows.Forms.Button
        Me.print1 = New System.Windows.Forms.Button
        Me.config = New System.Windows.Forms.Button
        Me.beenden = New System.Windows.Forms.Button
        Me.sprachwahl = New System.Windows.Forms.ComboBox
        Me.timeon = New System.Windows.Forms.Label
        Me.timeoff = New System.Windows.Forms.Label
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'home
        '
        Me.home.Location = New System.Drawing.Point(6, 6)
        Me.home.Name = "home"
        Me.home.Size = New System.Drawing.Size(75, 25)
        Me.home.TabIndex = 0
        Me.home.Text = "Home"
        Me.home.UseVisualStyleBackColor = True
        '
        'abenteuer
        '
        Me.abenteuer.Location = New System.Drawing.Point(87, 6)
        Me.abenteuer.Name = "abenteuer"
        Me.abenteuer.Size = New System.Drawing.Size(75, 25)
        Me.abenteuer.TabIndex = 1
        Me.abenteuer.Text = "Abenteuer"
        Me.abenteuer.UseVisualStyleBackColor = True
        '
        'lernen
        '
        Me.lernen.Location = New System.Drawing.Point(168, 6)
        Me.lernen.Name = "lernen"
        Me.lernen.Size = New System.Drawing.Size(75, 25)
        Me.lernen.TabIndex = 2
        Me.lernen.Text = "Lernen"
        Me.lernen.UseVisualStyleBackColor = True
        '
        'spiele
        '
        Me.spiele.Location = New System.Drawing.Point(249, 6)
        Me.spiele.Name = "spiele"
        Me.spiele.Size = New System.Drawing.Size(75, 25)
        Me.spiele.TabIndex = 3
        Me.spiele.Text = "Spiele"
        Me.spiele.UseVisualStyleBackColor = True
        '
        'fanseite
        '
        Me.fanseite.Location = New System.Drawing.Point(330, 6)
        Me.fanseite.Name = "fanseite"
        Me.fanseite.Size = New System.Drawing.Size(75, 25)
        Me.fanseite.TabIndex = 4
        Me.fanseite.Text = "Fanseite"
        Me.fanseite.UseVisualStyleBackColor = True
        '
        'umwelt
        '
        Me.umwelt.Location = New System.Drawing.Point(411, 6)
        Me.umwelt.Name = "umwelt"
        Me.umwelt.Size = New System.Drawing.Size(75, 25)
        Me.umwelt.TabIndex = 5
        Me.umwelt.Text = "Umwelt"
        Me.umwelt.UseVisualStyleBackColor = True
        '
        'print0
        '
        Me.print0.Location = New System.Drawing.Point(492, 6)
        Me.print0.Name = "print0"
        Me.print0.Size = New System.Drawing.Size(75, 25)
        Me.print0.TabIndex = 6
        Me.print0.Text = "Print"
        Me.print0.UseVisualStyleBackColor = True
        '
        'print1
        '
        Me.print1.Enabled = False
        Me.print1.Location = New System.Drawing.Point(492, 6)
        Me.print1.Name = "print1"
        Me.print1.Size = New System.Drawing.Size(75, 25)
        Me.print1.TabIndex = 7
        Me.print1.Text = "Print"
        Me.print1.UseVisualStyleBackColor = True
        Me.print1.Visible = False
        '
        'config
        '
        Me.config.Location = New System.Drawing.Point(708, 6)
        Me.config.Name = "config"
        Me.config.Size = New System.Drawing.Size(75, 25)
        Me.config.TabIndex = 8
        Me.config.Text = "Config"
        Me.config.UseVisualStyleBackColor = True
        '
        'beenden
        '
        Me.beenden.Location = New System.Drawing.Point(789, 6)
        Me.beenden.Name = "beenden"
        Me.beenden.Size = New System.Drawing.Size(75, 25)
        Me.beenden.TabIndex = 9
        Me.beenden.Text = "EXIT"
        Me.beenden.UseVisualStyleBackColor = True
        '
        'sprachwahl
        '
        Me.sprachwahl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.sprachwahl.Items.AddRange(New Object() {"Deutsch", "English"})
        Me.sprachwahl.Location = New System.Drawing.Point(573, 8)
        Me.sprachwahl.Name = "sprachwahl"
        Me.sprachwahl.Size = New System.Drawing.Size(75, 21)
        Me.sprachwahl.TabIndex = 10
        '
        'timeon
        '
        Me.timeon.AutoSize = True
        Me.timeon.ForeColor = System.Drawing.Color.Red
        Me.timeon.Location = New System.Drawing.Point(654, 12)
        Me.timeon.Name = "timeon"
        Me.timeon.Size = New System.Drawing.Size(48, 13)
        Me.timeon.TabIndex = 11
        Me.timeon.Text = "Time ON"
        Me.timeon.Visible = False
        '
        'timeoff
        '
        Me.timeoff.AutoSize = True
        Me.timeoff.Location = New System.Drawing.Point(654, 12)
        Me.timeoff.Name = "timeoff"
        Me.timeoff.Size = New System.Drawing.Size(51, 13)
        Me.timeoff.TabIndex = 12
        Me.timeoff.Text = "Time OFF"
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 37)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScriptErrorsSuppressed = True
        Me.WebBrowser1.Size = New System.Drawing.Size(870, 523)
        Me.WebBrowser1.TabIndex = 13
        '
        'Timer1
        '
        Me.Timer1.Interval = 900000
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(870, 560)
        Me.ControlBox = False
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.timeoff)
        Me.Controls.Add(Me.timeon)
        Me.Controls.Add(Me.sprachwahl)
        Me.Controls.Add(Me.beenden)
        Me.Controls.Add(Me.config)
        Me.Controls.Add(Me.print1)
        Me.Controls.Add(Me.print0)
        Me.Controls.Add(Me.umwelt)
        Me.Controls.Add(Me.fanseite)
        Me.Controls.Add(Me.spiele)
        Me.Controls.Add(Me.lernen)
        Me.Controls.Add(Me.abenteuer)
        Me.Controls.Add(Me.home)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NetDino - Internet for Kids"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents home As System.Windows.Forms.Button
    Friend WithEvents abenteuer As System.Windows.Forms.Button
    Friend WithEvents lernen As System.Windows.Forms.Button
    Friend WithEvents spiele As System.Windows.Forms.Button
    Friend WithEvents fanseite As System.Windows.Forms.Button
    Friend WithEvents umwelt As System.Windows.Forms.Button
    Friend WithEvents print0 As System.Windows.Forms.Button
    Friend WithEvents print1 As System.Windows.Forms.Button
    Friend WithEvents config As System.Windows.Forms.Button
    Friend WithEvents beenden As System.Windows.Forms.Button
    Friend WithEvents sprachwahl As System.Windows.Forms.ComboBox
    Friend WithEvents timeon As System.Windows.Forms.Label
    Friend WithEvents timeoff As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
