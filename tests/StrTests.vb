''' <summary>
''' Checks StrLeft and StrRight on Updater and Installer: a count of 3 keeps three characters from
''' that end, each CJK character counting as one; a count beyond the length returns the whole
''' string; whitespace-only or Nothing input to StrLeft gives an empty string.
''' </summary>
Public Class StrTests
    <Fact> Sub UpdaterStrLeft()
        Assert.Equal("會計A", Updater.StrLeft("會計ABC", 3))
        Assert.Equal("會計ABC", Updater.StrLeft("會計ABC", 9))
        Assert.Equal("", Updater.StrLeft("  ", 1))
        Assert.Equal("", Updater.StrLeft(Nothing, 1))
    End Sub

    <Fact> Sub UpdaterStrRight()
        Assert.Equal("計AB", Updater.StrRight("會計AB", 3))
        Assert.Equal("會計AB", Updater.StrRight("會計AB", 9))
    End Sub

    <Fact> Sub InstallerStrLeft()
        Assert.Equal("總帳x", Installer.StrLeft("總帳xyz", 3))
        Assert.Equal("總帳xyz", Installer.StrLeft("總帳xyz", 9))
        Assert.Equal("", Installer.StrLeft("  ", 1))
        Assert.Equal("", Installer.StrLeft(Nothing, 1))
    End Sub

    <Fact> Sub InstallerStrRight()
        Assert.Equal("帳xy", Installer.StrRight("總帳xy", 3))
        Assert.Equal("總帳xy", Installer.StrRight("總帳xy", 9))
    End Sub
End Class
