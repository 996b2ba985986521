''' <summary>
''' Defines the data objects sent to a remote service and the WCF client that calls it.
''' ComprobanteRemota is the root request object: it holds a ReceptorR, an array of ConceptoR lines
''' (each of which may carry a CuentaPredialR) and many optional complement objects. XmlSerializer
''' turns these objects into XML, using the Order values to fix the element sequence and
''' XmlAttribute to write the scalar values of ConceptoR as attributes. Every property setter stores
''' its value and then raises PropertyChanged with the property's name. ConexionRemotaSoapClient
''' takes a Credenciales object in each method and forwards the call unchanged through its channel,
''' returning the service's response object.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Public Class CuentaPredialR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Backing field for numero; it stays Nothing until the property is assigned, and XmlSerializer
    ''' leaves out a null string element, so an unset number produces no element at all.
    ''' </summary>
    Private numeroField As String

    ''' <summary>
    ''' XmlSerializer requires Order on every element member of a type once any member uses it, so a
    ''' new element property added here must also get an Order value or serialization of the type
    ''' fails.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property numero() As String
        Get
            Return Me.numeroField
        End Get
        Set
            ' The field is written before the event is raised so that a handler reading numero
            ' inside PropertyChanged already sees the new value; the event fires on every
            ' assignment, even when the same value is assigned again.
            Me.numeroField = value
            Me.RaisePropertyChanged("numero")
        End Set
    End Property

    ''' <summary>
    ''' Listeners attach here; the name passed in the event arguments is the property name as a
    ''' string, so a renamed property must also get its string in the setter changed to match.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' VB's RaiseEvent does nothing when no handler is attached, so setters can run before any
    ''' listener subscribes without an error. It is Protected so that a derived class can raise the
    ''' event for its own properties.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One line of the request: the element properties hold optional nested objects, and the Decimal
