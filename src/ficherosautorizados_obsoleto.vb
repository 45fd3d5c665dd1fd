' Maps the ficherosautorizados_obsoleto entity of servidorveModel, keyed by the integer id, with
' optional id_Autorizacion, Nombre_Fichero and sha1 columns and no associations.
' Createficherosautorizados_obsoleto sets only the key, and each setter reports changes around its
' field write for the inherited change tracking.
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="ficherosautorizados_obsoleto")>
<DataContractAttribute(IsReference:=True)>
Public Class ficherosautorizados_obsoleto
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new ficherosautorizados_obsoleto object.
    ''' </summary>
    ''' <param name="id">Initial value of the id property.</param>
    Public Shared Function Createficherosautorizados_obsoleto(id As Integer) As ficherosautorizados_obsoleto
        Dim ficherosautorizados_obsoleto As New ficherosautorizados_obsoleto()
        ' Every other column stays Nothing until its setter is called.
        ficherosautorizados_obsoleto.id = id
        Return ficherosautorizados_obsoleto
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property id() As Integer
        Get
            Return Me._id
        End Get
        Set(ByVal value As Integer)
            ' Key guard: an equal value does nothing, while a different one on a tracked instance
            ' is refused by Entity Framework.
            If Me._id <> value Then
                Me.ReportPropertyChanging("id")
                Me._id = StructuralObject.SetValidValue(value, "id")
                Me.ReportPropertyChanged("id")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backs the key; it is 0 until the factory or the setter assigns it.
    ''' </summary>
    Private _id As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property id_Autorizacion() As Nullable(Of Integer)
        Get
            Return Me._id_Autorizacion
        End Get
        Set(ByVal value As Nullable(Of Integer))
            Me.ReportPropertyChanging("id_Autorizacion")
            ' id_Autorizacion is a bare optional number with no navigation property behind it, so
            ' nothing here resolves or checks what it refers to.
            Me._id_Autorizacion = StructuralObject.SetValidValue(value, "id_Autorizacion")
            Me.ReportPropertyChanged("id_Autorizacion")
        End Set
    End Property
    Private _id_Autorizacion As Nullable(Of Integer)

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Nombre_Fichero() As String
        Get
            Return Me._Nombre_Fichero
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Nombre_Fichero")
            ' True allows Nothing, matching IsNullable:=True on Nombre_Fichero.
            Me._Nombre_Fichero = StructuralObject.SetValidValue(value, True, "Nombre_Fichero")
            Me.ReportPropertyChanged("Nombre_Fichero")
        End Set
    End Property
    Private _Nombre_Fichero As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property sha1() As String
        Get
            Return Me._sha1
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("sha1")
            ' sha1 is stored as whatever string is assigned; this class neither computes nor
            ' checks it, and Nothing is accepted.
            Me._sha1 = StructuralObject.SetValidValue(value, True, "sha1")
            Me.ReportPropertyChanged("sha1")
        End Set
    End Property
    Private _sha1 As String

    #End Region

End Class
