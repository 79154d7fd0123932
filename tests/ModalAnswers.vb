''' <summary>
''' MsgBox and ShowDialog are modal: while one runs, this Forms timer answers each modal window that
''' shows with its harmless button (OK, No or Finish, never Yes), or closes it where it has none,
''' and keeps the window's title.
''' It also points SystemDrive at a folder of its own and removes what the activation wrote.
''' </summary>
Friend Class ModalAnswers
    Implements IDisposable

    Public ReadOnly Titles As New List(Of String)
    Public ReadOnly SystemDrive As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
    Private WithEvents answerTimer As New Timer With {.Interval = 100}

    Public Sub New()
        Directory.CreateDirectory(Path.Combine(SystemDrive, "Windows"))
        Environment.SetEnvironmentVariable("SystemDrive", SystemDrive)
        RemoveActivationFiles()
        answerTimer.Start()
    End Sub

    Public Shared Function StartupFile(ByVal name As String) As String
        Return Path.Combine(Application.StartupPath, name)
    End Function

    Private Shared Sub RemoveActivationFiles()
        For Each name As String In New String() {"serial.xml", "settingsvisible.xml", "settingschecked.xml"}
            File.Delete(StartupFile(name))
        Next
    End Sub

    Private Sub answerTimer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles answerTimer.Tick
        For Each window As Form In Application.OpenForms.Cast(Of Form)().ToList()
            If window.Modal AndAlso window.Visible Then
                Dim harmless As Button = window.Controls.OfType(Of Button)().FirstOrDefault(Function(b) {"OK", "No", "Finish"}.Contains(b.Text))
                Titles.Add(window.Text)
                If harmless Is Nothing Then window.Close() Else harmless.PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        answerTimer.Dispose()
        RemoveActivationFiles()
        Directory.Delete(SystemDrive, True)
    End Sub
End Class
