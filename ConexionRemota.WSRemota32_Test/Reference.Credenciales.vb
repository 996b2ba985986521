''' <summary>
''' Account data that every operation of the contract takes first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class Credenciales
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Backing store for Usuario; only the property setter in this class writes it, so every change
    ''' passes through the notification.
    ''' </summary>
    Private usuarioField As String
    
    ''' <summary>
    ''' Backing store for Cuenta; it stays Nothing until set, and XmlSerializer leaves a Nothing
    ''' string out of the output instead of writing an empty element.
    ''' </summary>
    Private cuentaField As String
    
    ''' <summary>
    ''' Backing store for Password, held as an ordinary string and written as plain element text
    ''' when the object is serialized.
    ''' </summary>
    Private passwordField As String
    
    ''' <summary>
    ''' Order fixes the element sequence Usuario, Cuenta, Password. XmlSerializer requires an
    ''' explicit Order on every element member once any member has one, so a new element property
    ''' here needs its own Order value, or building the serializer throws InvalidOperationException.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Usuario() As String
        Get
            Return Me.usuarioField
        End Get
        Set
            ' The field is assigned before the event is raised, so a handler that reads Usuario
            ' already sees the new value.
            Me.usuarioField = value
            ' Raised on every assignment, even when the new value equals the old one, because the
            ' setter makes no comparison.
            Me.RaisePropertyChanged("Usuario")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 places Cuenta between Usuario and Password in the serialized element list.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Cuenta() As String
        Get
            Return Me.cuentaField
        End Get
        Set
            Me.cuentaField = value
            ' The string must match the property name exactly, casing included, or a binding that
            ' listens for Cuenta never refreshes.
            Me.RaisePropertyChanged("Cuenta")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 2 makes Password the last of the three elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Password() As String
        Get
            Return Me.passwordField
        End Get
        Set
            Me.passwordField = value
            ' Only the property name travels with the event; a listener gets the new password by
            ' reading the property, not from the event arguments.
            Me.RaisePropertyChanged("Password")
        End Set
    End Property
    
    ''' <summary>
    ''' Listeners attach here, and each setter of the class reports through this one event via
    ''' RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that derived classes can notify through the same event. RaiseEvent in VB does
    ''' nothing when no handler is attached, so no null check is needed.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' The sender is always Me, so one handler shared by several instances can tell them apart
        ' by the sender argument.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Twin of Retencion with a rate. XmlInclude lets a DetalleTraslado stand where a Traslado is declared.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DetalleTraslado))>  _
