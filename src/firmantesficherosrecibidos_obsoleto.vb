Option Strict On

Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Entity keyed by NLI, with Ha_Firmado as the only other required column. Change reporting and
''' serialization follow the same rules as the other entities in this namespace.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="firmantesficherosrecibidos_obsoleto")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class firmantesficherosrecibidos_obsoleto
    Inherits EntityObject
    
    '''<summary>
    '''Create a new firmantesficherosrecibidos_obsoleto object.
    '''</summary>
    '''<param name="nLI">Initial value of the NLI property.</param>
    '''<param name="ha_Firmado">Initial value of the Ha_Firmado property.</param>
    Public Shared Function Createfirmantesficherosrecibidos_obsoleto(nLI As Integer, ha_Firmado As Boolean) As firmantesficherosrecibidos_obsoleto
        ' Both non-nullable columns are taken as arguments, so a newly created object has
        ' every required value. Nombre_Fichero, DNI and Numero_Colegiado start as Nothing.
        Dim firmantesficherosrecibidos_obsoleto As New firmantesficherosrecibidos_obsoleto()
        firmantesficherosrecibidos_obsoleto.NLI = nLI
        firmantesficherosrecibidos_obsoleto.Ha_Firmado = ha_Firmado
        Return firmantesficherosrecibidos_obsoleto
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
            ' Same-value assignments to the key are skipped, so a tracked entity's key is not
            ' reported as changed and no key-change error is raised.
            If (Me._NLI <> value) Then
                Me.ReportPropertyChanging("NLI")
                Me._NLI = StructuralObject.SetValidValue(value, "NLI")
                Me.ReportPropertyChanged("NLI")
            End If
        End Set
    End Property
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
            ' Nombre_Fichero here is a plain string. This class holds no reference to any
            ' other entity that uses the same name.
            Me.ReportPropertyChanging("Nombre_Fichero")
            Me._Nombre_Fichero = StructuralObject.SetValidValue(value, true, "Nombre_Fichero")
            Me.ReportPropertyChanged("Nombre_Fichero")
        End Set
    End Property
    Private _Nombre_Fichero As String
    
    '''<summary>
    '''There are no comments for Property DNI in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property DNI As String
        Get
            Return Me._DNI
        End Get
        Set
            Me.ReportPropertyChanging("DNI")
            Me._DNI = StructuralObject.SetValidValue(value, true, "DNI")
            Me.ReportPropertyChanged("DNI")
        End Set
    End Property
    Private _DNI As String
    
    '''<summary>
    '''There are no comments for Property Numero_Colegiado in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Numero_Colegiado As String
        Get
            Return Me._Numero_Colegiado
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Colegiado")
            Me._Numero_Colegiado = StructuralObject.SetValidValue(value, true, "Numero_Colegiado")
            Me.ReportPropertyChanged("Numero_Colegiado")
        End Set
    End Property
    Private _Numero_Colegiado As String
    
    '''<summary>
    '''There are no comments for Property Ha_Firmado in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Ha_Firmado As Boolean
        Get
            Return Me._Ha_Firmado
        End Get
        Set
            ' Ha_Firmado is a plain Boolean with no null state, so an instance that was never
            ' set reads False.
            Me.ReportPropertyChanging("Ha_Firmado")
            Me._Ha_Firmado = StructuralObject.SetValidValue(value, "Ha_Firmado")
            Me.ReportPropertyChanged("Ha_Firmado")
        End Set
    End Property
    Private _Ha_Firmado As Boolean
End Class
