' Represents one row of the certificaciones entity as a change-tracked EntityObject whose only
' required value is the integer key id. Create it through Createcertificaciones, assign the
' nullable strings and dates afterwards, and hand it to an ObjectContext. Each setter notifies the
' tracker before and after storing, so the context knows which columns changed when it saves.
' Every property carries DataMember, so a DataContract serializer copies each column, and
' IsReference keeps object identity across the serialized graph.
Option Strict On
Option Explicit On


<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="certificaciones")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Partial Public Class certificaciones
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
	#Region "Factory Method"
	
	    '''<summary>
	    ''' Create a new certificaciones object.
	    '''</summary>
	    '''<param name="id">Initial value of the id property.</param>
	    Public Shared Function Createcertificaciones(  id As Integer) As certificaciones
	        ' Only id is required here, so the factory takes one argument and every other property
	        ' starts as Nothing.
	        Dim certificaciones As New certificaciones()
	        certificaciones.id = id
	        Return certificaciones
	    End Function
	
	#End Region
	#Region "Primitive Properties"
	
	    ''' <summary>
	    ''' id is the key the context uses to identify this row; it cannot be Nothing.
	    ''' </summary>
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property id() As Integer
	        Get
	            Return Me._id
	        End Get
	        Set
	            ' Comparing before notifying stops a repeated assignment of the same key, such as
	            ' setting id to 12 twice, from being reported as a key edit.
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
	    Public Property CIF() As String
	        Get
	            Return Me._CIF
	        End Get
	        Set
	            ' isNullable True lets CIF be cleared to Nothing. The string is stored as passed,
	            ' with no trimming or format check here.
	            Me.ReportPropertyChanging("CIF")
	            Me._CIF = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CIF")
	            Me.ReportPropertyChanged("CIF")
	        End Set
	    End Property
	    Private _CIF As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Nombre_Fichero() As String
	        Get
	            Return Me._Nombre_Fichero
	        End Get
	        Set
	            Me.ReportPropertyChanging("Nombre_Fichero")
	            ' No length is enforced in this class, so a value too wide for its column only
	            ' fails when the context saves.
	            Me._Nombre_Fichero = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Nombre_Fichero")
	            Me.ReportPropertyChanged("Nombre_Fichero")
	        End Set
	    End Property
	    Private _Nombre_Fichero As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Clave_Recuperacion() As String
	        Get
	            Return Me._Clave_Recuperacion
	        End Get
	        Set
	            Me.ReportPropertyChanging("Clave_Recuperacion")
	            Me._Clave_Recuperacion = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Clave_Recuperacion")
	            Me.ReportPropertyChanged("Clave_Recuperacion")
	        End Set
	    End Property
	    Private _Clave_Recuperacion As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Fecha_Emision() As Global.System.Nullable(Of Date)
	        Get
	            Return Me._Fecha_Emision
	        End Get
	        Set
	            Me.ReportPropertyChanging("Fecha_Emision")
	            ' Fecha_Emision and Fecha_Caducidad are independent nullable dates, and the class
	            ' does not check that one comes before the other. Any ordering rule falls to the
	            ' code that assigns them.
	            Me._Fecha_Emision = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Fecha_Emision")
	            Me.ReportPropertyChanged("Fecha_Emision")
	        End Set
	    End Property
	    Private _Fecha_Emision As Global.System.Nullable(Of Date)
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Fecha_Caducidad() As Global.System.Nullable(Of Date)
	        Get
	            Return Me._Fecha_Caducidad
	        End Get
	        Set
	            Me.ReportPropertyChanging("Fecha_Caducidad")
	            Me._Fecha_Caducidad = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Fecha_Caducidad")
	            Me.ReportPropertyChanged("Fecha_Caducidad")
	        End Set
	    End Property
	    Private _Fecha_Caducidad As Global.System.Nullable(Of Date)
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Numero_Registro_Salida() As String
	        Get
	            Return Me._Numero_Registro_Salida
	        End Get
	        Set
	            Me.ReportPropertyChanging("Numero_Registro_Salida")
	            ' Like every non-key setter here, this reports a change even when the new value
	            ' equals the old one, so the column is marked modified.
	            Me._Numero_Registro_Salida = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Numero_Registro_Salida")
	            Me.ReportPropertyChanged("Numero_Registro_Salida")
	        End Set
	    End Property
	    Private _Numero_Registro_Salida As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property CertID_Firmante() As String
	        Get
	            Return Me._CertID_Firmante
	        End Get
	        Set
	            Me.ReportPropertyChanging("CertID_Firmante")
	            ' CertID_Firmante is a plain string with no navigation property tying it to
	            ' another entity, so keeping it consistent with other rows is left to the code
	            ' that sets it.
	            Me._CertID_Firmante = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CertID_Firmante")
	            Me.ReportPropertyChanged("CertID_Firmante")
	        End Set
	    End Property
	    Private _CertID_Firmante As String
	
	#End Region

End Class
