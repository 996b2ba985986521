' Defines the data classes that XmlSerializer turns into and out of XML in the service's
' namespace: one nested document type, two reply types and two person-data types. Each class keeps
' its values in private backing fields behind public properties. The XML attributes on those
' properties decide whether a value becomes a child element, an XML attribute or a wrapped array,
' and in what order elements appear. Every setter stores the new value and then raises
' PropertyChanged with the property's own name, so bound controls or listeners see each
' assignment. The classes hold no logic beyond storing and announcing values, and none depends on
' another's state.
Option Strict On
Option Explicit On


Namespace WSRemota32
    
    ''' <summary>
    ''' Document type with two kinds of members: ten child elements in a fixed order (Order 0 to 9)
    ''' and nineteen XML attributes. Child elements carry dates, optional amounts and nested
    ''' objects. Attributes carry strings and the two required Decimal amounts. XmlSerializer
    ''' rejects a type where some element members have Order and others do not, so any new element
    ''' property here must also get an Order value. Attribute members are exempt from that rule.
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
        ''' Date is a value type, so this field always has a value (Date.MinValue when never set)
        ''' and is always written as an element.
        ''' </summary>
        Private fechaField As Date
        
        ''' <summary>
        ''' Nullable so that "no value" can be told apart from zero. Zero is written as a real
        ''' amount, while Nothing becomes an empty element marked xsi:nil.
        ''' </summary>
        Private descuentoField As System.Nullable(Of Decimal)
        
        Private fechaFolioFiscalOrigField As System.Nullable(Of Date)
        
        Private montoFolioFiscalOrigField As System.Nullable(Of Decimal)
        
        Private emisorField As Emisor
        
        Private receptorField As Receptor
        
        ''' <summary>
        ''' Array of line items. It starts as Nothing and nothing in this class creates or resizes
        ''' it, so callers must assign a complete array.
        ''' </summary>
        Private conceptosField() As Concepto
        
        Private impuestosField As Impuestos
        
        Private complementoField As Complemento
        
        Private adendaField As AdendaCFD
        
        Private versionField As String
        
        Private serieField As String
        
        Private folioField As String
        
        Private selloField As String
        
        Private formaDePagoField As String
        
        Private noCertificadoField As String
        
        Private certificadoField As String
        
        Private condicionesDePagoField As String
        
        Private subTotalField As Decimal
        
        Private motivoDescuentoField As String
        
        Private tipoCambioField As String
        
        Private monedaField As String
        
        Private totalField As Decimal
        
        Private tipoDeComprobanteField As String
        
        Private metodoDePagoField As String
        
        Private lugarExpedicionField As String
        
        Private numCtaPagoField As String
        
        Private folioFiscalOrigField As String
        
        Private serieFolioFiscalOrigField As String
        
        ''' <summary>
        ''' First child element (Order 0), named exactly "fecha" because no ElementName is given.
        ''' Renaming the property would rename the XML element and break matching with the other
        ''' side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property fecha() As Date
            Get
                Return Me.fechaField
            End Get
            Set
                Me.fechaField = value
                Me.RaisePropertyChanged("fecha")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable:=True makes a Nothing value come out as an element carrying xsi:nil="true"
        ''' instead of being left out. On reading, a nil element comes back as Nothing rather than
        ''' 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property descuento() As System.Nullable(Of Decimal)
            Get
                Return Me.descuentoField
            End Get
            Set
                Me.descuentoField = value
                Me.RaisePropertyChanged("descuento")
            End Set
        End Property
        
        ''' <summary>
        ''' Same nil handling as descuento, but for a date. Nothing gives a nil element; a value
        ''' gives an xs:dateTime text.
        ''' </summary>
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
        
        ''' <summary>
        ''' Optional amount with nil handling. It is kept apart from descuento by its Order position
        ''' (3), so the two can never swap places in the output.
        ''' </summary>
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
        ''' Nested object element whose contents are defined by the Emisor type. With no IsNullable
        ''' setting, a Nothing value leaves the element out of the XML entirely.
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
        ''' XmlArrayAttribute writes a "Conceptos" wrapper element holding one child element per
        ''' array item, named after the item type. A Nothing array leaves the wrapper out. The
        ''' setter raises PropertyChanged only when the whole array is replaced; changing an item
        ''' inside the array raises nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=6)>  _
        Public Property Conceptos() As Concepto()
            Get
                Return Me.conceptosField
            End Get
            Set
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
        
        ''' <summary>
        ''' Last element in the sequence (Order 9). Its property name differs from its type name,
        ''' and the XML element takes the property name "Adenda".
        ''' </summary>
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
        ''' From here on the properties are XML attributes of the document element. Their source
        ''' order does not affect the XML, and a Nothing string leaves its attribute out.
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
        ''' Stored and sent as the exact text assigned. This class does no checking or
        ''' transformation on it.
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
        ''' A non-nullable Decimal attribute, so it is always written. When never set it is written
        ''' as 0, not left out.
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
        
        ''' <summary>
        ''' Typed as String rather than a number, so the text passes through without any numeric
        ''' formatting or parsing. For example, "1.00" stays "1.00" and is never reformatted as "1".
        ''' </summary>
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
        ''' Like subTotal, always present as an attribute with 0 as its default. This class never
        ''' checks it against subTotal, descuento or the line items.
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
        
        ''' <summary>
        ''' The four FolioFiscalOrig-related values are split between two shapes.
        ''' FechaFolioFiscalOrig and MontoFolioFiscalOrig are nillable child elements, while
        ''' FolioFiscalOrig and SerieFolioFiscalOrig are plain attributes. Moving a member from one
        ''' group to the other changes the XML shape.
        ''' </summary>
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
        ''' Raised by every property setter in this class. Handlers run synchronously on the thread
        ''' that assigns the property, including while XmlSerializer fills a new instance during
        ''' reading.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Shared by all setters. The event is raised even when the new value equals the old one,
        ''' so listeners must tolerate repeated notices for the same value.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' In VB, RaiseEvent does nothing when no handler is attached, so objects with no
            ' listeners pay only for building the event arguments.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply type with five child elements in fixed order: a success flag, two error texts, and two
    ''' further strings. All its members are elements, none are attributes.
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
        ''' Boolean defaults to False, so an instance read from XML that lacks this element reports
        ''' failure.
        ''' </summary>
        Private operacionExitosaField As Boolean
        
        Private errorGeneralField As String
        
        Private errorDetalladoField As String
        
        Private referenciaField As String
        
        Private cBBUrlField As String
        
        ''' <summary>
        ''' Order 0 puts the flag first. Being a non-nullable Boolean, it is always written, as
        ''' "true" or "false".
        ''' </summary>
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
        
        ''' <summary>
        ''' Nothing leaves this element out on writing, and a missing element reads back as Nothing,
        ''' not as an empty string.
        ''' </summary>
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
        
        ''' <summary>
        ''' Kept as the raw string received. This class does not check its format.
        ''' </summary>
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
        
        ''' <summary>
        ''' Same notification pattern as the other classes: one event, raised by every setter
        ''' through RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Raised whether or not the value changed, as in every class in this namespace.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply type sharing its first three elements (flag, general error, detailed error) with
    ''' RespuestaTicket, followed by three string payload elements. The two types are not related by
    ''' inheritance, so a change to the shared part must be made in both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
    Public Class RespuestaOperacion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' False unless set, so a reply missing this element reads as unsuccessful.
        ''' </summary>
        Private operacionExitosaField As Boolean
        
        Private errorGeneralField As String
        
        Private errorDetalladoField As String
        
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
        ''' Carries its content as a plain string element. XmlSerializer escapes characters such as
        ''' &lt; and &amp; when writing and restores them when reading, so the text survives the
        ''' round trip unchanged.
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
        
        ''' <summary>
        ''' Plain string element. Any encoding of its content is up to the code that fills it and
        ''' reads it.
        ''' </summary>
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
        ''' Last element (Order 5). Like XML and CBB, a Nothing value leaves the element out of the
        ''' output.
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
        
        ''' <summary>
        ''' Raised from each of the six setters with that property's name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Builds a new PropertyChangedEventArgs on every assignment, even when no handler is
        ''' attached.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Person-data type with five string elements followed by a Decimal share. Apart from
    ''' Porcentaje it has the same shape as DatosUnAdquirienteR, but the two classes are not
    ''' related. Code that fills one cannot pass it where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
    Public Class DatosAdquirienteCopSCR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All string fields start as Nothing and are left out of the XML until set.
        ''' </summary>
        Private nombreField As String
        
        Private apellidoPaternoField As String
        
        Private apellidoMaternoField As String
        
        Private rFCField As String
        
        Private cURPField As String
        
        ''' <summary>
        ''' Decimal defaults to 0, so an unset share is still written, as 0.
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
        
        ''' <summary>
        ''' Sent as the exact text assigned. This class applies no case change, trimming or length
        ''' check.
        ''' </summary>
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
        
        ''' <summary>
        ''' Non-nullable and last in order (5). It is always serialized, and the class does not
        ''' check its range, so values above 100 or below 0 pass through.
        ''' </summary>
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
        
        ''' <summary>
        ''' Event required by INotifyPropertyChanged and raised by every setter in this class.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' One helper per class. Each class declares its own copy because the classes do not share
        ''' a base type.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Person-data type with the same five elements, in the same order, as the first five of
    ''' DatosAdquirienteCopSCR, but without a share value. All members are strings, so an instance
    ''' with nothing set serializes to an element with no children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
    Public Class DatosUnAdquirienteR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts as Nothing. Unset names are left out rather than written as empty elements.
        ''' </summary>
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
        
        ''' <summary>
        ''' Last element (Order 4). Adding a new element after it needs Order 5 or higher to keep
        ''' the existing sequence.
        ''' </summary>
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
        
        ''' <summary>
        ''' Raised by each of the five setters, always with the matching property name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in the other classes. The text passed in must match the property name
        ''' exactly for bound listeners to react.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
