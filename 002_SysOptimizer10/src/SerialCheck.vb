Imports System.Xml
Imports System.IO
Imports Functiod
''' <summary>
''' Activation dialog offering a trial or a full key; both paths write the same serial.xml layout (a
''' data root holding serial, date, expdate and expdateformated) to two locations, then close and
''' may open FirstRun.
''' </summary>
Public Class SerialCheck

    ''' <summary>
    ''' Each handler unchecks the other button when its own becomes checked, so at most one is
    ''' checked; both can still be unchecked at once.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            RadioButton1.Checked = False
        End If
    End Sub
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            RadioButton2.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' The first choice only reveals the key-entry panel, and bttnActivate then finishes
    ''' activation; any other state starts the trial at once.
    ''' </summary>
    Private Sub bttnNextOp1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnNextOp1.Click
        If RadioButton1.Checked = True Then
            panActFull.Visible = True
        Else
            ' This branch also runs when neither radio button is checked, so that state counts as
            ' choosing the trial.
            Dim xmlSettings As New XmlWriterSettings()
            ' XmlWriter.Create replaces any existing serial.xml in the startup folder, so an
            ' earlier record is lost.
            Dim xmlWrite As XmlWriter = XmlWriter.Create(Application.StartupPath & "\serial.xml", xmlSettings)
            With xmlWrite
                .WriteStartDocument()
                .WriteStartElement("data")
                .WriteStartElement("serial")
                .WriteString("Trial-300234HJ-23eN-Trial")
                .WriteEndElement()
                .WriteStartElement("date")
                ' The parts are not zero-padded: day 5 of month 3 gives "5/3/" followed by the
                ' year.
                .WriteString(My.Computer.Clock.LocalTime.Day & "/" & My.Computer.Clock.LocalTime.Month & "/" & My.Computer.Clock.LocalTime.Year)
                .WriteEndElement()
                .WriteStartElement("expdate")
                ' The expiry date is one calendar month ahead, and AddMonths clamps the day, so
                ' day 31 before a 30-day month becomes day 30.
                .WriteString(My.Computer.Clock.LocalTime.AddMonths(1).Day & "/" & My.Computer.Clock.LocalTime.AddMonths(1).Month & "/" & My.Computer.Clock.LocalTime.AddMonths(1).Year)
                .WriteEndElement()
                .WriteStartElement("expdateformated")
                ' The same expiry date with no separators: day 5 of month 3 gives "53" followed by
                ' the year, so the string length changes with the date.
                .WriteString(My.Computer.Clock.LocalTime.AddMonths(1).Day & My.Computer.Clock.LocalTime.AddMonths(1).Month & My.Computer.Clock.LocalTime.AddMonths(1).Year)
                .WriteEndElement()
                .WriteEndElement()
                .WriteEndDocument()
                .Close()
            End With
            Dim xml As New XmlWriterSettings()
            ' The second copy has the same content and goes under the Windows folder of the drive
            ' that SpecialFoldersandDrives.OsInstalledDrive gives; there is no Try here, so a
            ' failed write escapes this handler after the first file is already written.
            Dim xw As XmlWriter = XmlWriter.Create(SpecialFoldersandDrives.OsInstalledDrive & "\Windows\serial.xml", xml)
            With xw
                .WriteStartDocument()
                .WriteStartElement("data")
                .WriteStartElement("serial")
                .WriteString("Trial-300234HJ-23eN-Trial")
                .WriteEndElement()
                .WriteStartElement("date")
                .WriteString(My.Computer.Clock.LocalTime.Day & "/" & My.Computer.Clock.LocalTime.Month & "/" & My.Computer.Clock.LocalTime.Year)
                .WriteEndElement()
                .WriteStartElement("expdate")
                .WriteString(My.Computer.Clock.LocalTime.AddMonths(1).Day & "/" & My.Computer.Clock.LocalTime.AddMonths(1).Month & "/" & My.Computer.Clock.LocalTime.AddMonths(1).Year)
                .WriteEndElement()
                .WriteStartElement("expdateformated")
                .WriteString(My.Computer.Clock.LocalTime.AddMonths(1).Day & My.Computer.Clock.LocalTime.AddMonths(1).Month & My.Computer.Clock.LocalTime.AddMonths(1).Year)
                .WriteEndElement()
                .WriteEndElement()
                .WriteEndDocument()
                .Close()
            End With
            MsgBox("30-Day Trial version activated", MsgBoxStyle.Information, "Thank You")
            ' Or evaluates both checks, and FirstRun opens when either settings file is missing;
            ' this form is closed before that modal dialog is shown.
            If IO.File.Exists(Application.StartupPath & "\settingsvisible.xml") = False Or IO.File.Exists(Application.StartupPath & "\settingschecked.xml") = False Then
                Me.Close()
                FirstRun.ShowDialog()
            Else
                Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Hides the key panel and returns to the trial/full choice without writing anything.
    ''' </summary>
    Private Sub bttnBackFull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnBackFull.Click
        panActFull.Visible = False
    End Sub

    Private Sub bttnCanPanFull_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnCanPanFull.Click
        ' Only Yes ends the process; No falls through and leaves the panel open.
        Select Case MsgBox("Do you really want to cancel the product activation ? ", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "Continue ? ")
            Case MsgBoxResult.Yes
                MsgBox("You clicked cancel. The Product activation failed the product will exit now...", MsgBoxStyle.Critical, _
                       "Activation cancelled by user")
                End
            Case MsgBoxResult.No
        End Select

    End Sub

    ''' <summary>
    ''' Full activation, reached from the panel that the first radio button reveals.
    ''' </summary>
    Private Sub bttnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnActivate.Click
        Try
            ' The typed text must match the literal exactly: the comparison is case-sensitive and
            ' does no trimming, so a trailing space fails.
            If TextBox1.Text = "aXb2-300234HJ-23eN-2d0A" Then
                Dim xmlSettings As New XmlWriterSettings()
                Dim xmlWrite As XmlWriter
                xmlWrite = XmlWriter.Create(Application.StartupPath & "\serial.xml", xmlSettings)
                With xmlWrite
                    .WriteStartDocument()
                    .WriteStartElement("data")
                    .WriteStartElement("serial")
                    .WriteString("aXb2-300234HJ-23eN-2d0A")
                    .WriteEndElement()
                    .WriteStartElement("date")
                    .WriteString(My.Computer.Clock.LocalTime.Day & "/" & My.Computer.Clock.LocalTime.Month & "/" & My.Computer.Clock.LocalTime.Year)
                    .WriteEndElement()
                    .WriteStartElement("expdate")
                    ' In VB the + operator binds tighter than &, so the year is raised by one as a
                    ' number before being joined. Year 2030 becomes "2031", not "20301".
                    .WriteString(My.Computer.Clock.LocalTime.Day & "/" & My.Computer.Clock.LocalTime.Month & "/" & My.Computer.Clock.LocalTime.Year + 1)
                    .WriteEndElement()
                    .WriteStartElement("expdateformated")
                    ' The same one-year expiry as expdate, with no separators between day, month
                    ' and year.
                    .WriteString(My.Computer.Clock.LocalTime.Day & My.Computer.Clock.LocalTime.Month & My.Computer.Clock.LocalTime.Year + 1)
                    .WriteEndElement()
                    .WriteEndElement()
                    .WriteEndDocument()
                    .Close()
                End With
                Dim xml2 As New XmlWriterSettings()
                ' The copy under the Windows folder is written only after the startup-folder copy
                ' succeeds, so a failure here leaves just the first file updated.
                Dim xw As XmlWriter = XmlWriter.Create(SpecialFoldersandDrives.OsInstalledDrive & "\Windows\serial.xml", xml2)
                With xw
                    .WriteStartDocument()
                    .WriteStartElement("data")
                    .WriteStartElement("serial")
                    .WriteString("aXb2-300234HJ-23eN-2d0A")
                    .WriteEndElement()
                    .WriteStartElement("date")
                    .WriteString(My.Computer.Clock.LocalTime.Day & "/" & My.Computer.Clock.LocalTime.Month & "/" & My.Computer.Clock.LocalTime.Year)
                    .WriteEndElement()
                    .WriteStartElement("expdate")
                    .WriteString(My.Computer.Clock.LocalTime.Day & "/" & My.Computer.Clock.LocalTime.Month & "/" & My.Computer.Clock.LocalTime.Year + 1)
                    .WriteEndElement()
                    .WriteStartElement("expdateformated")
                    .WriteString(My.Computer.Clock.LocalTime.Day & My.Computer.Clock.LocalTime.Month & My.Computer.Clock.LocalTime.Year + 1)
                    .WriteEndElement()
                    .WriteEndElement()
                    .WriteEndDocument()
                    .Close()
                End With
                MsgBox("Thank you for purchasing and supporting Sample Works", MsgBoxStyle.Information, "Thank You")
                ' The follow-up step matches the trial path: FirstRun appears only when a settings
                ' file is missing.
                If IO.File.Exists(Application.StartupPath & "\settingsvisible.xml") = False Or IO.File.Exists(Application.StartupPath & "\settingschecked.xml") = False Then
                    Me.Close()
                    FirstRun.ShowDialog()
                Else
                    Me.Close()
                End If
            Else
                MsgBox("The key that is entered is not valid please check the key you've entered", MsgBoxStyle.Information, "Key not valid")
            End If
        Catch ex As Exception
            ' Any exception, such as a write denied under the Windows folder, shows its full text
            ' and leaves this form open.
            MsgBox(ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Close followed by End ends the whole process, not only this dialog.
    ''' </summary>
    Private Sub bttnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bttnCancel.Click
        Me.Close()
        End
    End Sub
End Class
