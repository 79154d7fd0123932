Imports Sys_Optimizer_1._0

''' <summary>
''' xUnit builds a new instance for each test, so each test gets a fresh ModalAnswers, which removes
''' the serial and settings files and points SystemDrive at a temporary folder.
''' </summary>
Public Class ActivationTests
    Implements IDisposable

    Private ReadOnly answers As New ModalAnswers()

    ''' <summary>
    ''' Chooses the trial option and clicks Next while the timer answers each modal dialog; the
    ''' activation window must be disposed by the time the click returns.
    ''' </summary>
    Private Sub ActivateTrial()
        Dim window As New SerialCheck()
        window.Show()
        window.RadioButton2.Checked = True
        window.bttnNextOp1.PerformClick()
        Assert.True(window.IsDisposed)
    End Sub

    <Fact>
    Public Sub TrialWritesTheSerialToTheStartupFolderAndTheSystemDrive()
        ActivateTrial()
        ' The expiry date is one calendar month later, as AddMonths gives it, for example
        ' 31/1/2024 becomes 29/2/2024 because the day is clamped to the month's last day.
        Dim today As Date = Date.Now
        For Each serialFile As String In {ModalAnswers.StartupFile("serial.xml"), Path.Combine(answers.SystemDrive, "Windows", "serial.xml")}
            Dim data As XElement = XDocument.Load(serialFile).Root
            Assert.Equal("Trial-300234HJ-23eN-Trial", data.Element("serial").Value)
            Assert.Equal(today.ToString("d/M/yyyy"), data.Element("date").Value)
            Assert.Equal(today.AddMonths(1).ToString("d/M/yyyy"), data.Element("expdate").Value)
        Next
    End Sub

    <Fact>
    Public Sub FirstRunShowsOnlyUntilItHasWrittenTheSettings()
        ActivateTrial()
        Assert.Equal({"Thank You", "First Run"}, answers.Titles)
        Assert.Equal("<data />", XDocument.Load(ModalAnswers.StartupFile("settingsvisible.xml")).Root.ToString())
        Assert.Equal("<data />", XDocument.Load(ModalAnswers.StartupFile("settingschecked.xml")).Root.ToString())
        ' On the second activation both settings files already exist, so only the thank-you
        ' message is expected.
        answers.Titles.Clear()
        ActivateTrial()
        Assert.Equal({"Thank You"}, answers.Titles)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answers.Dispose()
    End Sub
End Class
