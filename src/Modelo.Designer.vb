Option Strict On
Option Explicit On

Imports System
Imports System.Data.Entity.Core.Objects
Imports System.Data.Entity.Core.Objects.DataClasses
Imports System.Xml.Serialization
Imports System.Runtime.Serialization


<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="emails_obsoleto")>  _
<Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class emails_obsoleto
    Inherits EntityObject
    
    '''<summary>
    '''Create a new emails_obsoleto object.
    '''</summary>
    '''<param name="idemail">Initial value of the idemail property.</param>
    Public Shared Function Createemails_obsoleto(ByVal idemail As Integer) As emails_obsoleto
        Dim emails_obsoleto As New emails_obsoleto()
        emails_obsoleto.idemail = idemail
        Return emails_obsoleto
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idemail() As Integer
        Get
            Return Me._idemail
        End Get
        Set
            If (Me._idemail <> Value) Then
                Me.ReportPropertyChanging("idemail")
                Me._idemail = StructuralObject.SetValidValue(Value, "idemail")
                Me.ReportPropertyChanged("idemail")
            End If
        End Set
    End Property
    Private _idemail As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ServidorSMT() As String
        Get
            Return Me._ServidorSMT
        End Get
        Set
            Me.ReportPropertyChanging("ServidorSMT")
            Me._ServidorSMT = StructuralObject.SetValidValue(Value, true, "ServidorSMT")
            Me.ReportPropertyChanged("ServidorSMT")
        End Set
    End Property
    Private _ServidorSMT As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Remitente() As String
        Get
            Return Me._Remitente
        End Get
        Set
            Me.ReportPropertyChanging("Remitente")
            Me._Remitente = StructuralObject.SetValidValue(Value, true, "Remitente")
            Me.ReportPropertyChanged("Remitente")
        End Set
    End Property
    Private _Remitente As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Destinatario() As String
        Get
            Return Me._Destinatario
        End Get
        Set
            Me.ReportPropertyChanging("Destinatario")
            Me._Destinatario = StructuralObject.SetValidValue(Value, true, "Destinatario")
            Me.ReportPropertyChanged("Destinatario")
        End Set
    End Property
    Private _Destinatario As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Copia() As String
        Get
            Return Me._Copia
        End Get
        Set
            Me.ReportPropertyChanging("Copia")
            Me._Copia = StructuralObject.SetValidValue(Value, true, "Copia")
            Me.ReportPropertyChanged("Copia")
        End Set
    End Property
    Private _Copia As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CopiaOculta() As String
        Get
            Return Me._CopiaOculta
        End Get
        Set
            Me.ReportPropertyChanging("CopiaOculta")
            Me._CopiaOculta = StructuralObject.SetValidValue(Value, true, "CopiaOculta")
            Me.ReportPropertyChanged("CopiaOculta")
        End Set
    End Property
    Private _CopiaOculta As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Asunto() As String
        Get
            Return Me._Asunto
        End Get
        Set
            Me.ReportPropertyChanging("Asunto")
            Me._Asunto = StructuralObject.SetValidValue(Value, true, "Asunto")
            Me.ReportPropertyChanged("Asunto")
        End Set
    End Property
    Private _Asunto As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Cuerpo() As String
        Get
            Return Me._Cuerpo
        End Get
        Set
            Me.ReportPropertyChanging("Cuerpo")
            Me._Cuerpo = StructuralObject.SetValidValue(Value, true, "Cuerpo")
            Me.ReportPropertyChanged("Cuerpo")
        End Set
    End Property
    Private _Cuerpo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property RutaFicheroAdjunto() As String
        Get
            Return Me._RutaFicheroAdjunto
        End Get
        Set
            Me.ReportPropertyChanging("RutaFicheroAdjunto")
            Me._RutaFicheroAdjunto = StructuralObject.SetValidValue(Value, true, "RutaFicheroAdjunto")
            Me.ReportPropertyChanged("RutaFicheroAdjunto")
        End Set
    End Property
    Private _RutaFicheroAdjunto As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property CuentaCorreo() As String
        Get
            Return Me._CuentaCorreo
        End Get
        Set
            Me.ReportPropertyChanging("CuentaCorreo")
            Me._CuentaCorreo = StructuralObject.SetValidValue(Value, true, "CuentaCorreo")
            Me.ReportPropertyChanged("CuentaCorreo")
        End Set
    End Property
    Private _CuentaCorreo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Puerto() As Global.System.Nullable(Of Integer)
        Get
            Return Me._Puerto
        End Get
        Set
            Me.ReportPropertyChanging("Puerto")
            Me._Puerto = StructuralObject.SetValidValue(Value, "Puerto")
            Me.ReportPropertyChanged("Puerto")
        End Set
    End Property
    Private _Puerto As Global.System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property SSL() As Global.System.Nullable(Of Boolean)
        Get
            Return Me._SSL
        End Get
        Set
            Me.ReportPropertyChanging("SSL")
            Me._SSL = StructuralObject.SetValidValue(Value, "SSL")
            Me.ReportPropertyChanged("SSL")
        End Set
    End Property
    Private _SSL As Global.System.Nullable(Of Boolean)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaCreacion() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaCreacion
        End Get
        Set
            Me.ReportPropertyChanging("FechaCreacion")
            Me._FechaCreacion = StructuralObject.SetValidValue(Value, "FechaCreacion")
            Me.ReportPropertyChanged("FechaCreacion")
        End Set
    End Property
    Private _FechaCreacion As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaEnvio() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaEnvio
        End Get
        Set
            Me.ReportPropertyChanging("FechaEnvio")
            Me._FechaEnvio = StructuralObject.SetValidValue(Value, "FechaEnvio")
            Me.ReportPropertyChanged("FechaEnvio")
        End Set
    End Property
    Private _FechaEnvio As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaUltimoIntento() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaUltimoIntento
        End Get
        Set
            Me.ReportPropertyChanging("FechaUltimoIntento")
            Me._FechaUltimoIntento = StructuralObject.SetValidValue(Value, "FechaUltimoIntento")
            Me.ReportPropertyChanged("FechaUltimoIntento")
        End Set
    End Property
    Private _FechaUltimoIntento As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaAnulacion() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaAnulacion
        End Get
        Set
            Me.ReportPropertyChanging("FechaAnulacion")
            Me._FechaAnulacion = StructuralObject.SetValidValue(Value, "FechaAnulacion")
            Me.ReportPropertyChanged("FechaAnulacion")
        End Set
    End Property
    Private _FechaAnulacion As Global.System.Nullable(Of Date)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FechaAvisoError() As Global.System.Nullable(Of Date)
        Get
            Return Me._FechaAvisoError
        End Get
        Set
            Me.ReportPropertyChanging("FechaAvisoError")
            Me._FechaAvisoError = StructuralObject.SetValidValue(Value, "FechaAvisoError")
            Me.ReportPropertyChanged("FechaAvisoError")
        End Set
    End Property
    Private _FechaAvisoError As Global.System.Nullable(Of Date)
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("servidorveModel", "ficherosadjuntosemails_emails", "ficherosadjuntosemails_obsoleto")>  _
    Public Property ficherosadjuntosemails_obsoleto() As EntityCollection(Of ficherosadjuntosemails_obsoleto)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ficherosadjuntosemails_obsoleto)("servidorveModel.ficherosadjuntosemails_emails", "ficherosadjuntosemails_obsoleto")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ficherosadjuntosemails_obsoleto)("servidorveModel.ficherosadjuntosemails_emails", "ficherosadjuntosemails_obsoleto", value)
            End If
        End Set
    End Property
    
