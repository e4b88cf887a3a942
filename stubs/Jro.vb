' Stand-in for JRO (Microsoft Jet and Replication Objects, a COM library), which does not exist on
' Mono. JetEngine/JetEngineClass follow the shape of its interop assembly; CompactDatabase copies
' the database file named by the source connection string to the one named by the destination.
Imports System.IO

Namespace JRO

    Public Interface JetEngine
        Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String)
    End Interface

    Public Class JetEngineClass
        Implements JetEngine

        Public Sub CompactDatabase(ByVal SourceConnection As String, ByVal Destconnection As String) Implements JetEngine.CompactDatabase
            Dim source As String = DataSourceOf(SourceConnection)
            Dim destination As String = DataSourceOf(Destconnection)
            If Not File.Exists(source) Then Throw New FileNotFoundException("The database file cannot be found.", source)
            ' Like Jet, the destination must not exist yet.
            If File.Exists(destination) Then Throw New IOException("Database already exists: " & destination)
            File.Copy(source, destination)
        End Sub

        ' The file named by the connection string's Data Source, with backslashes turned into the
        ' platform separator.
        Private Shared Function DataSourceOf(ByVal connectionString As String) As String
            Dim builder As New System.Data.Common.DbConnectionStringBuilder()
            builder.ConnectionString = connectionString
            If Not builder.ContainsKey("Data Source") Then Return connectionString.Replace("\"c, Path.DirectorySeparatorChar)
            Return CStr(builder("Data Source")).Replace("\"c, Path.DirectorySeparatorChar)
        End Function
    End Class

End Namespace
