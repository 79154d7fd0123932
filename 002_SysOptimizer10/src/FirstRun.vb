Imports System.Xml
Public Class FirstRun

    ''' <summary>
    ''' Writes both settings files, each holding only an empty data root (&lt;data /&gt;), then
    ''' closes the window; ActivationTests checks for exactly this content.
    ''' </summary>
    Private Sub bttnFinish_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnFinish.Click
        For Each settingsFile As String In New String() {"\settingsvisible.xml", "\settingschecked.xml"}
            Dim xmlSettings As New XmlWriterSettings()
            Dim xmlWrite As XmlWriter = XmlWriter.Create(Application.StartupPath & settingsFile, xmlSettings)
            With xmlWrite
                .WriteStartDocument()
                .WriteStartElement("data")
                .WriteEndElement()
                .WriteEndDocument()
                ' Closing flushes the writer and releases the file before the next file in the
                ' loop is created.
                .Close()
            End With
        Next
        Me.Close()
    End Sub
End Class
