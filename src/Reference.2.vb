' Defines plain XML-serializable data classes for one SOAP service namespace: a deduction line, a
' withholding line and its computed amount, a grade entry, and several reply classes that pair a
' list of code/description items with errores, erroresFormato and eventos lists. No class holds
' logic; each property just reads or writes its private backing field, so any validation or
' defaulting happens outside these types. XmlSerializer reads and writes them through the
' attributes. Optional numeric and date values use the XmlSerializer pairing of a value property
' with a Boolean xxxSpecified property, which decides whether the element is written at all. Lists
' are written as a wrapper element holding one child element per item.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


''' <summary>
''' One deduction line. The two strings are written only when not Nothing, while each optional
''' number travels only when its Specified flag is True. alicuotaIva has no such flag, so it is
''' written every time, even at its default of 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgDeduccionType
    
    ''' <summary>
    ''' Nothing leaves the element out of the XML; on reading, an absent element leaves Nothing here
    ''' rather than an empty string.
    ''' </summary>
    Private codigoConceptoField As String
    
    ''' <summary>
    ''' Same rule as codigoConcepto: Nothing means the element is left out.
    ''' </summary>
    Private detalleAclaratorioField As String
    
    ''' <summary>
    ''' A Long defaults to 0 and cannot be Nothing, so 0 alone cannot say "not given";
    ''' diasAlmacenajeFieldSpecified carries that instead.
    ''' </summary>
    Private diasAlmacenajeField As Long
    
    ''' <summary>
    ''' Pairs with diasAlmacenajeField. Setting diasAlmacenaje = 30 with this still False writes no
    ''' diasAlmacenaje element at all. On reading, XmlSerializer sets it True only when the element
    ''' was present.
    ''' </summary>
    Private diasAlmacenajeFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional decimal, controlled by precioPKGdiarioFieldSpecified in the same way as
    ''' diasAlmacenaje.
    ''' </summary>
    Private precioPKGdiarioField As Decimal
    
    ''' <summary>
    ''' False by default, so precioPKGdiario is left out until a caller sets this flag to True.
    ''' </summary>
    Private precioPKGdiarioFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional decimal, written only when comisionGastosAdmFieldSpecified is True.
    ''' </summary>
    Private comisionGastosAdmField As Decimal
    
    ''' <summary>
    ''' Flag for comisionGastosAdm. Assigning the amount does not set it, so forgetting it drops the
    ''' amount silently.
    ''' </summary>
    Private comisionGastosAdmFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional decimal; present in the XML only when baseCalculoFieldSpecified is True.
    ''' </summary>
    Private baseCalculoField As Decimal
    
    ''' <summary>
    ''' Flag for baseCalculo, handled the same way as the other Specified fields in this class.
    ''' </summary>
    Private baseCalculoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Has no Specified partner, so it is always serialized. An unset value goes out as 0, and a
    ''' missing element on read also leaves 0.
    ''' </summary>
    Private alicuotaIvaField As Decimal
    
    ''' <summary>
    ''' Unqualified form writes the child element without a namespace prefix, even though the type
    ''' itself sits in the service namespace.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property codigoConcepto() As String
        Get
            Return Me.codigoConceptoField
        End Get
        Set
            Me.codigoConceptoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property detalleAclaratorio() As String
        Get
            Return Me.detalleAclaratorioField
        End Get
        Set
            Me.detalleAclaratorioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serializer writes this value only when diasAlmacenajeSpecified returns True, and it
    ''' matches the pair by the name prefix diasAlmacenaje.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property diasAlmacenaje() As Long
        Get
            Return Me.diasAlmacenajeField
        End Get
        Set
            Me.diasAlmacenajeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps the flag itself out of the XML. The serializer still finds it by its name
    ''' and uses it to decide whether diasAlmacenaje is written or was read. Renaming either
    ''' property breaks the pairing.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property diasAlmacenajeSpecified() As Boolean
        Get
            Return Me.diasAlmacenajeFieldSpecified
        End Get
        Set
            Me.diasAlmacenajeFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only together with precioPKGdiarioSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property precioPKGdiario() As Decimal
        Get
            Return Me.precioPKGdiarioField
        End Get
        Set
            Me.precioPKGdiarioField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ignored as an element; it decides only whether precioPKGdiario appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property precioPKGdiarioSpecified() As Boolean
        Get
            Return Me.precioPKGdiarioFieldSpecified
        End Get
        Set
            Me.precioPKGdiarioFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only together with comisionGastosAdmSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property comisionGastosAdm() As Decimal
        Get
            Return Me.comisionGastosAdmField
        End Get
        Set
            Me.comisionGastosAdmField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ignored as an element; it decides only whether comisionGastosAdm appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property comisionGastosAdmSpecified() As Boolean
        Get
            Return Me.comisionGastosAdmFieldSpecified
        End Get
        Set
            Me.comisionGastosAdmFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only together with baseCalculoSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property baseCalculo() As Decimal
        Get
            Return Me.baseCalculoField
        End Get
        Set
            Me.baseCalculoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ignored as an element; it decides only whether baseCalculo appears.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property baseCalculoSpecified() As Boolean
        Get
            Return Me.baseCalculoFieldSpecified
        End Get
        Set
            Me.baseCalculoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Specified flag, so this element is present in every serialized deduction.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property alicuotaIva() As Decimal
        Get
            Return Me.alicuotaIvaField
        End Get
        Set
            Me.alicuotaIvaField = value
        End Set
    End Property
