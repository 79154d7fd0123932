Imports Sys_Optimizer_1._0

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test shows a new activation window over a fresh ModalAnswers; the assembly attribute runs
''' tests one at a time because they share the startup folder, SystemDrive and the open forms.
''' </summary>
Public Class SerialCheckTests
    Implements IDisposable

    Private ReadOnly answers As New ModalAnswers()
    Private ReadOnly window As New SerialCheck()

    Public Sub New()
        window.Show()
    End Sub

    ''' <summary>
    ''' Choosing the full version and clicking Next opens the key page (panActFull).
    ''' </summary>
    Private Sub OpenKeyPage()
        window.RadioButton1.Checked = True
        window.bttnNextOp1.PerformClick()
    End Sub

    <Fact>
    Public Sub OpensOnTheActivationTypePage()
        Assert.True(window.panActTyp.Visible)
        Assert.False(window.panActFull.Visible)
    End Sub

    <Fact>
    Public Sub RadioButtonsExcludeEachOther()
        window.RadioButton1.Checked = True
        window.RadioButton2.Checked = True
        Assert.False(window.RadioButton1.Checked)
        window.RadioButton1.Checked = True
        Assert.False(window.RadioButton2.Checked)
    End Sub

    <Fact>
    Public Sub NextWithFullVersionShowsTheKeyPageAndBackReturns()
        OpenKeyPage()
        Assert.True(window.panActFull.Visible)
        window.bttnBackFull.PerformClick()
        Assert.False(window.panActFull.Visible)
    End Sub

    ''' <summary>
    ''' A malformed key and an empty key must both raise only the Key not valid message, write no
    ''' serial file in either place and leave the window open.
    ''' </summary>
    <Theory>
    <InlineData("aXb2-0000000-0000-0000")>
    <InlineData("")>
    Public Sub WrongOrEmptyKeyIsRefusedAndWritesNothing(ByVal key As String)
        OpenKeyPage()
        window.TextBox1.Text = key
        window.bttnActivate.PerformClick()
        Assert.Equal({"Key not valid"}, answers.Titles)
        Assert.False(File.Exists(ModalAnswers.StartupFile("serial.xml")))
        Assert.False(File.Exists(Path.Combine(answers.SystemDrive, "Windows", "serial.xml")))
        Assert.True(window.Visible)
    End Sub

    ''' <summary>
    ''' ModalAnswers clicks No on the confirmation, so the key page stays visible.
    ''' </summary>
    <Fact>
    Public Sub CancelAnsweredNoKeepsTheWindow()
        OpenKeyPage()
        window.bttnCanPanFull.PerformClick()
        Assert.Equal({"Continue ? "}, answers.Titles)
        Assert.True(window.panActFull.Visible)
    End Sub

    ''' <summary>
    ''' The window is disposed before answers, whose Dispose deletes the files and the temporary
    ''' SystemDrive folder.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        window.Dispose()
        answers.Dispose()
    End Sub
End Class
