' Maps the constantesc entity, an EntityObject with three nullable string columns and an integer
' key id, all tracked by an ObjectContext through the Changing and Changed notifications in each
' setter. New rows come from Createconstantesc, which sets only id, and the strings are assigned
' afterwards. The class is Partial, so other declarations of constantesc can add members to the
' same type.
Option Strict On
Option Explicit On


<Global.System.Serializable()>  _
<Global.System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="constantesc")>  _
<Global.System.Runtime.Serialization.DataContractAttribute(IsReference:=true)>  _
Partial Public Class constantesc
    Inherits Global.System.Data.Entity.Core.Objects.DataClasses.EntityObject
	#Region "Factory Method"
	
	    '''<summary>
	    ''' Create a new constantesc object.
	    '''</summary>
	    '''<param name="id">Initial value of the id property.</param>
	    Public Shared Function Createconstantesc(  id As Integer) As constantesc
	        ' id is the only column that cannot be Nothing, so it is the factory's only argument.
	        ' CGR, DES and TIP start as Nothing.
	        Dim constantesc As New constantesc()
	        constantesc.id = id
	        Return constantesc
	    End Function
	
	#End Region
	#Region "Primitive Properties"
	
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property CGR() As String
	        Get
	            Return Me._CGR
	        End Get
	        Set
	            Me.ReportPropertyChanging("CGR")
	            ' isNullable True lets Nothing be stored. The setter always reports a change, even
	            ' when the same text is assigned again.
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
	    Public Property TIP() As String
	        Get
	            Return Me._TIP
	        End Get
	        Set
	            Me.ReportPropertyChanging("TIP")
	            Me._TIP = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, true, "TIP")
	            Me.ReportPropertyChanged("TIP")
	        End Set
	    End Property
	    Private _TIP As String
	
	    ''' <summary>
	    ''' The key is declared after the string columns, but declaration order plays no part; only
	    ''' EntityKeyProperty true marks id as the key.
	    ''' </summary>
	    <Global.System.Data.Entity.Core.Objects.DataClasses.EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false)>  _
	    <Global.System.Runtime.Serialization.DataMemberAttribute()>  _
	    Public Property id() As Integer
	        Get
	            Return Me._id
	        End Get
	        Set
	            ' Because of this guard, repeating the current id value, such as setting 3 again,
	            ' sends no notifications and is never seen as a key edit.
	            If (Me._id <> value) Then
	                Me.ReportPropertyChanging("id")
	                Me._id = Global.System.Data.Entity.Core.Objects.DataClasses.StructuralObject.SetValidValue(value, "id")
	                Me.ReportPropertyChanged("id")
	            End If
	        End Set
	    End Property
	    Private _id As Integer
	
	#End Region

End Class
