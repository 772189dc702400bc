Imports System.Data.Common
Imports System.Data.OleDb
Public Class AdminConexionApp


    Public dbConnectionString As String = String.Empty

    Public Sub Inicialice(ByVal pathSistema As String)
        pathSistema &= "\CubiCADor.mdb"
        dbConnectionString = ReporteadorAPP.ConnectionStringAcces(pathSistema)
    End Sub

    ''' <summary>
    ''' Defaults to the quantification file ccadx.mdb; pass False for the main CubiCADor.mdb.
    ''' </summary>
    Public Shared Function ConnexionString(ByVal folder As String, Optional cuantificacion As Boolean = True) As String
        If cuantificacion Then
            folder += "\ccadx.mdb"
        Else
            folder += "\CubiCADor.mdb"
        End If
        Return ReporteadorAPP.ConnectionStringAcces(folder)
    End Function

    ''' <summary>
    ''' Call Inicialice first. Each call returns a new closed connection that the caller must open
    ''' and dispose.
    ''' </summary>
    Public Function ObtenerConexionObra() As DbConnection

        Return New OleDbConnection(dbConnectionString)
    End Function


    Public Function ObtenerConexion(dbConnectionString As String) As DbConnection
        Return New OleDbConnection(dbConnectionString)
    End Function

    ''' <summary>
    ''' conn must be an OleDbConnection, or the implicit cast throws.
    ''' </summary>
    Public Shared Function GetAdapter(conn As DbConnection, qry As String) As DbDataAdapter

        Return New OleDbDataAdapter(qry, conn)
    End Function

    Public Shared Function GetCommand(conn As DbConnection, qry As String) As Object

        Return New OleDbCommand(qry, conn)
    End Function

End Class