Public Class Traslado
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Tax identifier, written as an attribute; a Nothing value leaves the attribute out
    ''' altogether.
    ''' </summary>
    Private impuestoField As String
    
    ''' <summary>
    ''' Decimal keeps the rate's decimal digits exact. XmlSerializer formats it with invariant
    ''' culture, so 0.16 is written as tasa="0.16" whatever the machine's regional settings are.
    ''' </summary>
    Private tasaField As Decimal
    
    ''' <summary>
    ''' Amount, stored independently of tasa; nothing in this class derives one from the other or
    ''' checks that they agree.
    ''' </summary>
    Private importeField As Decimal
    
    ''' <summary>
    ''' XmlAttribute puts impuesto on the start tag rather than in a child element, so it takes no
    ''' Order, and its place among the attributes carries no meaning.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property impuesto() As String
        Get
            Return Me.impuestoField
        End Get
        Set
            Me.impuestoField = value
            ' The lower-case string matches the lower-case property name, which is what listeners
            ' compare against.
            Me.RaisePropertyChanged("impuesto")
        End Set
    End Property
    
    ''' <summary>
    ''' As a value type, tasa is always written, so an unset rate goes out as tasa="0" instead of
    ''' being omitted. When reading, a missing attribute leaves it at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property tasa() As Decimal
        Get
            Return Me.tasaField
        End Get
        Set
            Me.tasaField = value
            Me.RaisePropertyChanged("tasa")
        End Set
    End Property
    
    ''' <summary>
    ''' Same rule as tasa: importe always appears in the output and reads as 0 when the attribute is
    ''' absent.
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
    ''' Shared with DetalleTraslado, which has no event of its own.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' DetalleTraslado calls this inherited method for Nombre, so the base attributes and the
    ''' derived element report through one event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' When an instance sits in a Traslado-typed slot, it is written with an xsi:type attribute naming
''' this type. Reading that attribute back makes XmlSerializer create this subclass instead of the
''' base.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Public Class DetalleTraslado
    Inherits Traslado
    
    ''' <summary>
    ''' The only field added to the base; impuesto, tasa and importe still live in Traslado.
    ''' </summary>
    Private nombreField As String
    
    ''' <summary>
    ''' Nombre is the only child element of the type, so Order 0 is its only position; the inherited
    ''' members stay attributes on the same start tag.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            ' Calls the protected method inherited from Traslado, so Nombre changes arrive on the
            ' same PropertyChanged event as the base properties.
            Me.RaisePropertyChanged("Nombre")
        End Set
    End Property
    
End Class

''' <summary>
''' Base of DetalleRetencionLocal. It holds only the notification that the subclass calls.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DetalleRetencionLocal))>  _
Public Class RetencionLocal
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' Nothing in this class raises the event itself, because it has no setters.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds no data, so an instance serializes as an empty element. The XmlInclude lets
''' DetalleTrasladoLocal appear in its place, marked with xsi:type.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(DetalleTrasladoLocal))>  _
Public Class TrasladoLocal
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    ''' <summary>
    ''' No member of this class raises the event; only code that calls the protected
    ''' RaisePropertyChanged can.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Adds no members, so in the XML only the xsi:type attribute tells it apart from TrasladoLocal.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.theenginesoftware.com/")>  _
Public Class DetalleTrasladoLocal
    Inherits TrasladoLocal
End Class

''' <summary>
''' Reply to a cancellation: a success flag plus two error texts, serialized in the order
''' OperacionExitosa, ErrorGeneral, ErrorDetallado.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class RespuestaCancelacionR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' A missing element leaves the Boolean at False, so a reply without it reads as an
    ''' unsuccessful operation.
    ''' </summary>
    Private operacionExitosaField As Boolean
    
    ''' <summary>
    ''' Nothing when the reply carries no such element, so code that displays it has to allow for
    ''' Nothing.
    ''' </summary>
    Private errorGeneralField As String
    
    ''' <summary>
    ''' Kept separate from ErrorGeneral; the class never fills one from the other.
    ''' </summary>
    Private errorDetalladoField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property OperacionExitosa() As Boolean
        Get
            Return Me.operacionExitosaField
        End Get
        Set
            Me.operacionExitosaField = value
            ' Raised even when deserialization assigns the value, because XmlSerializer goes
            ' through the public setter.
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
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same three status fields as RespuestaCancelacionR, plus two nested objects. If the reply lacks
''' either nested element, the matching property stays Nothing, so reading, for example,
''' InformacionFiscal.rfc needs a check first.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class RespuestaDatosSucursal
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private operacionExitosaField As Boolean
    
    Private errorGeneralField As String
    
    Private errorDetalladoField As String
    
    ''' <summary>
    ''' Holds a reference to a separate notifying object; changes made inside that object raise its
    ''' own event, not this class's.
    ''' </summary>
    Private informacionCertificadoField As InformacionCertificado
    
    Private informacionFiscalField As InformacionFiscal
    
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
    ''' Orders 3 and 4 put the nested elements after the three status elements. The nested types'
    ''' own Order values apply only within their own elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property InformacionCertificado() As InformacionCertificado
        Get
            Return Me.informacionCertificadoField
        End Get
        Set
            Me.informacionCertificadoField = value
            ' Fires only when the whole object is replaced; setting NoSerie on the current
            ' InformacionCertificado does not reach listeners of this class.
            Me.RaisePropertyChanged("InformacionCertificado")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property InformacionFiscal() As InformacionFiscal
        Get
            Return Me.informacionFiscalField
        End Get
        Set
            Me.informacionFiscalField = value
            ' Same rule as InformacionCertificado: only a new reference raises this notification.
            Me.RaisePropertyChanged("InformacionFiscal")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class InformacionCertificado
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Dates are kept as the text received. Nothing here parses them or checks that FechaInicial
    ''' comes before FechaFinal.
    ''' </summary>
    Private fechaInicialField As String
    
    Private fechaFinalField As String
    
    ''' <summary>
    ''' A string rather than a number, so the serial text, leading zeros included, passes through
    ''' unchanged.
    ''' </summary>
    Private noSerieField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property FechaInicial() As String
        Get
            Return Me.fechaInicialField
        End Get
        Set
            Me.fechaInicialField = value
            Me.RaisePropertyChanged("FechaInicial")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property FechaFinal() As String
        Get
            Return Me.fechaFinalField
        End Get
        Set
            Me.fechaFinalField = value
            Me.RaisePropertyChanged("FechaFinal")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property NoSerie() As String
        Get
            Return Me.noSerieField
        End Get
        Set
            Me.noSerieField = value
            Me.RaisePropertyChanged("NoSerie")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class InformacionFiscal
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Here rfc and nombre are child elements, whereas Receptor carries fields of the same names as
    ''' attributes. Moving a property between the two styles changes the XML the type reads and
    ''' writes.
    ''' </summary>
    Private rfcField As String
    
    Private nombreField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property rfc() As String
        Get
            Return Me.rfcField
        End Get
        Set
            Me.rfcField = value
            ' The lower-case name must stay in step with the property name for listeners to match
            ' it.
            Me.RaisePropertyChanged("rfc")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            Me.RaisePropertyChanged("nombre")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' NumeroCreditos is the number of stamping credits left on the account.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