End Class

''' <summary>
''' Wraps one withholding line together with an amount. retencion is a nested element that is left
''' out when Nothing, while importeRetencion is always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgRetencionReturnType
    
    ''' <summary>
    ''' The setter stores the reference itself, so later changes to that LpgRetencionType object
    ''' show through this wrapper.
    ''' </summary>
    Private retencionField As LpgRetencionType
    
    ''' <summary>
    ''' No Specified partner: written every time, as 0 if never assigned.
    ''' </summary>
    Private importeRetencionField As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property retencion() As LpgRetencionType
        Get
            Return Me.retencionField
        End Get
        Set
            Me.retencionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property importeRetencion() As Decimal
        Get
            Return Me.importeRetencionField
        End Get
        Set
            Me.importeRetencionField = value
        End Set
    End Property
End Class

''' <summary>
''' One withholding line. Its optional parts are baseCalculo, the certificate number, date and
''' amount, and each travels only when its Specified flag is True. alicuota has no flag and is
''' always written.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgRetencionType
    
    ''' <summary>
    ''' Nothing leaves the element out; an absent element reads back as Nothing.
    ''' </summary>
    Private codigoConceptoField As String
    
    ''' <summary>
    ''' Same omission rule as codigoConcepto.
    ''' </summary>
    Private detalleAclaratorioField As String
    
    ''' <summary>
    ''' Optional; baseCalculoFieldSpecified decides whether it is written.
    ''' </summary>
    Private baseCalculoField As Decimal
    
    ''' <summary>
    ''' False by default, so baseCalculo is dropped unless a caller sets this flag.
    ''' </summary>
    Private baseCalculoFieldSpecified As Boolean
    
    ''' <summary>
    ''' Always serialized, with 0 when unset, because no Specified field accompanies it.
    ''' </summary>
    Private alicuotaField As Decimal
    
    ''' <summary>
    ''' Optional Long; 0 cannot mean "absent", which is why nroCertificadoRetencionFieldSpecified
    ''' exists.
    ''' </summary>
    Private nroCertificadoRetencionField As Long
    
    ''' <summary>
    ''' Set to True by the serializer only when the certificate number element was read.
    ''' </summary>
    Private nroCertificadoRetencionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional; on writing, only the date part survives (see fechaCertificadoRetencion).
    ''' </summary>
    Private fechaCertificadoRetencionField As Date
    
    ''' <summary>
    ''' Without True here the date element is omitted, whatever value fechaCertificadoRetencionField
    ''' holds.
    ''' </summary>
    Private fechaCertificadoRetencionFieldSpecified As Boolean
    
    ''' <summary>
    ''' Optional decimal, written only when importeCertificadoRetencionFieldSpecified is True.
    ''' </summary>
    Private importeCertificadoRetencionField As Decimal
    
    ''' <summary>
    ''' Flag for importeCertificadoRetencion. A reader sees it True only if the element was present.
    ''' </summary>
    Private importeCertificadoRetencionFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property codigoConcepto() As String
        Get
            Return Me.codigoConceptoField
        End Get
        Set
            Me.codigoConceptoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property detalleAclaratorio() As String
        Get
            Return Me.detalleAclaratorioField
        End Get
        Set
            Me.detalleAclaratorioField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property baseCalculo() As Decimal
        Get
            Return Me.baseCalculoField
        End Get
        Set
            Me.baseCalculoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property baseCalculoSpecified() As Boolean
        Get
            Return Me.baseCalculoFieldSpecified
        End Get
        Set
            Me.baseCalculoFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always written; a missing element on read leaves 0, which cannot be told apart from an
    ''' explicit 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property alicuota() As Decimal
        Get
            Return Me.alicuotaField
        End Get
        Set
            Me.alicuotaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only with nroCertificadoRetencionSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property nroCertificadoRetencion() As Long
        Get
            Return Me.nroCertificadoRetencionField
        End Get
        Set
            Me.nroCertificadoRetencionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML; the serializer pairs it with
    ''' nroCertificadoRetencion by name.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property nroCertificadoRetencionSpecified() As Boolean
        Get
            Return Me.nroCertificadoRetencionFieldSpecified
        End Get
        Set
            Me.nroCertificadoRetencionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes the value as an xs:date, year-month-day only, so any time of day set
    ''' on the Date is lost on the way out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, DataType:="date")>  _
    Public Property fechaCertificadoRetencion() As Date
        Get
            Return Me.fechaCertificadoRetencionField
        End Get
        Set
            Me.fechaCertificadoRetencionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Decides whether fechaCertificadoRetencion is written and reports whether it was read.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property fechaCertificadoRetencionSpecified() As Boolean
        Get
            Return Me.fechaCertificadoRetencionFieldSpecified
        End Get
        Set
            Me.fechaCertificadoRetencionFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written only with importeCertificadoRetencionSpecified = True.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property importeCertificadoRetencion() As Decimal
        Get
            Return Me.importeCertificadoRetencionField
        End Get
        Set
            Me.importeCertificadoRetencionField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Ignored as an element; it gates importeCertificadoRetencion.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property importeCertificadoRetencionSpecified() As Boolean
        Get
            Return Me.importeCertificadoRetencionFieldSpecified
        End Get
        Set
            Me.importeCertificadoRetencionFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' A code/description pair plus a decimal value. Neither member has a Specified flag: valor is
