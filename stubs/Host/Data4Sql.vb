' Stand-in for the host's data classes: the client's name, a supplier and a city, each read
' from the database on the connection given. The where clauses are the caller's.
Namespace Fennoren.Shopaid.Data4Sql
    Public Class Setup
        Public Shared Function GetClientName(ByVal connection As DbConnection) As String
            Return Web.Help.Helper.ExecuteText(connection, Nothing, "SELECT ClientName FROM ClientSetup")
        End Function
    End Class

    Public Class Supplier
        Public Property SupplierName As String
        Public Property SPAddress1 As String
        Public Property SPAddress2 As String
        Public Property SPAddress3 As String
        ''' <summary>The supplier's city code, 0 for none.</summary>
        Public Property SPCity As Integer
        Public Property SPPinCode As String
        Public Property SPMobile As String
        Public Property SPLandLine As String
        Public Property TDTINNumber As String

        ''' <summary>Reads the first supplier that the where clause selects; a null column stays Nothing.</summary>
        Public Sub New(ByVal whereClause As String, ByVal connection As DbConnection)
            Using command As DbCommand = connection.CreateCommand()
                command.CommandText = "SELECT * FROM Supplier WHERE " & whereClause
                Using reader As DbDataReader = command.ExecuteReader()
                    If Not reader.Read() Then Return
                    SupplierName = Text(reader("SupplierName"))
                    SPAddress1 = Text(reader("SPAddress1"))
                    SPAddress2 = Text(reader("SPAddress2"))
                    SPAddress3 = Text(reader("SPAddress3"))
                    SPCity = reader("SPCity")
                    SPPinCode = Text(reader("SPPinCode"))
                    SPMobile = Text(reader("SPMobile"))
                    SPLandLine = Text(reader("SPLandLine"))
                    TDTINNumber = Text(reader("TDTINNumber"))
                End Using
            End Using
        End Sub

        Private Shared Function Text(ByVal value As Object) As String
            If IsDBNull(value) Then Return Nothing
            Return value.ToString()
        End Function
    End Class

    Public Class City
        Public Property CityName As String

        Public Sub New(ByVal whereClause As String, ByVal connection As DbConnection)
            CityName = Web.Help.Helper.ExecuteText(connection, Nothing, "SELECT CityName FROM City WHERE " & whereClause)
        End Sub
    End Class
End Namespace
