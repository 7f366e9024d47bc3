' Plain data classes that XmlSerializer maps to and from the messages of a settlement web service.
' Each public read/write property becomes one child element, and each type sits in the service's
' XML namespace while its child elements are written unqualified. Result types nest one another: a
' query result carries a settlement, its authorization, and three lists of code/description pairs
' for errors, format errors and events. Optional decimal and order-number elements are paired with
' Boolean Specified flags that the serializer both reads and sets, so callers must set a flag
' together with its value. Option Strict Off lets implicit narrowing conversions compile in this
' file.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' Wraps a single return element. Serializable also allows runtime serialization besides XML, and
''' DebuggerStepThrough makes the debugger step over these accessors instead of stopping in them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class dummyRespType
    
    ''' <summary>
    ''' Stays Nothing until a response contains a return element or a caller assigns one; while it
    ''' is Nothing the serializer writes no return element at all.
    ''' </summary>
    Private returnField As returnDummyRespType
    
    ''' <summary>
    ''' The property name is bracketed because return is a Visual Basic keyword; the XML element
    ''' name is still plain "return".
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property [return]() As returnDummyRespType
        Get
            Return Me.returnField
        End Get
        Set
            Me.returnField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds three status strings, one per server named by its property. Each is Nothing when its
''' element is missing from the response, so test for Nothing before comparing or printing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class returnDummyRespType
    
    Private appserverField As String
    
    Private authserverField As String
    
    Private dbserverField As String
    
    ''' <summary>
    ''' Unqualified form means the element is matched as a bare appserver with no namespace.
    ''' Changing Form would make the serializer look for a namespaced element, treat the real one as
    ''' unknown, and silently leave the property Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property appserver() As String
        Get
            Return Me.appserverField
        End Get
        Set
            Me.appserverField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property authserver() As String
        Get
            Return Me.authserverField
        End Get
        Set
            Me.authserverField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property dbserver() As String
        Get
            Return Me.dbserverField
        End Get
        Set
            Me.dbserverField = value
        End Set
    End Property
End Class

''' <summary>
''' Result for one coe: the number itself, a resultado string and three code/description lists that
''' the service fills as needed.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgAnulacionReturnType
    
    ''' <summary>
    ''' Long with no Specified flag, so an absent element reads back as 0 and an unset value is
    ''' still written out as 0; zero and missing look the same here.
    ''' </summary>
    Private coeField As Long
    
    Private resultadoField As String
    
    ''' <summary>
    ''' Backs errores; stays Nothing when the response has no errores wrapper.
    ''' </summary>
    Private erroresField() As LpgCodigoDescripcionType
    
    Private erroresFormatoField() As LpgCodigoDescripcionType
    
    Private eventosField() As LpgCodigoDescripcionType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property coe() As Long
        Get
            Return Me.coeField
        End Get
        Set
            Me.coeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property resultado() As String
        Get
            Return Me.resultadoField
        End Get
        Set
            Me.resultadoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as an errores wrapper holding one error child per entry. A Nothing array leaves
    ''' out the wrapper, while an empty wrapper reads back as a zero-length array, so check for
    ''' Nothing before reading Length or looping.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("error", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property errores() As LpgCodigoDescripcionType()
        Get
            Return Me.erroresField
        End Get
        Set
            Me.erroresField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Items here are also named error, exactly like errores, so only the wrapper element name
    ''' tells the two lists apart; renaming a wrapper would send entries to the wrong list or drop
    ''' them.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("error", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property erroresFormato() As LpgCodigoDescripcionType()
        Get
            Return Me.erroresFormatoField
        End Get
        Set
            Me.erroresFormatoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same wrapper pattern with evento items; an empty or missing eventos element yields a
    ''' zero-length array or Nothing respectively.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("evento", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property eventos() As LpgCodigoDescripcionType()
        Get
            Return Me.eventosField
        End Get
        Set
            Me.eventosField = value
        End Set
    End Property
End Class

''' <summary>
''' Shared pair type used for errores, erroresFormato, eventos and opcionales in every result type
''' here. codigo is a String, so codes with leading zeros or letters survive a round trip unchanged.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgCodigoDescripcionType
    
    Private codigoField As String
    
    Private descripcionField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property codigo() As String
        Get
            Return Me.codigoField
        End Get
        Set
            Me.codigoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
        End Set
    End Property
End Class

''' <summary>
''' Adjustment data that points at an earlier coe through coeAjustado and codTipoAjuste; its other
''' members repeat LpgLiquidacionBaseType's, minus deducciones.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgAjusteBaseType
    
    ''' <summary>
    ''' ptoEmision and nroOrden have no Specified flags, so both are always written; an unset value
    ''' goes out as 0.
    ''' </summary>
    Private ptoEmisionField As Long
    
    Private nroOrdenField As Long
    
    ''' <summary>
    ''' The coe being adjusted; like the other Long members it is sent as 0 if never assigned.
    ''' </summary>
    Private coeAjustadoField As Long
    
    Private codTipoAjusteField As String
    
    Private totalPesoNetoField As Long
    
    ''' <summary>
    ''' Decimal keeps base-10 digits exactly, so 123.45 is written as 123.45 with no binary
    ''' rounding. The element is always written, even when the value is 0.
    ''' </summary>
    Private precioOperacionField As Decimal
    
    Private codGradoField As String
    
    ''' <summary>
    ''' Written only while valGradoSpecified is True. With valGrado = 1.02 and the flag False no
    ''' valGrado element is sent; set the flag True and the element carries 1.02.
    ''' </summary>
    Private valGradoField As Decimal
    
    ''' <summary>
    ''' Set to True by the serializer when it reads a valGrado element; stays False otherwise,
    ''' leaving valGrado at 0.
    ''' </summary>
    Private valGradoFieldSpecified As Boolean
    
    ''' <summary>
    ''' factor follows the same rule as valGrado: its value is sent only while factorFieldSpecified
    ''' is True.
    ''' </summary>
    Private factorField As Decimal
    
    Private factorFieldSpecified As Boolean
    
    ''' <summary>
    ''' No flag, so a freight price is always written; an unset one goes out as 0.
    ''' </summary>
    Private precioFleteTnField As Decimal
    
    ''' <summary>
    ''' A Nothing string is omitted from the XML, while an empty string is written as an empty
    ''' element.
    ''' </summary>
    Private datosAdicionalesField As String
    
    ''' <summary>
    ''' Serialized as a certificados wrapper with one certificado child per LpgCertType entry.
    ''' </summary>
    Private certificadosField() As LpgCertType
    
    ''' <summary>
    ''' Extra code/description pairs, each written as an opcional child inside an opcionales
    ''' wrapper.
    ''' </summary>
    Private opcionalesField() As LpgCodigoDescripcionType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ptoEmision() As Long
        Get
            Return Me.ptoEmisionField
        End Get
        Set
            Me.ptoEmisionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property nroOrden() As Long
        Get
            Return Me.nroOrdenField
        End Get
        Set
            Me.nroOrdenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property coeAjustado() As Long
        Get
            Return Me.coeAjustadoField
        End Get
        Set
            Me.coeAjustadoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property codTipoAjuste() As String
        Get
            Return Me.codTipoAjusteField
        End Get
        Set
            Me.codTipoAjusteField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property totalPesoNeto() As Long
        Get
            Return Me.totalPesoNetoField
        End Get
        Set
            Me.totalPesoNetoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property precioOperacion() As Decimal
        Get
            Return Me.precioOperacionField
        End Get
        Set
            Me.precioOperacionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property codGrado() As String
        Get
            Return Me.codGradoField
        End Get
        Set
            Me.codGradoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property valGrado() As Decimal
        Get
            Return Me.valGradoField
        End Get
        Set
            Me.valGradoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML; the serializer pairs it with valGrado only
    ''' by the name valGrado plus Specified. Renaming either property breaks the pairing, and
    ''' valGrado would then be written every time, including 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property valGradoSpecified() As Boolean
        Get
            Return Me.valGradoFieldSpecified
        End Get
        Set
            Me.valGradoFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property factor() As Decimal
        Get
            Return Me.factorField
        End Get
        Set
            Me.factorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Paired with factor by the same naming rule; set it to True whenever factor is assigned, or
    ''' the assigned value is never sent.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property factorSpecified() As Boolean
        Get
            Return Me.factorFieldSpecified
        End Get
        Set
            Me.factorFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property precioFleteTn() As Decimal
        Get
            Return Me.precioFleteTnField
        End Get
        Set
            Me.precioFleteTnField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property datosAdicionales() As String
        Get
            Return Me.datosAdicionalesField
        End Get
        Set
            Me.datosAdicionalesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("certificado", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property certificados() As LpgCertType()
        Get
            Return Me.certificadosField
        End Get
        Set
            Me.certificadosField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("opcional", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property opcionales() As LpgCodigoDescripcionType()
        Get
            Return Me.opcionalesField
        End Get
        Set
            Me.opcionalesField = value
        End Set
    End Property
End Class

''' <summary>
''' One certificate entry. None of its numeric or date members has a Specified flag, so each is
''' always written, using 0 or the minimum Date when unset.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgCertType
    
    Private tipoCertificadoDepositoField As String
    
    Private nroCertificadoDepositoField As Long
    
    Private pesoNetoField As Long
    
    Private codLocalidadProcedenciaField As Long
    
    ''' <summary>
    ''' Short holds only -32768 to 32767; a larger number in the XML makes deserialization throw
    ''' instead of truncating the value.
    ''' </summary>
    Private codProvProcedenciaField As Short
    
    Private campaniaField As Long
    
    ''' <summary>
    ''' Holds a calendar date; any time of day on it is dropped on output.
    ''' </summary>
    Private fechaCierreField As Date
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property tipoCertificadoDeposito() As String
        Get
            Return Me.tipoCertificadoDepositoField
        End Get
        Set
            Me.tipoCertificadoDepositoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property nroCertificadoDeposito() As Long
        Get
            Return Me.nroCertificadoDepositoField
        End Get
        Set
            Me.nroCertificadoDepositoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property pesoNeto() As Long
        Get
            Return Me.pesoNetoField
        End Get
        Set
            Me.pesoNetoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property codLocalidadProcedencia() As Long
        Get
            Return Me.codLocalidadProcedenciaField
        End Get
        Set
            Me.codLocalidadProcedenciaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property codProvProcedencia() As Short
        Get
            Return Me.codProvProcedenciaField
        End Get
        Set
            Me.codProvProcedenciaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property campania() As Long
        Get
            Return Me.campaniaField
        End Get
        Set
            Me.campaniaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date writes only the date part in yyyy-MM-dd form; a value with 2:30 PM on it goes
    ''' out as that day alone, and reading it back gives midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date")>  _
    Public Property fechaCierre() As Date
        Get
            Return Me.fechaCierreField
        End Get
        Set
            Me.fechaCierreField = value
        End Set
    End Property
End Class

''' <summary>
''' Result holding a single nroOrden. Unlike the other types here, nroOrden has a Specified flag, so
''' a response without it leaves nroOrdenSpecified False and nroOrden 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgLiqUltNroOrdenReturnType
    
    Private nroOrdenField As Long
    
    ''' <summary>
    ''' Check this flag before using nroOrden; 0 with the flag False means the element was absent,
    ''' not that the number was 0.
    ''' </summary>
    Private nroOrdenFieldSpecified As Boolean
    
    Private erroresField() As LpgCodigoDescripcionType
    
    Private erroresFormatoField() As LpgCodigoDescripcionType
    
    Private eventosField() As LpgCodigoDescripcionType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property nroOrden() As Long
        Get
            Return Me.nroOrdenField
        End Get
        Set
            Me.nroOrdenField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Excluded from the XML; the serializer sets it True only when it reads a nroOrden element.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroOrdenSpecified() As Boolean
        Get
            Return Me.nroOrdenFieldSpecified
        End Get
        Set
            Me.nroOrdenFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same errores wrapper with error items as the other result types.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("error", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property errores() As LpgCodigoDescripcionType()
        Get
            Return Me.erroresField
        End Get
        Set
            Me.erroresField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Items share the error name with errores; the erroresFormato wrapper keeps them apart.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("error", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property erroresFormato() As LpgCodigoDescripcionType()
        Get
            Return Me.erroresFormatoField
        End Get
        Set
            Me.erroresFormatoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Events arrive as evento items; Nothing if the wrapper is absent.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("evento", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property eventos() As LpgCodigoDescripcionType()
        Get
            Return Me.eventosField
        End Get
        Set
            Me.eventosField = value
        End Set
    End Property
End Class

''' <summary>
''' Query result combining the settlement itself and its authorization, plus the usual three
''' code/description lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgLiqConsReturnType
    
    ''' <summary>
    ''' Nothing when the response has no liquidacion element; check before reading its members.
    ''' </summary>
    Private liquidacionField As LpgLiquidacionBaseType
    
    ''' <summary>
    ''' Nothing when the response has no autorizacion element, separate from whether liquidacion
    ''' came back.
    ''' </summary>
    Private autorizacionField As LpgLiquidacionRespType
    
    Private erroresField() As LpgCodigoDescripcionType
    
    Private erroresFormatoField() As LpgCodigoDescripcionType
    
    Private eventosField() As LpgCodigoDescripcionType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property liquidacion() As LpgLiquidacionBaseType
        Get
            Return Me.liquidacionField
        End Get
        Set
            Me.liquidacionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property autorizacion() As LpgLiquidacionRespType
        Get
            Return Me.autorizacionField
        End Get
        Set
            Me.autorizacionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' An errores wrapper with error items; read it together with erroresFormato, since both hold
    ''' entries named error.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("error", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property errores() As LpgCodigoDescripcionType()
        Get
            Return Me.erroresField
        End Get
        Set
            Me.erroresField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Kept separate from errores only by its wrapper element name.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("error", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property erroresFormato() As LpgCodigoDescripcionType()
        Get
            Return Me.erroresFormatoField
        End Get
        Set
            Me.erroresFormatoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Events reported alongside the result; Nothing if none were sent.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("evento", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property eventos() As LpgCodigoDescripcionType()
        Get
            Return Me.eventosField
        End Get
        Set
            Me.eventosField = value
        End Set
    End Property
End Class

''' <summary>
''' Settlement data as a settlement query returns it, with its certificates and deductions.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgLiquidacionBaseType
    
    ''' <summary>
    ''' ptoEmision and nroOrden carry no Specified flags, so both are always sent, as 0 when unset.
    ''' </summary>
    Private ptoEmisionField As Long
    
    Private nroOrdenField As Long
    
    ''' <summary>
    ''' Long with no flag; an absent element reads as 0.
    ''' </summary>
    Private totalPesoNetoField As Long
    
    Private precioOperacionField As Decimal
    
    Private codGradoField As String
    
    ''' <summary>
    ''' Sent only while valGradoSpecified is True, as in LpgAjusteBaseType.
    ''' </summary>
    Private valGradoField As Decimal
    
    Private valGradoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Sent only while factorSpecified is True; otherwise the element is left out even if a value
    ''' was assigned.
    ''' </summary>
    Private factorField As Decimal
    
    Private factorFieldSpecified As Boolean
    
    Private precioFleteTnField As Decimal
    
    Private datosAdicionalesField As String
    
    Private certificadosField() As LpgCertType
    
    ''' <summary>
    ''' Serialized as a deducciones wrapper with one deduccion child per LpgDeduccionType entry;
    ''' Nothing if the wrapper is absent.
    ''' </summary>
    Private deduccionesField() As LpgDeduccionType
    
    Private opcionalesField() As LpgCodigoDescripcionType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property ptoEmision() As Long
        Get
            Return Me.ptoEmisionField
        End Get
        Set
            Me.ptoEmisionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property nroOrden() As Long
        Get
            Return Me.nroOrdenField
        End Get
        Set
            Me.nroOrdenField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property totalPesoNeto() As Long
        Get
            Return Me.totalPesoNetoField
        End Get
        Set
            Me.totalPesoNetoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property precioOperacion() As Decimal
        Get
            Return Me.precioOperacionField
        End Get
        Set
            Me.precioOperacionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property codGrado() As String
        Get
            Return Me.codGradoField
        End Get
        Set
            Me.codGradoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property valGrado() As Decimal
        Get
            Return Me.valGradoField
        End Get
        Set
            Me.valGradoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Not written to XML; matched to valGrado by name, and set to True by the serializer when a
    ''' valGrado element is read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property valGradoSpecified() As Boolean
        Get
            Return Me.valGradoFieldSpecified
        End Get
        Set
            Me.valGradoFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property factor() As Decimal
        Get
            Return Me.factorField
        End Get
        Set
            Me.factorField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Matched to factor by name; leaving it False drops the factor element from the output.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property factorSpecified() As Boolean
        Get
            Return Me.factorFieldSpecified
        End Get
        Set
            Me.factorFieldSpecified = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property precioFleteTn() As Decimal
        Get
            Return Me.precioFleteTnField
        End Get
        Set
            Me.precioFleteTnField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property datosAdicionales() As String
        Get
            Return Me.datosAdicionalesField
        End Get
        Set
            Me.datosAdicionalesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("certificado", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property certificados() As LpgCertType()
        Get
            Return Me.certificadosField
        End Get
        Set
            Me.certificadosField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapper and item names deducciones and deduccion must match the schema exactly, or entries
    ''' are ignored on read and left Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("deduccion", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property deducciones() As LpgDeduccionType()
        Get
            Return Me.deduccionesField
        End Get
        Set
            Me.deduccionesField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("opcional", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property opcionales() As LpgCodigoDescripcionType()
        Get
            Return Me.opcionalesField
        End Get
        Set
            Me.opcionalesField = value
        End Set
    End Property
End Class

''' <summary>
''' Authorization of a settlement: its coe and the withholdings with their amounts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgLiquidacionRespType
    
    ''' <summary>
    ''' Long with no Specified flag, so a missing coe reads back as 0.
    ''' </summary>
    Private coeField As Long
    
    ''' <summary>
    ''' Backs retenciones; Nothing when no retenciones wrapper was received.
    ''' </summary>
    Private retencionesField() As LpgRetencionReturnType
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property coe() As Long
        Get
            Return Me.coeField
        End Get
        Set
            Me.coeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Serialized as a retenciones wrapper with one retencion child per LpgRetencionReturnType
    ''' entry; a present but empty wrapper gives a zero-length array.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("retencion", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property retenciones() As LpgRetencionReturnType()
        Get
            Return Me.retencionesField
        End Get
        Set
            Me.retencionesField = value
        End Set
    End Property
End Class
