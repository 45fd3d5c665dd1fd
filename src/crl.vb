' Defines an Entity Framework entity whose scalar properties are backed by private fields and
' exposed to the ObjectContext change tracker. Each setter wraps its field write in
' ReportPropertyChanging and ReportPropertyChanged, so the tracker sees the old value before it is
' replaced and marks the property modified afterwards. Createcrl builds a new instance with only
' its key filled in, and every other property stays Nothing until it is set. The attributes let
' the same class serve the model mapping, binary serialization and data-contract serialization.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' IsReference:=True makes the data-contract serializer keep object identity, so an entity reached
''' twice in one graph is written once and referenced after that.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="crl")>
<DataContractAttribute(IsReference:=True)>
Public Class crl
    Inherits EntityObject

    Private _NLI As Integer
    Private _Codigo As String
    Private _CERT_ID As String
    Private _Titulo As String
    Private _Tipo_Contenido As String
    Private _Numero_CRL As Nullable(Of Integer)
    Private _Contenedor_CRL As Byte()
    Private _Fecha_Creacion As Nullable(Of Date)
    Private _Fecha_Proxima_Actualizacion As Nullable(Of Date)

    ''' <summary>
    ''' Sets the key through the property rather than the field so the usual notifications run. With
    ''' nLI = 0 the setter's equality check matches the field's default of 0 and skips them, which
    ''' gives the same result.
    ''' </summary>
    Public Shared Function Createcrl(ByVal nLI As Integer) As crl
        Dim entidad As crl = New crl()
        entidad.NLI = nLI
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NLI As Integer
        Get
            Return _NLI
        End Get
        Set(ByVal value As Integer)
            ' The guard stops a reassignment of the same key from raising notifications, which
            ' matters because the change tracker rejects key changes on an entity it already
            ' tracks. The other setters have no such guard and report a change even when the value
            ' is the same.
            If Not (_NLI = value) Then
                ReportPropertyChanging("NLI")
                _NLI = StructuralObject.SetValidValue(value, "NLI")
                ReportPropertyChanged("NLI")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Codigo As String
        Get
            Return _Codigo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Codigo")
            ' Passing True allows Nothing; with False the helper would throw on a null string.
            _Codigo = StructuralObject.SetValidValue(value, True, "Codigo")
            ReportPropertyChanged("Codigo")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property CERT_ID As String
        Get
            Return _CERT_ID
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("CERT_ID")
            _CERT_ID = StructuralObject.SetValidValue(value, True, "CERT_ID")
            ReportPropertyChanged("CERT_ID")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Titulo As String
        Get
            Return _Titulo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Titulo")
            _Titulo = StructuralObject.SetValidValue(value, True, "Titulo")
            ReportPropertyChanged("Titulo")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Tipo_Contenido As String
        Get
            Return _Tipo_Contenido
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Tipo_Contenido")
            _Tipo_Contenido = StructuralObject.SetValidValue(value, True, "Tipo_Contenido")
            ReportPropertyChanged("Tipo_Contenido")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Numero_CRL As Nullable(Of Integer)
        Get
            Return _Numero_CRL
        End Get
        Set(ByVal value As Nullable(Of Integer))
            ReportPropertyChanging("Numero_CRL")
            ' The Nullable overload takes no isNullable flag, since a Nullable value can already
            ' hold Nothing by its type.
            _Numero_CRL = StructuralObject.SetValidValue(value, "Numero_CRL")
            ReportPropertyChanged("Numero_CRL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Contenedor_CRL As Byte()
        Get
            ' Reads through GetValidValue instead of returning the field, and that hands back a
            ' copy of the array. Writing into the returned bytes therefore leaves the entity
            ' unchanged and unreported, so assign a new array to change it.
            Return StructuralObject.GetValidValue(_Contenedor_CRL)
        End Get
        Set(ByVal value As Byte())
            ReportPropertyChanging("Contenedor_CRL")
            _Contenedor_CRL = StructuralObject.SetValidValue(value, True, "Contenedor_CRL")
            ReportPropertyChanged("Contenedor_CRL")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Fecha_Creacion As Nullable(Of Date)
        Get
            Return _Fecha_Creacion
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("Fecha_Creacion")
            _Fecha_Creacion = StructuralObject.SetValidValue(value, "Fecha_Creacion")
            ReportPropertyChanged("Fecha_Creacion")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Fecha_Proxima_Actualizacion As Nullable(Of Date)
        Get
            Return _Fecha_Proxima_Actualizacion
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("Fecha_Proxima_Actualizacion")
            _Fecha_Proxima_Actualizacion = StructuralObject.SetValidValue(value, "Fecha_Proxima_Actualizacion")
            ReportPropertyChanged("Fecha_Proxima_Actualizacion")
        End Set
    End Property

End Class
