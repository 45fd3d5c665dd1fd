Option Strict Off
Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Linq
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

<Assembly: EdmSchemaAttribute()>
<Assembly: EdmRelationshipAttribute("servidorveModel", "fichero_tipo", "enumeraciones", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(enumeraciones), "ficheros", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(ficheros), True)>
<Assembly: EdmRelationshipAttribute("servidorveModel", "Facturas_Ficheros", "ficheros", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.One, GetType(ficheros), "facturas", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(facturas), True)>
<Assembly: EdmRelationshipAttribute("servidorveModel", "ficherosadjuntosemails_emails", "emails_obsoleto", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.ZeroOrOne, GetType(emails_obsoleto), "ficherosadjuntosemails_obsoleto", Global.System.Data.Entity.Core.Metadata.Edm.RelationshipMultiplicity.Many, GetType(ficherosadjuntosemails_obsoleto), True)>

#Region "Contextos"

''' <summary>
''' Contexto del modelo servidorveModel: un ObjectSet por tabla.
''' </summary>
Public Class servidorveEntities
    Inherits ObjectContext

    Public Sub New(ByVal connectionString As String)
        MyBase.New(connectionString, "servidorveEntities")
    End Sub

    Public ReadOnly Property constantesc() As ObjectSet(Of constantesc)
        Get
            If (_constantesc Is Nothing) Then
                _constantesc = MyBase.CreateObjectSet(Of constantesc)("constantesc")
            End If
            Return _constantesc
        End Get
    End Property
    Private _constantesc As ObjectSet(Of constantesc)

    Public ReadOnly Property usuarios() As ObjectSet(Of usuarios)
        Get
            If (_usuarios Is Nothing) Then
                _usuarios = MyBase.CreateObjectSet(Of usuarios)("usuarios")
            End If
            Return _usuarios
        End Get
    End Property
    Private _usuarios As ObjectSet(Of usuarios)

    Public ReadOnly Property grupos() As ObjectSet(Of grupos)
        Get
            If (_grupos Is Nothing) Then
                _grupos = MyBase.CreateObjectSet(Of grupos)("grupos")
            End If
            Return _grupos
        End Get
    End Property
    Private _grupos As ObjectSet(Of grupos)

    Public ReadOnly Property excusu() As ObjectSet(Of excusu)
        Get
            If (_excusu Is Nothing) Then
                _excusu = MyBase.CreateObjectSet(Of excusu)("excusu")
            End If
            Return _excusu
        End Get
    End Property
    Private _excusu As ObjectSet(Of excusu)

    Public ReadOnly Property excgru() As ObjectSet(Of excgru)
        Get
            If (_excgru Is Nothing) Then
                _excgru = MyBase.CreateObjectSet(Of excgru)("excgru")
            End If
            Return _excgru
        End Get
    End Property
    Private _excgru As ObjectSet(Of excgru)

    Public ReadOnly Property constantesl() As ObjectSet(Of constantesl)
        Get
            If (_constantesl Is Nothing) Then
                _constantesl = MyBase.CreateObjectSet(Of constantesl)("constantesl")
            End If
            Return _constantesl
        End Get
    End Property
    Private _constantesl As ObjectSet(Of constantesl)

    Public ReadOnly Property entidades() As ObjectSet(Of entidades)
        Get
            If (_entidades Is Nothing) Then
                _entidades = MyBase.CreateObjectSet(Of entidades)("entidades")
            End If
            Return _entidades
        End Get
    End Property
    Private _entidades As ObjectSet(Of entidades)

    Public ReadOnly Property certificados() As ObjectSet(Of certificados)
        Get
            If (_certificados Is Nothing) Then
                _certificados = MyBase.CreateObjectSet(Of certificados)("certificados")
            End If
            Return _certificados
        End Get
    End Property
    Private _certificados As ObjectSet(Of certificados)

    Public ReadOnly Property certificaciones() As ObjectSet(Of certificaciones)
        Get
            If (_certificaciones Is Nothing) Then
                _certificaciones = MyBase.CreateObjectSet(Of certificaciones)("certificaciones")
            End If
            Return _certificaciones
        End Get
    End Property
    Private _certificaciones As ObjectSet(Of certificaciones)

    Public ReadOnly Property revocaciones() As ObjectSet(Of revocaciones)
        Get
            If (_revocaciones Is Nothing) Then
                _revocaciones = MyBase.CreateObjectSet(Of revocaciones)("revocaciones")
            End If
            Return _revocaciones
        End Get
    End Property
    Private _revocaciones As ObjectSet(Of revocaciones)

    Public ReadOnly Property crl() As ObjectSet(Of crl)
        Get
            If (_crl Is Nothing) Then
                _crl = MyBase.CreateObjectSet(Of crl)("crl")
            End If
            Return _crl
        End Get
    End Property
    Private _crl As ObjectSet(Of crl)

    Public ReadOnly Property historicoencadenamiento() As ObjectSet(Of historicoencadenamiento)
        Get
            If (_historicoencadenamiento Is Nothing) Then
                _historicoencadenamiento = MyBase.CreateObjectSet(Of historicoencadenamiento)("historicoencadenamiento")
            End If
            Return _historicoencadenamiento
        End Get
    End Property
    Private _historicoencadenamiento As ObjectSet(Of historicoencadenamiento)

    Public ReadOnly Property enumeraciones() As ObjectSet(Of enumeraciones)
        Get
            If (_enumeraciones Is Nothing) Then
                _enumeraciones = MyBase.CreateObjectSet(Of enumeraciones)("enumeraciones")
            End If
            Return _enumeraciones
        End Get
    End Property
    Private _enumeraciones As ObjectSet(Of enumeraciones)

    Public ReadOnly Property ficheros() As ObjectSet(Of ficheros)
        Get
            If (_ficheros Is Nothing) Then
                _ficheros = MyBase.CreateObjectSet(Of ficheros)("ficheros")
            End If
            Return _ficheros
        End Get
    End Property
    Private _ficheros As ObjectSet(Of ficheros)

    Public ReadOnly Property facturas() As ObjectSet(Of facturas)
        Get
            If (_facturas Is Nothing) Then
                _facturas = MyBase.CreateObjectSet(Of facturas)("facturas")
            End If
            Return _facturas
        End Get
    End Property
    Private _facturas As ObjectSet(Of facturas)

    Public ReadOnly Property documentacionadjunta() As ObjectSet(Of documentacionadjunta)
        Get
            If (_documentacionadjunta Is Nothing) Then
                _documentacionadjunta = MyBase.CreateObjectSet(Of documentacionadjunta)("documentacionadjunta")
            End If
            Return _documentacionadjunta
        End Get
    End Property
    Private _documentacionadjunta As ObjectSet(Of documentacionadjunta)

    Public ReadOnly Property ficherosfirmadoscoas() As ObjectSet(Of ficherosfirmadoscoas)
        Get
            If (_ficherosfirmadoscoas Is Nothing) Then
                _ficherosfirmadoscoas = MyBase.CreateObjectSet(Of ficherosfirmadoscoas)("ficherosfirmadoscoas")
            End If
            Return _ficherosfirmadoscoas
        End Get
    End Property
    Private _ficherosfirmadoscoas As ObjectSet(Of ficherosfirmadoscoas)

    Public ReadOnly Property emails_obsoleto() As ObjectSet(Of emails_obsoleto)
        Get
            If (_emails_obsoleto Is Nothing) Then
                _emails_obsoleto = MyBase.CreateObjectSet(Of emails_obsoleto)("emails_obsoleto")
            End If
            Return _emails_obsoleto
        End Get
    End Property
    Private _emails_obsoleto As ObjectSet(Of emails_obsoleto)

    Public ReadOnly Property ficherosadjuntosemails_obsoleto() As ObjectSet(Of ficherosadjuntosemails_obsoleto)
        Get
            If (_ficherosadjuntosemails_obsoleto Is Nothing) Then
                _ficherosadjuntosemails_obsoleto = MyBase.CreateObjectSet(Of ficherosadjuntosemails_obsoleto)("ficherosadjuntosemails_obsoleto")
            End If
            Return _ficherosadjuntosemails_obsoleto
        End Get
    End Property
    Private _ficherosadjuntosemails_obsoleto As ObjectSet(Of ficherosadjuntosemails_obsoleto)

    Public ReadOnly Property cambioestados_obsoleto() As ObjectSet(Of cambioestados_obsoleto)
        Get
            If (_cambioestados_obsoleto Is Nothing) Then
                _cambioestados_obsoleto = MyBase.CreateObjectSet(Of cambioestados_obsoleto)("cambioestados_obsoleto")
            End If
            Return _cambioestados_obsoleto
        End Get
    End Property
    Private _cambioestados_obsoleto As ObjectSet(Of cambioestados_obsoleto)

    Public ReadOnly Property documentosaimprimir_obsoleto() As ObjectSet(Of documentosaimprimir_obsoleto)
        Get
            If (_documentosaimprimir_obsoleto Is Nothing) Then
                _documentosaimprimir_obsoleto = MyBase.CreateObjectSet(Of documentosaimprimir_obsoleto)("documentosaimprimir_obsoleto")
            End If
            Return _documentosaimprimir_obsoleto
        End Get
    End Property
    Private _documentosaimprimir_obsoleto As ObjectSet(Of documentosaimprimir_obsoleto)

    Public ReadOnly Property documentosreservados_obsoleto() As ObjectSet(Of documentosreservados_obsoleto)
        Get
            If (_documentosreservados_obsoleto Is Nothing) Then
                _documentosreservados_obsoleto = MyBase.CreateObjectSet(Of documentosreservados_obsoleto)("documentosreservados_obsoleto")
            End If
            Return _documentosreservados_obsoleto
        End Get
    End Property
    Private _documentosreservados_obsoleto As ObjectSet(Of documentosreservados_obsoleto)

    Public ReadOnly Property entidadesreconocidas_obsoleto() As ObjectSet(Of entidadesreconocidas_obsoleto)
        Get
            If (_entidadesreconocidas_obsoleto Is Nothing) Then
                _entidadesreconocidas_obsoleto = MyBase.CreateObjectSet(Of entidadesreconocidas_obsoleto)("entidadesreconocidas_obsoleto")
            End If
            Return _entidadesreconocidas_obsoleto
        End Get
    End Property
    Private _entidadesreconocidas_obsoleto As ObjectSet(Of entidadesreconocidas_obsoleto)

    Public ReadOnly Property ficherosautorizados_obsoleto() As ObjectSet(Of ficherosautorizados_obsoleto)
        Get
            If (_ficherosautorizados_obsoleto Is Nothing) Then
                _ficherosautorizados_obsoleto = MyBase.CreateObjectSet(Of ficherosautorizados_obsoleto)("ficherosautorizados_obsoleto")
            End If
            Return _ficherosautorizados_obsoleto
        End Get
    End Property
    Private _ficherosautorizados_obsoleto As ObjectSet(Of ficherosautorizados_obsoleto)

    Public ReadOnly Property firmantesficherosrecibidos_obsoleto() As ObjectSet(Of firmantesficherosrecibidos_obsoleto)
        Get
            If (_firmantesficherosrecibidos_obsoleto Is Nothing) Then
                _firmantesficherosrecibidos_obsoleto = MyBase.CreateObjectSet(Of firmantesficherosrecibidos_obsoleto)("firmantesficherosrecibidos_obsoleto")
            End If
            Return _firmantesficherosrecibidos_obsoleto
        End Get
    End Property
    Private _firmantesficherosrecibidos_obsoleto As ObjectSet(Of firmantesficherosrecibidos_obsoleto)

    Public ReadOnly Property instalaciones_obsoleto() As ObjectSet(Of instalaciones_obsoleto)
        Get
            If (_instalaciones_obsoleto Is Nothing) Then
                _instalaciones_obsoleto = MyBase.CreateObjectSet(Of instalaciones_obsoleto)("instalaciones_obsoleto")
            End If
            Return _instalaciones_obsoleto
        End Get
    End Property
    Private _instalaciones_obsoleto As ObjectSet(Of instalaciones_obsoleto)

    Public ReadOnly Property organismosasociados_obsoleto() As ObjectSet(Of organismosasociados_obsoleto)
        Get
            If (_organismosasociados_obsoleto Is Nothing) Then
                _organismosasociados_obsoleto = MyBase.CreateObjectSet(Of organismosasociados_obsoleto)("organismosasociados_obsoleto")
            End If
            Return _organismosasociados_obsoleto
        End Get
    End Property
    Private _organismosasociados_obsoleto As ObjectSet(Of organismosasociados_obsoleto)

    Public ReadOnly Property sucesos_obsoleto() As ObjectSet(Of sucesos_obsoleto)
        Get
            If (_sucesos_obsoleto Is Nothing) Then
                _sucesos_obsoleto = MyBase.CreateObjectSet(Of sucesos_obsoleto)("sucesos_obsoleto")
            End If
            Return _sucesos_obsoleto
        End Get
    End Property
    Private _sucesos_obsoleto As ObjectSet(Of sucesos_obsoleto)

    Public ReadOnly Property trabajosreservados_obsoleto() As ObjectSet(Of trabajosreservados_obsoleto)
        Get
            If (_trabajosreservados_obsoleto Is Nothing) Then
                _trabajosreservados_obsoleto = MyBase.CreateObjectSet(Of trabajosreservados_obsoleto)("trabajosreservados_obsoleto")
            End If
            Return _trabajosreservados_obsoleto
        End Get
    End Property
    Private _trabajosreservados_obsoleto As ObjectSet(Of trabajosreservados_obsoleto)
End Class

Public Class Utilidades
    Private Shared conexion As tsl5.Datos.BBDD

    Public Shared Function NuevaConexion(Optional ByVal bd As tsl5.Datos.BBDD = Nothing, Optional ByVal ip As String = "localhost") As servidorveEntities
        If bd Is Nothing Then
            If (conexion Is Nothing) Then
                conexion = ObtieneCBD(False, ip)
            End If
        Else
            conexion = bd
        End If
        Try
            Return Conectar(conexion.Servidor, conexion.DataBase, conexion.Puerto, conexion.Usuario, conexion.Password)
        Catch ex As Exception
            Throw New Exception(ex.Message, ex)
        End Try
    End Function

    Public Shared Function Conectar(ByVal Servidor As String, Database As String, Puerto As Integer, Usuario As String, Passwordenc As String, Optional MiliSegundosReintentos As Integer = 30000) As servidorveEntities
        Dim Timer As System.Diagnostics.Stopwatch = New Stopwatch
        Try
            Timer.Start()
            While True
                Dim db As servidorveEntities = Nothing
                Try
                    db = New servidorveEntities(tsl5.bbdd.ObtieneEntityConnectionStringMysql(Servidor, Database, Puerto, Usuario, Passwordenc, "servidor", False, False))
                    Dim cuantos As Integer = db.constantesc.Count
                    Return db
                Catch ex As Exception
                    If (db IsNot Nothing) Then db.Dispose()
                    If (Timer.ElapsedMilliseconds > MiliSegundosReintentos) Then
                        Throw New Exception("Error conectando a " + Servidor + " puerto " + Puerto.ToString + " usuario " + Usuario + " " + ex.Message, ex)
                    End If
                    System.Threading.Thread.Sleep(100)
                End Try
            End While
        Finally
            Try
                Timer.Stop()
            Catch ex As Exception
            End Try
        End Try
    End Function


    Public Shared Function ObtieneCBD(Optional desarrollo As Boolean = False, Optional ByVal ip As String = "localhost") As tsl5.Datos.BBDD
        'Obtiene una BD para el depósito
        Dim BD As New tsl5.Datos.BBDD
        Dim args() As String = Environment.GetCommandLineArgs

        If Not (desarrollo = False AndAlso (args.Length <= 1 OrElse args(1) <> "desarrollo")) OrElse System.IO.Directory.Exists("c:\jalberen.tfs") Then
            BD.DataBase = "servidorve"
            BD.Password = "<password>"
            BD.Usuario = "VE"
            BD.Tipo = tsl5.Enumeraciones.TipoBD.Mysql
            BD.Servidor = "192.168.100.101"
            BD.Puerto = 13306
            Return BD

        Else
            BD.DataBase = "servidorve"
            BD.Password = "<password>"
            BD.Usuario = "VE"
            BD.Tipo = tsl5.Enumeraciones.TipoBD.Mysql
            BD.Servidor = ip
            BD.Puerto = 13306
            Return BD
        End If
    End Function
End Class

#End Region

#Region "Entidades"

#Region "Entidad Maestra organismosasociados_obsoleto "

<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="organismosasociados_obsoleto"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class organismosasociados_obsoleto
    Inherits EntityObject
    ''' <summary>
    ''' Crear un nuevo objeto organismosasociados_obsoleto.
    ''' </summary>
    ''' <param name="id">Valor inicial de la propiedad id.</param>
    ''' <param name="nombre">Valor inicial de la propiedad Nombre.</param>
    Public Shared Function Createorganismosasociados_obsoleto(ByVal id As Integer, ByVal nombre As String) As organismosasociados_obsoleto
        Dim organismosasociados_obsoleto As New organismosasociados_obsoleto()
        organismosasociados_obsoleto.id = id
        organismosasociados_obsoleto.Nombre = nombre
        Return organismosasociados_obsoleto
    End Function

    ''' <summary>
    ''' No hay documentación disponible.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property id() As Integer
        Get
            Return _id
        End Get
        Set(ByVal value As Integer)
            If (_id <> value) Then
                ReportPropertyChanging("id")
                _id = StructuralObject.SetValidValue(value, "id")
                ReportPropertyChanged("id")
            End If
        End Set
    End Property
    Private _id As Integer

    ''' <summary>
    ''' No hay documentación disponible.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Nombre() As String
        Get
            Return _Nombre
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Nombre")
            _Nombre = StructuralObject.SetValidValue(value, False, "Nombre")
            ReportPropertyChanged("Nombre")
        End Set
    End Property
    Private _Nombre As String

    ''' <summary>
    ''' No hay documentación disponible.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Clave() As String
        Get
            Return _Clave
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Clave")
            _Clave = StructuralObject.SetValidValue(value, True, "Clave")
            ReportPropertyChanged("Clave")
        End Set
    End Property
    Private _Clave As String