''' and String properties are written as XML attributes of the line element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Public Class ConceptoR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' The nested objects in these five fields default to Nothing, and a null reference element
    ''' without IsNullable is left out of the XML, so a line only carries the complements the caller
    ''' assigns.
    ''' </summary>
    Private informacionAduaneraField As InformacionAduaneraR

    Private cuentaPredialField As CuentaPredialR

    Private complementoInstitucionesEducativasField As InstEducativasR

    Private complementoVehiculosField As VentaVehiculosR

    Private detalleConceptoField As DetallesConcepto

    ''' <summary>
    ''' Decimal fields default to 0; since value-type attributes have no null state, cantidad,
    ''' valorUnitario and importe are always written as attributes, even when never set.
    ''' </summary>
    Private cantidadField As Decimal

    Private unidadField As String

    Private noIdentificacionField As String

    Private descripcionField As String

    Private valorUnitarioField As Decimal

    Private importeField As Decimal

    ''' <summary>
    ''' Orders 0 to 4 fix the sequence of the nested elements inside the line; the attribute
    ''' properties below take no Order because attributes are not part of the element sequence.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property InformacionAduanera() As InformacionAduaneraR
        Get
            Return Me.informacionAduaneraField
        End Get
        Set
            Me.informacionAduaneraField = value
            Me.RaisePropertyChanged("InformacionAduanera")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CuentaPredial() As CuentaPredialR
        Get
            Return Me.cuentaPredialField
        End Get
        Set
            Me.cuentaPredialField = value
            Me.RaisePropertyChanged("CuentaPredial")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property ComplementoInstitucionesEducativas() As InstEducativasR
        Get
            Return Me.complementoInstitucionesEducativasField
        End Get
        Set
            Me.complementoInstitucionesEducativasField = value
            Me.RaisePropertyChanged("ComplementoInstitucionesEducativas")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property ComplementoVehiculos() As VentaVehiculosR
        Get
            Return Me.complementoVehiculosField
        End Get
        Set
            Me.complementoVehiculosField = value
            Me.RaisePropertyChanged("ComplementoVehiculos")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property DetalleConcepto() As DetallesConcepto
        Get
            Return Me.detalleConceptoField
        End Get
        Set
            Me.detalleConceptoField = value
            Me.RaisePropertyChanged("DetalleConcepto")
        End Set
    End Property

    ''' <summary>
    ''' Written as an attribute named cantidad; nothing in this class ties it to valorUnitario or
    ''' importe.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property cantidad() As Decimal
        Get
            Return Me.cantidadField
        End Get
        Set
            Me.cantidadField = value
            Me.RaisePropertyChanged("cantidad")
        End Set
    End Property

    ''' <summary>
    ''' String attributes such as unidad, noIdentificacion and descripcion are omitted from the XML
    ''' while they are Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property unidad() As String
        Get
            Return Me.unidadField
        End Get
        Set
            Me.unidadField = value
            Me.RaisePropertyChanged("unidad")
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property noIdentificacion() As String
        Get
            Return Me.noIdentificacionField
        End Get
        Set
            Me.noIdentificacionField = value
            Me.RaisePropertyChanged("noIdentificacion")
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property descripcion() As String
        Get
            Return Me.descripcionField
        End Get
        Set
            Me.descripcionField = value
            Me.RaisePropertyChanged("descripcion")
        End Set
    End Property

    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property valorUnitario() As Decimal
        Get
            Return Me.valorUnitarioField
        End Get
        Set
            Me.valorUnitarioField = value
            Me.RaisePropertyChanged("valorUnitario")
        End Set
    End Property

    ''' <summary>
    ''' importe is stored exactly as assigned and never computed here: with cantidad 2 and
    ''' valorUnitario 10.50, importe stays 0 unless the caller sets it to 21.00 itself.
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

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Same pattern as in CuentaPredialR: the event carries this line as sender and the changed
    ''' property's name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Recipient data of the request, held as sixteen string elements written in Order 0 to 15; each
''' one is left out of the XML while it is Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Public Class ReceptorR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    ''' <summary>
    ''' Every field here is a String with no validation or formatting, so any length, format or
    ''' empty value reaches the XML exactly as the caller set it.
    ''' </summary>
    Private nombreClienteField As String

    Private contactoField As String

    Private emailContactoField As String

    Private telefonoContactoField As String

    Private rFCField As String

    Private nombreField As String

    Private calleField As String

    Private noExteriorField As String

    Private noInteriorField As String

    Private coloniaField As String

    Private localidadField As String

    Private referenciaField As String

    Private municipioField As String

    Private estadoField As String

    Private paisField As String

    Private codigoPostalField As String

    ''' <summary>
    ''' The element name comes from the property name exactly, including case, so NombreCliente,
    ''' emailContacto and calle keep their differing capitalisation on the wire; renaming a property
    ''' changes the XML the service receives.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property NombreCliente() As String
        Get
            Return Me.nombreClienteField
        End Get
        Set
            Me.nombreClienteField = value
            Me.RaisePropertyChanged("NombreCliente")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Contacto() As String
        Get
            Return Me.contactoField
        End Get
        Set
            Me.contactoField = value
            Me.RaisePropertyChanged("Contacto")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property emailContacto() As String
        Get
            Return Me.emailContactoField
        End Get
        Set
            Me.emailContactoField = value
            Me.RaisePropertyChanged("emailContacto")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property TelefonoContacto() As String
        Get
            Return Me.telefonoContactoField
        End Get
        Set
            Me.telefonoContactoField = value
            Me.RaisePropertyChanged("TelefonoContacto")
        End Set
    End Property

    ''' <summary>
    ''' RFC is written after the contact fields and before the name and address fields because of
    ''' its Order value of 4.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property RFC() As String
        Get
            Return Me.rFCField
        End Get
        Set
            Me.rFCField = value
            Me.RaisePropertyChanged("RFC")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property

    ''' <summary>
    ''' The address properties from calle (Order 6) through codigoPostal (Order 15) are written in
    ''' that fixed order; reordering the Order values reorders the XML elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property calle() As String
        Get
            Return Me.calleField
        End Get
        Set
            Me.calleField = value
            Me.RaisePropertyChanged("calle")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property noExterior() As String
        Get
            Return Me.noExteriorField
        End Get
        Set
            Me.noExteriorField = value
            Me.RaisePropertyChanged("noExterior")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property noInterior() As String
        Get
            Return Me.noInteriorField
        End Get
        Set
            Me.noInteriorField = value
            Me.RaisePropertyChanged("noInterior")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property colonia() As String
        Get
            Return Me.coloniaField
        End Get
        Set
            Me.coloniaField = value
            Me.RaisePropertyChanged("colonia")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property localidad() As String
        Get
            Return Me.localidadField
        End Get
        Set
            Me.localidadField = value
            Me.RaisePropertyChanged("localidad")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property referencia() As String
        Get
            Return Me.referenciaField
        End Get
        Set
            Me.referenciaField = value
            Me.RaisePropertyChanged("referencia")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property municipio() As String
        Get
            Return Me.municipioField
        End Get
        Set
            Me.municipioField = value
            Me.RaisePropertyChanged("municipio")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
    Public Property estado() As String
        Get
            Return Me.estadoField
        End Get
        Set
            Me.estadoField = value
            Me.RaisePropertyChanged("estado")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
    Public Property pais() As String
        Get
            Return Me.paisField
        End Get
        Set
            Me.paisField = value
            Me.RaisePropertyChanged("pais")
        End Set
    End Property

    ''' <summary>
    ''' codigoPostal is a String, so leading zeros survive serialization unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
    Public Property codigoPostal() As String
        Get
            Return Me.codigoPostalField
        End Get
        Set
            Me.codigoPostalField = value
            Me.RaisePropertyChanged("codigoPostal")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the change notification for ReceptorR properties; a handler sees the new value
    ''' because each setter assigns first.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Root object passed to GenerarCFDIv32 and GenerarTicket; element Orders 0 to 36 set the sequence
''' of its scalar values, the recipient, the line arrays and the complements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Public Class ComprobanteRemota
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged

    Private formaDePagoField As String

    Private condicionesDePagoField As String

    ''' <summary>
    ''' subTotal and total are plain stored Decimals and are not derived from the lines: with two
    ''' lines whose importe is 50 each and a descuento of 10, the caller itself must set subTotal to
    ''' 100 and total to whatever its own calculation gives.
    ''' </summary>
    Private subTotalField As Decimal

    ''' <summary>
    ''' Nullable so that no discount can be told apart from a zero discount.
    ''' </summary>
    Private descuentoField As System.Nullable(Of Decimal)

    Private motivoDescuentoField As String

    ''' <summary>
    ''' Kept as a String, so the caller decides the number format sent for the exchange rate.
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

    ''' <summary>
    ''' Together with FolioFiscalOrig, SerieFolioFiscalOrig and MontoFolioFiscalOrig, these hold
    ''' optional values that default to Nothing.
    ''' </summary>
    Private fechaFolioFiscalOrigField As System.Nullable(Of Date)

    Private montoFolioFiscalOrigField As System.Nullable(Of Decimal)

    Private receptorField As ReceptorR

    ''' <summary>
    ''' Array fields start as Nothing; a null array is left out of the XML, while an empty array is
    ''' written as an empty wrapper element.
    ''' </summary>
    Private conceptosField() As ConceptoR

    Private impuestosField As ImpuestosR

    Private regimenesFiscalesField() As RegimenFiscalR

    Private complementoImpuestosLocalesField As ImpuestosLocalesR

    Private etiquetasField() As EtiquetaPersonalizadaR

    Private firmasField() As FirmaOnLine

    Private pagareField As Pagare

    Private complementoIntegranteCoordinadoField As IntegranteCoordinadoR

    Private complementoTuristaField As TuristaPasajeroExtranjeroR

    Private complementoSPEIField As SPEIR

    Private complementoLeyendasFiscalesField As LeyendaFiscalR

    Private complementoDonatariasField As DonatariasR

    Private complementoDivisasField As DivisaR

    Private complementoNominaField As NominaR

    Private complementoNotariosField As NotariosPublicosR

    Private referenciaField As String

    Private claveCFDIField As String

    ''' <summary>
    ''' Non-nullable, so it is always written, as 0 when never set, and it is stored independently
    ''' of descuento.
    ''' </summary>
    Private porcentajeDescuentoField As Decimal

    Private fechaTipoCambioField As System.Nullable(Of Date)

    Private importeConLetraField As String

    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property formaDePago() As String
        Get
            Return Me.formaDePagoField
        End Get
        Set
            Me.formaDePagoField = value
            Me.RaisePropertyChanged("formaDePago")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property condicionesDePago() As String
        Get
            Return Me.condicionesDePagoField
        End Get
        Set
            Me.condicionesDePagoField = value
            Me.RaisePropertyChanged("condicionesDePago")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property subTotal() As Decimal
        Get
            Return Me.subTotalField
        End Get
        Set
            Me.subTotalField = value
            Me.RaisePropertyChanged("subTotal")
        End Set
    End Property

    ''' <summary>
    ''' IsNullable:=true makes a Nothing value serialize as an element marked xsi:nil="true" instead
    ''' of being omitted, so the element is always present in the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=3)>  _
    Public Property descuento() As System.Nullable(Of Decimal)
        Get
            Return Me.descuentoField
        End Get
        Set
            Me.descuentoField = value
            Me.RaisePropertyChanged("descuento")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property motivoDescuento() As String
        Get
            Return Me.motivoDescuentoField
        End Get
        Set
            Me.motivoDescuentoField = value
            Me.RaisePropertyChanged("motivoDescuento")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
    Public Property TipoCambio() As String
        Get
            Return Me.tipoCambioField
        End Get
        Set
            Me.tipoCambioField = value
            Me.RaisePropertyChanged("TipoCambio")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
    Public Property Moneda() As String
        Get
            Return Me.monedaField
        End Get
        Set
            Me.monedaField = value
            Me.RaisePropertyChanged("Moneda")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
    Public Property total() As Decimal
        Get
            Return Me.totalField
        End Get
        Set
            Me.totalField = value
            Me.RaisePropertyChanged("total")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
    Public Property tipoDeComprobante() As String
        Get
            Return Me.tipoDeComprobanteField
        End Get
        Set
            Me.tipoDeComprobanteField = value
            Me.RaisePropertyChanged("tipoDeComprobante")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
    Public Property metodoDePago() As String
        Get
            Return Me.metodoDePagoField
        End Get
        Set
            Me.metodoDePagoField = value
            Me.RaisePropertyChanged("metodoDePago")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
    Public Property LugarExpedicion() As String
        Get
            Return Me.lugarExpedicionField
        End Get
        Set
            Me.lugarExpedicionField = value
            Me.RaisePropertyChanged("LugarExpedicion")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
    Public Property NumCtaPago() As String
        Get
            Return Me.numCtaPagoField
        End Get
        Set
            Me.numCtaPagoField = value
            Me.RaisePropertyChanged("NumCtaPago")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
    Public Property FolioFiscalOrig() As String
        Get
            Return Me.folioFiscalOrigField
        End Get
        Set
            Me.folioFiscalOrigField = value
            Me.RaisePropertyChanged("FolioFiscalOrig")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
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
    ''' Also IsNullable, so an unset date is sent as a nil element rather than left out.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=14)>  _
    Public Property FechaFolioFiscalOrig() As System.Nullable(Of Date)
        Get
            Return Me.fechaFolioFiscalOrigField
        End Get
        Set
            Me.fechaFolioFiscalOrigField = value
            Me.RaisePropertyChanged("FechaFolioFiscalOrig")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=15)>  _
    Public Property MontoFolioFiscalOrig() As System.Nullable(Of Decimal)
        Get
            Return Me.montoFolioFiscalOrigField
        End Get
        Set
            Me.montoFolioFiscalOrigField = value
            Me.RaisePropertyChanged("MontoFolioFiscalOrig")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
    Public Property Receptor() As ReceptorR
        Get
            Return Me.receptorField
        End Get
        Set
            Me.receptorField = value
            Me.RaisePropertyChanged("Receptor")
        End Set
    End Property

    ''' <summary>
    ''' XmlArray writes a Conceptos wrapper element with one child per array item, each named after
    ''' its type (ConceptoR) since no item name is given. Replacing the array raises
    ''' PropertyChanged, but changing an element inside the existing array does not.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=17)>  _
    Public Property Conceptos() As ConceptoR()
        Get
            Return Me.conceptosField
        End Get
        Set
            Me.conceptosField = value
            Me.RaisePropertyChanged("Conceptos")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
    Public Property Impuestos() As ImpuestosR
        Get
            Return Me.impuestosField
        End Get
        Set
            Me.impuestosField = value
            Me.RaisePropertyChanged("Impuestos")
        End Set
    End Property

    ''' <summary>
    ''' Same array pattern as Conceptos: a RegimenesFiscales wrapper with one child element per
    ''' RegimenFiscalR.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=19)>  _
    Public Property RegimenesFiscales() As RegimenFiscalR()
        Get
            Return Me.regimenesFiscalesField
        End Get
        Set
            Me.regimenesFiscalesField = value
            Me.RaisePropertyChanged("RegimenesFiscales")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
    Public Property ComplementoImpuestosLocales() As ImpuestosLocalesR
        Get
            Return Me.complementoImpuestosLocalesField
        End Get
        Set
            Me.complementoImpuestosLocalesField = value
            Me.RaisePropertyChanged("ComplementoImpuestosLocales")
        End Set
    End Property

    <System.Xml.Serialization.XmlArrayAttribute(Order:=21)>  _
    Public Property Etiquetas() As EtiquetaPersonalizadaR()
        Get
            Return Me.etiquetasField
        End Get
        Set
            Me.etiquetasField = value
            Me.RaisePropertyChanged("Etiquetas")
        End Set
    End Property

    ''' <summary>
    ''' Firmas holds FirmaOnLine items and is serialized as a wrapped array at position 22.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=22)>  _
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
    ''' The property shares its name with its type Pagare, which VB allows; inside this class the
    ''' name refers to the property unless qualified.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
    Public Property Pagare() As Pagare
        Get
            Return Me.pagareField
        End Get
        Set
            Me.pagareField = value
            Me.RaisePropertyChanged("Pagare")
        End Set
    End Property

    ''' <summary>
    ''' Complement elements from Order 24 to 31 are each optional and omitted while Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
    Public Property ComplementoIntegranteCoordinado() As IntegranteCoordinadoR
        Get
            Return Me.complementoIntegranteCoordinadoField
        End Get
        Set
            Me.complementoIntegranteCoordinadoField = value
            Me.RaisePropertyChanged("ComplementoIntegranteCoordinado")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
    Public Property ComplementoTurista() As TuristaPasajeroExtranjeroR
        Get
            Return Me.complementoTuristaField
        End Get
        Set
            Me.complementoTuristaField = value
            Me.RaisePropertyChanged("ComplementoTurista")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
    Public Property ComplementoSPEI() As SPEIR
        Get
            Return Me.complementoSPEIField
        End Get
        Set
            Me.complementoSPEIField = value
            Me.RaisePropertyChanged("ComplementoSPEI")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
    Public Property ComplementoLeyendasFiscales() As LeyendaFiscalR
        Get
            Return Me.complementoLeyendasFiscalesField
        End Get
        Set
            Me.complementoLeyendasFiscalesField = value
            Me.RaisePropertyChanged("ComplementoLeyendasFiscales")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
    Public Property ComplementoDonatarias() As DonatariasR
        Get
            Return Me.complementoDonatariasField
        End Get
        Set
            Me.complementoDonatariasField = value
            Me.RaisePropertyChanged("ComplementoDonatarias")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
    Public Property ComplementoDivisas() As DivisaR
        Get
            Return Me.complementoDivisasField
        End Get
        Set
            Me.complementoDivisasField = value
            Me.RaisePropertyChanged("ComplementoDivisas")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
    Public Property ComplementoNomina() As NominaR
        Get
            Return Me.complementoNominaField
        End Get
        Set
            Me.complementoNominaField = value
            Me.RaisePropertyChanged("ComplementoNomina")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
    Public Property ComplementoNotarios() As NotariosPublicosR
        Get
            Return Me.complementoNotariosField
        End Get
        Set
            Me.complementoNotariosField = value
            Me.RaisePropertyChanged("ComplementoNotarios")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
    Public Property Referencia() As String
        Get
            Return Me.referenciaField
        End Get
        Set
            Me.referenciaField = value
            Me.RaisePropertyChanged("Referencia")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
    Public Property ClaveCFDI() As String
        Get
            Return Me.claveCFDIField
        End Get
        Set
            Me.claveCFDIField = value
            Me.RaisePropertyChanged("ClaveCFDI")
        End Set
    End Property

    <System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
    Public Property PorcentajeDescuento() As Decimal
        Get
            Return Me.porcentajeDescuentoField
        End Get
        Set
            Me.porcentajeDescuentoField = value
            Me.RaisePropertyChanged("PorcentajeDescuento")
        End Set
    End Property

    ''' <summary>
    ''' Like descuento, a Nothing date is written as a nil element rather than omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=35)>  _
    Public Property FechaTipoCambio() As System.Nullable(Of Date)
        Get
            Return Me.fechaTipoCambioField
        End Get
        Set
            Me.fechaTipoCambioField = value
            Me.RaisePropertyChanged("FechaTipoCambio")
        End Set
    End Property

    ''' <summary>
    ''' Stored as given; no conversion from total is done here, so the text must agree with total by
    ''' the caller's own means.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=36)>  _
    Public Property ImporteConLetra() As String
        Get
            Return Me.importeConLetraField
        End Get
        Set
            Me.importeConLetraField = value
            Me.RaisePropertyChanged("ImporteConLetra")
        End Set
    End Property

    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

    ''' <summary>
    ''' Raises the change notification for ComprobanteRemota; setting an array or nested object
    ''' property reports only that property, not changes inside the object assigned to it.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Client proxy built on ClientBase: the constructors choose how the endpoint and binding are
''' found, and each operation forwards its arguments through the channel and returns the reply.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
 System.Diagnostics.DebuggerStepThroughAttribute()>  _
