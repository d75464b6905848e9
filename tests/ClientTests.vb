''' <summary>
''' Checks the client's default settings and that an assigned setting keeps its value, that
''' resources 1 through 14 load as bitmaps, and that IsAlreadyRunning reads false before
''' Module1.Main runs and true after it.
''' </summary>
Public Class ClientTests
    <Fact>
    Public Sub SettingsAnswerTheirDefaultsAndKeepWhatIsSet()
        Dim s = Settings.Default
        Assert.Equal(0, s.BackGround)
        Assert.Equal("[black]", s.FontColor)
        Assert.True(s.AutoLoad)
        Assert.True(s.WinStateMin)
        Assert.Equal(1, s.Baloon)
        Assert.Equal("172.22.192.94", s.serverIP)
        Assert.Equal("", s.NikName)
        s.NikName = "boo"
        Assert.Equal("boo", s.NikName)
    End Sub

    <Fact>
    Public Sub EachBitmapLoads()
        ' Resource keys are the loop numbers turned to strings, "1" through "14".
        For i = 1 To 14
            Assert.IsType(Of System.Drawing.Bitmap)(My.Resources.ResourceManager.GetObject(CStr(i)))
        Next
    End Sub

    <Fact>
    Public Sub SecondStartEndsAtOnce()
        Assert.False(IsAlreadyRunning())
        Module1.Main()
        Assert.True(IsAlreadyRunning())
    End Sub
End Class
