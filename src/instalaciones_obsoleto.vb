Option Strict On

Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization
Imports System.Xml.Serialization

''' <summary>
''' Entity for one client installation, keyed by the Numero_Instalacion string. Activada is the
''' only other required column; the identity, key and version fields are all optional.
''' </summary>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="instalaciones_obsoleto")>  _
<Serializable()>  _
<DataContractAttribute(IsReference:=true)>  _
Public Class instalaciones_obsoleto
    Inherits EntityObject
    
    '''<summary>
    '''Create a new instalaciones_obsoleto object.
    '''</summary>
    '''<param name="numero_Instalacion">Initial value of the Numero_Instalacion property.</param>
    '''<param name="activada">Initial value of the Activada property.</param>
    Public Shared Function Createinstalaciones_obsoleto(numero_Instalacion As String, activada As Boolean) As instalaciones_obsoleto
        ' Both arguments are required because Numero_Instalacion and Activada are the only
        ' columns the model marks as not nullable. Everything else starts as Nothing, so a new
        ' row has no versions or dates until they are set.
        Dim instalaciones_obsoleto As New instalaciones_obsoleto()
        instalaciones_obsoleto.Numero_Instalacion = numero_Instalacion
        instalaciones_obsoleto.Activada = activada
        Return instalaciones_obsoleto
    End Function
    
    '''<summary>
    '''There are no comments for Property Numero_Instalacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Numero_Instalacion As String
        Get
            Return Me._Numero_Instalacion
        End Get
        Set
            ' The guard skips same-value assignments, so a tracked entity can have its key
            ' reassigned unchanged without raising the key-change error.
            If (Me._Numero_Instalacion <> value) Then
                Me.ReportPropertyChanging("Numero_Instalacion")
                ' The false argument makes SetValidValue raise a ConstraintException when
                ' Nothing reaches it, because the key column is not nullable.
                Me._Numero_Instalacion = StructuralObject.SetValidValue(value, false, "Numero_Instalacion")
                Me.ReportPropertyChanged("Numero_Instalacion")
            End If
        End Set
    End Property
    Private _Numero_Instalacion As String
    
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
    '''There are no comments for Property NIF in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property NIF As String
        Get
            Return Me._NIF
        End Get
        Set
            Me.ReportPropertyChanging("NIF")
            Me._NIF = StructuralObject.SetValidValue(value, true, "NIF")
            Me.ReportPropertyChanged("NIF")
        End Set
    End Property
    Private _NIF As String
    
    '''<summary>
    '''There are no comments for Property Identificador in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Identificador As String
        Get
            Return Me._Identificador
        End Get
        Set
            Me.ReportPropertyChanging("Identificador")
            Me._Identificador = StructuralObject.SetValidValue(value, true, "Identificador")
            Me.ReportPropertyChanged("Identificador")
        End Set
    End Property
    Private _Identificador As String
    
    '''<summary>
    '''There are no comments for Property Clave_Instalacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Clave_Instalacion As String
        Get
            Return Me._Clave_Instalacion
        End Get
        Set
            ' Clave_Instalacion and Clave_Ftp are nullable strings handled like every other
            ' column. They are held, reported to the context and, as DataMembers, serialized
            ' exactly as assigned.
            Me.ReportPropertyChanging("Clave_Instalacion")
            Me._Clave_Instalacion = StructuralObject.SetValidValue(value, true, "Clave_Instalacion")
            Me.ReportPropertyChanged("Clave_Instalacion")
        End Set
    End Property
    Private _Clave_Instalacion As String
    
    '''<summary>
    '''There are no comments for Property Clave_Ftp in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Clave_Ftp As String
        Get
            Return Me._Clave_Ftp
        End Get
        Set
            Me.ReportPropertyChanging("Clave_Ftp")
            Me._Clave_Ftp = StructuralObject.SetValidValue(value, true, "Clave_Ftp")
            Me.ReportPropertyChanged("Clave_Ftp")
        End Set
    End Property
    Private _Clave_Ftp As String
    
    '''<summary>
    '''There are no comments for Property Apellidos in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Apellidos As String
        Get
            Return Me._Apellidos
        End Get
        Set
            Me.ReportPropertyChanging("Apellidos")
            Me._Apellidos = StructuralObject.SetValidValue(value, true, "Apellidos")
            Me.ReportPropertyChanged("Apellidos")
        End Set
    End Property
    Private _Apellidos As String
    
    '''<summary>
    '''There are no comments for Property Nombre in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Nombre As String
        Get
            Return Me._Nombre
        End Get
        Set
            Me.ReportPropertyChanging("Nombre")
            Me._Nombre = StructuralObject.SetValidValue(value, true, "Nombre")
            Me.ReportPropertyChanged("Nombre")
        End Set
    End Property
    Private _Nombre As String
    
    '''<summary>
    '''There are no comments for Property Versiones in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Versiones As String
        Get
            ' Versiones is a single free-text column alongside the separate Version_
            ' properties. This class derives none of them from the others, so updating one
            ' leaves the rest unchanged.
            Return Me._Versiones
        End Get
        Set
            Me.ReportPropertyChanging("Versiones")
            Me._Versiones = StructuralObject.SetValidValue(value, true, "Versiones")
            Me.ReportPropertyChanged("Versiones")
        End Set
    End Property
    Private _Versiones As String
    
    '''<summary>
    '''There are no comments for Property Activada in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
    <DataMemberAttribute()>  _
    Public Property Activada As Boolean
        Get
            Return Me._Activada
        End Get
        Set
            ' Activada is a non-nullable Boolean that reads False until set. The factory
            ' requires callers to choose a value.
            Me.ReportPropertyChanging("Activada")
            Me._Activada = StructuralObject.SetValidValue(value, "Activada")
            Me.ReportPropertyChanged("Activada")
        End Set
    End Property
    Private _Activada As Boolean
    
    '''<summary>
    '''There are no comments for Property Version_BDInstalacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Version_BDInstalacion As String
        Get
            Return Me._Version_BDInstalacion
        End Get
        Set
            ' Version values are stored as text and never compared in this class. If sorted as
            ' strings they order by characters, so "10" comes before "9".
            Me.ReportPropertyChanging("Version_BDInstalacion")
            Me._Version_BDInstalacion = StructuralObject.SetValidValue(value, true, "Version_BDInstalacion")
            Me.ReportPropertyChanged("Version_BDInstalacion")
        End Set
    End Property
    Private _Version_BDInstalacion As String
    
    '''<summary>
    '''There are no comments for Property Version_CRL in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Version_CRL As String
        Get
            Return Me._Version_CRL
        End Get
        Set
            Me.ReportPropertyChanging("Version_CRL")
            Me._Version_CRL = StructuralObject.SetValidValue(value, true, "Version_CRL")
            Me.ReportPropertyChanged("Version_CRL")
        End Set
    End Property
    Private _Version_CRL As String
    
    '''<summary>
    '''There are no comments for Property Version_BDPrincipal in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Version_BDPrincipal As String
        Get
            Return Me._Version_BDPrincipal
        End Get
        Set
            Me.ReportPropertyChanging("Version_BDPrincipal")
            Me._Version_BDPrincipal = StructuralObject.SetValidValue(value, true, "Version_BDPrincipal")
            Me.ReportPropertyChanged("Version_BDPrincipal")
        End Set
    End Property
    Private _Version_BDPrincipal As String
    
    '''<summary>
    '''There are no comments for Property Version_Programa_Cliente in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Version_Programa_Cliente As String
        Get
            Return Me._Version_Programa_Cliente
        End Get
        Set
            Me.ReportPropertyChanging("Version_Programa_Cliente")
            Me._Version_Programa_Cliente = StructuralObject.SetValidValue(value, true, "Version_Programa_Cliente")
            Me.ReportPropertyChanged("Version_Programa_Cliente")
        End Set
    End Property
    Private _Version_Programa_Cliente As String
    
    '''<summary>
    '''There are no comments for Property Framework in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Framework As String
        Get
            Return Me._Framework
        End Get
        Set
            Me.ReportPropertyChanging("Framework")
            Me._Framework = StructuralObject.SetValidValue(value, true, "Framework")
            Me.ReportPropertyChanged("Framework")
        End Set
    End Property
    Private _Framework As String
    
    '''<summary>
    '''There are no comments for Property Fecha_Actualizacion in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Fecha_Actualizacion As Nullable(Of Date)
        Get
            Return Me._Fecha_Actualizacion
        End Get
        Set
            ' Fecha_Actualizacion and Fecha_Entrega are set independently, and no rule here
            ' keeps one later than the other.
            Me.ReportPropertyChanging("Fecha_Actualizacion")
            Me._Fecha_Actualizacion = StructuralObject.SetValidValue(value, "Fecha_Actualizacion")
            Me.ReportPropertyChanged("Fecha_Actualizacion")
        End Set
    End Property
    Private _Fecha_Actualizacion As Nullable(Of Date)
    
    '''<summary>
    '''There are no comments for Property Fecha_Entrega in the schema.
    '''</summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
    <DataMemberAttribute()>  _
    Public Property Fecha_Entrega As Nullable(Of Date)
        Get
            Return Me._Fecha_Entrega
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Entrega")
            Me._Fecha_Entrega = StructuralObject.SetValidValue(value, "Fecha_Entrega")
            Me.ReportPropertyChanged("Fecha_Entrega")
        End Set
    End Property
    Private _Fecha_Entrega As Nullable(Of Date)
End Class
