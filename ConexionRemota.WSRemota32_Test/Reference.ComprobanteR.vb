' Defines data classes that XmlSerializer maps to and from XML in one shared target namespace;
' each property is a field-backed value whose setter stores the value and then raises
' PropertyChanged. ComprobanteR is the largest, nesting Emisor, Receptor, a Concepto array,
' Impuestos, Complemento and AdendaCFD as ordered child elements and carrying scalar data as
' attributes. DatosAdquirienteR groups a single-person record with an array of share-carrying
' person records, while the enajenante classes mirror that person layout as separate types.
' RespuestaTicket and RespuestaOperacion each stand alone as a success flag, error texts and
' result strings. Instances share no state, and nothing here validates values or requires any
' order of calls.
Option Strict On
Option Explicit On



''' <summary>
''' ComprobanteR splits its data between child elements, which XmlSerializer writes in the Order
''' sequence 0 to 9 from fecha to Adenda, and XML attributes, which carry every String plus the two
''' Decimal amounts. Once Order is set on one element member, XmlSerializer requires it on every
''' element member of the class, so a new element property added without an Order value makes
''' building a serializer for the type throw. DebuggerStepThrough makes the debugger step over these
''' accessors rather than into them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class ComprobanteR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Date is a value type, so fecha is always written as an element; an instance that was never
    ''' given a date serializes the DateTime minimum value instead of leaving the element out.
    ''' </summary>
    Private fechaField As Date
    
    ''' <summary>
    ''' Nothing here means no discount; because the element is marked IsNullable, XmlSerializer
    ''' still writes it, as an empty element with xsi:nil set to true, and reads such an element
    ''' back as Nothing.
    ''' </summary>
    Private descuentoField As System.Nullable(Of Decimal)
    
    ''' <summary>
    ''' Optional date that round-trips Nothing through an xsi:nil element like descuento, so a
    ''' reader can tell an absent value apart from the DateTime minimum.
    ''' </summary>
    Private fechaFolioFiscalOrigField As System.Nullable(Of Date)
    
    ''' <summary>
    ''' Optional amount that sits alongside fechaFolioFiscalOrigField and the FolioFiscalOrig and
    ''' SerieFolioFiscalOrig attributes; the class does not require these four to be set together.
    ''' </summary>
    Private montoFolioFiscalOrigField As System.Nullable(Of Decimal)
    
    Private emisorField As Emisor
    
    Private receptorField As Receptor
    
    ''' <summary>
    ''' Backing array for Conceptos; the property hands out and stores this same array reference, so
    ''' code that changes an element in place alters the object without raising PropertyChanged.
    ''' </summary>
    Private conceptosField() As Concepto
    
    Private impuestosField As Impuestos
    
    Private complementoField As Complemento
    
    Private adendaField As AdendaCFD
    
    ''' <summary>
    ''' The String fields from here on map to XML attributes; a Nothing value makes XmlSerializer
    ''' omit that attribute entirely from the ComprobanteR start tag.
    ''' </summary>
    Private versionField As String
    
    Private serieField As String
    
    Private folioField As String
    
    Private selloField As String
    
    Private formaDePagoField As String
    
    Private noCertificadoField As String
    
    Private certificadoField As String
    
    Private condicionesDePagoField As String
    
    ''' <summary>
    ''' subTotal and total are non-nullable Decimal attributes, so they are always written and an
    ''' unset amount goes out as 0. The class does not check that total relates to subTotal,
    ''' descuento or Impuestos in any way.
    ''' </summary>
    Private subTotalField As Decimal
    
    Private motivoDescuentoField As String
    
    ''' <summary>
    ''' Kept as a String rather than a number, so the assigned text is sent exactly as given and the
    ''' serializer applies no number formatting to it.
    ''' </summary>
    Private tipoCambioField As String
    
    Private monedaField As String
    
    Private totalField As Decimal
    
    Private tipoDeComprobanteField As String
    
    Private metodoDePagoField As String
    
    Private lugarExpedicionField As String
    
    Private numCtaPagoField As String
    
    Private folioFiscalOrigField As String
    
    Private serieFolioFiscalOrigField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property fecha() As Date
        Get
            Return Me.fechaField
        End Get
        Set
            ' The field is assigned before the event fires so that handlers reading fecha back
            ' already see the new value. The event fires on every assignment, including one that
            ' repeats the current value, and XmlSerializer's own assignments while deserializing
            ' raise it too.
            Me.fechaField = value
            Me.RaisePropertyChanged("fecha")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
    Public Property descuento() As System.Nullable(Of Decimal)
        Get
            Return Me.descuentoField
        End Get
        Set
            Me.descuentoField = value
            ' The name string must match the property name exactly; binding clients look the
            ' property up by this text, so renaming descuento without updating the string silently
            ' stops its change notifications.
            Me.RaisePropertyChanged("descuento")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=2)>  _
    Public Property FechaFolioFiscalOrig() As System.Nullable(Of Date)
        Get
            Return Me.fechaFolioFiscalOrigField
        End Get
        Set
            Me.fechaFolioFiscalOrigField = value
            Me.RaisePropertyChanged("FechaFolioFiscalOrig")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property MontoFolioFiscalOrig() As System.Nullable(Of Decimal)
        Get
            Return Me.montoFolioFiscalOrigField
        End Get
        Set
            Me.montoFolioFiscalOrigField = value
            Me.RaisePropertyChanged("MontoFolioFiscalOrig")
        End Set
    End Property
    
    ''' <summary>
    ''' Emisor, Receptor, Impuestos, Complemento and Adenda are stored by reference, so the setter
    ''' keeps the given object itself; a Nothing value is omitted from the XML because these
    ''' elements are not marked IsNullable.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property Emisor() As Emisor
        Get
            Return Me.emisorField
        End Get
        Set
            Me.emisorField = value
            Me.RaisePropertyChanged("Emisor")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Receptor() As Receptor
        Get
            Return Me.receptorField
        End Get
        Set
            Me.receptorField = value
            Me.RaisePropertyChanged("Receptor")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray wraps the items in a Conceptos container element with one child per entry, each
    ''' named after the item type, Concepto; a Nothing array omits the container, while an empty
    ''' array writes it with no children.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=6)>  _
    Public Property Conceptos() As Concepto()
        Get
            Return Me.conceptosField
        End Get
        Set
            ' Only replacing the whole array raises PropertyChanged here; assigning Conceptos(i)
            ' goes through the getter and changes the shared array without any notification.
            Me.conceptosField = value
            Me.RaisePropertyChanged("Conceptos")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property Impuestos() As Impuestos
        Get
            Return Me.impuestosField
        End Get
        Set
            Me.impuestosField = value
            Me.RaisePropertyChanged("Impuestos")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property Complemento() As Complemento
        Get
            Return Me.complementoField
        End Get
        Set
            Me.complementoField = value
            Me.RaisePropertyChanged("Complemento")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property Adenda() As AdendaCFD
        Get
            Return Me.adendaField
        End Get
        Set
            Me.adendaField = value
            Me.RaisePropertyChanged("Adenda")
        End Set
    End Property
    
    ''' <summary>
    ''' As an XML attribute, version takes no Order value; attributes are not part of the element
    ''' sequence that Order governs.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
            Me.RaisePropertyChanged("version")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property serie() As String
        Get
            Return Me.serieField
        End Get
        Set
            Me.serieField = value
            Me.RaisePropertyChanged("serie")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property folio() As String
        Get
            Return Me.folioField
        End Get
        Set
            Me.folioField = value
            Me.RaisePropertyChanged("folio")
        End Set
    End Property
    
    ''' <summary>
    ''' The class stores and serializes sello as whatever text the caller assigns, without checking
    ''' its content or length; certificado and noCertificado below behave the same way.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property sello() As String
        Get
            Return Me.selloField
        End Get
        Set
            Me.selloField = value
            Me.RaisePropertyChanged("sello")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property formaDePago() As String
        Get
            Return Me.formaDePagoField
        End Get
        Set
            Me.formaDePagoField = value
            Me.RaisePropertyChanged("formaDePago")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property noCertificado() As String
        Get
            Return Me.noCertificadoField
        End Get
        Set
            Me.noCertificadoField = value
            Me.RaisePropertyChanged("noCertificado")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property certificado() As String
        Get
            Return Me.certificadoField
        End Get
        Set
            Me.certificadoField = value
            Me.RaisePropertyChanged("certificado")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property condicionesDePago() As String
        Get
            Return Me.condicionesDePagoField
        End Get
        Set
            Me.condicionesDePagoField = value
            Me.RaisePropertyChanged("condicionesDePago")
        End Set
    End Property
    
    ''' <summary>
    ''' As a Decimal attribute, subTotal is written in invariant XML number form regardless of the
    ''' thread culture; for example, 1234.5 becomes subTotal="1234.5".
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property subTotal() As Decimal
        Get
            Return Me.subTotalField
        End Get
        Set
            Me.subTotalField = value
            Me.RaisePropertyChanged("subTotal")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property motivoDescuento() As String
        Get
            Return Me.motivoDescuentoField
        End Get
        Set
            Me.motivoDescuentoField = value
            Me.RaisePropertyChanged("motivoDescuento")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TipoCambio() As String
        Get
            Return Me.tipoCambioField
        End Get
        Set
            Me.tipoCambioField = value
            Me.RaisePropertyChanged("TipoCambio")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Moneda() As String
        Get
            Return Me.monedaField
        End Get
        Set
            Me.monedaField = value
            Me.RaisePropertyChanged("Moneda")
        End Set
    End Property
    
    ''' <summary>
    ''' A total left at its default is still serialized, as total="0", since a non-nullable
    ''' value-type attribute with no Specified companion or default value is always emitted.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property total() As Decimal
        Get
            Return Me.totalField
        End Get
        Set
            Me.totalField = value
            Me.RaisePropertyChanged("total")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property tipoDeComprobante() As String
        Get
            Return Me.tipoDeComprobanteField
        End Get
        Set
            Me.tipoDeComprobanteField = value
            Me.RaisePropertyChanged("tipoDeComprobante")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property metodoDePago() As String
        Get
            Return Me.metodoDePagoField
        End Get
        Set
            Me.metodoDePagoField = value
            Me.RaisePropertyChanged("metodoDePago")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property LugarExpedicion() As String
        Get
            Return Me.lugarExpedicionField
        End Get
        Set
            Me.lugarExpedicionField = value
            Me.RaisePropertyChanged("LugarExpedicion")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NumCtaPago() As String
        Get
            Return Me.numCtaPagoField
        End Get
        Set
            Me.numCtaPagoField = value
            Me.RaisePropertyChanged("NumCtaPago")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property FolioFiscalOrig() As String
        Get
            Return Me.folioFiscalOrigField
        End Get
        Set
            Me.folioFiscalOrigField = value
            Me.RaisePropertyChanged("FolioFiscalOrig")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SerieFolioFiscalOrig() As String
        Get
            Return Me.serieFolioFiscalOrigField
        End Get
        Set
            Me.serieFolioFiscalOrigField = value
            Me.RaisePropertyChanged("SerieFolioFiscalOrig")
        End Set
    End Property
    
    ''' <summary>
    ''' With no handlers attached, RaiseEvent does nothing, so every setter works unchanged when
    ''' nobody subscribes.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' All setters in this class call this helper. Because each class has its own event, a handler
    ''' attached to a ComprobanteR hears nothing about changes made inside the nested Emisor,
    ''' Receptor or Concepto objects it references. The helper is Protected so a derived class can
    ''' raise notifications for members it adds.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' RespuestaTicket holds the outcome of a call as five ordered elements: a Boolean success flag,
''' two error texts, a reference string and a CBBUrl string. Nothing ties the flag to the other
''' fields, so callers must check OperacionExitosa themselves before relying on Referencia or
''' CBBUrl.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class RespuestaTicket
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Boolean value type: always present in the output, and False both on a new instance and when
    ''' the element is absent from XML being read.
    ''' </summary>
    Private operacionExitosaField As Boolean
    
    ''' <summary>
    ''' ErrorGeneral and ErrorDetallado are separate elements, and a Nothing value omits either one,
    ''' so a reply can carry one, both or neither.
    ''' </summary>
    Private errorGeneralField As String
    
    Private errorDetalladoField As String
    
    Private referenciaField As String
    
    ''' <summary>
    ''' Stored as plain text; the class does not check that the value is a well-formed address.
    ''' </summary>
    Private cBBUrlField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property OperacionExitosa() As Boolean
        Get
            Return Me.operacionExitosaField
        End Get
        Set
            Me.operacionExitosaField = value
            ' The flag raises PropertyChanged like any other member, so a binding that shows
            ' success or failure updates as soon as the value is assigned.
            Me.RaisePropertyChanged("OperacionExitosa")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrorGeneral() As String
        Get
            Return Me.errorGeneralField
        End Get
        Set
            Me.errorGeneralField = value
            Me.RaisePropertyChanged("ErrorGeneral")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrorDetallado() As String
        Get
            Return Me.errorDetalladoField
        End Get
        Set
            Me.errorDetalladoField = value
            Me.RaisePropertyChanged("ErrorDetallado")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Referencia() As String
        Get
            Return Me.referenciaField
        End Get
        Set
            Me.referenciaField = value
            Me.RaisePropertyChanged("Referencia")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property CBBUrl() As String
        Get
            Return Me.cBBUrlField
        End Get
        Set
            Me.cBBUrlField = value
            Me.RaisePropertyChanged("CBBUrl")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' RespuestaOperacion uses the same flag-and-error layout as RespuestaTicket at Order 0 to 2,
''' followed by three string payload elements, XML, CBB and PDF, at Order 3 to 5. The two are
''' distinct types, so one cannot be assigned to the other even though their first three members
''' match.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class RespuestaOperacion
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private operacionExitosaField As Boolean
    
    Private errorGeneralField As String
    
    Private errorDetalladoField As String
    
    ''' <summary>
    ''' xMLField, cBBField and pDFField are plain strings; the class neither encodes nor decodes
    ''' them, so any conversion into bytes or documents has to happen in the caller.
    ''' </summary>
    Private xMLField As String
    
    Private cBBField As String
    
    Private pDFField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property OperacionExitosa() As Boolean
        Get
            Return Me.operacionExitosaField
        End Get
        Set
            Me.operacionExitosaField = value
            Me.RaisePropertyChanged("OperacionExitosa")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ErrorGeneral() As String
        Get
            Return Me.errorGeneralField
        End Get
        Set
            Me.errorGeneralField = value
            Me.RaisePropertyChanged("ErrorGeneral")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ErrorDetallado() As String
        Get
            Return Me.errorDetalladoField
        End Get
        Set
            Me.errorDetalladoField = value
            Me.RaisePropertyChanged("ErrorDetallado")
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named XML because XmlElementAttribute gives no ElementName and the name is
    ''' taken from the property; renaming the property changes the wire name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property XML() As String
        Get
            Return Me.xMLField
        End Get
        Set
            Me.xMLField = value
            Me.RaisePropertyChanged("XML")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property CBB() As String
        Get
            Return Me.cBBField
        End Get
        Set
            Me.cBBField = value
            Me.RaisePropertyChanged("CBB")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 5 places PDF last among the elements; a reader expecting the sequence in this order
    ''' needs it to stay after CBB.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property PDF() As String
        Get
            Return Me.pDFField
        End Get
        Set
            Me.pDFField = value
            Me.RaisePropertyChanged("PDF")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Person record with name parts, RFC, CURP and a Porcentaje share, written as six ordered
