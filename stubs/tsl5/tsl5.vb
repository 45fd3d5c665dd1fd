' Stand-in for the maker's library tsl5, which is not in this repository. It holds only what
' Utilidades calls: the connection settings, the kind of database and the EF connection string
' for MySQL. It decodes no password: the one it is given goes through as it is.

Namespace Enumeraciones
    Public Enum TipoBD
        Mysql
    End Enum
End Namespace

Namespace Datos
    ''' <summary>
    ''' Settings of a database connection.
    ''' </summary>
    Public Class BBDD
        Public Property Servidor As String
        Public Property DataBase As String
        Public Property Puerto As Integer
        Public Property Usuario As String
        Public Property Password As String
        Public Property Tipo As Enumeraciones.TipoBD
    End Class
End Namespace

Public Class bbdd
    ''' <summary>
    ''' Entity Framework connection string for the model embedded as modelo.csdl, .ssdl and .msl,
    ''' on a MySQL server. The two flags, False in every call, change nothing here.
    ''' </summary>
    Public Shared Function ObtieneEntityConnectionStringMysql(servidor As String, database As String, puerto As Integer, usuario As String, passwordenc As String, modelo As String, opcion1 As Boolean, opcion2 As Boolean) As String
        Dim proveedor As New System.Data.Common.DbConnectionStringBuilder()
        proveedor("server") = servidor
        proveedor("port") = puerto
        proveedor("database") = database
        proveedor("user id") = usuario
        proveedor("password") = passwordenc
        Dim entidad As New System.Data.Common.DbConnectionStringBuilder()
        entidad("metadata") = String.Format("res://*/{0}.csdl|res://*/{0}.ssdl|res://*/{0}.msl", modelo)
        entidad("provider") = "MySql.Data.MySqlClient"
        entidad("provider connection string") = proveedor.ConnectionString
        Return entidad.ConnectionString
    End Function
End Class