End Class

#End Region
#Region "Entidad Maestra revocaciones "

<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="revocaciones"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class revocaciones
    Inherits EntityObject
    ''' <summary>
    ''' Crear un nuevo objeto revocaciones.
    ''' </summary>
    ''' <param name="numero_Revocacion">Valor inicial de la propiedad Numero_Revocacion.</param>
    Public Shared Function Createrevocaciones(ByVal numero_Revocacion As String) As revocaciones
        Dim revocaciones As New revocaciones()
        revocaciones.Numero_Revocacion = numero_Revocacion
        Return revocaciones
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property Numero_Revocacion() As String
        Get
            Return _Numero_Revocacion
        End Get
        Set(ByVal value As String)
            If (_Numero_Revocacion <> value) Then
                ReportPropertyChanging("Numero_Revocacion")
                _Numero_Revocacion = StructuralObject.SetValidValue(value, False, "Numero_Revocacion")
                ReportPropertyChanged("Numero_Revocacion")
            End If
        End Set
    End Property
    Private _Numero_Revocacion As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property CERT_ID() As String
        Get
            Return _CERT_ID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CERT_ID")
            _CERT_ID = StructuralObject.SetValidValue(value, True, "CERT_ID")
            ReportPropertyChanged("CERT_ID")
        End Set
    End Property
    Private _CERT_ID As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Fecha_Peticion_Revocacion() As Nullable(Of Date)
        Get
            Return _Fecha_Peticion_Revocacion
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("Fecha_Peticion_Revocacion")
            _Fecha_Peticion_Revocacion = StructuralObject.SetValidValue(value, "Fecha_Peticion_Revocacion")
            ReportPropertyChanged("Fecha_Peticion_Revocacion")
        End Set
    End Property
    Private _Fecha_Peticion_Revocacion As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Fecha_Publicacion_CRL() As Nullable(Of Date)
        Get
            Return _Fecha_Publicacion_CRL
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("Fecha_Publicacion_CRL")
            _Fecha_Publicacion_CRL = StructuralObject.SetValidValue(value, "Fecha_Publicacion_CRL")
            ReportPropertyChanged("Fecha_Publicacion_CRL")
        End Set
    End Property
    Private _Fecha_Publicacion_CRL As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Tipo() As String
        Get
            Return _Tipo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Tipo")
            _Tipo = StructuralObject.SetValidValue(value, True, "Tipo")
            ReportPropertyChanged("Tipo")
        End Set
    End Property
    Private _Tipo As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Causa() As String
        Get
            Return _Causa
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Causa")
            _Causa = StructuralObject.SetValidValue(value, True, "Causa")
            ReportPropertyChanged("Causa")
        End Set
    End Property
    Private _Causa As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Observaciones() As String
        Get
            Return _Observaciones
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Observaciones")
            _Observaciones = StructuralObject.SetValidValue(value, True, "Observaciones")
            ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String