''' elements. It is the item type of DatosAdquirienteR.DatosAdquirienteCopSC and differs from
''' DatosUnAdquirienteR only by that extra Decimal.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class DatosAdquirienteCopSCR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nombreField As String
    
    Private apellidoPaternoField As String
    
    Private apellidoMaternoField As String
    
    Private rFCField As String
    
    Private cURPField As String
    
    ''' <summary>
    ''' Porcentaje is a non-nullable Decimal, so an unset share serializes as 0. No range check is
    ''' made, and nothing here makes the shares in an array add up to a particular total: two
    ''' entries set to 50 and 60 are carried as 50 and 60.
    ''' </summary>
    Private porcentajeField As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            ' Every name part is an independent element; a Nothing surname omits only that
            ' element, and the class requires none of them.
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ApellidoPaterno() As String
        Get
            Return Me.apellidoPaternoField
        End Get
        Set
            Me.apellidoPaternoField = value
            Me.RaisePropertyChanged("ApellidoPaterno")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ApellidoMaterno() As String
        Get
            Return Me.apellidoMaternoField
        End Get
        Set
            Me.apellidoMaternoField = value
            Me.RaisePropertyChanged("ApellidoMaterno")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property RFC() As String
        Get
            Return Me.rFCField
        End Get
        Set
            Me.rFCField = value
            Me.RaisePropertyChanged("RFC")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property CURP() As String
        Get
            Return Me.cURPField
        End Get
        Set
            Me.cURPField = value
            Me.RaisePropertyChanged("CURP")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Porcentaje() As Decimal
        Get
            Return Me.porcentajeField
        End Get
        Set
            Me.porcentajeField = value
            Me.RaisePropertyChanged("Porcentaje")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same five name and identifier elements as DatosAdquirienteCopSCR but without Porcentaje;
''' DatosAdquirienteR holds a single instance of it in DatosUnAdquiriente.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class DatosUnAdquirienteR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nombreField As String
    
    Private apellidoPaternoField As String
    
    Private apellidoMaternoField As String
    
    Private rFCField As String
    
    Private cURPField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ApellidoPaterno() As String
        Get
            Return Me.apellidoPaternoField
        End Get
        Set
            Me.apellidoPaternoField = value
            Me.RaisePropertyChanged("ApellidoPaterno")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ApellidoMaterno() As String
        Get
            Return Me.apellidoMaternoField
        End Get
        Set
            Me.apellidoMaternoField = value
            Me.RaisePropertyChanged("ApellidoMaterno")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property RFC() As String
        Get
            Return Me.rFCField
        End Get
        Set
            Me.rFCField = value
            Me.RaisePropertyChanged("RFC")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property CURP() As String
        Get
            Return Me.cURPField
        End Get
        Set
            Me.cURPField = value
            Me.RaisePropertyChanged("CURP")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' DatosAdquirienteR groups a single-person slot, an array of share-carrying person records and a
