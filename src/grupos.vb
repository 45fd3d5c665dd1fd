Option Strict On

Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Entity keyed by the Grupo string itself, so renaming a group means changing its key.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="grupos")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class grupos
    Inherits EntityObject
    
    '''<summary>
    '''Create a new grupos object.
    '''</summary>
    '''<param name="grupo">Initial value of the Grupo property.</param>
    Public Shared Function Creategrupos(grupo As String) As grupos
        ' Grupo is the only required column; Descripcion starts as Nothing.
        Dim grupos As New grupos()
        grupos.Grupo = grupo
        Return grupos
    End Function
    
    '''<summary>
    '''There are no comments for Property Grupo in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Grupo As String
        Get
            Return Me._Grupo
        End Get
        Set
            If (Me._Grupo <> value) Then
                Me.ReportPropertyChanging("Grupo")
                ' The false argument makes SetValidValue raise a ConstraintException for
                ' Nothing, because the key column is not nullable.
                Me._Grupo = StructuralObject.SetValidValue(value, false, "Grupo")
                Me.ReportPropertyChanged("Grupo")
            End If
        End Set
    End Property
    Private _Grupo As String
    
    '''<summary>
    '''There are no comments for Property Descripcion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Descripcion As String
        Get
            Return Me._Descripcion
        End Get
        Set
            Me.ReportPropertyChanging("Descripcion")
            Me._Descripcion = StructuralObject.SetValidValue(value, true, "Descripcion")
            Me.ReportPropertyChanged("Descripcion")
        End Set
    End Property
    Private _Descripcion As String
End Class
