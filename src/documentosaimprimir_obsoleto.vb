' Holds one documentosaimprimir_obsoleto entity as a tracked Entity Framework object with an
' integer key, three nullable text fields and two nullable dates. Instances come either from
' queries or from Createdocumentosaimprimir_obsoleto, which fills only iddocumento. Every property
' write goes through the change-reporting pair, so edits made after the entity is attached to a
' context are picked up on save.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' Serializable lets the object go through binary serialization, while the data-contract attribute
''' together with DataMemberAttribute on each property decides what the data-contract serializer
''' writes.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="documentosaimprimir_obsoleto")>
<DataContractAttribute(IsReference:=True)>
Public Class documentosaimprimir_obsoleto
    Inherits EntityObject

    Private _iddocumento As Integer
    Private _Descripcion As String
    Private _Tipo As String
    Private _RutaFichero As String
    Private _FechaCreacion As Nullable(Of Date)
    Private _FechaImpresion As Nullable(Of Date)

    ''' <summary>
    ''' Neither date is filled in here, so both stay Nothing; callers that need FechaCreacion must
    ''' set it themselves.
    ''' </summary>
    Public Shared Function Createdocumentosaimprimir_obsoleto(ByVal iddocumento As Integer) As documentosaimprimir_obsoleto
        Dim entidad As documentosaimprimir_obsoleto = New documentosaimprimir_obsoleto()
        entidad.iddocumento = iddocumento
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property iddocumento As Integer
        Get
            Return _iddocumento
        End Get
        Set(ByVal value As Integer)
            ' Because the report is skipped when the value is unchanged, a key of 0 passed to the
            ' factory raises no notifications at all.
            If Not (_iddocumento = value) Then
                ReportPropertyChanging("iddocumento")
                _iddocumento = StructuralObject.SetValidValue(value, "iddocumento")
                ReportPropertyChanged("iddocumento")
            End If
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Descripcion As String
        Get
            Return _Descripcion
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Descripcion")
            _Descripcion = StructuralObject.SetValidValue(value, True, "Descripcion")
            ReportPropertyChanged("Descripcion")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Tipo As String
        Get
            Return _Tipo
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("Tipo")
            _Tipo = StructuralObject.SetValidValue(value, True, "Tipo")
            ReportPropertyChanged("Tipo")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property RutaFichero As String
        Get
            Return _RutaFichero
        End Get
        Set(ByVal value As String)
            ReportPropertyChanging("RutaFichero")
            ' Unlike the key setter, this reports Changing and Changed even when the same path is
            ' assigned again.
            _RutaFichero = StructuralObject.SetValidValue(value, True, "RutaFichero")
            ReportPropertyChanged("RutaFichero")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FechaCreacion As Nullable(Of Date)
        Get
            Return _FechaCreacion
        End Get
        Set(ByVal value As Nullable(Of Date))
            ReportPropertyChanging("FechaCreacion")
            _FechaCreacion = StructuralObject.SetValidValue(value, "FechaCreacion")
            ReportPropertyChanged("FechaCreacion")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property FechaImpresion As Nullable(Of Date)
        Get
            Return _FechaImpresion
        End Get
        Set(ByVal value As Nullable(Of Date))
            ' Nothing is accepted here and clears the stored date. ReportPropertyChanged must come
            ' after the write so the tracker records the new value.
            ReportPropertyChanging("FechaImpresion")
            _FechaImpresion = StructuralObject.SetValidValue(value, "FechaImpresion")
            ReportPropertyChanged("FechaImpresion")
        End Set
    End Property
End Class
