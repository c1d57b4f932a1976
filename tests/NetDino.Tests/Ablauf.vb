<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Each test starts as a new program run: default settings, no form open, the NetDino folder
' under My Documents that the start makes.
Public MustInherit Class Ablauf
    Implements IDisposable

    Friend ReadOnly Property Settings As Global.NetDino.My.MySettings
        Get
            Return Global.NetDino.My.MySettings.Default
        End Get
    End Property

    Friend ReadOnly Property Forms As Global.NetDino.My.MyProject.MyForms
        Get
            Return Global.NetDino.My.MyProject.Forms
        End Get
    End Property

    Protected ReadOnly Property Ordner As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "NetDino")

    Public Sub New()
        Settings.Reset()
        If IO.Directory.Exists(Ordner) Then IO.Directory.Delete(Ordner, True)
        IO.Directory.CreateDirectory(Ordner)
    End Sub

    ' Raises a handler that the test can't reach with PerformClick (link labels, hidden controls).
    Protected Sub Rufe(ByVal ziel As Form, ByVal handler As String, ByVal e As EventArgs)
        ziel.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(ziel, New Object() {ziel, e})
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Forms.timeout = Nothing
        Forms.Dialog1 = Nothing
        Forms.SplashScreen1 = Nothing
        Forms.Form1 = Nothing
        Application.DoEvents()
    End Sub

End Class
