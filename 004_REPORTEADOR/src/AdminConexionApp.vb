Imports System.Data.Common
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
        Return ObtenerConexion(dbConnectionString)
    End Function

    ''' <summary>
    ''' The provider registered as System.Data.OleDb (the framework's own), or the one registered
    ''' under the invariant name given by the configuration's appSettings key ProveedorOleDb.
    ''' </summary>
    Private Shared Function Proveedor() As DbProviderFactory
        Return DbProviderFactories.GetFactory(If(System.Configuration.ConfigurationManager.AppSettings("ProveedorOleDb"), "System.Data.OleDb"))
    End Function

    Public Function ObtenerConexion(dbConnectionString As String) As DbConnection
        Dim conn As DbConnection = Proveedor().CreateConnection()
        conn.ConnectionString = dbConnectionString
        Return conn
    End Function

    ''' <summary>
    ''' conn must come from the same provider (ObtenerConexion), or setting the command's
    ''' connection throws.
    ''' </summary>
    Public Shared Function GetAdapter(conn As DbConnection, qry As String) As DbDataAdapter
        Dim adapter As DbDataAdapter = Proveedor().CreateDataAdapter()
        adapter.SelectCommand = CType(GetCommand(conn, qry), DbCommand)
        Return adapter
    End Function

    Public Shared Function GetCommand(conn As DbConnection, qry As String) As Object
        Dim cmd As DbCommand = Proveedor().CreateCommand()
        cmd.CommandText = qry
        cmd.Connection = conn
        Return cmd
    End Function

End Class
