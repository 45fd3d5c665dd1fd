' Maps the ficherosadjuntosemails_obsoleto entity of servidorveModel, keyed by idficherosadjunto,
' with an optional Ruta, NombreFichero, binary Fichero and idEmail number. Its one association,
' ficherosadjuntosemails_emails, reaches a single emails_obsoleto row through emails_obsoleto and
' emails_obsoletoReference. Only the key is required, so the factory takes just that, and each
' setter wraps its write in the inherited change notifications.
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization
Imports System.ComponentModel

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="ficherosadjuntosemails_obsoleto")>
<DataContractAttribute(IsReference:=True)>
Public Class ficherosadjuntosemails_obsoleto
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new ficherosadjuntosemails_obsoleto object.
    ''' </summary>
    ''' <param name="idficherosadjunto">Initial value of the idficherosadjunto property.</param>
    Public Shared Function Createficherosadjuntosemails_obsoleto(idficherosadjunto As Integer) As ficherosadjuntosemails_obsoleto
        ' Every other field starts at its default, which is Nothing for the strings, the array and
        ' idEmail.
        Dim ficherosadjuntosemails_obsoleto As New ficherosadjuntosemails_obsoleto()
        ficherosadjuntosemails_obsoleto.idficherosadjunto = idficherosadjunto
        Return ficherosadjuntosemails_obsoleto
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property idficherosadjunto() As Integer
        Get
            Return Me._idficherosadjunto
        End Get
        Set(ByVal value As Integer)
            ' Equal keys are ignored. A differing key is reported, and Entity Framework refuses it
            ' on a tracked instance, so assign it before attaching.
            If Me._idficherosadjunto <> value Then
                Me.ReportPropertyChanging("idficherosadjunto")
                Me._idficherosadjunto = StructuralObject.SetValidValue(value, "idficherosadjunto")
                Me.ReportPropertyChanged("idficherosadjunto")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backs the key; it is 0 until assigned.
    ''' </summary>
    Private _idficherosadjunto As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Ruta() As String
        Get
            Return Me._Ruta
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Ruta")
            ' Ruta is a nullable string: True lets Nothing through, and other values are stored as
            ' given.
            Me._Ruta = StructuralObject.SetValidValue(value, True, "Ruta")
            Me.ReportPropertyChanged("Ruta")
        End Set
    End Property
    Private _Ruta As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property idEmail() As Nullable(Of Integer)
        Get
            Return Me._idEmail
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("idEmail")
            ' idEmail is a stored column of its own; nothing in this class copies the linked
            ' emails_obsoleto key into it or back out.
            Me._idEmail = StructuralObject.SetValidValue(value, "idEmail")
            Me.ReportPropertyChanged("idEmail")
        End Set
    End Property
    Private _idEmail As Nullable(Of Integer)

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

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Fichero() As Byte()
        Get
            ' The getter returns a copy from GetValidValue, so writing into the returned array has
            ' no effect on the entity; assign a new array to change the content.
            Return StructuralObject.GetValidValue(Me._Fichero)
        End Get
        Set(ByVal value As Byte())
            Me.ReportPropertyChanging("Fichero")
            ' Nothing is allowed and clears the content; any array assigned here goes through
            ' change notification as a single property change.
            Me._Fichero = StructuralObject.SetValidValue(value, True, "Fichero")
            Me.ReportPropertyChanged("Fichero")
        End Set
    End Property
    Private _Fichero As Byte()

    #End Region

    #Region "Navigation Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <XmlIgnoreAttribute(), SoapIgnoreAttribute(), DataMemberAttribute(), EdmRelationshipNavigationPropertyAttribute("servidorveModel", "ficherosadjuntosemails_emails", "emails_obsoleto")>
    Public Property emails_obsoleto() As emails_obsoleto
        Get
            ' Value is the linked emails_obsoleto, or Nothing when there is none or it hasn't been
            ' loaded yet; use emails_obsoletoReference to load it.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of emails_obsoleto)("servidorveModel.ficherosadjuntosemails_emails", "emails_obsoleto").Value
        End Get
        Set(ByVal value As emails_obsoleto)
            ' Assigning re-links the row and Nothing unlinks it; the relationship manager updates
            ' the other end too.
            CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of emails_obsoleto)("servidorveModel.ficherosadjuntosemails_emails", "emails_obsoleto").Value = value
        End Set
    End Property

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <BrowsableAttribute(False), DataMemberAttribute()>
    Public Property emails_obsoletoReference() As EntityReference(Of emails_obsoleto)
        Get
            ' Returns the EntityReference for Load() calls and for reading the related EntityKey.
            Return CType(Me, IEntityWithRelationships).RelationshipManager.GetRelatedReference(Of emails_obsoleto)("servidorveModel.ficherosadjuntosemails_emails", "emails_obsoleto")
        End Get
        Set(ByVal value As EntityReference(Of emails_obsoleto))
            ' Data-contract deserialization sets the whole reference here. Nothing is skipped so
            ' the current reference stays, and other values go to InitializeRelatedReference.
            If Not value Is Nothing Then
                CType(Me, IEntityWithRelationships).RelationshipManager.InitializeRelatedReference(Of emails_obsoleto)("servidorveModel.ficherosadjuntosemails_emails", "emails_obsoleto", value)
            End If
        End Set
    End Property

    #End Region

End Class
