' Carries one row of the certificados entity, keyed by the integer NLI, as an EntityObject so that
' an ObjectContext can track every edit. A caller creates it with Createcertificados, which sets
' only NLI, then fills the other columns. All of those are nullable: strings, Nullable(Of Date)
' values and one byte array. Each setter wraps the store in ReportPropertyChanging and
' ReportPropertyChanged, which is how the context records original and current values for its
' update. The byte array property differs from the rest because its getter returns a copy.
Option Strict On
Option Explicit On


<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="certificados")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Partial Public Class certificados
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
	#Region "Factory Method"
	
	    '''<summary>
	    ''' Create a new certificados object.
	    '''</summary>
	    '''<param name="nLI">Initial value of the NLI property.</param>
	    Public Shared Function Createcertificados(  nLI As Integer) As certificados
	        ' NLI is the only argument because it is the only column declared IsNullable false. An
	        ' object made with New instead holds 0 in NLI until it is assigned.
	        Dim certificados As New certificados()
	        certificados.NLI = nLI
	        Return certificados
	    End Function
	
	#End Region
	#Region "Primitive Properties"
	
	    ''' <summary>
	    ''' EntityKeyProperty true makes NLI, not an id column, the identity this entity is attached
	    ''' and looked up by.
	    ''' </summary>
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property NLI() As Integer
	        Get
	            Return Me._NLI
	        End Get
	        Set
	            ' Only a real change of NLI reaches the tracker. Setting 40 to 40 reports nothing,
	            ' while 40 to 41 reports Changing, stores 41, then reports Changed.
	            If (Me._NLI <> value) Then
	                Me.ReportPropertyChanging("NLI")
	                Me._NLI = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "NLI")
	                Me.ReportPropertyChanged("NLI")
	            End If
	        End Set
	    End Property
	    Private _NLI As Integer
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Codigo() As String
	        Get
	            Return Me._Codigo
	        End Get
	        Set
	            Me.ReportPropertyChanging("Codigo")
	            ' As with the other string columns, isNullable True lets Nothing through, and
	            ' SetValidValue returns the string as given with no trimming or length check.
	            ' Width limits therefore surface only when the context saves.
	            Me._Codigo = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Codigo")
	            Me.ReportPropertyChanged("Codigo")
	        End Set
	    End Property
	    Private _Codigo As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property DNI() As String
	        Get
	            Return Me._DNI
	        End Get
	        Set
	            Me.ReportPropertyChanging("DNI")
	            ' DNI and Numero_Personal are separate nullable strings. The class enforces no
	            ' format or uniqueness on either, so duplicates across rows are not prevented
	            ' here.
	            Me._DNI = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DNI")
	            Me.ReportPropertyChanged("DNI")
	        End Set
	    End Property
	    Private _DNI As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Numero_Personal() As String
	        Get
	            Return Me._Numero_Personal
	        End Get
	        Set
	            Me.ReportPropertyChanging("Numero_Personal")
	            Me._Numero_Personal = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Numero_Personal")
	            Me.ReportPropertyChanged("Numero_Personal")
	        End Set
	    End Property
	    Private _Numero_Personal As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Nombre() As String
	        Get
	            Return Me._Nombre
	        End Get
	        Set
	            Me.ReportPropertyChanging("Nombre")
	            ' Nombre and Apellidos are stored separately; nothing in this class joins or
	            ' normalizes them.
	            Me._Nombre = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Nombre")
	            Me.ReportPropertyChanged("Nombre")
	        End Set
	    End Property
	    Private _Nombre As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Apellidos() As String
	        Get
	            Return Me._Apellidos
	        End Get
	        Set
	            Me.ReportPropertyChanging("Apellidos")
	            Me._Apellidos = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Apellidos")
	            Me.ReportPropertyChanged("Apellidos")
	        End Set
	    End Property
	    Private _Apellidos As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Login_Expendedor() As String
	        Get
	            Return Me._Login_Expendedor
	        End Get
	        Set
	            Me.ReportPropertyChanging("Login_Expendedor")
	            ' Login_Expendedor and Ip_Expendedor are stored exactly as assigned. The address
	            ' is an unparsed String, so any text is accepted and comparisons on it are
	            ' textual.
	            Me._Login_Expendedor = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Login_Expendedor")
	            Me.ReportPropertyChanged("Login_Expendedor")
	        End Set
	    End Property
	    Private _Login_Expendedor As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Ip_Expendedor() As String
	        Get
	            Return Me._Ip_Expendedor
	        End Get
	        Set
	            Me.ReportPropertyChanging("Ip_Expendedor")
	            Me._Ip_Expendedor = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Ip_Expendedor")
	            Me.ReportPropertyChanged("Ip_Expendedor")
	        End Set
	    End Property
	    Private _Ip_Expendedor As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Tipo() As String
	        Get
	            Return Me._Tipo
	        End Get
	        Set
	            Me.ReportPropertyChanging("Tipo")
	            ' Tipo is free text with no enum or lookup limiting it in this class, so code that
	            ' branches on it must handle unexpected values and Nothing.
	            Me._Tipo = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Tipo")
	            Me.ReportPropertyChanged("Tipo")
	        End Set
	    End Property
	    Private _Tipo As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Titulo() As String
	        Get
	            Return Me._Titulo
	        End Get
	        Set
	            Me.ReportPropertyChanging("Titulo")
	            Me._Titulo = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Titulo")
	            Me.ReportPropertyChanged("Titulo")
	        End Set
	    End Property
	    Private _Titulo As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Tipo_Contenido() As String
	        Get
	            Return Me._Tipo_Contenido
	        End Get
	        Set
	            Me.ReportPropertyChanging("Tipo_Contenido")
	            ' Tipo_Contenido is kept independently of the byte array further down; assigning
	            ' one does not update the other.
	            Me._Tipo_Contenido = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Tipo_Contenido")
	            Me.ReportPropertyChanged("Tipo_Contenido")
	        End Set
	    End Property
	    Private _Tipo_Contenido As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property CERT_ID() As String
	        Get
	            Return Me._CERT_ID
	        End Get
	        Set
	            Me.ReportPropertyChanging("CERT_ID")
	            ' CERT_ID is a nullable string rather than the key, so the context neither
	            ' requires it nor checks it for uniqueness.
	            Me._CERT_ID = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CERT_ID")
	            Me.ReportPropertyChanged("CERT_ID")
	        End Set
	    End Property
	    Private _CERT_ID As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property CERT_ID_Relacionado() As String
	        Get
	            Return Me._CERT_ID_Relacionado
	        End Get
	        Set
	            Me.ReportPropertyChanging("CERT_ID_Relacionado")
	            ' CERT_ID_Relacionado holds another identifier as text rather than as a navigation
	            ' property. The context does not resolve or validate the link, so loading the
	            ' related row needs a separate query.
	            Me._CERT_ID_Relacionado = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CERT_ID_Relacionado")
	            Me.ReportPropertyChanged("CERT_ID_Relacionado")
	        End Set
	    End Property
	    Private _CERT_ID_Relacionado As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Fecha_Validez() As Global.System.Nullable(Of Date)
	        Get
	            Return Me._Fecha_Validez
	        End Get
	        Set
	            Me.ReportPropertyChanging("Fecha_Validez")
	            ' This class orders none of the date columns against the others. For example,
	            ' Fecha_Caducidad may be earlier than Fecha_Creacion without any error here.
	            Me._Fecha_Validez = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Fecha_Validez")
	            Me.ReportPropertyChanged("Fecha_Validez")
	        End Set
	    End Property
	    Private _Fecha_Validez As Global.System.Nullable(Of Date)
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Fecha_Creacion() As Global.System.Nullable(Of Date)
	        Get
	            Return Me._Fecha_Creacion
	        End Get
	        Set
	            Me.ReportPropertyChanging("Fecha_Creacion")
	            Me._Fecha_Creacion = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Fecha_Creacion")
	            Me.ReportPropertyChanged("Fecha_Creacion")
	        End Set
	    End Property
	    Private _Fecha_Creacion As Global.System.Nullable(Of Date)
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Fecha_Caducidad() As Global.System.Nullable(Of Date)
	        Get
	            Return Me._Fecha_Caducidad
	        End Get
	        Set
	            Me.ReportPropertyChanging("Fecha_Caducidad")
	            ' An empty Nullable is stored as null, and SetValidValue returns the date
	            ' unchanged, so out-of-range dates only fail when the context saves.
	            Me._Fecha_Caducidad = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Fecha_Caducidad")
	            Me.ReportPropertyChanged("Fecha_Caducidad")
	        End Set
	    End Property
	    Private _Fecha_Caducidad As Global.System.Nullable(Of Date)
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Fecha_Peticion_Revocacion() As Global.System.Nullable(Of Date)
	        Get
	            Return Me._Fecha_Peticion_Revocacion
	        End Get
	        Set
	            Me.ReportPropertyChanging("Fecha_Peticion_Revocacion")
	            ' Fecha_Peticion_Revocacion, Fecha_Revocacion and Causa_Revocacion are set
	            ' independently. Writing one neither fills nor clears the others, so keeping them
	            ' consistent falls to callers.
	            Me._Fecha_Peticion_Revocacion = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Fecha_Peticion_Revocacion")
	            Me.ReportPropertyChanged("Fecha_Peticion_Revocacion")
	        End Set
	    End Property
	    Private _Fecha_Peticion_Revocacion As Global.System.Nullable(Of Date)
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Fecha_Revocacion() As Global.System.Nullable(Of Date)
	        Get
	            Return Me._Fecha_Revocacion
	        End Get
	        Set
	            Me.ReportPropertyChanging("Fecha_Revocacion")
	            Me._Fecha_Revocacion = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Fecha_Revocacion")
	            Me.ReportPropertyChanged("Fecha_Revocacion")
	        End Set
	    End Property
	    Private _Fecha_Revocacion As Global.System.Nullable(Of Date)
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Causa_Revocacion() As String
	        Get
	            Return Me._Causa_Revocacion
	        End Get
	        Set
	            Me.ReportPropertyChanging("Causa_Revocacion")
	            ' Causa_Revocacion accepts Nothing and any text, and nothing here requires it when
	            ' Fecha_Revocacion has a value.
	            Me._Causa_Revocacion = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Causa_Revocacion")
	            Me.ReportPropertyChanged("Causa_Revocacion")
	        End Set
	    End Property
	    Private _Causa_Revocacion As String
	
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
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Contenedor_Claves() As Byte()
	        Get
	            ' GetValidValue returns a copy of the stored array, or Nothing when none is
	            ' stored. Changing bytes in the result therefore has no effect on the entity and
	            ' raises no notification; to change the content, assign the modified array through
	            ' the setter. Each read also allocates an array of the full length.
	            Return Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.GetValidValue(Me._Contenedor_Claves)
	        End Get
	        Set
	            Me.ReportPropertyChanging("Contenedor_Claves")
	            ' isNullable True lets Nothing clear the column. Any assignment, even of identical
	            ' bytes, reports a change, so the column is written on the next save.
	            Me._Contenedor_Claves = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "Contenedor_Claves")
	            Me.ReportPropertyChanged("Contenedor_Claves")
	        End Set
	    End Property
	    Private _Contenedor_Claves As Byte()
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property Fecha_Aviso_Caducidad() As Global.System.Nullable(Of Date)
	        Get
	            Return Me._Fecha_Aviso_Caducidad
	        End Get
	        Set
	            Me.ReportPropertyChanging("Fecha_Aviso_Caducidad")
	            ' Fecha_Aviso_Caducidad is another independent nullable date. Nothing here derives
	            ' it from Fecha_Caducidad, so it must be assigned explicitly.
	            Me._Fecha_Aviso_Caducidad = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "Fecha_Aviso_Caducidad")
	            Me.ReportPropertyChanged("Fecha_Aviso_Caducidad")
	        End Set
	    End Property
	    Private _Fecha_Aviso_Caducidad As Global.System.Nullable(Of Date)
	
	#End Region

End Class
