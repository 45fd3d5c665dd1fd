' Maps the facturas entity of servidorveModel, keyed by idFacturas. Its required columns are the
' strings NumeroFactura, TipoFactura, NIF and FacturaXML, the Date FechaFactura and the integer
' idFichero; NumeroControl and Traspasada are optional numbers. Createfacturas takes every
' required value, so a factory-made instance already passes the non-nullable string checks. Beyond
' the scalar columns, ficheros and ficherosReference reach the single ficheros row at the ficheros
' end of the Facturas_Ficheros association, whose other end is the facturas collection on
' ficheros. Each setter reports the change around its field write so an attached context tracks
' it.
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.ComponentModel

''' <summary>
''' IsReference:=True matters here because facturas and ficheros point at each other through the
''' association; reference tracking lets the data-contract serializer emit a graph with that cycle
''' instead of recursing through it.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="facturas")>
<DataContractAttribute(IsReference:=True)>
Public Class facturas
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new facturas object.
    ''' </summary>
    ''' <param name="idFacturas">Initial value of the idFacturas property.</param>
    ''' <param name="numeroFactura">Initial value of the NumeroFactura property.</param>
    ''' <param name="tipoFactura">Initial value of the TipoFactura property.</param>
    ''' <param name="fechaFactura">Initial value of the FechaFactura property.</param>
    ''' <param name="nIF">Initial value of the NIF property.</param>
    ''' <param name="facturaXML">Initial value of the FacturaXML property.</param>
    ''' <param name="idFichero">Initial value of the idFichero property.</param>
    Public Shared Function Createfacturas(idFacturas As Integer, numeroFactura As String, tipoFactura As String, fechaFactura As Date, nIF As String, facturaXML As String, idFichero As Integer) As facturas
        ' If any of the four string arguments is Nothing, its setter throws a ConstraintException,
        ' so the factory fails rather than returning a half-built object.
        Dim facturas As New facturas()
        facturas.idFacturas = idFacturas
        facturas.NumeroFactura = numeroFactura
        facturas.TipoFactura = tipoFactura
        ' FechaFactura is a non-nullable Date; without the factory it would hold Date.MinValue,
        ' the Date default.
        facturas.FechaFactura = fechaFactura
        facturas.NIF = nIF
        facturas.FacturaXML = facturaXML
        facturas.idFichero = idFichero
        Return facturas
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property idFacturas() As Integer
        Get
            Return Me._idFacturas
        End Get
        Set(ByVal value As Integer)
            ' Key guard: equal values are ignored. A different value on a tracked instance is
            ' refused by Entity Framework, so assign idFacturas before adding the object to a
            ' context.
            If Me._idFacturas <> value Then
                Me.ReportPropertyChanging("idFacturas")
                Me._idFacturas = StructuralObject.SetValidValue(value, "idFacturas")
                Me.ReportPropertyChanged("idFacturas")
            End If
        End Set
    End Property
    Private _idFacturas As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NumeroFactura() As String
        Get
            Return Me._NumeroFactura
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NumeroFactura")
            ' False makes the column required: SetValidValue throws a ConstraintException for
            ' Nothing before the field is written, so _NumeroFactura keeps its old value.
            Me._NumeroFactura = StructuralObject.SetValidValue(value, False, "NumeroFactura")
            Me.ReportPropertyChanged("NumeroFactura")
        End Set
    End Property
    Private _NumeroFactura As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property TipoFactura() As String
        Get
            Return Me._TipoFactura
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("TipoFactura")
            Me._TipoFactura = StructuralObject.SetValidValue(value, False, "TipoFactura")
            Me.ReportPropertyChanged("TipoFactura")
        End Set
    End Property
    Private _TipoFactura As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FechaFactura() As Date
        Get
            Return Me._FechaFactura
        End Get
        Set(ByVal value As Date)
            Me.ReportPropertyChanging("FechaFactura")
            Me._FechaFactura = StructuralObject.SetValidValue(value, "FechaFactura")
            Me.ReportPropertyChanged("FechaFactura")
        End Set
    End Property
    Private _FechaFactura As Date

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NIF() As String
        Get
            Return Me._NIF
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NIF")
            Me._NIF = StructuralObject.SetValidValue(value, False, "NIF")
            Me.ReportPropertyChanged("NIF")
        End Set
    End Property
    Private _NIF As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property FacturaXML() As String
        Get
            Return Me._FacturaXML
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("FacturaXML")
            ' FacturaXML is held as a plain required string; nothing here parses it or checks it
            ' as XML, and Nothing is the only value rejected.
            Me._FacturaXML = StructuralObject.SetValidValue(value, False, "FacturaXML")
            Me.ReportPropertyChanged("FacturaXML")
        End Set
    End Property
    Private _FacturaXML As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property idFichero() As Integer
        Get
            Return Me._idFichero
        End Get
        Set(ByVal value As Integer)
            Me.ReportPropertyChanging("idFichero")
            ' idFichero is an ordinary column rather than the key, so it has no equality guard and
            ' every assignment is reported.
            Me._idFichero = StructuralObject.SetValidValue(value, "idFichero")
            Me.ReportPropertyChanged("idFichero")
        End Set
    End Property
    Private _idFichero As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NumeroControl() As Nullable(Of Double)
        Get
            Return Me._NumeroControl
        End Get
        Set(ByVal value As Nullable(Of Double))
            Me.ReportPropertyChanging("NumeroControl")
            ' The Nullable(Of Double) overload passes Nothing through, so a NumeroControl whose
            ' HasValue is False stands for an absent value.
            Me._NumeroControl = StructuralObject.SetValidValue(value, "NumeroControl")
            Me.ReportPropertyChanged("NumeroControl")
        End Set
    End Property
    Private _NumeroControl As Nullable(Of Double)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Traspasada() As Nullable(Of Integer)
        Get
            Return Me._Traspasada
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("Traspasada")
            Me._Traspasada = StructuralObject.SetValidValue(value, "Traspasada")
            Me.ReportPropertyChanged("Traspasada")
        End Set
    End Property
    Private _Traspasada As Nullable(Of Integer)

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("servidorveModel", "Facturas_Ficheros", "ficheros")>
    Public Property ficheros() As ficheros
        Get
            ' GetRelatedReference fetches the EntityReference for the ficheros end of
            ' servidorveModel.Facturas_Ficheros. Value is Nothing when no related row exists or
            ' when it hasn't been loaded yet, so Nothing here does not by itself mean there is no
            ' link.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ficheros)("servidorveModel.Facturas_Ficheros", "ficheros").Value
        End Get
        Set(ByVal value As ficheros)
            ' Assigning Value links this row to another ficheros, or unlinks it when given
            ' Nothing; the relationship manager also updates that ficheros's facturas collection.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ficheros)("servidorveModel.Facturas_Ficheros", "ficheros").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property ficherosReference() As EntityReference(Of ficheros)
        Get
            ' Exposes the EntityReference itself, which callers need to fetch the related ficheros
            ' with Load() or to read its EntityKey; BrowsableAttribute(False) keeps it out of
            ' designer property lists.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of ficheros)("servidorveModel.Facturas_Ficheros", "ficheros")
        End Get
        Set(ByVal value As EntityReference(Of ficheros))
            ' The setter serves data-contract deserialization, which assigns the whole reference.
            ' Nothing is skipped so the existing reference remains, and any other value is handed
            ' to InitializeRelatedReference.
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of ficheros)("servidorveModel.Facturas_Ficheros", "ficheros", value)
            End If
        End Set
    End Property

    #End Region

End Class
