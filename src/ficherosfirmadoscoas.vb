Option Strict On

Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Entity for the servidorveModel type of the same name, keyed by NLI alone; every other column
''' is optional. DataContract with IsReference true makes WCF keep object identity, so an
''' instance reached twice in one graph is written once and referenced after that, and cycles do
''' not recurse.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="ficherosfirmadoscoas")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class ficherosfirmadoscoas
    Inherits EntityObject
    
    '''<summary>
    '''Create a new ficherosfirmadoscoas object.
    '''</summary>
    '''<param name="nLI">Initial value of the NLI property.</param>
    Public Shared Function Createficherosfirmadoscoas(nLI As Integer) As ficherosfirmadoscoas
        ' The factory sets only the key, the one column the model marks as not nullable. All
        ' string and date properties start as Nothing and stay that way until assigned. Set
        ' NLI before attaching, because the entity key is read from it.
        Dim ficherosfirmadoscoas As New ficherosfirmadoscoas()
        ficherosfirmadoscoas.NLI = nLI
        Return ficherosfirmadoscoas
    End Function
    
    '''<summary>
    '''There are no comments for Property NLI in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property NLI As Integer
        Get
            Return Me._NLI
        End Get
        Set
            ' The key setter reports only when the value differs. Changing the key of an
            ' entity the context already tracks raises an error, so this guard lets code
            ' reassign the same NLI without triggering that check.
            If (Me._NLI <> value) Then
                ' Changing must be reported before the field is written and Changed after it,
                ' so the state manager can capture the old value first. Swapping the pair
                ' breaks original-value tracking.
                Me.ReportPropertyChanging("NLI")
                ' Zero and negative numbers are accepted here. A duplicate key only surfaces
                ' when the entity is attached or saved.
                Me._NLI = StructuralObject.SetValidValue(value, "NLI")
                Me.ReportPropertyChanged("NLI")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Writing a backing field directly skips ReportPropertyChanging and ReportPropertyChanged.
    ''' The context then never learns of the change, and saving leaves that column as it was.
    ''' </summary>
    Private _NLI As Integer
    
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
            ' Unlike the key, ordinary setters report on every assignment, even when the new
            ' value equals the old one.
            Me.ReportPropertyChanging("Nombre_Fichero")
            ' The true argument marks the column as nullable, so Nothing is stored as a
            ' database null instead of raising an error. Length and content are not checked.
            Me._Nombre_Fichero = StructuralObject.SetValidValue(value, true, "Nombre_Fichero")
            Me.ReportPropertyChanged("Nombre_Fichero")
        End Set
    End Property
    Private _Nombre_Fichero As String
    
    '''<summary>
    '''There are no comments for Property Tipo_Fichero in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Tipo_Fichero As String
        Get
            Return Me._Tipo_Fichero
        End Get
        Set
            Me.ReportPropertyChanging("Tipo_Fichero")
            Me._Tipo_Fichero = StructuralObject.SetValidValue(value, true, "Tipo_Fichero")
            Me.ReportPropertyChanged("Tipo_Fichero")
        End Set
    End Property
    Private _Tipo_Fichero As String
    
    '''<summary>
    '''There are no comments for Property Numero_Proyecto in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Numero_Proyecto As String
        Get
            Return Me._Numero_Proyecto
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Proyecto")
            ' Numero_Proyecto and Numero_Proyecto_Documento are independent strings, and the
            ' same holds for the Numero_Expediente pair. Nothing in this class keeps either
            ' pair consistent.
            Me._Numero_Proyecto = StructuralObject.SetValidValue(value, true, "Numero_Proyecto")
            Me.ReportPropertyChanged("Numero_Proyecto")
        End Set
    End Property
    Private _Numero_Proyecto As String
    
    '''<summary>
    '''There are no comments for Property Numero_Proyecto_Documento in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Numero_Proyecto_Documento As String
        Get
            Return Me._Numero_Proyecto_Documento
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Proyecto_Documento")
            Me._Numero_Proyecto_Documento = StructuralObject.SetValidValue(value, true, "Numero_Proyecto_Documento")
            Me.ReportPropertyChanged("Numero_Proyecto_Documento")
        End Set
    End Property
    Private _Numero_Proyecto_Documento As String
    
    '''<summary>
    '''There are no comments for Property Numero_Expediente in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Numero_Expediente As String
        Get
            Return Me._Numero_Expediente
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Expediente")
            Me._Numero_Expediente = StructuralObject.SetValidValue(value, true, "Numero_Expediente")
            Me.ReportPropertyChanged("Numero_Expediente")
        End Set
    End Property
    Private _Numero_Expediente As String
    
    '''<summary>
    '''There are no comments for Property Numero_Expediente_Documento in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Numero_Expediente_Documento As String
        Get
            Return Me._Numero_Expediente_Documento
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Expediente_Documento")
            Me._Numero_Expediente_Documento = StructuralObject.SetValidValue(value, true, "Numero_Expediente_Documento")
            Me.ReportPropertyChanged("Numero_Expediente_Documento")
        End Set
    End Property
    Private _Numero_Expediente_Documento As String
    
    '''<summary>
    '''There are no comments for Property Numero_Documento in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Numero_Documento As String
        Get
            Return Me._Numero_Documento
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Documento")
            Me._Numero_Documento = StructuralObject.SetValidValue(value, true, "Numero_Documento")
            Me.ReportPropertyChanged("Numero_Documento")
        End Set
    End Property
    Private _Numero_Documento As String
    
    '''<summary>
    '''There are no comments for Property Fecha_Visado in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Fecha_Visado As Nullable(Of Date)
        Get
            Return Me._Fecha_Visado
        End Get
        Set
            ' The setter applies no ordering between Fecha_Visado and Fecha_Anulacion, so any
            ' pair of dates, or nulls, is accepted.
            Me.ReportPropertyChanging("Fecha_Visado")
            Me._Fecha_Visado = StructuralObject.SetValidValue(value, "Fecha_Visado")
            Me.ReportPropertyChanged("Fecha_Visado")
        End Set
    End Property
    Private _Fecha_Visado As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property Tipo_Documento in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Tipo_Documento As String
        Get
            Return Me._Tipo_Documento
        End Get
        Set
            Me.ReportPropertyChanging("Tipo_Documento")
            Me._Tipo_Documento = StructuralObject.SetValidValue(value, true, "Tipo_Documento")
            Me.ReportPropertyChanged("Tipo_Documento")
        End Set
    End Property
    Private _Tipo_Documento As String
    
    '''<summary>
    '''There are no comments for Property Descripcion_Trabajo in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Descripcion_Trabajo As String
        Get
            Return Me._Descripcion_Trabajo
        End Get
        Set
            Me.ReportPropertyChanging("Descripcion_Trabajo")
            Me._Descripcion_Trabajo = StructuralObject.SetValidValue(value, true, "Descripcion_Trabajo")
            Me.ReportPropertyChanged("Descripcion_Trabajo")
        End Set
    End Property
    Private _Descripcion_Trabajo As String
    
    '''<summary>
    '''There are no comments for Property Tipo_Domicilio in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Tipo_Domicilio As String
        Get
            Return Me._Tipo_Domicilio
        End Get
        Set
            Me.ReportPropertyChanging("Tipo_Domicilio")
            Me._Tipo_Domicilio = StructuralObject.SetValidValue(value, true, "Tipo_Domicilio")
            Me.ReportPropertyChanged("Tipo_Domicilio")
        End Set
    End Property
    Private _Tipo_Domicilio As String
    
    '''<summary>
    '''There are no comments for Property Domicilio in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Domicilio As String
        Get
            Return Me._Domicilio
        End Get
        Set
            Me.ReportPropertyChanging("Domicilio")
            Me._Domicilio = StructuralObject.SetValidValue(value, true, "Domicilio")
            Me.ReportPropertyChanged("Domicilio")
        End Set
    End Property
    Private _Domicilio As String
    
    '''<summary>
    '''There are no comments for Property Poblacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Poblacion As String
        Get
            Return Me._Poblacion
        End Get
        Set
            Me.ReportPropertyChanging("Poblacion")
            Me._Poblacion = StructuralObject.SetValidValue(value, true, "Poblacion")
            Me.ReportPropertyChanged("Poblacion")
        End Set
    End Property
    Private _Poblacion As String
    
    '''<summary>
    '''There are no comments for Property Fecha_Anulacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Fecha_Anulacion As Nullable(Of Date)
        Get
            Return Me._Fecha_Anulacion
        End Get
        Set
            ' Setting Fecha_Anulacion changes no other property. Code reading this entity has
            ' to check the date itself.
            Me.ReportPropertyChanging("Fecha_Anulacion")
            Me._Fecha_Anulacion = StructuralObject.SetValidValue(value, "Fecha_Anulacion")
            Me.ReportPropertyChanged("Fecha_Anulacion")
        End Set
    End Property
    Private _Fecha_Anulacion As Nullable(Of Date)
End Class
