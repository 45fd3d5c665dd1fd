' Defines excusu, an Entity Framework EntityObject for the servidorveModel type of the same name,
' shaped like excgru except that its nullable code column is Codigo_Usuario. The integer NLI is
' the entity key. Nombre, Tipo and Codigo_Usuario accept Nothing, while the four Denegar_ Booleans
' are required, which is why Createexcusu takes them together with the key. Each setter reports
' the change before and after writing its field, so an attached instance's context sees every
' assignment and listeners receive PropertyChanging and PropertyChanged.
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' EdmEntityTypeAttribute is how Entity Framework binds this CLR class to the model type;
''' NamespaceName and Name must match the conceptual model for the mapping to resolve.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="excusu")>
<DataContractAttribute(IsReference:=True)>
Public Class excusu
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new excusu object.
    ''' </summary>
    ''' <param name="nLI">Initial value of the NLI property.</param>
    ''' <param name="denegar_Eliminaciones">Initial value of the Denegar_Eliminaciones property.</param>
    ''' <param name="denegar_Modificaciones">Initial value of the Denegar_Modificaciones property.</param>
    ''' <param name="denegar_Almacenamientos">Initial value of the Denegar_Almacenamientos property.</param>
    ''' <param name="denegar_Visualizacion">Initial value of the Denegar_Visualizacion property.</param>
    Public Shared Function Createexcusu(nLI As Integer, denegar_Eliminaciones As Boolean, denegar_Modificaciones As Boolean, denegar_Almacenamientos As Boolean, denegar_Visualizacion As Boolean) As excusu
        ' A bare New gives every field its default (0, False or Nothing); the assignments below
        ' then replace the key and the flags through their setters.
        Dim excusu As New excusu()
        excusu.NLI = nLI
        excusu.Denegar_Eliminaciones = denegar_Eliminaciones
        excusu.Denegar_Modificaciones = denegar_Modificaciones
        excusu.Denegar_Almacenamientos = denegar_Almacenamientos
        excusu.Denegar_Visualizacion = denegar_Visualizacion
        Return excusu
    End Function

    #End Region

    #Region "Primitive Properties"

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=True, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property NLI() As Integer
        Get
            Return Me._NLI
        End Get
        Set(ByVal value As Integer)
            ' The guard skips notification when the key is unchanged, so calling Createexcusu with
            ' 0 or reassigning the loaded key does nothing. A different value on a tracked entity
            ' is rejected by Entity Framework, because keys cannot change once tracked.
            If Me._NLI <> value Then
                Me.ReportPropertyChanging("NLI")
                ' For an Integer, this SetValidValue overload only returns the value it is given.
                Me._NLI = StructuralObject.SetValidValue(value, "NLI")
                Me.ReportPropertyChanged("NLI")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds the NLI key value; the getter reads it and only the guarded setter writes it.
    ''' </summary>
    Private _NLI As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Codigo_Usuario() As String
        Get
            Return Me._Codigo_Usuario
        End Get
        Set(ByVal value As String)
            ' Reporting the change first lets the tracker snapshot the old Codigo_Usuario; the
            ' tracker relies on this order to keep the original value for the update.
            Me.ReportPropertyChanging("Codigo_Usuario")
            ' True allows Nothing, in line with the IsNullable:=True attribute above.
            Me._Codigo_Usuario = StructuralObject.SetValidValue(value, True, "Codigo_Usuario")
            Me.ReportPropertyChanged("Codigo_Usuario")
        End Set
    End Property
    Private _Codigo_Usuario As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Nombre() As String
        Get
            Return Me._Nombre
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Nombre")
            Me._Nombre = StructuralObject.SetValidValue(value, True, "Nombre")
            Me.ReportPropertyChanged("Nombre")
        End Set
    End Property
    Private _Nombre As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Tipo() As String
        Get
            Return Me._Tipo
        End Get
        Set(ByVal value As String)
            Me.ReportPropertyChanging("Tipo")
            Me._Tipo = StructuralObject.SetValidValue(value, True, "Tipo")
            Me.ReportPropertyChanged("Tipo")
        End Set
    End Property
    Private _Tipo As String

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Denegar_Eliminaciones() As Boolean
        Get
            Return Me._Denegar_Eliminaciones
        End Get
        Set(ByVal value As Boolean)
            ' Every assignment is reported, even when the flag already holds that value, which
            ' leaves the property marked modified on an attached entity.
            Me.ReportPropertyChanging("Denegar_Eliminaciones")
            ' Boolean overload: it takes no nullability flag because the value type can't be
            ' Nothing, which matches IsNullable:=False.
            Me._Denegar_Eliminaciones = StructuralObject.SetValidValue(value, "Denegar_Eliminaciones")
            Me.ReportPropertyChanged("Denegar_Eliminaciones")
        End Set
    End Property
    Private _Denegar_Eliminaciones As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Denegar_Modificaciones() As Boolean
        Get
            Return Me._Denegar_Modificaciones
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("Denegar_Modificaciones")
            Me._Denegar_Modificaciones = StructuralObject.SetValidValue(value, "Denegar_Modificaciones")
            Me.ReportPropertyChanged("Denegar_Modificaciones")
        End Set
    End Property
    Private _Denegar_Modificaciones As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Denegar_Almacenamientos() As Boolean
        Get
            Return Me._Denegar_Almacenamientos
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("Denegar_Almacenamientos")
            Me._Denegar_Almacenamientos = StructuralObject.SetValidValue(value, "Denegar_Almacenamientos")
            Me.ReportPropertyChanged("Denegar_Almacenamientos")
        End Set
    End Property
    Private _Denegar_Almacenamientos As Boolean

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=False)>
    <DataMemberAttribute()>
    Public Property Denegar_Visualizacion() As Boolean
        Get
            Return Me._Denegar_Visualizacion
        End Get
        Set(ByVal value As Boolean)
            Me.ReportPropertyChanging("Denegar_Visualizacion")
            Me._Denegar_Visualizacion = StructuralObject.SetValidValue(value, "Denegar_Visualizacion")
            Me.ReportPropertyChanged("Denegar_Visualizacion")
        End Set
    End Property
    ''' <summary>
    ''' Read through Denegar_Visualizacion; like the other flags, it is False until set.
    ''' </summary>
    Private _Denegar_Visualizacion As Boolean

    #End Region

End Class
