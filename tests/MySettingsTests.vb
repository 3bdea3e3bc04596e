Imports Xunit

Public Class MySettingsTests
    <Fact>
    Public Sub NewSettingsReadDeclaredDefaultsWithTheirTypes()
        ' A fresh instance should return each setting's declared default as a boxed value of its
        ' own type, so 388.0R must come back as a Double and 128 as an Integer.
        Dim settings As New MySettings()
        Assert.Equal(Of Object)(388.0R, settings("WindowWidth"))
        Assert.Equal(Of Object)(128, settings("OpacityMain"))
        Assert.Equal(Of Object)(True, settings("AlwaysOnTop"))
        Assert.Equal(Of Object)(False, settings("MesetaIgnored"))
        Assert.Equal(Of Object)("a", settings("soundFile"))
    End Sub

    <Fact>
    Public Sub SavedChangeIsReadByNewInstanceUntilReset()
        Dim later As MySettings
        Try
            MySettings.Default("OpacityMain") = 200
            MySettings.Default.Save()
            later = New MySettings()
            Assert.Equal(Of Object)(200, later("OpacityMain"))
        Finally
            ' Reset sits in Finally so the saved 200 is cleared even when the assertion fails,
            ' leaving later instances to read 128.
            MySettings.Default.Reset()
        End Try
        later = New MySettings()
        Assert.Equal(Of Object)(128, later("OpacityMain"))
    End Sub
End Class
