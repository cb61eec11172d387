Imports System.Data.SqlClient

''' <summary>
''' The session values of the QR integration, kept in R_SystemConfig and shown by frmQRSettings.
''' </summary>
Public Module SessionConfig

    ''' <summary>
    ''' The three fields start empty, and LoadSessionValues overwrites only the keys it finds, so a
    ''' key missing from R_SystemConfig keeps its earlier value, even across a second load.
    ''' </summary>
    Public StoreID As String = ""
    Public API_URL As String = ""
    Public X_API_KEY As String = ""

    Public Sub LoadSessionValues()
        Using connection As New SqlConnection(ConnectionString.cs)
            connection.Open()
            Using command As New SqlCommand("SELECT ConfigKey, ConfigValue FROM R_SystemConfig WHERE ConfigKey IN (@k1, @k2, @k3)", connection)
                command.Parameters.AddWithValue("@k1", "StoreID")
                command.Parameters.AddWithValue("@k2", "API_URL")
                command.Parameters.AddWithValue("@k3", "X_API_KEY")
                Using reader As SqlDataReader = command.ExecuteReader()
                    While reader.Read()
                        ' A NULL ConfigValue is stored as an empty string, not Nothing.
                        Dim value As String = If(reader.IsDBNull(1), "", reader.GetString(1))
                        ' Rows come in no fixed order, and if a key had more than one row, the
                        ' last one read would win.
                        Select Case reader.GetString(0)
                            Case "StoreID" : StoreID = value
                            Case "API_URL" : API_URL = value
                            Case "X_API_KEY" : X_API_KEY = value
                        End Select
                    End While
                End Using
            End Using
        End Using
    End Sub
End Module
