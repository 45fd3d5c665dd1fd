' Maps the ficheros entity of servidorveModel, keyed by idFichero, whose other columns are all
' optional: text fields, a Fecha date, an idTipo number and the binary Fichero content. Two
' associations hang off it. Through fichero_tipo, enumeraciones and enumeracionesReference reach
' one enumeraciones row, and facturas exposes the many facturas rows of Facturas_Ficheros, whose
' single end is facturas.ficheros. Only the key is required, so Createficheros takes nothing else.
' Setters report every change around the field write so the inherited EntityObject keeps the
' context informed.
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.ComponentModel

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="ficheros")>
<DataContractAttribute(IsReference:=True)>
Public Class ficheros
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new ficheros object.
    ''' </summary>
    ''' <param name="idFichero">Initial value of the idFichero property.</param>
    Public Shared Function Createficheros(idFichero As Integer) As ficheros
        Dim ficheros As New ficheros()
        ficheros.idFichero = idFichero
        Return ficheros
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property idFichero() As Integer
        Get
            Return Me._idFichero
        End Get
        Set(ByVal value As Integer)
            ' Only a differing key is reported; once the entity is tracked, Entity Framework
            ' rejects the change, so set idFichero through Createficheros or before attaching.
            If Me._idFichero <> value Then
                Me.ReportPropertyChanging("idFichero")
                Me._idFichero = StructuralObject.SetValidValue(value, "idFichero")
                Me.ReportPropertyChanged("idFichero")
            End If
        End Set
    End Property
    Private _idFichero As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Descripcion() As String
        Get
            Return Me._Descripcion
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Descripcion")
            Me._Descripcion = StructuralObject.SetValidValue(value, True, "Descripcion")
            Me.ReportPropertyChanged("Descripcion")
        End Set
    End Property
    Private _Descripcion As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Fecha() As Nullable(Of Date)
        Get
            Return Me._Fecha
        End Get
        Set(ByVal value As Nullable(Of Date))
            Me.ReportPropertyChanging("Fecha")
            ' Nullable(Of Date) lets Fecha be Nothing, matching IsNullable:=True; a date that is
            ' set is stored unchanged.
            Me._Fecha = StructuralObject.SetValidValue(value, "Fecha")
            Me.ReportPropertyChanged("Fecha")
        End Set
    End Property
    Private _Fecha As Nullable(Of Date)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property idTipo() As Nullable(Of Integer)
        Get
            Return Me._idTipo
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("idTipo")
            ' idTipo is a plain optional number stored alongside the enumeraciones navigation;
            ' nothing in this class keeps the two in step.
            Me._idTipo = StructuralObject.SetValidValue(value, "idTipo")
            Me.ReportPropertyChanged("idTipo")
        End Set
    End Property
    Private _idTipo As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Observaciones() As String
        Get
            Return Me._Observaciones
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Observaciones")
            Me._Observaciones = StructuralObject.SetValidValue(value, True, "Observaciones")
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Fichero() As Byte()
        Get
            ' GetValidValue hands back a copy of the stored array, so changing bytes in the
            ' returned array neither alters the entity nor gets tracked; assign a new array to
            ' Fichero for that.
            Return StructuralObject.GetValidValue(Me._Fichero)
        End Get
        Set(ByVal value As Byte())
            Me.ReportPropertyChanging("Fichero")
            ' True allows Nothing, which clears the content; because the getter copies, this
            ' setter is the only way a content change reaches the change tracker.
            Me._Fichero = StructuralObject.SetValidValue(value, True, "Fichero")
            Me.ReportPropertyChanged("Fichero")
        End Set
    End Property
    ''' <summary>
    ''' Holds the raw file content; it may be Nothing, since the column is nullable and the factory
    ''' doesn't set it.
    ''' </summary>
    Private _Fichero As Byte()

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property NombreFichero() As String
        Get
            Return Me._NombreFichero
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("NombreFichero")
            Me._NombreFichero = StructuralObject.SetValidValue(value, True, "NombreFichero")
            Me.ReportPropertyChanged("NombreFichero")
        End Set
    End Property
    Private _NombreFichero As String

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("servidorveModel", "fichero_tipo", "enumeraciones")>
    Public Property enumeraciones() As enumeraciones
        Get
            ' Reads the enumeraciones end of servidorveModel.fichero_tipo; Value is Nothing when
            ' no row is related or when it hasn't been loaded yet.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("servidorveModel.fichero_tipo", "enumeraciones").Value
        End Get
        Set(ByVal value As enumeraciones)
            ' Setting Value re-links this row to another enumeraciones row, and Nothing removes
            ' the link.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("servidorveModel.fichero_tipo", "enumeraciones").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property enumeracionesReference() As EntityReference(Of enumeraciones)
        Get
            ' Returns the EntityReference itself, for calling Load() or for reading the related
            ' EntityKey without loading the row.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of enumeraciones)("servidorveModel.fichero_tipo", "enumeraciones")
        End Get
        Set(ByVal value As EntityReference(Of enumeraciones))
            ' Deserialization assigns the reference through this setter; Nothing is ignored, and
            ' any other value goes to InitializeRelatedReference.
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of enumeraciones)("servidorveModel.fichero_tipo", "enumeraciones", value)
            End If
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("servidorveModel", "Facturas_Ficheros", "facturas")>
    Public Property facturas() As EntityCollection(Of facturas)
        Get
            ' GetRelatedCollection returns the EntityCollection for the facturas end of
            ' Facturas_Ficheros. It holds only the rows loaded or added so far, and adding or
            ' removing rows here also updates each facturas's ficheros reference.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of facturas)("servidorveModel.Facturas_Ficheros", "facturas")
        End Get
        Set(ByVal value As EntityCollection(Of facturas))
            ' Only deserialization needs this setter; Nothing leaves the current collection in
            ' place, and other values go to InitializeRelatedCollection.
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of facturas)("servidorveModel.Facturas_Ficheros", "facturas", value)
            End If
        End Set
    End Property

    #End Region

End Class