End Class

<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="entidades")>  _
<Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class entidades
    Inherits EntityObject
    
    '''<summary>
    '''Create a new entidades object.
    '''</summary>
    '''<param name="codigo">Initial value of the Codigo property.</param>
    Public Shared Function Createentidades(ByVal codigo As String) As entidades
        Dim entidades As New entidades()
        entidades.Codigo = codigo
        Return entidades
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property Codigo() As String
        Get
            Return Me._Codigo
        End Get
        Set
            If (Me._Codigo <> Value) Then
                Me.ReportPropertyChanging("Codigo")
                Me._Codigo = StructuralObject.SetValidValue(Value, false, "Codigo")
                Me.ReportPropertyChanged("Codigo")
            End If
        End Set
    End Property
    Private _Codigo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Tipo() As String
        Get
            Return Me._Tipo
        End Get
        Set
            Me.ReportPropertyChanging("Tipo")
            Me._Tipo = StructuralObject.SetValidValue(Value, true, "Tipo")
            Me.ReportPropertyChanged("Tipo")
        End Set
    End Property
    Private _Tipo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Numero_Colegiado() As String
        Get
            Return Me._Numero_Colegiado
        End Get
        Set
            Me.ReportPropertyChanging("Numero_Colegiado")
            Me._Numero_Colegiado = StructuralObject.SetValidValue(Value, true, "Numero_Colegiado")
            Me.ReportPropertyChanged("Numero_Colegiado")
        End Set
    End Property
    Private _Numero_Colegiado As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property NIF() As String
        Get
            Return Me._NIF
        End Get
        Set
            Me.ReportPropertyChanging("NIF")
            Me._NIF = StructuralObject.SetValidValue(Value, true, "NIF")
            Me.ReportPropertyChanged("NIF")
        End Set
    End Property
    Private _NIF As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Apellidos() As String
        Get
            Return Me._Apellidos
        End Get
        Set
            Me.ReportPropertyChanging("Apellidos")
            Me._Apellidos = StructuralObject.SetValidValue(Value, true, "Apellidos")
            Me.ReportPropertyChanged("Apellidos")
        End Set
    End Property
    Private _Apellidos As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Nombre() As String
        Get
            Return Me._Nombre
        End Get
        Set
            Me.ReportPropertyChanging("Nombre")
            Me._Nombre = StructuralObject.SetValidValue(Value, true, "Nombre")
            Me.ReportPropertyChanged("Nombre")
        End Set
    End Property
    Private _Nombre As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Observaciones() As String
        Get
            Return Me._Observaciones
        End Get
        Set
            Me.ReportPropertyChanging("Observaciones")
            Me._Observaciones = StructuralObject.SetValidValue(Value, true, "Observaciones")
            Me.ReportPropertyChanged("Observaciones")
        End Set
    End Property
    Private _Observaciones As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Ult_Fec_Cert_Presencial() As Global.System.Nullable(Of Date)
        Get
            Return Me._Ult_Fec_Cert_Presencial
        End Get
        Set
            Me.ReportPropertyChanging("Ult_Fec_Cert_Presencial")
            Me._Ult_Fec_Cert_Presencial = StructuralObject.SetValidValue(Value, "Ult_Fec_Cert_Presencial")
            Me.ReportPropertyChanged("Ult_Fec_Cert_Presencial")
        End Set
    End Property
    Private _Ult_Fec_Cert_Presencial As Global.System.Nullable(Of Date)
    
