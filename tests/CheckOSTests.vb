Imports Functiod

Public Class CheckOSTests
    ' Mono reports the kernel's version here; the answer must still be one of the names, not Nothing,
    ' and a version with a two-digit part (6.18, 10.0) is newer than 6.2.9200, so it names "8".
    <Fact>
    Public Sub NamesTheVersionThatEnvironmentReports()
        Assert.Contains(CheckOS.CheckUsingVersionNumber(), {"8", "7", "vista", "xp"})
        If Environment.OSVersion.Version >= New Version(6, 2, 9200) Then Assert.Equal("8", CheckOS.CheckUsingVersionNumber())
    End Sub
End Class
