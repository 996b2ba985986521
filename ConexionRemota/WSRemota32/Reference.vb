' Declares the XML data types exchanged with a remote web service: an addendum (AdendaCFD) that
' groups tax names, custom labels, signatures, a promissory note, per-concept details and extra
' fields, plus the smaller types it points to. Each class keeps private backing fields behind
' properties. Each setter stores the value and then raises PropertyChanged with the property's own
' name, so listeners see every assignment made through a property. XmlSerializer reads the
' attributes to decide the wire shape. Properties tagged XmlElement or XmlArray become ordered
' child elements, and those tagged XmlAttribute become attributes of the parent element. The
' classes only carry data; nothing here computes or checks any value.
Option Strict On
Option Explicit On


Namespace WSRemota32
    
    ''' <summary>
    ''' AdendaCFD is the root of this object graph; the serializer walks from it into FirmaOnLine,
    ''' Pagare and DetallesConcepto instances by following the property types. Changing a property's
    ''' name, type or XML attribute changes the XML sent to the service, so such edits must stay in
    ''' step with what the service expects.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class AdendaCFD
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Array fields start as Nothing. While one is Nothing its XmlArray wrapper element is left
        ''' out of the output, whereas an empty array still writes an empty wrapper element.
        ''' </summary>
        Private nombresRetencionesField() As NombreImpuesto
        
        Private nombresTrasladosField() As NombreImpuesto
        
        Private nombreRetencionesLocalesField() As NombreImpuesto
        
        Private nombresTrasladosLocalesField() As NombreImpuesto
        
        Private etiquetasPersonalizadasField() As EtiquetaPersonalizada
        
        Private firmasField() As FirmaOnLine
        
        Private pagareField As Pagare
        
        Private detallesConceptosField() As DetallesConcepto
        
        Private camposExtraField As CamposExtraEscritorio
        
        Private formaGeneracionField As String
        
        Private idiomaPDFField As String
        
        Private importeConLetraField As String
        
        Private tipoDeCfdiField As String
        
        Private claveDeCFDIField As String
        
        Private telefonoEmisorField As String
        
        Private telefonoEmisorSucursalField As String
        
        Private telefonoReceptorField As String
        
        ''' <summary>
        ''' Value-type fields like this one have no matching Specified flag or ShouldSerialize
        ''' method, so XmlSerializer always writes them, as False or 0 when never set.
        ''' </summary>
        Private ajusteManualField As Boolean
        
        Private subtotalAntesDeDescuentoField As Decimal
        
        Private porcentajeDeDescuentoField As Decimal
        
        Private subtotalDespuesDescuentoField As Decimal
        
        Private pagoEnParcialidadesField As String
        
        Private fechaTipoDeCambioField As String
        
        Private combustibleField As Boolean
        
        ''' <summary>
        ''' The Order values 0 to 10 fix the sequence of child elements. Once any element member of
        ''' a class carries an Order, XmlSerializer requires all of them to have one, so a new
        ''' element property needs its own Order, normally the next number.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
        Public Property NombresRetenciones() As NombreImpuesto()
            Get
                Return Me.nombresRetencionesField
            End Get
            Set
                ' The setter stores the array reference it is given. Changing items inside that
                ' array later raises no PropertyChanged; only replacing the whole array does.
                Me.nombresRetencionesField = value
                ' The event is raised after the field is written, so a handler that reads the
                ' property back sees the new value. There is no equality check, so assigning the
                ' same array again still notifies.
                Me.RaisePropertyChanged("NombresRetenciones")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property NombresTraslados() As NombreImpuesto()
            Get
                Return Me.nombresTrasladosField
            End Get
            Set
                Me.nombresTrasladosField = value
                Me.RaisePropertyChanged("NombresTraslados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property NombreRetencionesLocales() As NombreImpuesto()
            Get
                Return Me.nombreRetencionesLocalesField
            End Get
            Set
                Me.nombreRetencionesLocalesField = value
                Me.RaisePropertyChanged("NombreRetencionesLocales")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
        Public Property NombresTrasladosLocales() As NombreImpuesto()
            Get
                Return Me.nombresTrasladosLocalesField
            End Get
            Set
                Me.nombresTrasladosLocalesField = value
                Me.RaisePropertyChanged("NombresTrasladosLocales")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=4)>  _
        Public Property EtiquetasPersonalizadas() As EtiquetaPersonalizada()
            Get
                Return Me.etiquetasPersonalizadasField
            End Get
            Set
                Me.etiquetasPersonalizadasField = value
                Me.RaisePropertyChanged("EtiquetasPersonalizadas")
            End Set
        End Property
        
        ''' <summary>
        ''' Each FirmaOnLine in the array becomes one child of the Firmas wrapper element, in array
        ''' order.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
        Public Property Firmas() As FirmaOnLine()
            Get
                Return Me.firmasField
            End Get
            Set
                Me.firmasField = value
                Me.RaisePropertyChanged("Firmas")
            End Set
        End Property
        
        ''' <summary>
        ''' Pagare is a single nested element rather than a list. When the field is Nothing, the
        ''' element is omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property Pagare() As Pagare
            Get
                Return Me.pagareField
            End Get
            Set
                Me.pagareField = value
                Me.RaisePropertyChanged("Pagare")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=7)>  _
        Public Property DetallesConceptos() As DetallesConcepto()
            Get
                Return Me.detallesConceptosField
            End Get
            Set
                Me.detallesConceptosField = value
                Me.RaisePropertyChanged("DetallesConceptos")
            End Set
        End Property
        
        ''' <summary>
        ''' Like Pagare, a Nothing value here omits the element rather than writing an empty one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property CamposExtra() As CamposExtraEscritorio
            Get
                Return Me.camposExtraField
            End Get
            Set
                Me.camposExtraField = value
                Me.RaisePropertyChanged("CamposExtra")
            End Set
        End Property
        
        ''' <summary>
        ''' String elements that are Nothing are left out of the output, while an empty string
        ''' writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property FormaGeneracion() As String
            Get
                Return Me.formaGeneracionField
            End Get
            Set
                Me.formaGeneracionField = value
                Me.RaisePropertyChanged("FormaGeneracion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property IdiomaPDF() As String
            Get
                Return Me.idiomaPDFField
            End Get
            Set
                Me.idiomaPDFField = value
                Me.RaisePropertyChanged("IdiomaPDF")
            End Set
        End Property
        
        ''' <summary>
        ''' The remaining properties carry no Order because they become XML attributes of the
        ''' AdendaCFD element, and attribute order has no meaning in XML. Their attribute names are
        ''' the property names exactly as spelled.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ImporteConLetra() As String
            Get
                Return Me.importeConLetraField
            End Get
            Set
                Me.importeConLetraField = value
                Me.RaisePropertyChanged("ImporteConLetra")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property TipoDeCfdi() As String
            Get
                Return Me.tipoDeCfdiField
            End Get
            Set
                Me.tipoDeCfdiField = value
                Me.RaisePropertyChanged("TipoDeCfdi")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ClaveDeCFDI() As String
            Get
                Return Me.claveDeCFDIField
            End Get
            Set
                Me.claveDeCFDIField = value
                Me.RaisePropertyChanged("ClaveDeCFDI")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property TelefonoEmisor() As String
            Get
                Return Me.telefonoEmisorField
            End Get
            Set
                Me.telefonoEmisorField = value
                Me.RaisePropertyChanged("TelefonoEmisor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property TelefonoEmisorSucursal() As String
            Get
                Return Me.telefonoEmisorSucursalField
            End Get
            Set
                Me.telefonoEmisorSucursalField = value
                Me.RaisePropertyChanged("TelefonoEmisorSucursal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property TelefonoReceptor() As String
            Get
                Return Me.telefonoReceptorField
            End Get
            Set
                Me.telefonoReceptorField = value
                Me.RaisePropertyChanged("TelefonoReceptor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property AjusteManual() As Boolean
            Get
                Return Me.ajusteManualField
            End Get
            Set
                Me.ajusteManualField = value
                Me.RaisePropertyChanged("AjusteManual")
            End Set
        End Property
        
        ''' <summary>
        ''' The three discount figures are stored independently. For example, with
        ''' SubtotalAntesDeDescuento at 100, setting PorcentajeDeDescuento to 10 leaves
        ''' SubtotalDespuesDescuento at whatever was last assigned; the caller must set 90 itself.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SubtotalAntesDeDescuento() As Decimal
            Get
                Return Me.subtotalAntesDeDescuentoField
            End Get
            Set
                Me.subtotalAntesDeDescuentoField = value
                Me.RaisePropertyChanged("SubtotalAntesDeDescuento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PorcentajeDeDescuento() As Decimal
            Get
                Return Me.porcentajeDeDescuentoField
            End Get
            Set
                Me.porcentajeDeDescuentoField = value
                Me.RaisePropertyChanged("PorcentajeDeDescuento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SubtotalDespuesDescuento() As Decimal
            Get
                Return Me.subtotalDespuesDescuentoField
            End Get
            Set
                Me.subtotalDespuesDescuentoField = value
                Me.RaisePropertyChanged("SubtotalDespuesDescuento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property PagoEnParcialidades() As String
            Get
                Return Me.pagoEnParcialidadesField
            End Get
            Set
                Me.pagoEnParcialidadesField = value
                Me.RaisePropertyChanged("PagoEnParcialidades")
            End Set
        End Property
        
        ''' <summary>
        ''' This date is held as a String rather than a Date, so its text is sent exactly as the
        ''' caller formatted it, with no conversion to xs:dateTime.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property FechaTipoDeCambio() As String
            Get
                Return Me.fechaTipoDeCambioField
            End Get
            Set
                Me.fechaTipoDeCambioField = value
                Me.RaisePropertyChanged("FechaTipoDeCambio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property Combustible() As Boolean
            Get
                Return Me.combustibleField
            End Get
            Set
                Me.combustibleField = value
                Me.RaisePropertyChanged("Combustible")
            End Set
        End Property
        
        ''' <summary>
        ''' Every setter in this class raises this event; handlers learn which property changed from
        ''' the name in the event arguments.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This method is protected so that derived classes can raise the event for their own
        ''' properties. The name passed must match the property name exactly, or bound listeners
        ''' will not refresh. RaiseEvent does nothing when no handler is attached, so setters work
        ''' with no subscribers.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' FirmaOnLine pairs a signer's name and position, written as the child elements Nombre and
    ''' then Puesto of each item in AdendaCFD.Firmas.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class FirmaOnLine
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private nombreField As String
        
        Private puestoField As String
        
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
        Public Property Puesto() As String
            Get
                Return Me.puestoField
            End Get
            Set
                Me.puestoField = value
                Me.RaisePropertyChanged("Puesto")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Pagare holds an interest rate and a payment date. Both are value types, so both elements are
    ''' always written, as 0 and the minimum Date when they were never set.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class Pagare
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tazaInteresField As Decimal
        
        Private fechaPagoField As Date
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TazaInteres() As Decimal
            Get
                Return Me.tazaInteresField
            End Get
            Set
                Me.tazaInteresField = value
                Me.RaisePropertyChanged("TazaInteres")
            End Set
        End Property
        
        ''' <summary>
        ''' A Date is written as xs:dateTime text, which includes the time of day. Depending on the
        ''' value's Kind, an offset may be included as well.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FechaPago() As Date
            Get
                Return Me.fechaPagoField
            End Get
            Set
                Me.fechaPagoField = value
                Me.RaisePropertyChanged("FechaPago")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' DetallesConcepto describes one concept: how it is calculated, its discount, and four
    ''' separate lists of tax details. AdendaCFD.DetallesConceptos holds an array of these.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class DetallesConcepto
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private tipoCalculoField As TipoCalculoPartida
        
        Private descuentoField As Decimal
        
        Private retencionesField() As DetalleRetencion
        
        Private retencionesLocalesField() As DetalleRetencionLocal
        
        Private trasladosField() As DetalleTraslado
        
        Private trasladosLocalesField() As DetalleTrasladoLocal
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TipoCalculo() As TipoCalculoPartida
            Get
                Return Me.tipoCalculoField
            End Get
            Set
                Me.tipoCalculoField = value
                Me.RaisePropertyChanged("TipoCalculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Descuento() As Decimal
            Get
                Return Me.descuentoField
            End Get
            Set
                Me.descuentoField = value
                Me.RaisePropertyChanged("Descuento")
            End Set
        End Property
        
        ''' <summary>
        ''' Each list is written as a wrapper element named after the property, with one child per
        ''' item. A list left as Nothing writes nothing at all, so an omitted list and an empty one
        ''' stay distinguishable in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property Retenciones() As DetalleRetencion()
            Get
                Return Me.retencionesField
            End Get
            Set
                Me.retencionesField = value
                Me.RaisePropertyChanged("Retenciones")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
        Public Property RetencionesLocales() As DetalleRetencionLocal()
            Get
                Return Me.retencionesLocalesField
            End Get
            Set
                Me.retencionesLocalesField = value
                Me.RaisePropertyChanged("RetencionesLocales")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=4)>  _
        Public Property Traslados() As DetalleTraslado()
            Get
                Return Me.trasladosField
            End Get
            Set
                Me.trasladosField = value
                Me.RaisePropertyChanged("Traslados")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
        Public Property TrasladosLocales() As DetalleTrasladoLocal()
            Get
                Return Me.trasladosLocalesField
            End Get
            Set
                Me.trasladosLocalesField = value
                Me.RaisePropertyChanged("TrasladosLocales")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' DetalleRetencion extends Retencion with a name. Its XML keeps the impuesto and importe
    ''' attributes from the base and adds one Nombre child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class DetalleRetencion
        Inherits Retencion
        
        Private nombreField As String
        
        ''' <summary>
        ''' Order 0 counts within this class. The base class serializes only attributes, so Nombre
        ''' is the only child element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
                ' This setter calls the inherited protected RaisePropertyChanged, so listeners
                ' attach to the base class's single PropertyChanged event for both base and
                ' derived properties.
                Me.RaisePropertyChanged("Nombre")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlInclude lets XmlSerializer accept a DetalleRetencion wherever a Retencion is declared,
    ''' writing an xsi:type attribute that names the derived type. Without it, serializing such an
    ''' instance through a Retencion-typed member fails.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(DetalleRetencion))>  _
    Public Class Retencion
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The lower-case property names below become the XML attribute names as spelled, so
        ''' renaming either one changes the XML.
        ''' </summary>
        Private impuestoField As String
        
        Private importeField As Decimal
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property impuesto() As String
            Get
                Return Me.impuestoField
            End Get
            Set
                Me.impuestoField = value
                Me.RaisePropertyChanged("impuesto")
            End Set
        End Property
        
        ''' <summary>
        ''' A Decimal attribute is always written and uses the invariant culture. For example,
        ''' 1234.5 is written as "1234.5" whatever the machine's regional settings.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property importe() As Decimal
            Get
                Return Me.importeField
            End Get
            Set
                Me.importeField = value
                Me.RaisePropertyChanged("importe")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is declared here on the base class, so one event serves Retencion and every
        ''' class derived from it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' DetalleRetencionLocal follows the same pattern as DetalleRetencion but on a different base
    ''' class, adding the same Nombre element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class DetalleRetencionLocal
        Inherits RetencionLocal
        
        Private nombreField As String
        
        ''' <summary>
        ''' The Nombre element is written after whatever members the base class serializes. Its
        ''' setter raises the event through the RaisePropertyChanged it inherits.
        ''' </summary>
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
    End Class
    
End Namespace