End Class

<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="entidadesreconocidas_obsoleto")>  _
<Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class entidadesreconocidas_obsoleto
    Inherits EntityObject
    
    '''<summary>
    '''Create a new entidadesreconocidas_obsoleto object.
    '''</summary>
    '''<param name="cIF">Initial value of the CIF property.</param>
    Public Shared Function Createentidadesreconocidas_obsoleto(ByVal cIF As String) As entidadesreconocidas_obsoleto
        Dim entidadesreconocidas_obsoleto As New entidadesreconocidas_obsoleto()
        entidadesreconocidas_obsoleto.CIF = cIF
        Return entidadesreconocidas_obsoleto
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property CIF() As String
        Get
            Return Me._CIF
        End Get
        Set
            If (Me._CIF <> Value) Then
                Me.ReportPropertyChanging("CIF")
                Me._CIF = StructuralObject.SetValidValue(Value, false, "CIF")
                Me.ReportPropertyChanged("CIF")
            End If
        End Set
    End Property
    Private _CIF As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Razon_Social() As String
        Get
            Return Me._Razon_Social
        End Get
        Set
            Me.ReportPropertyChanging("Razon_Social")
            Me._Razon_Social = StructuralObject.SetValidValue(Value, true, "Razon_Social")
            Me.ReportPropertyChanged("Razon_Social")
        End Set
    End Property
    Private _Razon_Social As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Domicilio() As String
        Get
            Return Me._Domicilio
        End Get
        Set
            Me.ReportPropertyChanging("Domicilio")
            Me._Domicilio = StructuralObject.SetValidValue(Value, true, "Domicilio")
            Me.ReportPropertyChanged("Domicilio")
        End Set
    End Property
    Private _Domicilio As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Codigo_Postal() As String
        Get
            Return Me._Codigo_Postal
        End Get
        Set
            Me.ReportPropertyChanging("Codigo_Postal")
            Me._Codigo_Postal = StructuralObject.SetValidValue(Value, true, "Codigo_Postal")
            Me.ReportPropertyChanged("Codigo_Postal")
        End Set
    End Property
    Private _Codigo_Postal As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Provincia() As String
        Get
            Return Me._Provincia
        End Get
        Set
            Me.ReportPropertyChanging("Provincia")
            Me._Provincia = StructuralObject.SetValidValue(Value, true, "Provincia")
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
            Me._Poblacion = StructuralObject.SetValidValue(Value, true, "Poblacion")
            Me.ReportPropertyChanged("Poblacion")
        End Set
    End Property
    Private _Poblacion As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Telefono1() As String
        Get
            Return Me._Telefono1
        End Get
        Set
            Me.ReportPropertyChanging("Telefono1")
            Me._Telefono1 = StructuralObject.SetValidValue(Value, true, "Telefono1")
            Me.ReportPropertyChanged("Telefono1")
        End Set
    End Property
    Private _Telefono1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Telefono2() As String
        Get
            Return Me._Telefono2
        End Get
        Set
            Me.ReportPropertyChanging("Telefono2")
            Me._Telefono2 = StructuralObject.SetValidValue(Value, true, "Telefono2")
            Me.ReportPropertyChanged("Telefono2")
        End Set
    End Property
    Private _Telefono2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property FAX() As String
        Get
            Return Me._FAX
        End Get
        Set
            Me.ReportPropertyChanging("FAX")
            Me._FAX = StructuralObject.SetValidValue(Value, true, "FAX")
            Me.ReportPropertyChanged("FAX")
        End Set
    End Property
    Private _FAX As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Email() As String
        Get
            Return Me._Email
        End Get
        Set
            Me.ReportPropertyChanging("Email")
            Me._Email = StructuralObject.SetValidValue(Value, true, "Email")
            Me.ReportPropertyChanged("Email")
        End Set
    End Property
    Private _Email As String
    