''' string under one parent, in element Order 0 to 2. The class does not choose between the single
''' record and the array, so both, either or neither may be set, and each is serialized as given.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class DatosAdquirienteR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private datosUnAdquirienteField As DatosUnAdquirienteR
    
    ''' <summary>
    ''' Serialized under XmlArray, so the items appear inside a DatosAdquirienteCopSC wrapper
    ''' element, each item element named after its type, DatosAdquirienteCopSCR.
    ''' </summary>
    Private datosAdquirienteCopSCField() As DatosAdquirienteCopSCR
    
    Private coproSocConyugalEField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property DatosUnAdquiriente() As DatosUnAdquirienteR
        Get
            Return Me.datosUnAdquirienteField
        End Get
        Set
            Me.datosUnAdquirienteField = value
            Me.RaisePropertyChanged("DatosUnAdquiriente")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
    Public Property DatosAdquirienteCopSC() As DatosAdquirienteCopSCR()
        Get
            Return Me.datosAdquirienteCopSCField
        End Get
        Set
            Me.datosAdquirienteCopSCField = value
            ' Assigning the array raises PropertyChanged once; adding or changing entries inside
            ' it afterwards raises nothing at this level.
            Me.RaisePropertyChanged("DatosAdquirienteCopSC")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as free text with no list of allowed values checked here; a Nothing value omits the
    ''' element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property CoproSocConyugalE() As String
        Get
            Return Me.coproSocConyugalEField
        End Get
        Set
            Me.coproSocConyugalEField = value
            Me.RaisePropertyChanged("CoproSocConyugalE")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' DatosEnajenanteCopSCR mirrors DatosAdquirienteCopSCR field for field, including Porcentaje, but
''' it is a separate type with its own XML type name, so the serializer does not treat the two as
''' interchangeable.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class DatosEnajenanteCopSCR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nombreField As String
    
    Private apellidoPaternoField As String
    
    Private apellidoMaternoField As String
    
    Private rFCField As String
    
    Private cURPField As String
    
    ''' <summary>
    ''' Same rules as the other Porcentaje field: always written, 0 when unset, and no range or sum
    ''' check.
    ''' </summary>
    Private porcentajeField As Decimal
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ApellidoPaterno() As String
        Get
            Return Me.apellidoPaternoField
        End Get
        Set
            Me.apellidoPaternoField = value
            Me.RaisePropertyChanged("ApellidoPaterno")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ApellidoMaterno() As String
        Get
            Return Me.apellidoMaternoField
        End Get
        Set
            Me.apellidoMaternoField = value
            Me.RaisePropertyChanged("ApellidoMaterno")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property RFC() As String
        Get
            Return Me.rFCField
        End Get
        Set
            Me.rFCField = value
            Me.RaisePropertyChanged("RFC")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property CURP() As String
        Get
            Return Me.cURPField
        End Get
        Set
            Me.cURPField = value
            Me.RaisePropertyChanged("CURP")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Porcentaje() As Decimal
        Get
            Return Me.porcentajeField
        End Get
        Set
            Me.porcentajeField = value
            Me.RaisePropertyChanged("Porcentaje")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' DatosUnEnajenanteR is a five-element person record matching DatosUnAdquirienteR in layout;
''' because it is a separate class, converting between the two means copying each property.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class DatosUnEnajenanteR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nombreField As String
    
    Private apellidoPaternoField As String
    
    Private apellidoMaternoField As String
    
    Private rFCField As String
    
    Private cURPField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property ApellidoPaterno() As String
        Get
            Return Me.apellidoPaternoField
        End Get
        Set
            Me.apellidoPaternoField = value
            Me.RaisePropertyChanged("ApellidoPaterno")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ApellidoMaterno() As String
        Get
            Return Me.apellidoMaternoField
        End Get
        Set
            Me.apellidoMaternoField = value
            Me.RaisePropertyChanged("ApellidoMaterno")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property RFC() As String
        Get
            Return Me.rFCField
        End Get
        Set
            Me.rFCField = value
            ' As in every setter here, the event fires even when the new RFC equals the old one,
            ' so handlers that do costly work should compare values themselves.
            Me.RaisePropertyChanged("RFC")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property CURP() As String
        Get
            Return Me.cURPField
        End Get
        Set
            Me.cURPField = value
            Me.RaisePropertyChanged("CURP")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Passes Me as the sender so one handler shared across several DatosUnEnajenanteR instances
    ''' can tell which one changed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
