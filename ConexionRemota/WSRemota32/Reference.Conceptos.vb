' Defines the data shapes exchanged with a remote XML service. ConceptoR is a line item that can
' carry customs, property-account, education and vehicle sub-objects, and ReceptorR is a recipient
' made of contact and address strings. Every class keeps its values in private fields and exposes
' them through properties whose setters write the field and then raise PropertyChanged with the
' property's name, so a bound view or other listener sees each assignment. XmlSerializer reads the
' attributes to fix the wire form: nested objects and most strings become elements in the declared
' Order, while ConceptoR's quantity, unit, identifier, description and amounts become XML
' attributes. Nothing here validates or computes values; callers fill the properties and the
' serializer walks them.
Option Strict On
Option Explicit On


Namespace WSRemota32
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class InstEducativasR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like every field in these classes, this one starts as Nothing and stays so until the
        ''' setter runs; a Nothing string element is left out of the serialized XML rather than
        ''' written empty.
        ''' </summary>
        Private nombreAlumnoField As String
        
        ''' <summary>
        ''' The field's casing has no effect on the wire, because XmlSerializer names the element
        ''' after the public property, CURP.
        ''' </summary>
        Private cURPField As String
        
        ''' <summary>
        ''' Adding another element property to any of these classes needs an Order value too,
        ''' because XmlSerializer rejects a type where only some elements carry an explicit Order.
        ''' </summary>
        Private nivelEducativoField As String
        
        Private autRVOEField As String
        
        Private rfcPagoField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property nombreAlumno() As String
            Get
                Return Me.nombreAlumnoField
            End Get
            Set
                ' The field is written before the event fires, so a handler that reads the
                ' property back from the sender already sees the new value.
                Me.nombreAlumnoField = value
                ' Fires on every assignment, even when the new value equals the old one, because
                ' no comparison is made first.
                Me.RaisePropertyChanged("nombreAlumno")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property CURP() As String
            Get
                Return Me.cURPField
            End Get
            Set
                Me.cURPField = value
                ' The name passed must match the property exactly (CURP, not the field's cURP), or
                ' listeners keyed on the property name will not react.
                Me.RaisePropertyChanged("CURP")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property nivelEducativo() As String
            Get
                Return Me.nivelEducativoField
            End Get
            Set
                ' Accepts any string, including Nothing or empty; no check against a fixed set of
                ' levels happens here.
                Me.nivelEducativoField = value
                Me.RaisePropertyChanged("nivelEducativo")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property autRVOE() As String
            Get
                Return Me.autRVOEField
            End Get
            Set
                Me.autRVOEField = value
                Me.RaisePropertyChanged("autRVOE")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property rfcPago() As String
            Get
                Return Me.rfcPagoField
            End Get
            Set
                ' Stored as given, so trimming or upper-casing, if needed, is up to the caller.
                Me.rfcPagoField = value
                Me.RaisePropertyChanged("rfcPago")
            End Set
        End Property
        
        ''' <summary>
        ''' In VB, RaiseEvent does nothing when no handler is attached, so objects built only for
        ''' serialization need no subscriber.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected rather than Private, so a derived class can notify through this same event.
        ''' Each class here has its own copy because they share no base type besides Object.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is created on every call, and handlers receive this
            ' instance as the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class CuentaPredialR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The only value of CuentaPredialR, so Order:=0 is its whole element sequence.
        ''' </summary>
        Private numeroField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property numero() As String
            Get
                Return Me.numeroField
            End Get
            Set
                Me.numeroField = value
                Me.RaisePropertyChanged("numero")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class ConceptoR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The five object-typed fields are written as child elements in Order 0 to 4. Any left as
        ''' Nothing is omitted from the XML, which is how a line item carries only the sub-sections
        ''' it uses.
        ''' </summary>
        Private informacionAduaneraField As InformacionAduaneraR
        
        Private cuentaPredialField As CuentaPredialR
        
        Private complementoInstitucionesEducativasField As InstEducativasR
        
        Private complementoVehiculosField As VentaVehiculosR
        
        Private detalleConceptoField As DetallesConcepto
        
        ''' <summary>
        ''' Decimal keeps quantities exact in base ten. As a value type it is always written as an
        ''' attribute, even if never set, and then appears as 0.
        ''' </summary>
        Private cantidadField As Decimal
        
        ''' <summary>
        ''' String attributes, unlike the Decimal ones, are left off the element entirely while they
        ''' are Nothing.
        ''' </summary>
        Private unidadField As String
        
        Private noIdentificacionField As String
        
        Private descripcionField As String
        
        Private valorUnitarioField As Decimal
        
        ''' <summary>
        ''' Stored independently of cantidad and valorUnitario. Setting cantidad to 2 and
        ''' valorUnitario to 10.5 leaves importe at 0 until it is assigned, so the caller must put
        ''' 21 here itself.
        ''' </summary>
        Private importeField As Decimal
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property InformacionAduanera() As InformacionAduaneraR
            Get
                Return Me.informacionAduaneraField
            End Get
            Set
                ' Replaces only the reference; the same InformacionAduaneraR object may be shared
                ' by several line items. Later changes inside it raise no PropertyChanged on this
                ' ConceptoR.
                Me.informacionAduaneraField = value
                Me.RaisePropertyChanged("InformacionAduanera")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property ComplementoInstitucionesEducativas() As InstEducativasR
            Get
                Return Me.complementoInstitucionesEducativasField
            End Get
            Set
                ' Assigning an instance is what adds the education element to this item, and
                ' setting Nothing drops it again. The nested object's own notifications are not
                ' forwarded to ConceptoR listeners.
                Me.complementoInstitucionesEducativasField = value
                Me.RaisePropertyChanged("ComplementoInstitucionesEducativas")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property DetalleConcepto() As DetallesConcepto
            Get
                Return Me.detalleConceptoField
            End Get
            Set
                ' Like the other object properties, this stores whatever reference is given, and a
                ' Nothing value simply produces no element.
                Me.detalleConceptoField = value
                Me.RaisePropertyChanged("DetalleConcepto")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property cantidad() As Decimal
            Get
                ' Attribute properties carry no Order, because XmlSerializer puts attributes on
                ' the element's start tag and only sequences child elements.
                Return Me.cantidadField
            End Get
            Set
                Me.cantidadField = value
                Me.RaisePropertyChanged("cantidad")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property descripcion() As String
            Get
                Return Me.descripcionField
            End Get
            Set
                ' Any text goes out as an attribute value, and the serializer escapes characters
                ' such as quotes or ampersands on write.
                Me.descripcionField = value
                Me.RaisePropertyChanged("descripcion")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property valorUnitario() As Decimal
            Get
                Return Me.valorUnitarioField
            End Get
            Set
                ' No rounding or sign check is done, so a negative value or one with many decimal
                ' places is serialized as given.
                Me.valorUnitarioField = value
                Me.RaisePropertyChanged("valorUnitario")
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Has the same shape as the helpers in the other classes; listeners on a ConceptoR
            ' hear only its own eleven properties.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class ReceptorR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Sixteen string fields back the element properties in Order 0 to 15; any left as Nothing
        ''' is simply not written.
        ''' </summary>
        Private nombreClienteField As String
        
        Private contactoField As String
        
        ''' <summary>
        ''' No format check is done on the address; an empty or malformed string passes straight
        ''' through to the XML.
        ''' </summary>
        Private emailContactoField As String
        
        Private telefonoContactoField As String
        
        ''' <summary>
        ''' Any string is accepted for RFC, with no length or pattern test at this level.
        ''' </summary>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                ' Kept apart from NombreCliente at Order 0; the two are stored independently and
                ' nothing copies one into the other.
                Me.nombreField = value
                Me.RaisePropertyChanged("Nombre")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
                ' Element names follow the property casing, so this goes out as lowercase calle
                ' next to capitalized ones like RFC. Renaming a property changes the XML the
                ' service receives.
                Me.RaisePropertyChanged("calle")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property noInterior() As String
            Get
                Return Me.noInteriorField
            End Get
            Set
                Me.noInteriorField = value
                ' An unset interior number is omitted rather than sent as an empty element, so the
                ' receiving side sees no noInterior node at all.
                Me.RaisePropertyChanged("noInterior")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property pais() As String
            Get
                Return Me.paisField
            End Get
            Set
                Me.paisField = value
                ' Free text with no mapping to any country code list in this class.
                Me.RaisePropertyChanged("pais")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property codigoPostal() As String
            Get
                Return Me.codigoPostalField
            End Get
            Set
                ' Held as a string, so leading zeros survive: 01000 stays five characters instead
                ' of becoming 1000, as it would if stored as a number.
                Me.codigoPostalField = value
                Me.RaisePropertyChanged("codigoPostal")
            End Set
        End Property
        
        ''' <summary>
        ''' Each ReceptorR instance has its own event list, so handlers attached to one recipient
        ''' never hear changes made to another.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The name comes from the setter's literal, so renaming a property also means updating
            ' that string to keep notifications in step.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
