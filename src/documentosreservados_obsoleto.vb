' Maps one row of the servidorveModel entity type documentosreservados_obsoleto onto an Entity
' Framework EntityObject, so an ObjectContext can load, track and save it, and data-contract or
' binary serialization can carry it. Each column is a public property backed by a private field.
' Reads return the field directly. Writes go through ReportPropertyChanging, then
' StructuralObject.SetValidValue, then ReportPropertyChanged, so the change tracker and any
' property-change listeners see each edit. NLI is the only entity key, and NLI,
' UltimoEnvioComunicadoAHP and VisadoUrgente are the only non-nullable columns; every other member
' starts as Nothing. No property reads another, so they can be set in any order.
Option Strict Off
Option Explicit On

Imports System
Imports System.Runtime.Serialization
Imports System.Data.Entity.Core.EntityClient
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Data.Entity.Core.Objects.ObjectQuery

''' <summary>
''' The EdmEntityType attribute ties this class to the conceptual model by namespace and type name,
''' so renaming the class or changing either string breaks the mapping that Entity Framework
''' resolves at runtime. IsReference:=true makes the data-contract serializer write a shared
''' instance once and refer to it afterwards, so graphs that reach the same entity twice keep one
''' object. Serializable adds the binary-serialization path alongside it.
''' </summary>
<Serializable(),  _
 System.Data.Entity.Core.Objects.DataClasses.EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="documentosreservados_obsoleto"),  _
 DataContract(IsReference:=true)>  _
Public Class documentosreservados_obsoleto
    Inherits EntityObject
    
    ''' <summary>
    ''' Builds a detached entity with only the three columns the model marks non-nullable; every
    ''' string, date, integer and double member is left as Nothing. For example, calling it with 5,
    ''' False, True yields NLI = 5, UltimoEnvioComunicadoAHP = False, VisadoUrgente = True and
    ''' nothing else set. The result is not attached to any context, so the caller must add it
    ''' before it can be saved.
    ''' </summary>
    Public Shared Function Createdocumentosreservados_obsoleto(ByVal nLI As Integer, ByVal ultimoEnvioComunicadoAHP As Boolean, ByVal visadoUrgente As Boolean) As documentosreservados_obsoleto
        ' The local shares the class name, which VB allows because the local shadows the type
        ' inside this method; later lines therefore refer to the new instance, not to the class.
        Dim documentosreservados_obsoleto As New documentosreservados_obsoleto()
        ' Assigning through the properties rather than the fields runs the same change reporting
        ' as any other edit. On a fresh object that is not tracked yet, this only notifies
        ' listeners.
        documentosreservados_obsoleto.NLI = nLI
        documentosreservados_obsoleto.UltimoEnvioComunicadoAHP = ultimoEnvioComunicadoAHP
        documentosreservados_obsoleto.VisadoUrgente = visadoUrgente
        Return documentosreservados_obsoleto
    End Function
    
    ''' <summary>
    ''' EntityKeyProperty:=true makes NLI the identity the context uses to match this object to its
    ''' row. Two instances with the same NLI in one context therefore collide. IsNullable:=false
    ''' matches the plain Integer type, which cannot hold Nothing anyway.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property NLI() As Integer
        Get
            Return Me._NLI
        End Get
        Set
            ' Only the key setter compares before reporting. Reassigning the current NLI is a
            ' no-op: no change events fire and the key is never touched through the
            ' change-reporting path. Any real change, by contrast, goes through
            ' ReportPropertyChanging.
            If (Me._NLI <> value) Then
                ' Changing must come before the field write, and Changed after it, so the tracker
                ' can capture the old value and then the new one. Reversing or dropping either
                ' call leaves the context unaware of the edit, and SaveChanges would then skip it.
                Me.ReportPropertyChanging("NLI")
                ' For a plain Integer, SetValidValue has no null case to reject, so the value
                ' passes through unchanged. The property name is passed so any validation error
                ' can name the column.
                Me._NLI = StructuralObject.SetValidValue(value, "NLI")
                Me.ReportPropertyChanged("NLI")
            End If
        End Set
    End Property
    ''' <summary>
    ''' Holds the key. It defaults to 0 until the factory, a query or a setter assigns it.
    ''' </summary>
    Private _NLI As Integer
    
    ''' <summary>
    ''' This and the other string columns marked IsNullable:=true accept Nothing, which is what a
    ''' database NULL loads as. An empty string remains a distinct value from Nothing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Numero_Reserva() As String
        Get
            Return Me._Numero_Reserva
        End Get
        Set
            ' Unlike NLI, this setter has no equality guard. Assigning the value it already holds
            ' still raises both change notifications, so a tracked entity may be recorded as
            ' modified even though nothing differs.
            Me.ReportPropertyChanging("Numero_Reserva")
            ' Passing true as the second argument tells SetValidValue that Nothing is allowed.
            ' With false, assigning Nothing would throw instead, so this flag must stay in step
            ' with the IsNullable setting in the attribute.
            Me._Numero_Reserva = StructuralObject.SetValidValue(value, true, "Numero_Reserva")
            Me.ReportPropertyChanged("Numero_Reserva")
        End Set
    End Property
    ''' <summary>
    ''' Stays Nothing until a load or a setter fills it. Code reading it must handle Nothing before
    ''' calling string methods on it.
    ''' </summary>
    Private _Numero_Reserva As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Numero_Instalacion() As String
        Get
            Return Me._Numero_Instalacion
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Instalacion")
            ' Same pattern as the other nullable strings: report the change, store the value with
            ' Nothing allowed, then report that the change is done.
            Me._Numero_Instalacion = StructuralObject.SetValidValue(value, true, "Numero_Instalacion")
            Me.ReportPropertyChanged("Numero_Instalacion")
        End Set
    End Property
    Private _Numero_Instalacion As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Numero_Instalacion_Solicitadora() As String
        Get
            Return Me._Numero_Instalacion_Solicitadora
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Instalacion_Solicitadora")
            Me._Numero_Instalacion_Solicitadora = StructuralObject.SetValidValue(value, true, "Numero_Instalacion_Solicitadora")
            Me.ReportPropertyChanged("Numero_Instalacion_Solicitadora")
        End Set
    End Property
    ''' <summary>
    ''' Kept apart from _Numero_Instalacion as a separate column; nothing here links or validates
    ''' the two against each other.
    ''' </summary>
    Private _Numero_Instalacion_Solicitadora As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Numero_Trabajo() As String
        Get
            Return Me._Numero_Trabajo
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Trabajo")
            Me._Numero_Trabajo = StructuralObject.SetValidValue(value, true, "Numero_Trabajo")
            Me.ReportPropertyChanged("Numero_Trabajo")
        End Set
    End Property
    Private _Numero_Trabajo As String
    
    ''' <summary>
    ''' Nullable(Of Integer) keeps a database NULL distinct from 0. Callers must test HasValue, or
    ''' compare with Nothing, before reading Value, or reading a missing value throws.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Trabajo() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Trabajo
        End Get
        Set
            Me.ReportPropertyChanging("Trabajo")
            ' For nullable value types, SetValidValue takes no nullability flag; Nothing is stored
            ' as is.
            Me._Trabajo = StructuralObject.SetValidValue(value, "Trabajo")
            Me.ReportPropertyChanged("Trabajo")
        End Set
    End Property
    Private _Trabajo As Global.System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NRL() As String
        Get
            Return Me._NRL
        End Get
        Set
            Me.ReportPropertyChanging("NRL")
            Me._NRL = StructuralObject.SetValidValue(value, true, "NRL")
            Me.ReportPropertyChanged("NRL")
        End Set
    End Property
    Private _NRL As String
    
    ''' <summary>
    ''' Another optional integer column. Like Trabajo, its absence is Nothing rather than 0, so sums
    ''' or comparisons must decide how to treat the missing case.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Documento() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Documento
        End Get
        Set
            Me.ReportPropertyChanging("Documento")
            Me._Documento = StructuralObject.SetValidValue(value, "Documento")
            Me.ReportPropertyChanged("Documento")
        End Set
    End Property
    Private _Documento As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Nullable(Of Date) lets a reservation exist with no date recorded. Comparing two such values
    ''' in VB yields Nothing when either side is missing, so If tests on the comparison treat that
    ''' case as False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha_Reserva() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha_Reserva
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Reserva")
            ' Dates are stored exactly as given. Any time-zone or time-of-day handling belongs to
            ' the caller.
            Me._Fecha_Reserva = StructuralObject.SetValidValue(value, "Fecha_Reserva")
            Me.ReportPropertyChanged("Fecha_Reserva")
        End Set
    End Property
    Private _Fecha_Reserva As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' A code column kept apart from the descriptive Tipo_Documento below. The setters do not check
    ''' that the two agree, so callers that change one must update the other themselves.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Codigo_Tipo_Documento() As String
        Get
            Return Me._Codigo_Tipo_Documento
        End Get
        Set
            Me.ReportPropertyChanging("Codigo_Tipo_Documento")
            Me._Codigo_Tipo_Documento = StructuralObject.SetValidValue(value, true, "Codigo_Tipo_Documento")
            Me.ReportPropertyChanged("Codigo_Tipo_Documento")
        End Set
    End Property
    Private _Codigo_Tipo_Documento As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Tipo_Documento() As String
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Clase_Trabajo() As String
        Get
            Return Me._Clase_Trabajo
        End Get
        Set
            Me.ReportPropertyChanging("Clase_Trabajo")
            Me._Clase_Trabajo = StructuralObject.SetValidValue(value, true, "Clase_Trabajo")
            Me.ReportPropertyChanged("Clase_Trabajo")
        End Set
    End Property
    Private _Clase_Trabajo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Descripcion_Fases() As String
        Get
            Return Me._Descripcion_Fases
        End Get
        Set
            Me.ReportPropertyChanging("Descripcion_Fases")
            Me._Descripcion_Fases = StructuralObject.SetValidValue(value, true, "Descripcion_Fases")
            Me.ReportPropertyChanged("Descripcion_Fases")
        End Set
    End Property
    Private _Descripcion_Fases As String
    
    ''' <summary>
    ''' Stored as text rather than a number, so leading zeros survive a round trip. For example, a
    ''' value like "01234" stays "01234" instead of becoming 1234.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Codigo_Postal() As String
        Get
            Return Me._Codigo_Postal
        End Get
        Set
            Me.ReportPropertyChanging("Codigo_Postal")
            Me._Codigo_Postal = StructuralObject.SetValidValue(value, true, "Codigo_Postal")
            Me.ReportPropertyChanged("Codigo_Postal")
        End Set
    End Property
    Private _Codigo_Postal As String
    
    ''' <summary>
    ''' Provincia, Poblacion, Tipo_Domicilio and Domicilio are independent nullable strings. None is
    ''' derived from Codigo_Postal or checked against it.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Provincia() As String
        Get
            Return Me._Provincia
        End Get
        Set
            Me.ReportPropertyChanging("Provincia")
            Me._Provincia = StructuralObject.SetValidValue(value, true, "Provincia")
            Me.ReportPropertyChanged("Provincia")
        End Set
    End Property
    Private _Provincia As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Poblacion() As String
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Tipo_Domicilio() As String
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Domicilio() As String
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
    
    ''' <summary>
    ''' An optional integer counter or identifier. Its absence is Nothing, distinct from 0, so
    ''' callers must not assume a default.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Ultimo_Envio() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Ultimo_Envio
        End Get
        Set
            Me.ReportPropertyChanging("Ultimo_Envio")
            Me._Ultimo_Envio = StructuralObject.SetValidValue(value, "Ultimo_Envio")
            Me.ReportPropertyChanged("Ultimo_Envio")
        End Set
    End Property
    Private _Ultimo_Envio As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' This and the following Fecha_ columns are optional timestamps with identical setters. Each
    ''' one is reported and tracked on its own, so saving sends only those the context saw change.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha_Ultima_Recepcion() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha_Ultima_Recepcion
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Ultima_Recepcion")
            Me._Fecha_Ultima_Recepcion = StructuralObject.SetValidValue(value, "Fecha_Ultima_Recepcion")
            Me.ReportPropertyChanged("Fecha_Ultima_Recepcion")
        End Set
    End Property
    Private _Fecha_Ultima_Recepcion As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Numero_Expediente_Documento() As String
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
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha_Ultima_Comprobacion() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha_Ultima_Comprobacion
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Ultima_Comprobacion")
            Me._Fecha_Ultima_Comprobacion = StructuralObject.SetValidValue(value, "Fecha_Ultima_Comprobacion")
            Me.ReportPropertyChanged("Fecha_Ultima_Comprobacion")
        End Set
    End Property
    Private _Fecha_Ultima_Comprobacion As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' An optional cancellation date stored like the other dates. The entity does not use it to
    ''' block edits to any other property.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha_Anulacion() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha_Anulacion
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Anulacion")
            Me._Fecha_Anulacion = StructuralObject.SetValidValue(value, "Fecha_Anulacion")
            Me.ReportPropertyChanged("Fecha_Anulacion")
        End Set
    End Property
    Private _Fecha_Anulacion As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha_Fallo_Pago() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha_Fallo_Pago
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Fallo_Pago")
            Me._Fecha_Fallo_Pago = StructuralObject.SetValidValue(value, "Fecha_Fallo_Pago")
            Me.ReportPropertyChanged("Fecha_Fallo_Pago")
        End Set
    End Property
    Private _Fecha_Fallo_Pago As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' A free-text reference column. It is not linked by code to Pago_Anticipado_1 or
    ''' Pago_Anticipado_2.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Referencia_Pago_Anticipado() As String
        Get
            Return Me._Referencia_Pago_Anticipado
        End Get
        Set
            Me.ReportPropertyChanging("Referencia_Pago_Anticipado")
            Me._Referencia_Pago_Anticipado = StructuralObject.SetValidValue(value, true, "Referencia_Pago_Anticipado")
            Me.ReportPropertyChanged("Referencia_Pago_Anticipado")
        End Set
    End Property
    Private _Referencia_Pago_Anticipado As String
    
    ''' <summary>
    ''' Nullable(Of Double) keeps an unset amount apart from 0.0. Double arithmetic is binary
    ''' floating point, so 0.1 + 0.2 does not equal 0.3 exactly, and callers comparing or summing
    ''' amounts must allow for that rounding.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Pago_Anticipado_1() As Global.System.Nullable(Of Double)
        Get
            Return Me._Pago_Anticipado_1
        End Get
        Set
            Me.ReportPropertyChanging("Pago_Anticipado_1")
            Me._Pago_Anticipado_1 = StructuralObject.SetValidValue(value, "Pago_Anticipado_1")
            Me.ReportPropertyChanged("Pago_Anticipado_1")
        End Set
    End Property
    Private _Pago_Anticipado_1 As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' The second slot of the _1/_2 pairs that follow. Nothing here requires slot 2 to be empty
    ''' when slot 1 is, or the reverse.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Pago_Anticipado_2() As Global.System.Nullable(Of Double)
        Get
            Return Me._Pago_Anticipado_2
        End Get
        Set
            Me.ReportPropertyChanging("Pago_Anticipado_2")
            Me._Pago_Anticipado_2 = StructuralObject.SetValidValue(value, "Pago_Anticipado_2")
            Me.ReportPropertyChanged("Pago_Anticipado_2")
        End Set
    End Property
    Private _Pago_Anticipado_2 As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' Pairs by suffix with Pago_Anticipado_1, but only by name. Setting either one does not touch
    ''' the other.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha_Pago_Anticipado_1() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha_Pago_Anticipado_1
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Pago_Anticipado_1")
            Me._Fecha_Pago_Anticipado_1 = StructuralObject.SetValidValue(value, "Fecha_Pago_Anticipado_1")
            Me.ReportPropertyChanged("Fecha_Pago_Anticipado_1")
        End Set
    End Property
    Private _Fecha_Pago_Anticipado_1 As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha_Pago_Anticipado_2() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha_Pago_Anticipado_2
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Pago_Anticipado_2")
            Me._Fecha_Pago_Anticipado_2 = StructuralObject.SetValidValue(value, "Fecha_Pago_Anticipado_2")
            Me.ReportPropertyChanged("Fecha_Pago_Anticipado_2")
        End Set
    End Property
    Private _Fecha_Pago_Anticipado_2 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' The _1 and _2 communication dates follow the same independent pairing as the payment columns
    ''' above.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha_Comunicacion_HP_1() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha_Comunicacion_HP_1
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Comunicacion_HP_1")
            Me._Fecha_Comunicacion_HP_1 = StructuralObject.SetValidValue(value, "Fecha_Comunicacion_HP_1")
            Me.ReportPropertyChanged("Fecha_Comunicacion_HP_1")
        End Set
    End Property
    Private _Fecha_Comunicacion_HP_1 As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha_Comunicacion_HP_2() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha_Comunicacion_HP_2
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Comunicacion_HP_2")
            Me._Fecha_Comunicacion_HP_2 = StructuralObject.SetValidValue(value, "Fecha_Comunicacion_HP_2")
            Me.ReportPropertyChanged("Fecha_Comunicacion_HP_2")
        End Set
    End Property
    Private _Fecha_Comunicacion_HP_2 As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' The NIF, Razon_Social, Tipo, Clave and CIFC columns each come in _1 and _2 forms. All are
    ''' optional strings with the same setter shape, so a payer can be partially recorded.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NIF_Pago_1() As String
        Get
            Return Me._NIF_Pago_1
        End Get
        Set
            Me.ReportPropertyChanging("NIF_Pago_1")
            Me._NIF_Pago_1 = StructuralObject.SetValidValue(value, true, "NIF_Pago_1")
            Me.ReportPropertyChanged("NIF_Pago_1")
        End Set
    End Property
    Private _NIF_Pago_1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NIF_Pago_2() As String
        Get
            Return Me._NIF_Pago_2
        End Get
        Set
            Me.ReportPropertyChanging("NIF_Pago_2")
            Me._NIF_Pago_2 = StructuralObject.SetValidValue(value, true, "NIF_Pago_2")
            Me.ReportPropertyChanged("NIF_Pago_2")
        End Set
    End Property
    Private _NIF_Pago_2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Razon_Social_Pago_1() As String
        Get
            Return Me._Razon_Social_Pago_1
        End Get
        Set
            Me.ReportPropertyChanging("Razon_Social_Pago_1")
            Me._Razon_Social_Pago_1 = StructuralObject.SetValidValue(value, true, "Razon_Social_Pago_1")
            Me.ReportPropertyChanged("Razon_Social_Pago_1")
        End Set
    End Property
    Private _Razon_Social_Pago_1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Razon_Social_Pago_2() As String
        Get
            Return Me._Razon_Social_Pago_2
        End Get
        Set
            Me.ReportPropertyChanging("Razon_Social_Pago_2")
            Me._Razon_Social_Pago_2 = StructuralObject.SetValidValue(value, true, "Razon_Social_Pago_2")
            Me.ReportPropertyChanged("Razon_Social_Pago_2")
        End Set
    End Property
    Private _Razon_Social_Pago_2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Tipo_Pago_1() As String
        Get
            Return Me._Tipo_Pago_1
        End Get
        Set
            Me.ReportPropertyChanging("Tipo_Pago_1")
            ' Stored as raw text with Nothing allowed. Whatever set of values the program uses is
            ' not checked in this setter.
            Me._Tipo_Pago_1 = StructuralObject.SetValidValue(value, true, "Tipo_Pago_1")
            Me.ReportPropertyChanged("Tipo_Pago_1")
        End Set
    End Property
    Private _Tipo_Pago_1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Tipo_Pago_2() As String
        Get
            Return Me._Tipo_Pago_2
        End Get
        Set
            Me.ReportPropertyChanging("Tipo_Pago_2")
            Me._Tipo_Pago_2 = StructuralObject.SetValidValue(value, true, "Tipo_Pago_2")
            Me.ReportPropertyChanged("Tipo_Pago_2")
        End Set
    End Property
    Private _Tipo_Pago_2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Clave_Pago_1() As String
        Get
            Return Me._Clave_Pago_1
        End Get
        Set
            Me.ReportPropertyChanging("Clave_Pago_1")
            ' Same three-step write as every other nullable string. Skipping the reporting calls
            ' by writing _Clave_Pago_1 directly would leave the context unaware of the change.
            Me._Clave_Pago_1 = StructuralObject.SetValidValue(value, true, "Clave_Pago_1")
            Me.ReportPropertyChanged("Clave_Pago_1")
        End Set
    End Property
    Private _Clave_Pago_1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Clave_Pago_2() As String
        Get
            Return Me._Clave_Pago_2
        End Get
        Set
            Me.ReportPropertyChanging("Clave_Pago_2")
            Me._Clave_Pago_2 = StructuralObject.SetValidValue(value, true, "Clave_Pago_2")
            Me.ReportPropertyChanged("Clave_Pago_2")
        End Set
    End Property
    Private _Clave_Pago_2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CIFC_Pago_1() As String
        Get
            Return Me._CIFC_Pago_1
        End Get
        Set
            Me.ReportPropertyChanging("CIFC_Pago_1")
            Me._CIFC_Pago_1 = StructuralObject.SetValidValue(value, true, "CIFC_Pago_1")
            Me.ReportPropertyChanged("CIFC_Pago_1")
        End Set
    End Property
    Private _CIFC_Pago_1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CIFC_Pago_2() As String
        Get
            Return Me._CIFC_Pago_2
        End Get
        Set
            Me.ReportPropertyChanging("CIFC_Pago_2")
            Me._CIFC_Pago_2 = StructuralObject.SetValidValue(value, true, "CIFC_Pago_2")
            Me.ReportPropertyChanged("CIFC_Pago_2")
        End Set
    End Property
    Private _CIFC_Pago_2 As String
    
    ''' <summary>
    ''' An optional date kept separately from the electronic-communication dates above. No code here
    ''' relates the two.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Fecha_Comunicacion_Reserva_Papel() As Global.System.Nullable(Of Date)
        Get
            Return Me._Fecha_Comunicacion_Reserva_Papel
        End Get
        Set
            Me.ReportPropertyChanging("Fecha_Comunicacion_Reserva_Papel")
            Me._Fecha_Comunicacion_Reserva_Papel = StructuralObject.SetValidValue(value, "Fecha_Comunicacion_Reserva_Papel")
            Me.ReportPropertyChanged("Fecha_Comunicacion_Reserva_Papel")
        End Set
    End Property
    Private _Fecha_Comunicacion_Reserva_Papel As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' Two separately stored amounts, one with the Cliente suffix and one with the Servidor suffix.
    ''' The entity never computes one from the other or compares them; both remain Nothing until
    ''' assigned.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Importe_Gastos_Calculado_Cliente() As Global.System.Nullable(Of Double)
        Get
            Return Me._Importe_Gastos_Calculado_Cliente
        End Get
        Set
            Me.ReportPropertyChanging("Importe_Gastos_Calculado_Cliente")
            Me._Importe_Gastos_Calculado_Cliente = StructuralObject.SetValidValue(value, "Importe_Gastos_Calculado_Cliente")
            Me.ReportPropertyChanged("Importe_Gastos_Calculado_Cliente")
        End Set
    End Property
    Private _Importe_Gastos_Calculado_Cliente As Global.System.Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Importe_Gastos_Calculado_Servidor() As Global.System.Nullable(Of Double)
        Get
            Return Me._Importe_Gastos_Calculado_Servidor
        End Get
        Set
            Me.ReportPropertyChanging("Importe_Gastos_Calculado_Servidor")
            Me._Importe_Gastos_Calculado_Servidor = StructuralObject.SetValidValue(value, "Importe_Gastos_Calculado_Servidor")
            Me.ReportPropertyChanged("Importe_Gastos_Calculado_Servidor")
        End Set
    End Property
    Private _Importe_Gastos_Calculado_Servidor As Global.System.Nullable(Of Double)
    
    ''' <summary>
    ''' An optional integer. A stored 0 and a missing value stay distinct, so a count check must
    ''' handle Nothing before comparing.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Numero_Paginas() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Numero_Paginas
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Paginas")
            Me._Numero_Paginas = StructuralObject.SetValidValue(value, "Numero_Paginas")
            Me.ReportPropertyChanged("Numero_Paginas")
        End Set
    End Property
    Private _Numero_Paginas As Global.System.Nullable(Of Integer)
    
    ''' <summary>
    ''' Held as an ordinary nullable string column, read and written exactly like the other text
    ''' members.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Password_Descarga() As String
        Get
            Return Me._Password_Descarga
        End Get
        Set
            Me.ReportPropertyChanging("Password_Descarga")
            Me._Password_Descarga = StructuralObject.SetValidValue(value, true, "Password_Descarga")
            Me.ReportPropertyChanged("Password_Descarga")
        End Set
    End Property
    Private _Password_Descarga As String
    
    ''' <summary>
    ''' IsNullable:=false and the plain Boolean type make this one of the required columns, which is
    ''' why the factory takes it. An uninitialised instance holds False.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property UltimoEnvioComunicadoAHP() As Boolean
        Get
            Return Me._UltimoEnvioComunicadoAHP
        End Get
        Set
            Me.ReportPropertyChanging("UltimoEnvioComunicadoAHP")
            ' A Boolean has no null case, so SetValidValue only passes the value through. The call
            ' keeps the setter shape identical to the rest of the class.
            Me._UltimoEnvioComunicadoAHP = StructuralObject.SetValidValue(value, "UltimoEnvioComunicadoAHP")
            Me.ReportPropertyChanged("UltimoEnvioComunicadoAHP")
        End Set
    End Property
    Private _UltimoEnvioComunicadoAHP As Boolean
    
    ''' <summary>
    ''' The third required column. It defaults to False when an instance is built with New instead
    ''' of the factory.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property VisadoUrgente() As Boolean
        Get
            Return Me._VisadoUrgente
        End Get
        Set
            Me.ReportPropertyChanging("VisadoUrgente")
            Me._VisadoUrgente = StructuralObject.SetValidValue(value, "VisadoUrgente")
            Me.ReportPropertyChanged("VisadoUrgente")
        End Set
    End Property
    Private _VisadoUrgente As Boolean
    
    ''' <summary>
    ''' An optional date stored separately from the UltimoEnvioComunicadoAHP flag. Nothing here sets
    ''' one when the other changes, so callers must keep the flag and the date consistent.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaUltimoEnvioComunicadoAHP() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaUltimoEnvioComunicadoAHP
        End Get
        Set
            Me.ReportPropertyChanging("FechaUltimoEnvioComunicadoAHP")
            Me._FechaUltimoEnvioComunicadoAHP = StructuralObject.SetValidValue(value, "FechaUltimoEnvioComunicadoAHP")
            Me.ReportPropertyChanged("FechaUltimoEnvioComunicadoAHP")
        End Set
    End Property
    Private _FechaUltimoEnvioComunicadoAHP As Global.System.Nullable(Of Date)
    
    ''' <summary>
    ''' A nullable free-text column with no length or format checks in this setter.
    ''' </summary>
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RespuestaUltimoEnvioComunicado() As String
        Get
            Return Me._RespuestaUltimoEnvioComunicado
        End Get
        Set
            Me.ReportPropertyChanging("RespuestaUltimoEnvioComunicado")
            ' The last column follows the same report, store, report order. A column added to the
            ' model later would need its own property, backing field and matching attributes in
            ' this shape to be mapped and tracked.
            Me._RespuestaUltimoEnvioComunicado = StructuralObject.SetValidValue(value, true, "RespuestaUltimoEnvioComunicado")
            Me.ReportPropertyChanged("RespuestaUltimoEnvioComunicado")
        End Set
    End Property
    Private _RespuestaUltimoEnvioComunicado As String
    
End Class