''' always written, while codigoDescripcion is left out when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgGradoEntType
    
    ''' <summary>
    ''' Nested element; the setter keeps the caller's object reference.
    ''' </summary>
    Private codigoDescripcionField As LpgCodigoDescripcionType
    
    ''' <summary>
    ''' Always serialized; defaults to 0.
    ''' </summary>
    Private valorField As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property codigoDescripcion() As LpgCodigoDescripcionType
        Get
            Return Me.codigoDescripcionField
        End Get
        Set
            Me.codigoDescripcionField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
    Public Property valor() As Decimal
        Get
            Return Me.valorField
        End Get
        Set
            Me.valorField = value
        End Set
    End Property
End Class

''' <summary>
''' A list of grade entries followed by three LpgCodigoDescripcionType lists: errores,
''' erroresFormato and eventos. Each list is its own wrapper element, so a reader checks each array
''' for Nothing before walking it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgGradoEntReturnType
    
    ''' <summary>
    ''' Nothing means no gradoEnt wrapper is written. An empty array writes an empty wrapper, so the
    ''' two cases differ on the wire.
    ''' </summary>
    Private gradoEntField() As LpgGradoEntType
    
    ''' <summary>
    ''' Holds the items read from the errores wrapper; remains Nothing when that wrapper is absent.
    ''' </summary>
    Private erroresField() As LpgCodigoDescripcionType
    
    ''' <summary>
    ''' Item elements are named "error" just like in errores; only the wrapper element name tells
    ''' the two lists apart.
    ''' </summary>
    Private erroresFormatoField() As LpgCodigoDescripcionType
    
    ''' <summary>
    ''' Item elements are named "evento" inside the eventos wrapper.
    ''' </summary>
    Private eventosField() As LpgCodigoDescripcionType
    
    ''' <summary>
    ''' XmlArray writes a gradoEnt wrapper, and XmlArrayItem names each child gradoEnt too, giving
    ''' gradoEnt/gradoEnt nesting. IsNullable:=false means Nothing entries in the array produce no
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("gradoEnt", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property gradoEnt() As LpgGradoEntType()
        Get
            Return Me.gradoEntField
        End Get
        Set
            Me.gradoEntField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Wrapper errores with one "error" child per item; Nothing entries are skipped.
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
    ''' Same "error" item name as errores, but inside an erroresFormato wrapper. Changing either
    ''' item name would break reading of only one of the lists.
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
    ''' Wrapper eventos with "evento" children; Nothing items are not written.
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
''' Same layout as LpgGradoEntReturnType, except that the main list is made of plain
''' code/description items in a gradosRef wrapper.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgGradoRefReturnType
    
    Private gradosRefField() As LpgCodigoDescripcionType
    
    Private erroresField() As LpgCodigoDescripcionType
    
    Private erroresFormatoField() As LpgCodigoDescripcionType
    
    Private eventosField() As LpgCodigoDescripcionType
    
    ''' <summary>
    ''' Each item is written as a codigoDescripcion element inside gradosRef; a Nothing array omits
    ''' the wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("codigoDescripcion", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property gradosRef() As LpgCodigoDescripcionType()
        Get
            Return Me.gradosRefField
        End Get
        Set
            Me.gradosRefField = value
        End Set
    End Property
    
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
    ''' "error" items inside an erroresFormato wrapper, distinct from errores only by that wrapper
    ''' name.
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
''' The main list, granos, is a list of code/description items. The error, format-error and event
''' lists follow the same wrapper-and-item scheme as the other reply classes.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgTipoGranoReturnType
    
    Private granosField() As LpgCodigoDescripcionType
    
    Private erroresField() As LpgCodigoDescripcionType
    
    Private erroresFormatoField() As LpgCodigoDescripcionType
    
    Private eventosField() As LpgCodigoDescripcionType
    
    ''' <summary>
    ''' Wrapper granos with codigoDescripcion children. An empty array still writes the wrapper;
    ''' Nothing omits it.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("codigoDescripcion", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property granos() As LpgCodigoDescripcionType()
        Get
            Return Me.granosField
        End Get
        Set
            Me.granosField = value
        End Set
    End Property
    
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
    ''' Item name "error" is shared with errores; the erroresFormato wrapper keeps them apart.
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
''' Holds tiposDeduccion as code/description items, alongside the errores, erroresFormato and
''' eventos lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgTipoDeduccionReturnType
    
    Private tiposDeduccionField() As LpgCodigoDescripcionType
    
    Private erroresField() As LpgCodigoDescripcionType
    
    Private erroresFormatoField() As LpgCodigoDescripcionType
    
    Private eventosField() As LpgCodigoDescripcionType
    
    ''' <summary>
    ''' Wrapper tiposDeduccion with codigoDescripcion children; Nothing entries inside the array are
    ''' skipped.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("codigoDescripcion", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property tiposDeduccion() As LpgCodigoDescripcionType()
        Get
            Return Me.tiposDeduccionField
        End Get
        Set
            Me.tiposDeduccionField = value
        End Set
    End Property
    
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
    ''' Same "error" item name as errores, separated only by the erroresFormato wrapper.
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
''' Holds tiposRetencion as code/description items, alongside the errores, erroresFormato and
''' eventos lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgTipoRetencionReturnType
    
    Private tiposRetencionField() As LpgCodigoDescripcionType
    
    Private erroresField() As LpgCodigoDescripcionType
    
    Private erroresFormatoField() As LpgCodigoDescripcionType
    
    Private eventosField() As LpgCodigoDescripcionType
    
    ''' <summary>
    ''' Wrapper tiposRetencion with codigoDescripcion children. The setter stores the caller's array
    ''' reference, so later edits to that array show up here.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("codigoDescripcion", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property tiposRetencion() As LpgCodigoDescripcionType()
        Get
            Return Me.tiposRetencionField
        End Get
        Set
            Me.tiposRetencionField = value
        End Set
    End Property
    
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
    ''' "error" items inside the erroresFormato wrapper.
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
''' Holds tiposCertDep as code/description items, alongside the errores, erroresFormato and eventos
''' lists.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgTipoCertDepReturnType
    
    Private tiposCertDepField() As LpgCodigoDescripcionType
    
    Private erroresField() As LpgCodigoDescripcionType
    
    Private erroresFormatoField() As LpgCodigoDescripcionType
    
    Private eventosField() As LpgCodigoDescripcionType
    
    ''' <summary>
    ''' Wrapper tiposCertDep with codigoDescripcion children; the wrapper is left out when the array
    ''' is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("codigoDescripcion", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property tiposCertDep() As LpgCodigoDescripcionType()
        Get
            Return Me.tiposCertDepField
        End Get
        Set
            Me.tiposCertDepField = value
        End Set
    End Property
    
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
    ''' "error" items inside the erroresFormato wrapper, apart from errores only by that wrapper.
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
''' Holds tiposActividad as code/description items, alongside the errores, erroresFormato and
''' eventos lists, each read back as Nothing when its wrapper is missing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.1"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://serviciosjava.afip.gob.ar/wslpg/")>  _
Public Class LpgTipoActividadReturnType
    
    Private tiposActividadField() As LpgCodigoDescripcionType
    
    Private erroresField() As LpgCodigoDescripcionType
    
    Private erroresFormatoField() As LpgCodigoDescripcionType
    
    Private eventosField() As LpgCodigoDescripcionType
    
    ''' <summary>
    ''' Wrapper tiposActividad with codigoDescripcion children; Nothing entries are not written.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
     System.Xml.Serialization.XmlArrayItemAttribute("codigoDescripcion", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=false)>  _
    Public Property tiposActividad() As LpgCodigoDescripcionType()
        Get
            Return Me.tiposActividadField
        End Get
        Set
            Me.tiposActividadField = value
        End Set
    End Property
    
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
    ''' "error" items inside the erroresFormato wrapper.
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
    ''' Wrapper eventos with "evento" children; an absent wrapper reads back as Nothing, not as an
    ''' empty array.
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
