' Maps the excgru entity type of the servidorveModel conceptual model onto an Entity Framework
' EntityObject keyed by the integer NLI, with three nullable strings (Codigo_Grupo, Nombre, Tipo)
' and four required Boolean Denegar_ flags. Every setter brackets its field write between
' ReportPropertyChanging and ReportPropertyChanged, which is how the inherited EntityObject feeds
' the object context's change tracker and raises change events. Createexcgru builds an instance
' with the key and the four required flags set, leaving the strings as Nothing until they are
' assigned.
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Runtime.Serialization

''' <summary>
''' IsReference:=True makes DataContractSerializer write an instance once and refer back to it
''' wherever it appears again, so shared references survive a round trip; Serializable covers the
''' runtime's binary serialization.
''' </summary>
<Serializable()>
<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="excgru")>
<DataContractAttribute(IsReference:=True)>
Public Class excgru
    Inherits EntityObject

    #Region "Factory Method"

    ''' <summary>
    ''' Create a new excgru object.
    ''' </summary>
    ''' <param name="nLI">Initial value of the NLI property.</param>
    ''' <param name="denegar_Eliminaciones">Initial value of the Denegar_Eliminaciones property.</param>
    ''' <param name="denegar_Modificaciones">Initial value of the Denegar_Modificaciones property.</param>
    ''' <param name="denegar_Almacenamientos">Initial value of the Denegar_Almacenamientos property.</param>
    ''' <param name="denegar_Visualizacion">Initial value of the Denegar_Visualizacion property.</param>
    Public Shared Function Createexcgru(nLI As Integer, denegar_Eliminaciones As Boolean, denegar_Modificaciones As Boolean, denegar_Almacenamientos As Boolean, denegar_Visualizacion As Boolean) As excgru
        ' The factory goes through the property setters rather than the fields, so its values pass
        ' the same SetValidValue checks and change notifications as any later assignment.
        Dim excgru As New excgru()
        excgru.NLI = nLI
        excgru.Denegar_Eliminaciones = denegar_Eliminaciones
        excgru.Denegar_Modificaciones = denegar_Modificaciones
        excgru.Denegar_Almacenamientos = denegar_Almacenamientos
        excgru.Denegar_Visualizacion = denegar_Visualizacion
        Return excgru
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
            ' Assigning the current key value does nothing. A different value is reported, but
            ' Entity Framework refuses key changes on an entity the context already tracks, so set
            ' NLI before attaching.
            If Me._NLI <> value Then
                ' Changing must be reported before the field is written so the tracker can record
                ' the original value; Changed afterwards marks the property modified and raises
                ' PropertyChanged.
                Me.ReportPropertyChanging("NLI")
                Me._NLI = StructuralObject.SetValidValue(value, "NLI")
                Me.ReportPropertyChanged("NLI")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Backs the entity key; it is 0 until a setter or the factory assigns it.
    ''' </summary>
    Private _NLI As Integer

    ''' <summary>
    ''' No Metadata Documentation available.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=False, IsNullable:=True)>
    <DataMemberAttribute()>
    Public Property Codigo_Grupo() As String
        Get
            Return Me._Codigo_Grupo
        End Get
        Set(ByVal value As String)
            ' Unlike NLI, this setter has no equality check: assigning the same string still runs
            ' the full changing and changed notification.
            Me.ReportPropertyChanging("Codigo_Grupo")
            ' The True argument matches IsNullable:=True, so Nothing is stored as is; with False,
            ' SetValidValue would throw a ConstraintException on Nothing.
            Me._Codigo_Grupo = StructuralObject.SetValidValue(value, True, "Codigo_Grupo")
            Me.ReportPropertyChanged("Codigo_Grupo")
        End Set
    End Property
    Private _Codigo_Grupo As String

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
            ' Boolean cannot hold Nothing, so the type itself meets the required-column rule, and
            ' this SetValidValue overload takes no nullability flag.
            Me.ReportPropertyChanging("Denegar_Eliminaciones")
            Me._Denegar_Eliminaciones = StructuralObject.SetValidValue(value, "Denegar_Eliminaciones")
            Me.ReportPropertyChanged("Denegar_Eliminaciones")
        End Set
    End Property
    ''' <summary>
    ''' Like the other three Denegar_ fields, this defaults to False, so an excgru made with New
    ''' instead of Createexcgru starts with every flag cleared.
    ''' </summary>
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
    Private _Denegar_Visualizacion As Boolean

    #End Region

End Class
