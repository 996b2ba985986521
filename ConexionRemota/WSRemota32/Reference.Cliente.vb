' Defines the client side of a SOAP service. A serializable data class carries a document's
' amounts, payment fields, line items and optional attached sections. An interface declares ten
' remote operations, and a client class forwards each of them over its channel. Callers fill a
' ComprobanteRemota and pass it, with Credenciales, to a ConexionRemotaSoapClient method. The
' channel then serializes it with XmlSerializer in the element sequence fixed by the Order values
' and returns the reply object. Every property setter stores its value and then raises
' PropertyChanged, so bound views track each assignment. The client needs an endpoint, either from
' configuration or passed to a constructor, before any call.
Namespace WSRemota32
    
    ''' <summary>
    ''' The XmlType namespace qualifies every element this class writes. Changing it would make the
    ''' service no longer match the elements. INotifyPropertyChanged is implemented so that UI
    ''' bindings or observers learn of each property assignment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class ComprobanteRemota
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing fields hold values exactly as assigned. No property validates, trims or
        ''' recalculates anything, so any checking of the data happens outside this class.
        ''' </summary>
        Private formaDePagoField As String
        
        Private condicionesDePagoField As String
        
        ''' <summary>
        ''' This is a plain Decimal, not a Nullable, so it defaults to 0 and is always written to
        ''' the message even when never set.
        ''' </summary>
        Private subTotalField As Decimal
        
        ''' <summary>
        ''' The Nullable type lets "no discount" be told apart from a discount of 0. Nothing is
        ''' written as a nil element instead of being left out, because of IsNullable on the
        ''' property.
        ''' </summary>
        Private descuentoField As System.Nullable(Of Decimal)
        
        Private motivoDescuentoField As String
        
        ''' <summary>
        ''' The exchange rate is held and sent as text, with no parsing or number formatting here.
        ''' Whatever string the caller puts in is what the service receives.
        ''' </summary>
        Private tipoCambioField As String
        
        Private monedaField As String
        
        ''' <summary>
        ''' Like subTotal, this is a non-nullable Decimal that is always serialized. The class never
        ''' checks it against subTotal, descuento or the line items.
        ''' </summary>
        Private totalField As Decimal
        
        Private tipoDeComprobanteField As String
        
        Private metodoDePagoField As String
        
        Private lugarExpedicionField As String
        
        Private numCtaPagoField As String
        
        Private folioFiscalOrigField As String
        
        Private serieFolioFiscalOrigField As String
        
        ''' <summary>
        ''' Nullable, so an unknown date goes out as a nil element rather than a default date value.
        ''' </summary>
        Private fechaFolioFiscalOrigField As System.Nullable(Of Date)
        
        Private montoFolioFiscalOrigField As System.Nullable(Of Decimal)
        
        Private receptorField As ReceptorR
        
        ''' <summary>
        ''' Array-typed fields are exposed by reference. Changing an element in place, or an item's
        ''' own fields, does not pass through the setter and raises no PropertyChanged for this
        ''' property.
        ''' </summary>
        Private conceptosField() As ConceptoR
        
        Private impuestosField As ImpuestosR
        
        Private regimenesFiscalesField() As RegimenFiscalR
        
        Private complementoImpuestosLocalesField As ImpuestosLocalesR
        
        Private etiquetasField() As EtiquetaPersonalizadaR
        
        ''' <summary>
        ''' Holds items of type FirmaOnLine. The class shows nothing about how its elements are
        ''' filled or used beyond serializing them.
        ''' </summary>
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
        ''' Non-nullable, so it is always sent, 0 when unset. Nothing in the class derives it from
        ''' descuento or subTotal, or the reverse.
        ''' </summary>
        Private porcentajeDescuentoField As Decimal
        
        ''' <summary>
        ''' Nullable like the other dates, so leaving it Nothing produces a nil element.
        ''' </summary>
        Private fechaTipoCambioField As System.Nullable(Of Date)
        
        ''' <summary>
        ''' Only stored and sent. No code here converts total to this text, so the caller keeps the
        ''' two consistent.
        ''' </summary>
        Private importeConLetraField As String
        
        ''' <summary>
        ''' XmlSerializer requires an Order on every serialized member once any member has one. A
        ''' new property needs the next number, 37, or serialization fails. The numbers 0 to 36 set
        ''' the element sequence the service expects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property formaDePago() As String
            Get
                Return Me.formaDePagoField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers reading the
                ' property see the new value. The event fires even when the same value is assigned
                ' again, because there is no equality check.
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
        
        ''' <summary>
        ''' An unset subTotal serializes as 0, since the type cannot hold Nothing.
        ''' </summary>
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
        ''' IsNullable:=true makes a Nothing value appear as an element marked nil instead of being
        ''' omitted. The service therefore always receives this element.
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
        
        ''' <summary>
        ''' The name passed to RaisePropertyChanged must match the property name exactly, including
        ''' the capital T. A different spelling would leave bindings on TipoCambio stale.
        ''' </summary>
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
        
        ''' <summary>
        ''' Carried as free text. Nothing in the class restricts it to a set of values.
        ''' </summary>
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
        ''' Together with FolioFiscalOrig, SerieFolioFiscalOrig and MontoFolioFiscalOrig, this is
        ''' sent only as supplied. The class does not require the four to be set together.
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
        
        ''' <summary>
        ''' Nullable Decimal with IsNullable:=true. An unknown amount is sent as nil, which the
        ''' service can tell apart from 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' A reference to a ReceptorR object. Setting it to Nothing leaves its element out, because
        ''' IsNullable is not set here.
        ''' </summary>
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
        ''' XmlArray writes a Conceptos wrapper element with one child per array item. A Nothing
        ''' array leaves the wrapper out, while an empty array writes an empty wrapper.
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
        
        ''' <summary>
        ''' Holds a single ImpuestosR object, not an array, so it is written as one element rather
        ''' than a wrapped list.
        ''' </summary>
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
        ''' Same array behaviour as Conceptos: Nothing leaves the wrapper out, and an empty array
        ''' sends an empty one.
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
        
        ''' <summary>
        ''' Each Complemento property is an optional nested object. Leaving one Nothing omits its
        ''' element entirely, so callers set only the sections the document carries.
        ''' </summary>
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
        
        ''' <summary>
        ''' Array of custom labels. The same Nothing-versus-empty rule as the other XmlArray members
        ''' applies.
        ''' </summary>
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
        ''' Serialized as a wrapped list like the other arrays, with one child element per
        ''' FirmaOnLine item.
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
        ''' The property shares its name with its type Pagare. The declared type still resolves to
        ''' the Pagare class in this namespace.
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
        
        ''' <summary>
        ''' Like the other complement properties, it is only stored and serialized. Nothing here
        ''' checks that its contents fit the document type in tipoDeComprobante.
        ''' </summary>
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
        
        ''' <summary>
        ''' A caller-chosen text value. ObtenerXMLPorReferencia on the service contract takes a
        ''' string argument named referencia.
        ''' </summary>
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
        
        ''' <summary>
        ''' Sent unchanged. The class neither creates nor checks this value.
        ''' </summary>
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
        ''' The last nullable field. When Nothing it is written as nil, not omitted.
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
        ''' Order 36 is the highest in use, so any new serialized member must come after it.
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
        
        ''' <summary>
        ''' With no subscribers, RaiseEvent does nothing, so setters are safe to call before
        ''' anything binds.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so a derived class can raise notifications for its own properties. A new event
        ''' argument object is made on every call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' ConfigurationName is the contract name a configuration endpoint must use. The parameterless
    ''' client constructor finds its endpoint through this name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.melderix.com/", ConfigurationName:="WSRemota32.ConexionRemotaSoap")>  _
    Public Interface ConexionRemotaSoap
        
        ''' <summary>
        ''' The Action is the SOAP action header the service routes on, and ReplyAction "*" accepts
        ''' any reply action. SupportFaults lets SOAP faults come back as FaultException. The two
        ''' ServiceKnownType entries let the serializer handle TrasladoLocal and RetencionLocal
        ''' objects where a base type is declared. Every operation repeats these attributes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/GenerarCFDIv32", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal))>  _
        Function GenerarCFDIv32(ByVal credenciales As Credenciales, ByVal comprobante As ComprobanteRemota) As RespuestaOperacion
        
        ''' <summary>
        ''' Takes the same ComprobanteRemota type as GenerarCFDIv32 but returns a RespuestaTicket,
        ''' so callers handle a different reply shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/GenerarTicket", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal))>  _
        Function GenerarTicket(ByVal credenciales As Credenciales, ByVal ticket As ComprobanteRemota) As RespuestaTicket
        
        ''' <summary>
        ''' Takes a ComprobanteR, a different type from ComprobanteRemota, so this operation's
        ''' message layout is defined by that class.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/GenerarCFDIv32Escritorio", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal))>  _
        Function GenerarCFDIv32Escritorio(ByVal credenciales As Credenciales, ByVal comprobante As ComprobanteR) As RespuestaOperacion
        
        ''' <summary>
        ''' Accepts an array of identifiers in one call and returns a single RespuestaCancelacionR
        ''' for the whole request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/CancelarCFDIs", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal))>  _
        Function CancelarCFDIs(ByVal credenciales As Credenciales, ByVal uuids() As String) As RespuestaCancelacionR
        
        ''' <summary>
        ''' Takes an identifier and an email string, both sent as given. No format is checked on the
        ''' client side.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/EnviarCFDI", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal))>  _
        Function EnviarCFDI(ByVal credenciales As Credenciales, ByVal uuid As String, ByVal email As String) As RespuestaOperacion
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/ObtenerDatosSucursal", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal))>  _
        Function ObtenerDatosSucursal(ByVal credenciales As Credenciales) As RespuestaDatosSucursal
        
        ''' <summary>
        ''' Needs only credentials. The reply type RespuestaNumeroCreditos is specific to this
        ''' operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/ObtenerNumeroCreditos", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal))>  _
        Function ObtenerNumeroCreditos(ByVal credenciales As Credenciales) As RespuestaNumeroCreditos
        
        ''' <summary>
        ''' This operation, ObtenerXMLPorReferencia, ObtenerXMLPorUUID, EnviarCFDI and the two
        ''' CFDI-generating calls all share the RespuestaOperacion reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/ObtenerPDF", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal))>  _
        Function ObtenerPDF(ByVal credenciales As Credenciales, ByVal uuid As String) As RespuestaOperacion
        
        ''' <summary>
        ''' Looks up by the caller's reference string rather than by uuid.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/ObtenerXMLPorReferencia", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal))>  _
        Function ObtenerXMLPorReferencia(ByVal credenciales As Credenciales, ByVal referencia As String) As RespuestaOperacion
        
        <System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/ObtenerXMLPorUUID", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
         System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal))>  _
        Function ObtenerXMLPorUUID(ByVal credenciales As Credenciales, ByVal uuid As String) As RespuestaOperacion
        
    End Interface
    
    ''' <summary>
    ''' XmlSerializer writes enum values by member name, not by the numbers 0 to 2. Renaming a
    ''' member changes the text sent, while renumbering does not. No member of this file uses the
    ''' type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Enum TipoCalculoPartida
        
        PARTIDA = 0
        
        IEPS_GASOLINA = 1
        
        IEPS_TABACO = 2
    End Enum
    
    ''' <summary>
    ''' ClientBase creates and opens the channel on the first call. Each method below passes its
    ''' arguments straight to that channel and returns the deserialized reply. If a call leaves the
    ''' channel faulted, Close throws, and Abort must be used to release the client.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Public Class ConexionRemotaSoapClient
        Inherits System.ServiceModel.ClientBase(Of ConexionRemotaSoap)
        Implements ConexionRemotaSoap
        
        ''' <summary>
        ''' Uses the single configured endpoint whose contract is WSRemota32.ConexionRemotaSoap.
        ''' Construction fails if configuration does not identify exactly one endpoint.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint from configuration. This is useful when several endpoints share
        ''' the contract.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviour settings from the named configuration, but replaces its
        ''' address with this string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the string overload, but the address is given as an EndpointAddress, which can
        ''' also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Needs no configuration file. The binding and address given here fully define how calls
        ''' are sent.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Synchronous: the call blocks until the reply arrives, a fault comes back, or the
        ''' binding's send timeout expires.
        ''' </summary>
        Public Function GenerarCFDIv32(ByVal credenciales As Credenciales, ByVal comprobante As ComprobanteRemota) As RespuestaOperacion Implements ConexionRemotaSoap.GenerarCFDIv32
            Return MyBase.Channel.GenerarCFDIv32(credenciales, comprobante)
        End Function
        
        ''' <summary>
        ''' Returns a RespuestaTicket rather than a RespuestaOperacion, although the input type
        ''' matches GenerarCFDIv32.
        ''' </summary>
        Public Function GenerarTicket(ByVal credenciales As Credenciales, ByVal ticket As ComprobanteRemota) As RespuestaTicket Implements ConexionRemotaSoap.GenerarTicket
            Return MyBase.Channel.GenerarTicket(credenciales, ticket)
        End Function
        
        ''' <summary>
        ''' Only the argument type differs from GenerarCFDIv32. The same channel and error behaviour
        ''' apply.
        ''' </summary>
        Public Function GenerarCFDIv32Escritorio(ByVal credenciales As Credenciales, ByVal comprobante As ComprobanteR) As RespuestaOperacion Implements ConexionRemotaSoap.GenerarCFDIv32Escritorio
            Return MyBase.Channel.GenerarCFDIv32Escritorio(credenciales, comprobante)
        End Function
        
        ''' <summary>
        ''' The uuids array is sent as given. A Nothing or empty array still results in a call, and
        ''' the service decides the outcome.
        ''' </summary>
        Public Function CancelarCFDIs(ByVal credenciales As Credenciales, ByVal uuids() As String) As RespuestaCancelacionR Implements ConexionRemotaSoap.CancelarCFDIs
            Return MyBase.Channel.CancelarCFDIs(credenciales, uuids)
        End Function
        
        ''' <summary>
        ''' Passes uuid and email unchanged, so any validation of the address happens on the service
        ''' side.
        ''' </summary>
        Public Function EnviarCFDI(ByVal credenciales As Credenciales, ByVal uuid As String, ByVal email As String) As RespuestaOperacion Implements ConexionRemotaSoap.EnviarCFDI
            Return MyBase.Channel.EnviarCFDI(credenciales, uuid, email)
        End Function
        
        ''' <summary>
        ''' This and ObtenerNumeroCreditos send only credentials, and each returns its own reply
        ''' type.
        ''' </summary>
        Public Function ObtenerDatosSucursal(ByVal credenciales As Credenciales) As RespuestaDatosSucursal Implements ConexionRemotaSoap.ObtenerDatosSucursal
            Return MyBase.Channel.ObtenerDatosSucursal(credenciales)
        End Function
        
        Public Function ObtenerNumeroCreditos(ByVal credenciales As Credenciales) As RespuestaNumeroCreditos Implements ConexionRemotaSoap.ObtenerNumeroCreditos
            Return MyBase.Channel.ObtenerNumeroCreditos(credenciales)
        End Function
        
        ''' <summary>
        ''' Returns a RespuestaOperacion for a single uuid. How the document content appears in that
        ''' reply is defined by the RespuestaOperacion class.
        ''' </summary>
        Public Function ObtenerPDF(ByVal credenciales As Credenciales, ByVal uuid As String) As RespuestaOperacion Implements ConexionRemotaSoap.ObtenerPDF
            Return MyBase.Channel.ObtenerPDF(credenciales, uuid)
        End Function
        
        ''' <summary>
        ''' Mirrors ObtenerXMLPorUUID but identifies the document by the referencia string instead
        ''' of a uuid.
        ''' </summary>
        Public Function ObtenerXMLPorReferencia(ByVal credenciales As Credenciales, ByVal referencia As String) As RespuestaOperacion Implements ConexionRemotaSoap.ObtenerXMLPorReferencia
            Return MyBase.Channel.ObtenerXMLPorReferencia(credenciales, referencia)
        End Function
        
        ''' <summary>
        ''' Like every method here it adds no retry, caching or checking. Communication errors and
        ''' faults reach the caller as exceptions from the channel.
        ''' </summary>
        Public Function ObtenerXMLPorUUID(ByVal credenciales As Credenciales, ByVal uuid As String) As RespuestaOperacion Implements ConexionRemotaSoap.ObtenerXMLPorUUID
            Return MyBase.Channel.ObtenerXMLPorUUID(credenciales, uuid)
        End Function
    End Class
End Namespace