Public Class ConexionRemotaSoapClient
    Inherits System.ServiceModel.ClientBase(Of ConexionRemota.WSRemota32_Test.ConexionRemotaSoap)
    Implements ConexionRemota.WSRemota32_Test.ConexionRemotaSoap

    ''' <summary>
    ''' Takes the endpoint for this contract from the application's configuration file, so that
    ''' configuration must define one for ConexionRemotaSoap.
    ''' </summary>
    Public Sub New()
        MyBase.New
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String)
        MyBase.New(endpointConfigurationName)
    End Sub

    ''' <summary>
    ''' Uses the binding of the named configuration entry but sends requests to remoteAddress,
    ''' letting the target address change without editing the configuration.
    ''' </summary>
    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(endpointConfigurationName, remoteAddress)
    End Sub

    ''' <summary>
    ''' Needs no configuration file: binding and address come entirely from the caller.
    ''' </summary>
    Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
        MyBase.New(binding, remoteAddress)
    End Sub

    ''' <summary>
    ''' The channel is opened on first use; a fault from the service or a transport failure surfaces
    ''' as an exception from this call instead of a response object.
    ''' </summary>
    Public Function GenerarCFDIv32(ByVal credenciales As Credenciales, ByVal comprobante As ComprobanteRemota) As RespuestaOperacion Implements ConexionRemotaSoap.GenerarCFDIv32
        Return MyBase.Channel.GenerarCFDIv32(credenciales, comprobante)
    End Function

    ''' <summary>
    ''' Takes the same ComprobanteRemota type as GenerarCFDIv32 but returns a RespuestaTicket
    ''' instead of a RespuestaOperacion.
    ''' </summary>
    Public Function GenerarTicket(ByVal credenciales As Credenciales, ByVal ticket As ComprobanteRemota) As RespuestaTicket Implements ConexionRemotaSoap.GenerarTicket
        Return MyBase.Channel.GenerarTicket(credenciales, ticket)
    End Function

    ''' <summary>
    ''' Takes a ComprobanteR rather than a ComprobanteRemota, so the two generation paths build
    ''' their request from different types.
    ''' </summary>
    Public Function GenerarCFDIv32Escritorio(ByVal credenciales As Credenciales, ByVal comprobante As ComprobanteR) As RespuestaOperacion Implements ConexionRemotaSoap.GenerarCFDIv32Escritorio
        Return MyBase.Channel.GenerarCFDIv32Escritorio(credenciales, comprobante)
    End Function

    ''' <summary>
    ''' All identifiers in uuids travel in a single request and the reply comes back as one
    ''' RespuestaCancelacionR for the whole array.
    ''' </summary>
    Public Function CancelarCFDIs(ByVal credenciales As Credenciales, ByVal uuids() As String) As RespuestaCancelacionR Implements ConexionRemotaSoap.CancelarCFDIs
        Return MyBase.Channel.CancelarCFDIs(credenciales, uuids)
    End Function

    ''' <summary>
    ''' uuid and email are passed through unchanged; no format check is made before the call.
    ''' </summary>
    Public Function EnviarCFDI(ByVal credenciales As Credenciales, ByVal uuid As String, ByVal email As String) As RespuestaOperacion Implements ConexionRemotaSoap.EnviarCFDI
        Return MyBase.Channel.EnviarCFDI(credenciales, uuid, email)
    End Function

    ''' <summary>
    ''' Needs only the credentials; the result comes back in a RespuestaDatosSucursal.
    ''' </summary>
    Public Function ObtenerDatosSucursal(ByVal credenciales As Credenciales) As RespuestaDatosSucursal Implements ConexionRemotaSoap.ObtenerDatosSucursal
        Return MyBase.Channel.ObtenerDatosSucursal(credenciales)
    End Function

    Public Function ObtenerNumeroCreditos(ByVal credenciales As Credenciales) As RespuestaNumeroCreditos Implements ConexionRemotaSoap.ObtenerNumeroCreditos
        Return MyBase.Channel.ObtenerNumeroCreditos(credenciales)
    End Function

    ''' <summary>
    ''' Returns the same RespuestaOperacion type used by the generation and send calls.
    ''' </summary>
    Public Function ObtenerPDF(ByVal credenciales As Credenciales, ByVal uuid As String) As RespuestaOperacion Implements ConexionRemotaSoap.ObtenerPDF
        Return MyBase.Channel.ObtenerPDF(credenciales, uuid)
    End Function

    ''' <summary>
    ''' Looks a document up by a reference string instead of a uuid, using the same credentials and
    ''' the same response type.
    ''' </summary>
    Public Function ObtenerXMLPorReferencia(ByVal credenciales As Credenciales, ByVal referencia As String) As RespuestaOperacion Implements ConexionRemotaSoap.ObtenerXMLPorReferencia
        Return MyBase.Channel.ObtenerXMLPorReferencia(credenciales, referencia)
    End Function

    ''' <summary>
    ''' Same call shape as ObtenerPDF, passing the credentials and uuid straight through to the
    ''' channel.
    ''' </summary>
    Public Function ObtenerXMLPorUUID(ByVal credenciales As Credenciales, ByVal uuid As String) As RespuestaOperacion Implements ConexionRemotaSoap.ObtenerXMLPorUUID
        Return MyBase.Channel.ObtenerXMLPorUUID(credenciales, uuid)
    End Function
End Class
