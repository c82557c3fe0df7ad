Imports System.Configuration
Imports LORVAVEX.MINETRA.CoreFoundation.eBook.EntityObjects.InternalBooks
Imports Npgsql

Namespace BusinessLayer.InternalBooks
    ' Reads and stores dashboards in PostgreSQL, on the connection string named "eBook".
    Public Class CLS_DashboardBAL
        ''' <summary>
        ''' Each call opens a new connection from the "eBook" connection string and hands ownership
        ''' to the caller. GetEntityObject disposes it with Using, and Save disposes it in Finally
        ''' when it opened it itself.
        ''' </summary>
        Private Shared Function OpenConnection() As NpgsqlConnection
            Dim connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("eBook").ConnectionString)
            connection.Open()
            Return connection
        End Function

        ''' <summary>
        ''' Returns Nothing when no row has this Id. GetString throws on a NULL column, so name,
        ''' xml_name and xml_content must all be non-null for a row to load.
        ''' </summary>
        Public Function GetEntityObject(Id As Long) As CLS_DashboardInfo
            Using connection = OpenConnection(),
                  command As New NpgsqlCommand("SELECT name, xml_name, xml_content FROM dashboards WHERE id = @id", connection)
                command.Parameters.AddWithValue("id", Id)
                Using reader = command.ExecuteReader()
                    If Not reader.Read() Then Return Nothing
                    Return New CLS_DashboardInfo With {.Id = Id, .Name = reader.GetString(0), .XMLName = reader.GetString(1), .XMLContent = reader.GetString(2)}
                End Using
            End Using
        End Function

        ' Updates the row of info.Id, inside transaction when one is given, and returns the Id stored.
        Public Function Save(info As CLS_DashboardInfo, transaction As NpgsqlTransaction) As Long
            ' With a transaction, the command runs on that transaction's connection, which stays
            ' open and remains the caller's. Without one, Save opens its own connection and closes
            ' it in Finally.
            Dim connection = If(transaction Is Nothing, OpenConnection(), transaction.Connection)
            Try
                Using command As New NpgsqlCommand("UPDATE dashboards SET name = @name, xml_name = @xml_name, xml_content = @xml_content WHERE id = @id RETURNING id", connection, transaction)
                    command.Parameters.AddWithValue("id", info.Id)
                    command.Parameters.AddWithValue("name", info.Name)
                    command.Parameters.AddWithValue("xml_name", info.XMLName)
                    command.Parameters.AddWithValue("xml_content", info.XMLContent)
                    ' RETURNING id makes ExecuteScalar give back the updated Id. When no row has
                    ' info.Id, nothing is inserted, ExecuteScalar gives Nothing, and CLng(Nothing)
                    ' makes Save return 0.
                    Return CLng(command.ExecuteScalar())
                End Using
            Finally
                If transaction Is Nothing Then connection.Dispose()
            End Try
        End Function
    End Class
End Namespace
