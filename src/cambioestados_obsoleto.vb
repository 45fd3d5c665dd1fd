' Holds one row of the cambioestados_obsoleto entity for an Entity Framework ObjectContext, so
' every property write below goes through change tracking. Callers build a new row with the Shared
' factory, which fills the key and the one required column, then assign the optional fields. Each
' setter raises ReportPropertyChanging, stores the value through StructuralObject.SetValidValue
' and raises ReportPropertyChanged, in that order. The Serializable and DataContract attributes
' let the object be serialized, and IsReference keeps an object that is referenced twice as one
' object instead of two copies.
Option Strict On
Option Explicit On


<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="cambioestados_obsoleto")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Partial Public Class cambioestados_obsoleto
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
	#Region "Factory Method"
	
	    '''<summary>
	    ''' Create a new cambioestados_obsoleto object.
	    '''</summary>
	    '''<param name="id">Initial value of the id property.</param>
	    '''<param name="comunicado">Initial value of the Comunicado property.</param>
	    Public Shared Function Createcambioestados_obsoleto(  id As Integer,   comunicado As Boolean) As cambioestados_obsoleto
	        ' Only id and Comunicado are set because they are the two columns declared IsNullable
	        ' false; the strings and dates stay Nothing until assigned, which the model allows.
	        Dim cambioestados_obsoleto As New cambioestados_obsoleto()
	        cambioestados_obsoleto.id = id
	        cambioestados_obsoleto.Comunicado = comunicado
	        Return cambioestados_obsoleto
	    End Function
	
	#End Region
	#Region "Primitive Properties"
	
	    ''' <summary>
	    ''' EntityKeyProperty true makes id the identity the ObjectContext uses to find and attach
	    ''' this row.
	    ''' </summary>
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property id() As Integer
	        Get
	            Return Me._id
	        End Get
	        Set
	            ' The equality guard turns reassigning the current key into a no-op. For example,
	            ' setting id to 7 when it already holds 7 raises no notifications, so the tracker
	            ' never sees what looks like a key edit.
	            If (Me._id <> value) Then
	                Me.ReportPropertyChanging("id")
	                Me._id = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "id")
	                Me.ReportPropertyChanged("id")
	            End If
	        End Set
	    End Property
	    Private _id As Integer
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Numero_Documento() As String
	        Get
	            Return Me._Numero_Documento
	        End Get
	        Set
	            ' Changing must be reported before the field is overwritten so the tracker can
	            ' keep the old value. Unlike id, there is no equality guard here, so assigning the
	            ' same text again still reports a change.
	            Me.ReportPropertyChanging("Numero_Documento")
	            ' isNullable True lets Nothing be stored. With False, SetValidValue would throw
	            ' when given Nothing.
	            Me._Numero_Documento = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Numero_Documento")
	            Me.ReportPropertyChanged("Numero_Documento")
	        End Set
	    End Property
	    Private _Numero_Documento As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Numero_Instalacion() As String
	        Get
	            Return Me._Numero_Instalacion
	        End Get
	        Set
	            Me.ReportPropertyChanging("Numero_Instalacion")
	            ' The property name is passed as a string literal and must match the property
	            ' exactly, so renaming Numero_Instalacion also means changing both literals.
	            Me._Numero_Instalacion = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Numero_Instalacion")
	            Me.ReportPropertyChanged("Numero_Instalacion")
	        End Set
	    End Property
	    Private _Numero_Instalacion As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Fecha_Peticion() As Global.System.Nullable(Of Date)
	        Get
	            Return Me._Fecha_Peticion
	        End Get
	        Set
	            Me.ReportPropertyChanging("Fecha_Peticion")
	            ' For Nullable(Of Date), SetValidValue returns the value unchanged, so an empty
	            ' Nullable is kept as a database null.
	            Me._Fecha_Peticion = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Fecha_Peticion")
	            Me.ReportPropertyChanged("Fecha_Peticion")
	        End Set
	    End Property
	    Private _Fecha_Peticion As Global.System.Nullable(Of Date)
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Fecha_Comunicacion() As Global.System.Nullable(Of Date)
	        Get
	            Return Me._Fecha_Comunicacion
	        End Get
	        Set
	            Me.ReportPropertyChanging("Fecha_Comunicacion")
	            Me._Fecha_Comunicacion = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Fecha_Comunicacion")
	            Me.ReportPropertyChanged("Fecha_Comunicacion")
	        End Set
	    End Property
	    Private _Fecha_Comunicacion As Global.System.Nullable(Of Date)
	
	    ''' <summary>
	    ''' Comunicado is the only non-key column declared IsNullable false. As a Boolean, it
	    ''' defaults to False when the object is made with New instead of the factory.
	    ''' </summary>
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Comunicado() As Boolean
	        Get
	            Return Me._Comunicado
	        End Get
	        Set
	            Me.ReportPropertyChanging("Comunicado")
	            Me._Comunicado = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Comunicado")
	            Me.ReportPropertyChanged("Comunicado")
	        End Set
	    End Property
	    Private _Comunicado As Boolean
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Estado() As String
	        Get
	            Return Me._Estado
	        End Get
	        Set
	            Me.ReportPropertyChanging("Estado")
	            ' Estado is a plain string, and nothing in this class limits which values it may
	            ' hold.
	            Me._Estado = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Estado")
	            Me.ReportPropertyChanged("Estado")
	        End Set
	    End Property
	    Private _Estado As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Observaciones() As String
	        Get
	            Return Me._Observaciones
	        End Get
	        Set
	            Me.ReportPropertyChanging("Observaciones")
	            Me._Observaciones = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Observaciones")
	            Me.ReportPropertyChanged("Observaciones")
	        End Set
	    End Property
	    Private _Observaciones As String
	
	#End Region

End Class