End Class

<EdmEntityTypeAttribute(NamespaceName:="servidorveModel", Name:="enumeraciones")>  _
<Serializable(),  _
 DataContractAttribute(IsReference:=true)>  _
Public Class enumeraciones
    Inherits EntityObject
    
    '''<summary>
    '''Create a new enumeraciones object.
    '''</summary>
    '''<param name="idenumeracion">Initial value of the idenumeracion property.</param>
    '''<param name="descripcion">Initial value of the descripcion property.</param>
    '''<param name="oculto">Initial value of the oculto property.</param>
    Public Shared Function Createenumeraciones(ByVal idenumeracion As Integer, ByVal descripcion As String, ByVal oculto As Boolean) As enumeraciones
        Dim enumeraciones As New enumeraciones()
        enumeraciones.idenumeracion = idenumeracion
        enumeraciones.descripcion = descripcion
        enumeraciones.oculto = oculto
        Return enumeraciones
    End Function
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=true, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property idenumeracion() As Integer
        Get
            Return Me._idenumeracion
        End Get
        Set
            If (Me._idenumeracion <> Value) Then
                Me.ReportPropertyChanging("idenumeracion")
                Me._idenumeracion = StructuralObject.SetValidValue(Value, "idenumeracion")
                Me.ReportPropertyChanged("idenumeracion")
            End If
        End Set
    End Property
    Private _idenumeracion As Integer
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property grupo() As String
        Get
            Return Me._grupo
        End Get
        Set
            Me.ReportPropertyChanging("grupo")
            Me._grupo = StructuralObject.SetValidValue(Value, true, "grupo")
            Me.ReportPropertyChanged("grupo")
        End Set
    End Property
    Private _grupo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property Codigo() As String
        Get
            Return Me._Codigo
        End Get
        Set
            Me.ReportPropertyChanging("Codigo")
            Me._Codigo = StructuralObject.SetValidValue(Value, true, "Codigo")
            Me.ReportPropertyChanged("Codigo")
        End Set
    End Property
    Private _Codigo As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property descripcion() As String
        Get
            Return Me._descripcion
        End Get
        Set
            Me.ReportPropertyChanging("descripcion")
            Me._descripcion = StructuralObject.SetValidValue(Value, false, "descripcion")
            Me.ReportPropertyChanged("descripcion")
        End Set
    End Property
    Private _descripcion As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorAlfabetico1() As String
        Get
            Return Me._ValorAlfabetico1
        End Get
        Set
            Me.ReportPropertyChanging("ValorAlfabetico1")
            Me._ValorAlfabetico1 = StructuralObject.SetValidValue(Value, true, "ValorAlfabetico1")
            Me.ReportPropertyChanged("ValorAlfabetico1")
        End Set
    End Property
    Private _ValorAlfabetico1 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorAlfabetico2() As String
        Get
            Return Me._ValorAlfabetico2
        End Get
        Set
            Me.ReportPropertyChanging("ValorAlfabetico2")
            Me._ValorAlfabetico2 = StructuralObject.SetValidValue(Value, true, "ValorAlfabetico2")
            Me.ReportPropertyChanged("ValorAlfabetico2")
        End Set
    End Property
    Private _ValorAlfabetico2 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorNumerico1() As Global.System.Nullable(Of Double)
        Get
            Return Me._ValorNumerico1
        End Get
        Set
            Me.ReportPropertyChanging("ValorNumerico1")
            Me._ValorNumerico1 = StructuralObject.SetValidValue(Value, "ValorNumerico1")
            Me.ReportPropertyChanged("ValorNumerico1")
        End Set
    End Property
    Private _ValorNumerico1 As Global.System.Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorNumerico2() As Global.System.Nullable(Of Double)
        Get
            Return Me._ValorNumerico2
        End Get
        Set
            Me.ReportPropertyChanging("ValorNumerico2")
            Me._ValorNumerico2 = StructuralObject.SetValidValue(Value, "ValorNumerico2")
            Me.ReportPropertyChanged("ValorNumerico2")
        End Set
    End Property
    Private _ValorNumerico2 As Global.System.Nullable(Of Double)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property orden() As Global.System.Nullable(Of Integer)
        Get
            Return Me._orden
        End Get
        Set
            Me.ReportPropertyChanging("orden")
            Me._orden = StructuralObject.SetValidValue(Value, "orden")
            Me.ReportPropertyChanged("orden")
        End Set
    End Property
    Private _orden As Global.System.Nullable(Of Integer)
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=false),  _
     DataMemberAttribute()>  _
    Public Property oculto() As Boolean
        Get
            Return Me._oculto
        End Get
        Set
            Me.ReportPropertyChanging("oculto")
            Me._oculto = StructuralObject.SetValidValue(Value, "oculto")
            Me.ReportPropertyChanged("oculto")
        End Set
    End Property
    Private _oculto As Boolean
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorAlfabetico3() As String
        Get
            Return Me._ValorAlfabetico3
        End Get
        Set
            Me.ReportPropertyChanging("ValorAlfabetico3")
            Me._ValorAlfabetico3 = StructuralObject.SetValidValue(Value, true, "ValorAlfabetico3")
            Me.ReportPropertyChanged("ValorAlfabetico3")
        End Set
    End Property
    Private _ValorAlfabetico3 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorAlfabetico4() As String
        Get
            Return Me._ValorAlfabetico4
        End Get
        Set
            Me.ReportPropertyChanging("ValorAlfabetico4")
            Me._ValorAlfabetico4 = StructuralObject.SetValidValue(Value, true, "ValorAlfabetico4")
            Me.ReportPropertyChanged("ValorAlfabetico4")
        End Set
    End Property
    Private _ValorAlfabetico4 As String
    
    <EdmScalarPropertyAttribute(EntityKeyProperty:=false, IsNullable:=true),  _
     DataMemberAttribute()>  _
    Public Property ValorAlfabeticoLargo() As String
        Get
            Return Me._ValorAlfabeticoLargo
        End Get
        Set
            Me.ReportPropertyChanging("ValorAlfabeticoLargo")
            Me._ValorAlfabeticoLargo = StructuralObject.SetValidValue(Value, true, "ValorAlfabeticoLargo")
            Me.ReportPropertyChanged("ValorAlfabeticoLargo")
        End Set
    End Property
    Private _ValorAlfabeticoLargo As String
    
    <XmlIgnoreAttribute(),  _
     SoapIgnoreAttribute(),  _
     DataMemberAttribute(),  _
     EdmRelationshipNavigationPropertyAttribute("servidorveModel", "fichero_tipo", "ficheros")>  _
    Public Property ficheros() As EntityCollection(Of ficheros)
        Get
            Return CType(Me,IEntityWithRelationships).RelationshipManager.GetRelatedCollection(Of ficheros)("servidorveModel.fichero_tipo", "ficheros")
        End Get
        Set
            If (Not (value) Is Nothing) Then
                CType(Me,IEntityWithRelationships).RelationshipManager.InitializeRelatedCollection(Of ficheros)("servidorveModel.fichero_tipo", "ficheros", value)
            End If
        End Set
    End Property
    
End Class