End Class

#End Region
#Region "Entidad Maestra sucesos_obsoleto "

<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="sucesos_obsoleto"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class sucesos_obsoleto
    Inherits EntityObject
    ''' <summary>
    ''' Crear un nuevo objeto sucesos_obsoleto.
    ''' </summary>
    ''' <param name="NLI">Valor inicial de la propiedad NLI.</param>
    Public Shared Function Createsucesos_obsoleto(ByVal nLI As Integer) As sucesos_obsoleto
        Dim sucesos_obsoleto As New sucesos_obsoleto()
        sucesos_obsoleto.NLI = nLI
        Return sucesos_obsoleto
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property NLI() As Integer
        Get
            Return _NLI
        End Get
        Set(ByVal value As Integer)
            If (_NLI <> value) Then
                ReportPropertyChanging("NLI")
                _NLI = StructuralObject.SetValidValue(value, "NLI")
                ReportPropertyChanged("NLI")
            End If
        End Set
    End Property
    Private _NLI As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Fecha() As Nullable(Of Date)
        Get
            Return _Fecha
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("Fecha")
            _Fecha = StructuralObject.SetValidValue(value, "Fecha")
            ReportPropertyChanged("Fecha")
        End Set
    End Property
    Private _Fecha As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Tipo() As String
        Get
            Return _Tipo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Tipo")
            _Tipo = StructuralObject.SetValidValue(value, True, "Tipo")
            ReportPropertyChanged("Tipo")
        End Set
    End Property
    Private _Tipo As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Mensaje() As String
        Get
            Return _Mensaje
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Mensaje")
            _Mensaje = StructuralObject.SetValidValue(value, True, "Mensaje")
            ReportPropertyChanged("Mensaje")
        End Set
    End Property
    Private _Mensaje As String

