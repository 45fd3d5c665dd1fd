' Maps the constantesl entity, keyed by the integer NLI, with four nullable string columns and one
' nullable Double, as a change-tracked EntityObject. Createconstantesl sets only NLI, and the
' other values are assigned afterwards. Each setter reports Changing, stores through
' SetValidValue, then reports Changed, so the ObjectContext can record original and current
' values. CGR and DES have the same names as columns of constantesc, but no property here links
' the two entities.
Option Strict On
Option Explicit On


<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="constantesl")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Partial Public Class constantesl
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
	#Region "Factory Method"
	
	    '''<summary>
	    ''' Create a new constantesl object.
	    '''</summary>
	    '''<param name="nLI">Initial value of the NLI property.</param>
	    Public Shared Function Createconstantesl(  nLI As Integer) As constantesl
	        ' The factory only sets NLI, the one non-nullable column; COD, CGR, DES, VAA and VAN
	        ' stay Nothing until assigned.
	        Dim constantesl As New constantesl()
	        constantesl.NLI = nLI
	        Return constantesl
	    End Function
	
	#End Region
	#Region "Primitive Properties"
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property NLI() As Integer
	        Get
	            Return Me._NLI
	        End Get
	        Set
	            ' The guard keeps a same-value write, such as 15 to 15, from reaching the tracker,
	            ' while 15 to 16 is reported before and after storing.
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
	    Public Property COD() As String
	        Get
	            Return Me._COD
	        End Get
	        Set
	            Me.ReportPropertyChanging("COD")
	            ' The property name literal passed to both notifications must match the property,
	            ' or the tracker would record the change under another name.
	            Me._COD = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "COD")
	            Me.ReportPropertyChanged("COD")
	        End Set
	    End Property
	    Private _COD As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property CGR() As String
	        Get
	            Return Me._CGR
	        End Get
	        Set
	            Me.ReportPropertyChanging("CGR")
	            Me._CGR = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "CGR")
	            Me.ReportPropertyChanged("CGR")
	        End Set
	    End Property
	    Private _CGR As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property DES() As String
	        Get
	            Return Me._DES
	        End Get
	        Set
	            Me.ReportPropertyChanging("DES")
	            Me._DES = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "DES")
	            Me.ReportPropertyChanged("DES")
	        End Set
	    End Property
	    Private _DES As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property VAA() As String
	        Get
	            Return Me._VAA
	        End Get
	        Set
	            Me.ReportPropertyChanging("VAA")
	            ' VAA accepts Nothing and any text, with no length or format check in this class.
	            Me._VAA = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "VAA")
	            Me.ReportPropertyChanged("VAA")
	        End Set
	    End Property
	    Private _VAA As String
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property VAN() As Global.System.Nullable(Of Double)
	        Get
	            Return Me._VAN
	        End Get
	        Set
	            Me.ReportPropertyChanging("VAN")
	            ' VAA is text and VAN a nullable Double. SetValidValue returns the Double?
	            ' unchanged, so an empty value is kept as null and no range check happens here.
	            Me._VAN = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "VAN")
	            Me.ReportPropertyChanged("VAN")
	        End Set
	    End Property
	    Private _VAN As Global.System.Nullable(Of Double)
	
	#End Region

End Class