Public Class RespuestaNumeroCreditos
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private operacionExitosaField As Boolean
    
    Private errorGeneralField As String
    
    Private errorDetalladoField As String
    
    ''' <summary>
    ''' An absent element leaves 0, which looks the same as an account with no credits, so a 0 on
    ''' its own does not show whether a count was sent.
    ''' </summary>
    Private numeroCreditosField As Integer
    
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
    ''' Element text such as 150 becomes 150, while non-numeric text makes deserialization throw
    ''' rather than default to 0.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property NumeroCreditos() As Integer
        Get
            Return Me.numeroCreditosField
        End Get
        Set
            Me.numeroCreditosField = value
            Me.RaisePropertyChanged("NumeroCreditos")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Empty: the service takes the issuer from the account of the credentials.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class Emisor
    Inherits Object
End Class

''' <summary>
''' Both fields are attributes of one element, so a receptor is written as a single tag with no
''' children.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class Receptor
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private rfcField As String
    
    Private nombreField As String
    
    ''' <summary>
    ''' A Nothing string drops the attribute entirely, so an unset rfc is absent rather than empty.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property rfc() As String
        Get
            Return Me.rfcField
        End Get
        Set
            Me.rfcField = value
            Me.RaisePropertyChanged("rfc")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property nombre() As String
        Get
            Return Me.nombreField
        End Get
        Set
            Me.nombreField = value
            Me.RaisePropertyChanged("nombre")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Every property is an attribute, and none is computed from another. For cantidad 2 and
''' valorUnitario 10.50, importe keeps whatever was assigned until the caller sets it to 21.00.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class Concepto
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Decimal keeps fractional quantities exact, so 1.5 units stays 1.5 rather than a binary
    ''' approximation.
    ''' </summary>
    Private cantidadField As Decimal
    
    Private unidadField As String
    
    Private descripcionField As String
    
    Private valorUnitarioField As Decimal
    
    Private importeField As Decimal
    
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
    ''' Set independently of cantidad and valorUnitario; the setter only stores the value and
    ''' notifies.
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
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' With no members, XmlSerializer writes an instance as an empty element and, when reading, skips
''' any child content it finds.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class SPEIR
    Inherits Object
End Class

''' <summary>
''' Also memberless and without INotifyPropertyChanged, since it has no state to report.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class DatoTransitoR
    Inherits Object
End Class

''' <summary>
''' Serializes as an empty element like SPEIR; any values sent inside it are dropped when read.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class NominaR
    Inherits Object
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class NotariosPublicosR
    Inherits Object
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class LeyendaFiscalR
    Inherits Object
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class DonatariasR
    Inherits Object
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class DivisaR
    Inherits Object
End Class

''' <summary>
''' Its XML namespace differs from those of the types above, so its element is qualified with that
''' namespace when serialized.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/nomina")>  _
Public Class Nomina
    Inherits Object
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/notariospublicos")>  _
Public Class NotariosPublicos
    Inherits Object
End Class

''' <summary>
''' Like Nomina, it has a namespace of its own and carries no data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/pfic")>  _
Public Class IntegranteCoordinado
    Inherits Object
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/spei")>  _
Public Class SPEI_Tercero
    Inherits Object
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/aerolineas")>  _
Public Class Aerolineas
    Inherits Object
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/valesdedespensa")>  _
Public Class ValesDeDespensa
    Inherits Object
End Class

''' <summary>
''' A separate class from RetencionLocal, with a different namespace and no XmlInclude link, so
''' neither can stand in for the other during serialization.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/implocal")>  _
Public Class RetencionLocal1
    Inherits Object
End Class

''' <summary>
''' Related to TrasladoLocal in the same way: no inheritance between them, and no data of its own.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/implocal")>  _
Public Class TrasladoLocal1
    Inherits Object
End Class
