Public Class SpecialFoldersandDrives
    ''' <summary>
    ''' Returns the drive Windows is installed on, without a trailing backslash ("C:"),
    ''' as the SystemDrive environment variable gives it.
    ''' </summary>
    Public Shared Function OsInstalledDrive() As String
        Return Environment.GetEnvironmentVariable("SystemDrive")
    End Function
End Class
