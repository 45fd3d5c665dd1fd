' Maps an entity with an integer key and two nullable strings onto the model named in its
' attribute. Createdocumentacionadjunta returns an instance with just the key set. Each setter
' tells the change tracker about the edit before and after writing its field, so the new value is
' persisted on save.
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="documentacionadjunta")>
<DataContractAttribute(IsReference:=True)>
Public Class documentacionadjunta
    Inherits EntityObject

    Private _idDocumentacionAdjunta As Integer
    Private _Codigo As String
    Private _Fichero As String

    Public Shared Function Createdocumentacionadjunta(ByVal idDocumentacionAdjunta As Integer) As documentacionadjunta
        Dim entidad As documentacionadjunta = New documentacionadjunta()
        entidad.idDocumentacionAdjunta = idDocumentacionAdjunta
        Return entidad
    End Function

    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property idDocumentacionAdjunta As Integer
        Get
            Return _idDocumentacionAdjunta
        End Get
        Set(ByVal value As Integer)
            ' Only a real change of key is reported. For example, creating the entity with id 7
            ' and then setting 7 again does nothing.
            If Not (_idDocumentacionAdjunta = value) Then
                ReportPropertyChanging("idDocumentacionAdjunta")
                _idDocumentacionAdjunta = StructuralObject.SetValidValue(value, "idDocumentacionAdjunta")
                ReportPropertyChanged("idDocumentacionAdjunta")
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
            _Codigo = StructuralObject.SetValidValue(value, True, "Codigo")
            ReportPropertyChanged("Codigo")
        End Set
    End Property

    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Fichero As String
        Get
            Return _Fichero
        End Get
        Set(ByVal value As String)
            ' The name passed to both report calls must match the mapped property name exactly, or
            ' the tracker cannot find the property.
            ReportPropertyChanging("Fichero")
            _Fichero = StructuralObject.SetValidValue(value, True, "Fichero")
            ReportPropertyChanged("Fichero")
        End Set
    End Property

End Class
