' Holds the data classes that the XML serializer reads and writes for a remote service's messages.
' AdendaCFD sits at the top of the tree. It holds arrays of NombreImpuesto, EtiquetaPersonalizada,
' FirmaOnLine and DetallesConcepto, plus single Pagare and CamposExtraEscritorio objects, and
' DetallesConcepto in turn holds arrays of retention and transfer detail types. Every property
' setter shown stores its value and then raises PropertyChanged with the property's own name, so a
' bound view hears about each assignment, including the ones the serializer makes while reading.
' XmlElement Order values fix the sequence of child elements, while XmlAttribute members are
' written as attributes of the parent element.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class CampoAdicional
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing store for Titulo. It is Nothing until assigned, and while it stays Nothing the
    ''' serializer leaves the Titulo element out.
    ''' </summary>
    Private tituloField As String

    ''' <summary>
    ''' Written after Titulo because its Order is 1. On reading, an absent Valor element leaves this
    ''' field Nothing.
    ''' </summary>
    Private valorField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Titulo() As String
        Get
            Return Me.tituloField
        End Get
        Set
            Me.tituloField = value
            ' No comparison with the old value is made, so the event fires on every assignment,
            ' even one that repeats the current value.
            Me.RaisePropertyChanged("Titulo")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Valor() As String
        Get
            Return Me.valorField
        End Get
        Set
            Me.valorField = value
            ' Notification happens after the field is updated, so a handler that reads Valor back
            ' sees the new value.
            Me.RaisePropertyChanged("Valor")
        End Set
    End Property

    ''' <summary>
    ''' Event required by INotifyPropertyChanged. VB keeps its combined handler delegate in the
    ''' hidden PropertyChangedEvent field, which RaisePropertyChanged reads directly.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The delegate is copied into a local first, so the null test and the call use the same
        ' delegate even if the last handler is removed in between on another thread.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        ' With no subscribers the delegate is Nothing and the notification is skipped; no
        ' exception is raised.
        If (Not (handler) Is Nothing) Then
            ' Passes Me as sender and the CLR property name as given by the setter. That name
            ' matches the XML name except where an attribute renames the element, as
            ' NombreImpuesto does.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class Firma
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Firma's four strings become the elements Titulo, Nombre, Puesto and Area, written in that
    ''' sequence by their Order values 0 to 3. Changing an Order value changes the element sequence
    ''' in the XML.
    ''' </summary>
    Private tituloField As String

    Private nombreField As String

    Private puestoField As String

    Private areaField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Titulo() As String
        Get
            Return Me.tituloField
        End Get
        Set
            Me.tituloField = value
            Me.RaisePropertyChanged("Titulo")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Nombre() As String
        Get
            ' Plain read of the field; no default is substituted, so callers must expect Nothing.
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Puesto() As String
        Get
            Return Me.puestoField
        End Get
        Set
            ' Stored as given; nothing here trims, validates or limits the length of the text.
            Me.puestoField = value
            Me.RaisePropertyChanged("Puesto")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property Area() As String
        Get
            Return Me.areaField
        End Get
        Set
            Me.areaField = value
            Me.RaisePropertyChanged("Area")
        End Set
    End Property

    ''' <summary>
    ''' Each class in this file that implements INotifyPropertyChanged declares its own event, so
    ''' subscribers must attach to the specific object whose properties they watch.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same local-copy pattern as in CampoAdicional, for the same reason.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class CamposExtraEscritorio
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Serialized as a Leyendas wrapper element with one child per string. Nothing omits the
    ''' wrapper entirely, while an empty array writes an empty wrapper.
    ''' </summary>
    Private leyendasField() As String

    ''' <summary>
    ''' Etiquetas here is a plain string array. It is distinct from
    ''' AdendaCFD.EtiquetasPersonalizadas, which pairs Nombre with Valor.
    ''' </summary>
    Private etiquetasField() As String

    ''' <summary>
    ''' Holds the four-field Firma type. AdendaCFD.Firmas uses the two-field FirmaOnLine type
    ''' instead, so the two Firmas arrays are not interchangeable.
    ''' </summary>
    Private firmasField() As Firma

    ''' <summary>
    ''' Last in element order (Order 3). Each item is written as a CampoAdicional child carrying
    ''' Titulo and Valor.
    ''' </summary>
    Private camposAdicionalesField() As CampoAdicional

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property Leyendas() As String()
        Get
            Return Me.leyendasField
        End Get
        Set
            ' The array is stored by reference. Changing one of its elements later raises no
            ' event; only assigning a whole array through this setter notifies.
            Me.leyendasField = value
            Me.RaisePropertyChanged("Leyendas")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
    Public Property Etiquetas() As String()
        Get
            Return Me.etiquetasField
        End Get
        Set
            Me.etiquetasField = value
            Me.RaisePropertyChanged("Etiquetas")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property Firmas() As Firma()
        Get
            Return Me.firmasField
        End Get
        Set
            Me.firmasField = value
            ' The name passed here is the one bindings must match. Renaming the property without
            ' updating this string would silence its notifications.
            Me.RaisePropertyChanged("Firmas")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
    Public Property CamposAdicionales() As CampoAdicional()
        Get
            Return Me.camposAdicionalesField
        End Get
        Set
            Me.camposAdicionalesField = value
            Me.RaisePropertyChanged("CamposAdicionales")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Identical in behavior to the other RaisePropertyChanged methods here. The only
            ' difference is that it raises this object's own event.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class EtiquetaPersonalizada
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Name and value pair. Nombre is written before Valor because of their Order values 0 and 1.
    ''' </summary>
    Private nombreField As String

    Private valorField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            ' Assigning Nothing still raises the event, and the element is then omitted on the
            ' next serialization.
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Valor() As String
        Get
            Return Me.valorField
        End Get
        Set
            Me.valorField = value
            Me.RaisePropertyChanged("Valor")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class NombreImpuesto
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backs NombreImpuesto1. The XmlElement attribute on that property keeps the XML element name
    ''' NombreImpuesto, so the CLR name and the wire name differ.
    ''' </summary>
    Private nombreImpuesto1Field As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("NombreImpuesto", Order:=0)>  _
    Public Property NombreImpuesto1() As String
        Get
            Return Me.nombreImpuesto1Field
        End Get
        Set
            Me.nombreImpuesto1Field = value
            ' Notifies with the CLR name NombreImpuesto1, not the XML name, so bindings must use
            ' the property name.
            Me.RaisePropertyChanged("NombreImpuesto1")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class AdendaCFD
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The arrays at Order 0 to 5 and 7 serialize as wrapper elements. Pagare at 6 and CamposExtra
    ''' at 8 are single nested elements, and FormaGeneracion and IdiomaPDF end the element list at 9
    ''' and 10.
    ''' </summary>
    Private nombresRetencionesField() As NombreImpuesto

    Private nombresTrasladosField() As NombreImpuesto

    ''' <summary>
    ''' Its property and wrapper element are both named NombreRetencionesLocales, singular, unlike
    ''' the plural names of its three siblings. Code and XML must use that exact spelling.
    ''' </summary>
    Private nombreRetencionesLocalesField() As NombreImpuesto

    Private nombresTrasladosLocalesField() As NombreImpuesto

    Private etiquetasPersonalizadasField() As EtiquetaPersonalizada

    ''' <summary>
    ''' Typed as FirmaOnLine (Nombre and Puesto only), not the four-field Firma.
    ''' </summary>
    Private firmasField() As FirmaOnLine

    ''' <summary>
    ''' A single nested object. When Nothing it is left out of the XML, and on reading it stays
    ''' Nothing if the Pagare element is absent.
    ''' </summary>
    Private pagareField As Pagare

    ''' <summary>
    ''' One DetallesConcepto per item, each carrying its own discount and tax arrays.
    ''' </summary>
    Private detallesConceptosField() As DetallesConcepto

    ''' <summary>
    ''' Holds the desktop extra-fields block. Its own arrays notify through that object, not through
    ''' AdendaCFD.
    ''' </summary>
    Private camposExtraField As CamposExtraEscritorio

    ''' <summary>
    ''' FormaGeneracion and IdiomaPDF are child elements. The string fields from importeConLetra
    ''' through telefonoReceptor are attributes of the AdendaCFD element.
    ''' </summary>
    Private formaGeneracionField As String

    Private idiomaPDFField As String

    Private importeConLetraField As String

    Private tipoDeCfdiField As String

    Private claveDeCFDIField As String

    Private telefonoEmisorField As String

    Private telefonoEmisorSucursalField As String

    Private telefonoReceptorField As String

    ''' <summary>
    ''' These value-type attributes have no Specified companion, so the serializer always writes
    ''' them. An unset AjusteManual goes out as false and an unset decimal as 0.
    ''' </summary>
    Private ajusteManualField As Boolean

    ''' <summary>
    ''' Decimals are written in invariant form regardless of the current culture. For example,
    ''' 1234.50 becomes "1234.50", never "1234,50".
    ''' </summary>
    Private subtotalAntesDeDescuentoField As Decimal


    ''' <summary>
    ''' The three decimal amounts are stored exactly as assigned. If a caller sets
    ''' SubtotalAntesDeDescuento to 100 and PorcentajeDeDescuento to 10, nothing here derives 90 for
    ''' SubtotalDespuesDescuento; the caller must set it.
    ''' </summary>
    Private porcentajeDeDescuentoField As Decimal


    Private subtotalDespuesDescuentoField As Decimal


    ''' <summary>
    ''' Stored as free text, so any format rules for it belong to the caller or the receiving
    ''' service.
    ''' </summary>
    Private pagoEnParcialidadesField As String

    ''' <summary>
    ''' Kept as a string, so its format is whatever the caller supplies and it is written unchanged.
    ''' Pagare.FechaPago, by contrast, is a Date.
    ''' </summary>
    Private fechaTipoDeCambioField As String

    ''' <summary>
    ''' Boolean attribute written as "true" or "false". When reading, an absent attribute leaves it
    ''' False.
    ''' </summary>
    Private combustibleField As Boolean

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property NombresRetenciones() As NombreImpuesto()
        Get
            Return Me.nombresRetencionesField
        End Get
        Set
            Me.nombresRetencionesField = value
            ' Each setter in this class notifies after storing, so a handler that reads the
            ' property back sees the new value.
            Me.RaisePropertyChanged("NombresRetenciones")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property NombreRetencionesLocales() As NombreImpuesto()
        Get
            Return Me.nombreRetencionesLocalesField
        End Get
        Set
            Me.nombreRetencionesLocalesField = value
            ' The event name matches the singular property name NombreRetencionesLocales, so
            ' bindings must use that spelling.
            Me.RaisePropertyChanged("NombreRetencionesLocales")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=5)>  _
    Public Property Firmas() As FirmaOnLine()
        Get
            Return Me.firmasField
        End Get
        Set
            Me.firmasField = value
            ' Replacing the array notifies, but editing a FirmaOnLine inside it raises only that
            ' item's own event.
            Me.RaisePropertyChanged("Firmas")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property Pagare() As Pagare
        Get
            Return Me.pagareField
        End Get
        Set
            Me.pagareField = value
            ' Assigning Nothing removes the Pagare element from the next serialized output and
            ' still raises the event.
            Me.RaisePropertyChanged("Pagare")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=7)>  _
    Public Property DetallesConceptos() As DetallesConcepto()
        Get
            Return Me.detallesConceptosField
        End Get
        Set
            Me.detallesConceptosField = value
            ' Concept details are matched to concepts only by the caller's arrangement of this
            ' array. Nothing here links items to any identifier.
            Me.RaisePropertyChanged("DetallesConceptos")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property CamposExtra() As CamposExtraEscritorio
        Get
            Return Me.camposExtraField
        End Get
        Set
            Me.camposExtraField = value
            ' Replacing CamposExtra notifies on AdendaCFD, but changes inside the
            ' CamposExtraEscritorio object reach only that object's subscribers.
            Me.RaisePropertyChanged("CamposExtra")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property IdiomaPDF() As String
        Get
            Return Me.idiomaPDFField
        End Get
        Set
            Me.idiomaPDFField = value
            ' Written as an element after FormaGeneracion because of Order 10. Nothing restricts
            ' its values here.
            Me.RaisePropertyChanged("IdiomaPDF")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property ImporteConLetra() As String
        Get
            Return Me.importeConLetraField
        End Get
        Set
            Me.importeConLetraField = value
            ' An attribute, so it carries no Order. The attribute is omitted while the value is
            ' Nothing.
            Me.RaisePropertyChanged("ImporteConLetra")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property AjusteManual() As Boolean
        Get
            Return Me.ajusteManualField
        End Get
        Set
            Me.ajusteManualField = value
            ' Raised even when the Boolean is set to its current value.
            Me.RaisePropertyChanged("AjusteManual")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property SubtotalDespuesDescuento() As Decimal
        Get
            Return Me.subtotalDespuesDescuentoField
        End Get
        Set
            Me.subtotalDespuesDescuentoField = value
            ' No range check is made, so negative or inconsistent subtotals are stored and sent as
            ' given.
            Me.RaisePropertyChanged("SubtotalDespuesDescuento")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property PagoEnParcialidades() As String
        Get
            Return Me.pagoEnParcialidadesField
        End Get
        Set
            Me.pagoEnParcialidadesField = value
            ' Nothing interprets this string here; it is passed through to the XML attribute as it
            ' is.
            Me.RaisePropertyChanged("PagoEnParcialidades")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property FechaTipoDeCambio() As String
        Get
            Return Me.fechaTipoDeCambioField
        End Get
        Set
            Me.fechaTipoDeCambioField = value
            Me.RaisePropertyChanged("FechaTipoDeCambio")
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()> _
    Public Property Combustible() As Boolean
        Get
            Return Me.combustibleField
        End Get
        Set
            Me.combustibleField = value
            ' The last attribute of AdendaCFD. Like AjusteManual, it is always serialized because
            ' it is a value type.
            Me.RaisePropertyChanged("Combustible")
        End Set
    End Property

    ''' <summary>
    ''' AdendaCFD's event covers only its own properties. Nested objects raise their own separate
    ''' events.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same local-copy guard as the other classes, so a concurrent unsubscribe cannot turn the
        ' call into a null invocation.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class FirmaOnLine
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' FirmaOnLine has only Nombre and Puesto, written in that sequence.
    ''' </summary>
    Private nombreField As String

    Private puestoField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            ' Notifies with "Nombre", the same name Firma uses, so handlers shared across both
            ' types should check the sender's type.
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property

    '''<remarks/>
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

    ''' <summary>
    ''' Separate event per FirmaOnLine instance, so each signature in AdendaCFD.Firmas is observed
    ''' individually.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Same copy-then-check pattern as the other RaisePropertyChanged methods.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class Pagare
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Written as the TazaInteres element in invariant decimal form. No range is enforced, so a
    ''' percentage or a fraction is stored as given.
    ''' </summary>
    Private tazaInteresField As Decimal

    ''' <summary>
    ''' Date is a value type, so FechaPago is always written. When unset it carries Date's default
    ''' value, which the serializer emits as an xs:dateTime string.
    ''' </summary>
    Private fechaPagoField As Date

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property FechaPago() As Date
        Get
            Return Me.fechaPagoField
        End Get
        Set
            ' Stored with whatever Kind the Date has. The serializer's output depends on that
            ' Kind, so callers should be consistent.
            Me.fechaPagoField = value
            Me.RaisePropertyChanged("FechaPago")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class DetallesConcepto
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The first element of each concept, typed as TipoCalculoPartida and written before Descuento.
    ''' </summary>
    Private tipoCalculoField As TipoCalculoPartida

    ''' <summary>
    ''' Discount for this concept only. It is separate from AdendaCFD's document-level discount
    ''' attributes and is not summed into them here.
    ''' </summary>
    Private descuentoField As Decimal

    ''' <summary>
    ''' The four tax arrays at Order 2 to 5 each become a wrapper element with one child per item.
    ''' For example, Retenciones holds DetalleRetencion children.
    ''' </summary>
    Private retencionesField() As DetalleRetencion

    Private retencionesLocalesField() As DetalleRetencionLocal

    ''' <summary>
    ''' Transfer details follow the retention details in the XML because of their higher Order
    ''' value.
    ''' </summary>
    Private trasladosField() As DetalleTraslado

    Private trasladosLocalesField() As DetalleTrasladoLocal

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property Retenciones() As DetalleRetencion()
        Get
            Return Me.retencionesField
        End Get
        Set
            Me.retencionesField = value
            ' Only reassignment of the whole array notifies; edits to a DetalleRetencion item
            ' notify through that item.
            Me.RaisePropertyChanged("Retenciones")
        End Set
    End Property

    '''<remarks/>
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

    '''<remarks/>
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

    '''<remarks/>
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
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            ' Raises this concept's own event and does not propagate to the containing AdendaCFD.
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class DetalleRetencion
    Inherits Retencion

    ''' <summary>
    ''' Adds a Nombre element to the inherited impuesto and importe attributes. Retencion declares
    ''' no elements, so Order 0 here does not clash with base members.
    ''' </summary>
    Private nombreField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            ' Calls the base class's protected RaisePropertyChanged, so subscribers to the
            ' inherited PropertyChanged event also hear about Nombre.
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DetalleRetencion))>  _
Partial Public Class Retencion
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Attribute names come from the member names, so impuesto and importe stay lowercase in the
    ''' XML. Renaming these properties changes the attribute names.
    ''' </summary>
    Private impuestoField As String

    ''' <summary>
    ''' The XmlInclude on this class lets the serializer accept DetalleRetencion wherever a
    ''' Retencion is declared, marking such items with an xsi:type attribute.
    ''' </summary>
    Private importeField As Decimal

    '''<remarks/>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property impuesto() As String
        Get
            Return Me.impuestoField
        End Get
        Set
            Me.impuestoField = value
            ' Notifies with the lowercase name, matching the property as declared.
            Me.RaisePropertyChanged("impuesto")
        End Set
    End Property

    '''<remarks/>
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
    ''' Declared once here and shared by DetalleRetencion through inheritance, so both types notify
    ''' through this single event.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Derived classes route through this method too, so this guard covers their notifications
        ' as well.
        Dim handler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
        If (Not (handler) Is Nothing) Then
            handler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End If
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Partial Public Class DetalleRetencionLocal
    Inherits RetencionLocal

    ''' <summary>
    ''' Mirrors DetalleRetencion for the local variant, adding one Nombre element on top of what
    ''' RetencionLocal provides.
    ''' </summary>
    Private nombreField As String

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            ' This class declares no RaisePropertyChanged of its own, so the call resolves to the
            ' member it inherits through RetencionLocal.
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property
End Class
