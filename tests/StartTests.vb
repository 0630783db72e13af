<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    ''' <summary>
    ''' Both public and non-public instance members are searched, so the helpers can reach the
    ''' protected startup overrides of MyApplication.
    ''' </summary>
    Private Const AnyInstance As BindingFlags = BindingFlags.Instance Or BindingFlags.NonPublic Or BindingFlags.Public

    Private Shared Sub CallProtected(ByVal target As Object, ByVal name As String)
        ' GetMethod returns Nothing for an unknown name, so a misspelt name fails with a
        ' NullReferenceException rather than an assertion.
        target.GetType().GetMethod(name, AnyInstance).Invoke(target, Nothing)
    End Sub

    Private Shared Function ReadProtected(ByVal target As Object, ByVal name As String) As Object
        Return target.GetType().GetProperty(name, AnyInstance).GetValue(target, Nothing)
    End Function

    <Fact>
    Public Sub StartShowsTheSplashWithTheAssemblyInformationThenTheProgressDialog()
        Dim app As New Global.DiscoverySnapshot.My.MyApplication()
        ' The overrides are called without running the application, and the forms they assign are
        ' then read back through the protected properties.
        CallProtected(app, "OnCreateSplashScreen")
        CallProtected(app, "OnCreateMainForm")
        Assert.IsType(Of Global.DiscoverySnapshot.dlgLoadProgress)(ReadProtected(app, "MainForm"))
        Dim splash = Assert.IsType(Of Global.DiscoverySnapshot.SplashScreen1)(ReadProtected(app, "SplashScreen"))
        Try
            splash.Show()
            Assert.Equal("Discovery Snapshot", splash.ApplicationTitle.Text)
            Assert.Equal("Version 1.00", splash.Version.Text)
            Assert.Equal("Copyright © 2026", splash.Copyright.Text)
            Assert.Equal(New Drawing.Size(496, 303), splash.MainLayoutPanel.BackgroundImage.Size)
        Finally
            ' The splash is closed even when an assertion fails, so no open form is left for later
            ' tests.
            splash.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ShutdownSavesTheSettings()
        Dim saved As Boolean = False
        AddHandler Global.DiscoverySnapshot.My.Settings.SettingsSaving, Sub(sender, e) saved = True
        CallProtected(Global.DiscoverySnapshot.My.Application, "OnShutdown")
        Assert.True(saved)
    End Sub

End Class
