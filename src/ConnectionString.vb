Imports System.IO

''' <summary>
''' The connection string of RPOS_DB, read from SQLSettings.dat beside the exe (written by
''' frmSqlServerSetting).
''' </summary>
Public Module ConnectionString

    Public cs As String = ReadSettings()

    Private Function ReadSettings() As String
        Dim pathToSQL As String = Application.StartupPath & "\SQLSettings.dat"
        If File.Exists(pathToSQL) Then Return File.ReadAllText(pathToSQL).Trim()
        Return ""
    End Function
End Module