End Class

#End Region
#Region "Entidad Maestra trabajosreservados_obsoleto "

<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="trabajosreservados_obsoleto"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class trabajosreservados_obsoleto
    Inherits EntityObject
    ''' <summary>
    ''' Crear un nuevo objeto trabajosreservados_obsoleto.
    ''' </summary>
    ''' <param name="NLI">Valor inicial de la propiedad NLI.</param>
    ''' <param name="trabajo">Valor inicial de la propiedad Trabajo.</param>
    Public Shared Function Createtrabajosreservados_obsoleto(ByVal nLI As Integer, ByVal trabajo As Integer) As trabajosreservados_obsoleto
        Dim trabajosreservados_obsoleto As New trabajosreservados_obsoleto()
        trabajosreservados_obsoleto.NLI = nLI
        trabajosreservados_obsoleto.Trabajo = trabajo
        Return trabajosreservados_obsoleto
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property NLI() As Integer
        Get
            Return _NLI
        End Get
        Set(ByVal value As Integer)
            If (_NLI <> value) Then
                ReportPropertyChanging("NLI")
                _NLI = StructuralObject.SetValidValue(value, "NLI")
                ReportPropertyChanged("NLI")
            End If
        End Set
    End Property
    Private _NLI As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Numero_Reserva() As String
        Get
            Return _Numero_Reserva
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Numero_Reserva")
            _Numero_Reserva = StructuralObject.SetValidValue(value, True, "Numero_Reserva")
            ReportPropertyChanged("Numero_Reserva")
        End Set
    End Property
    Private _Numero_Reserva As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Numero_Instalacion() As String
        Get
            Return _Numero_Instalacion
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Numero_Instalacion")
            _Numero_Instalacion = StructuralObject.SetValidValue(value, True, "Numero_Instalacion")
            ReportPropertyChanged("Numero_Instalacion")
        End Set
    End Property
    Private _Numero_Instalacion As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Numero_Instalacion_Solicitadora() As String
        Get
            Return _Numero_Instalacion_Solicitadora
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Numero_Instalacion_Solicitadora")
            _Numero_Instalacion_Solicitadora = StructuralObject.SetValidValue(value, True, "Numero_Instalacion_Solicitadora")
            ReportPropertyChanged("Numero_Instalacion_Solicitadora")
        End Set
    End Property
    Private _Numero_Instalacion_Solicitadora As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Numero_Trabajo() As String
        Get
            Return _Numero_Trabajo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Numero_Trabajo")
            _Numero_Trabajo = StructuralObject.SetValidValue(value, True, "Numero_Trabajo")
            ReportPropertyChanged("Numero_Trabajo")
        End Set
    End Property
    Private _Numero_Trabajo As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False), DataMemberAttribute()>
    Public Property Trabajo() As Integer
        Get
            Return _Trabajo
        End Get
        Set(ByVal value As Integer)
            ReportPropertyChanging("Trabajo")
            _Trabajo = StructuralObject.SetValidValue(value, "Trabajo")
            ReportPropertyChanged("Trabajo")
        End Set
    End Property
    Private _Trabajo As Integer

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Fecha_Reserva() As Nullable(Of Date)
        Get
            Return _Fecha_Reserva
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("Fecha_Reserva")
            _Fecha_Reserva = StructuralObject.SetValidValue(value, "Fecha_Reserva")
            ReportPropertyChanged("Fecha_Reserva")
        End Set
    End Property
    Private _Fecha_Reserva As Nullable(Of Date)

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Tipo_Actuacion() As String
        Get
            Return _Tipo_Actuacion
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Tipo_Actuacion")
            _Tipo_Actuacion = StructuralObject.SetValidValue(value, True, "Tipo_Actuacion")
            ReportPropertyChanged("Tipo_Actuacion")
        End Set
    End Property
    Private _Tipo_Actuacion As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Grupo_Trabajo() As String
        Get
            Return _Grupo_Trabajo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Grupo_Trabajo")
            _Grupo_Trabajo = StructuralObject.SetValidValue(value, True, "Grupo_Trabajo")
            ReportPropertyChanged("Grupo_Trabajo")
        End Set
    End Property
    Private _Grupo_Trabajo As String

End Class

#End Region
#Region "Entidad Maestra usuarios "

<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="usuarios"), Serializable(), DataContractAttribute(IsReference:=True)>
Public Class usuarios
    Inherits EntityObject
    ''' <summary>
    ''' Crear un nuevo objeto usuarios.
    ''' </summary>
    ''' <param name="codigo">Valor inicial de la propiedad Codigo.</param>
    Public Shared Function Createusuarios(ByVal codigo As String) As usuarios
        Dim usuarios As New usuarios()
        usuarios.Codigo = codigo
        Return usuarios
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False), DataMemberAttribute()>
    Public Property Codigo() As String
        Get
            Return _Codigo
        End Get
        Set(ByVal value As String)
            If (_Codigo <> value) Then
                ReportPropertyChanging("Codigo")
                _Codigo = StructuralObject.SetValidValue(value, False, "Codigo")
                ReportPropertyChanged("Codigo")
            End If
        End Set
    End Property
    Private _Codigo As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Nombre() As String
        Get
            Return _Nombre
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Nombre")
            _Nombre = StructuralObject.SetValidValue(value, True, "Nombre")
            ReportPropertyChanged("Nombre")
        End Set
    End Property
    Private _Nombre As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Grupo() As String
        Get
            Return _Grupo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Grupo")
            _Grupo = StructuralObject.SetValidValue(value, True, "Grupo")
            ReportPropertyChanged("Grupo")
        End Set
    End Property
    Private _Grupo As String

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True), DataMemberAttribute()>
    Public Property Clave_Acceso() As String
        Get
            Return _Clave_Acceso
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Clave_Acceso")
            _Clave_Acceso = StructuralObject.SetValidValue(value, True, "Clave_Acceso")
            ReportPropertyChanged("Clave_Acceso")
        End Set
    End Property
    Private _Clave_Acceso As String

End Class

#End Region
#End Region
