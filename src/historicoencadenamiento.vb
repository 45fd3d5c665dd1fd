' Each instance is one row of the historicoencadenamiento entity type, keyed by the integer
' Numero_Serie and holding a file name, a date and a hash string. It also holds a second set of
' the same three values marked Anterior, plus a nullable Numero_Serie_Anterior, two algorithm name
' strings and a last-check date. Every setter brackets its assignment between
' ReportPropertyChanging and ReportPropertyChanged, so an ObjectContext tracking the object sees
' both the old and new value. The factory sets only the key, and every other property starts as
' Nothing.
Option Strict On

Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' These attributes bind the class to the servidorveModel conceptual model by entity name. Renaming
''' the class or this Name value without changing the model breaks the mapping.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="historicoencadenamiento")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class historicoencadenamiento
    Inherits EntityObject
    
    '''<summary>
    '''Create a new historicoencadenamiento object.
    '''</summary>
    '''<param name="numero_Serie">Initial value of the Numero_Serie property.</param>
    Public Shared Function Createhistoricoencadenamiento(numero_Serie As Integer) As historicoencadenamiento
        ' The object starts detached, so these property sets only change fields until the instance
        ' is added to a context.
        Dim historicoencadenamiento As New historicoencadenamiento()
        ' This goes through the setter, not the field. The default field value is 0, so
        ' Createhistoricoencadenamiento(0) fails the inequality check and raises no change events,
        ' while 5 raises both events.
        historicoencadenamiento.Numero_Serie = numero_Serie
        Return historicoencadenamiento
    End Function
    
    '''<summary>
    '''There are no comments for Property Numero_Serie in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Numero_Serie As Integer
        Get
            Return Me._Numero_Serie
        End Get
        Set
            ' Only the key setter compares before reporting. Entity Framework rejects changes to
            ' the key of a tracked entity, so this check makes assigning the current value a
            ' harmless no-op.
            If (Me._Numero_Serie <> value) Then
                Me.ReportPropertyChanging("Numero_Serie")
                ' For a non-nullable Integer, SetValidValue returns the value unchanged.
                Me._Numero_Serie = StructuralObject.SetValidValue(value, "Numero_Serie")
                Me.ReportPropertyChanged("Numero_Serie")
            End If
        End Set
    End Property
    ''' <summary>
    ''' This backing field stays 0 until the factory or the setter assigns a key.
    ''' </summary>
    Private _Numero_Serie As Integer
    
    '''<summary>
    '''There are no comments for Property Nombre_Fichero in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Nombre_Fichero As String
        Get
            Return Me._Nombre_Fichero
        End Get
        Set
            ' Unlike the key, non-key setters have no equality check. Assigning an identical value
            ' still raises both events and marks the property as modified.
            Me.ReportPropertyChanging("Nombre_Fichero")
            ' The true argument allows Nothing. An empty string is stored as it is, not converted
            ' to Nothing.
            Me._Nombre_Fichero = StructuralObject.SetValidValue(value, true, "Nombre_Fichero")
            Me.ReportPropertyChanged("Nombre_Fichero")
        End Set
    End Property
    Private _Nombre_Fichero As String
    
    '''<summary>
    '''There are no comments for Property Fecha_Archivo in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Fecha_Archivo As Nullable(Of Date)
        Get
            Return Me._Fecha_Archivo
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Archivo")
            ' Assigning Nothing clears the date, because the column is declared nullable.
            Me._Fecha_Archivo = StructuralObject.SetValidValue(value, "Fecha_Archivo")
            Me.ReportPropertyChanged("Fecha_Archivo")
        End Set
    End Property
    Private _Fecha_Archivo As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property Hash in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Hash As String
        Get
            Return Me._Hash
        End Get
        Set
            Me.ReportPropertyChanging("Hash")
            ' The hash is stored verbatim. Nothing here checks its length, encoding or agreement
            ' with Algoritmo_Hash, so callers must validate it before assigning.
            Me._Hash = StructuralObject.SetValidValue(value, true, "Hash")
            Me.ReportPropertyChanged("Hash")
        End Set
    End Property
    Private _Hash As String
    
    '''<summary>
    '''There are no comments for Property Numero_Serie_Anterior in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Numero_Serie_Anterior As Nullable(Of Integer)
        Get
            Return Me._Numero_Serie_Anterior
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Serie_Anterior")
            ' This is a plain nullable integer with no navigation property or foreign-key check in
            ' this class. It can name a serial number with no matching row, and Nothing means no
            ' value is set.
            Me._Numero_Serie_Anterior = StructuralObject.SetValidValue(value, "Numero_Serie_Anterior")
            Me.ReportPropertyChanged("Numero_Serie_Anterior")
        End Set
    End Property
    Private _Numero_Serie_Anterior As Nullable(Of Integer)
    
    '''<summary>
    '''There are no comments for Property Nombre_Fichero_Anterior in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Nombre_Fichero_Anterior As String
        Get
            Return Me._Nombre_Fichero_Anterior
        End Get
        Set
            Me.ReportPropertyChanging("Nombre_Fichero_Anterior")
            ' The Anterior fields are independent copies. Setting Numero_Serie_Anterior does not
            ' load or refresh them from the referenced row, so the caller must keep all four
            ' values consistent.
            Me._Nombre_Fichero_Anterior = StructuralObject.SetValidValue(value, true, "Nombre_Fichero_Anterior")
            Me.ReportPropertyChanged("Nombre_Fichero_Anterior")
        End Set
    End Property
    Private _Nombre_Fichero_Anterior As String
    
    '''<summary>
    '''There are no comments for Property Fecha_Archivo_Anterior in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Fecha_Archivo_Anterior As Nullable(Of Date)
        Get
            Return Me._Fecha_Archivo_Anterior
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Archivo_Anterior")
            ' Like Fecha_Archivo, this date accepts Nothing, and the setter always reports a
            ' change.
            Me._Fecha_Archivo_Anterior = StructuralObject.SetValidValue(value, "Fecha_Archivo_Anterior")
            Me.ReportPropertyChanged("Fecha_Archivo_Anterior")
        End Set
    End Property
    Private _Fecha_Archivo_Anterior As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property Hash_Anterior in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Hash_Anterior As String
        Get
            Return Me._Hash_Anterior
        End Get
        Set
            Me.ReportPropertyChanging("Hash_Anterior")
            ' Any comparison with another row's Hash is done outside this class. Here the value is
            ' only stored and tracked.
            Me._Hash_Anterior = StructuralObject.SetValidValue(value, true, "Hash_Anterior")
            Me.ReportPropertyChanged("Hash_Anterior")
        End Set
    End Property
    Private _Hash_Anterior As String
    
    '''<summary>
    '''There are no comments for Property Algoritmo_Hash in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Algoritmo_Hash As String
        Get
            Return Me._Algoritmo_Hash
        End Get
        Set
            Me.ReportPropertyChanging("Algoritmo_Hash")
            ' Free text with no check against a list of known names. Nothing is allowed.
            Me._Algoritmo_Hash = StructuralObject.SetValidValue(value, true, "Algoritmo_Hash")
            Me.ReportPropertyChanged("Algoritmo_Hash")
        End Set
    End Property
    Private _Algoritmo_Hash As String
    
    '''<summary>
    '''There are no comments for Property Algoritmo_Encadenamiento in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Algoritmo_Encadenamiento As String
        Get
            Return Me._Algoritmo_Encadenamiento
        End Get
        Set
            Me.ReportPropertyChanging("Algoritmo_Encadenamiento")
            ' This is stored independently of Algoritmo_Hash, so the two may differ.
            Me._Algoritmo_Encadenamiento = StructuralObject.SetValidValue(value, true, "Algoritmo_Encadenamiento")
            Me.ReportPropertyChanged("Algoritmo_Encadenamiento")
        End Set
    End Property
    Private _Algoritmo_Encadenamiento As String
    
    '''<summary>
    '''There are no comments for Property Fecha_Ultima_Comprobacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Fecha_Ultima_Comprobacion As Nullable(Of Date)
        Get
            Return Me._Fecha_Ultima_Comprobacion
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Ultima_Comprobacion")
            ' Updating only this date still marks the entity as modified, because the setter
            ' reports unconditionally.
            Me._Fecha_Ultima_Comprobacion = StructuralObject.SetValidValue(value, "Fecha_Ultima_Comprobacion")
            Me.ReportPropertyChanged("Fecha_Ultima_Comprobacion")
        End Set
    End Property
    Private _Fecha_Ultima_Comprobacion As Nullable(Of Date)
End Class
