Imports Functiod

Public Class CheckOSTests
    ' Mono reports the kernel's version here; the answer must still be one of the names, not Nothing.
    <Fact>
    Public Sub NamesTheVersionThatEnvironmentReports()
        Assert.Contains(CheckOS.CheckUsingVersionNumber(), {"8", "7", "vista", "xp"})
    End Sub
End Class
