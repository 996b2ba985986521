
''' <summary>
''' Plain data classes that XmlSerializer maps to XML types. Each class keeps its values in private
''' backing fields. Every property setter stores the new value and then raises PropertyChanged with
''' the property's name, so bound views can refresh. Composite classes nest the others by reference:
''' ImpuestosR holds arrays of RetencionR and TrasladoR, ImpuestosLocalesR holds arrays of
''' RetencionLocalR and TrasladoLocalR, and VentaVehiculosR holds one InformacionAduaneraR. The
''' Order values on each class fix the sequence of its child elements, both when writing and when
''' reading.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/"),  _
 System.SerializableAttribute()>  _
Public Class TuristaPasajeroExtranjeroR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Date is a value type, so until it is assigned this field holds DateTime.MinValue.
    ''' XmlSerializer still writes that minimum date instead of leaving the element out, because no
    ''' Specified companion property exists here.
    ''' </summary>
    Private fechadeTransitoField As Date
    
    Private tipoTransitoField As String
    
    ''' <summary>
    ''' Held by reference. Changing properties on the DatoTransitoR object after assigning it raises
    ''' no PropertyChanged on this class; only assigning a different object does. A Nothing value
    ''' leaves the element out of the written XML.
    ''' </summary>
    Private datosTransitoField As DatoTransitoR
    
    ''' <summary>
    ''' Once any serialized member of a class carries an Order, XmlSerializer requires every
    ''' serialized member to carry one. A new property added here needs Order 3 or higher, or
    ''' building the serializer throws InvalidOperationException. No element name is given, so the
    ''' element is named after the property, lowercase f included.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property fechadeTransito() As Date
        Get
            Return Me.fechadeTransitoField
        End Get
        Set
            ' The value is stored before the event fires, so handlers that read the property
            ' inside the event see the new value. The setter does not compare old and new, so
            ' assigning the same date again still raises the event.
            Me.fechadeTransitoField = value
            Me.RaisePropertyChanged("fechadeTransito")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property tipoTransito() As String
        Get
            Return Me.tipoTransitoField
        End Get
        Set
            Me.tipoTransitoField = value
            ' The string passed must equal the property name exactly. If the property is renamed
            ' and this literal is not, listeners matching on the name stop seeing changes.
            Me.RaisePropertyChanged("tipoTransito")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property DatosTransito() As DatoTransitoR
        Get
            Return Me.datosTransitoField
        End Get
        Set
            Me.datosTransitoField = value
            ' The literal uses the capital D of the property name, not the lowercase spelling of
            ' the field. Listeners compare against the property name, so this casing has to stay
            ' in step with the declaration.
            Me.RaisePropertyChanged("DatosTransito")
        End Set
    End Property
    
    ''' <summary>
    ''' Raised synchronously on whatever thread runs the setter. With no subscribers, RaiseEvent
    ''' does nothing, so setters are harmless on objects nobody is watching.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' A new PropertyChangedEventArgs is built per call, with Me as sender. Handlers on one
        ' instance receive only that instance's changes.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Three independent strings written in the order ClaveVehicular, Placa, RFCPF. A string left as
''' Nothing is omitted from the XML rather than written as an empty element, while an empty string
''' produces an empty element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class IntegranteCoordinadoR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private claveVehicularField As String
    
    Private placaField As String
    
    Private rFCPFField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ClaveVehicular() As String
        Get
            Return Me.claveVehicularField
        End Get
        Set
            Me.claveVehicularField = value
            ' XmlSerializer fills objects through these same setters when reading, so
            ' deserialization raises one event per element read. Those events normally reach no
            ' handler, because the serializer creates the instance itself.
            Me.RaisePropertyChanged("ClaveVehicular")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Placa() As String
        Get
            Return Me.placaField
        End Get
        Set
            Me.placaField = value
            Me.RaisePropertyChanged("Placa")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property RFCPF() As String
        Get
            Return Me.rFCPFField
        End Get
        Set
            ' Stored exactly as given, with no length, case or format check here. Any rule on the
            ' content of this value has to be enforced by the code that builds the object or by
            ' the receiving service.
            Me.rFCPFField = value
            Me.RaisePropertyChanged("RFCPF")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' A free-form name and value pair. Nothing here prevents two instances with the same Nombre, so
''' any duplicate rule belongs to the code that assembles a collection of them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class EtiquetaPersonalizadaR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nombreField As String
    
    Private valorField As String
    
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
    Public Property Valor() As String
        Get
            Return Me.valorField
        End Get
        Set
            ' Valor is a string, so numbers or dates placed here keep whatever formatting the
            ' caller used. XmlSerializer writes the text verbatim, escaping only XML special
            ' characters such as ampersand and less-than.
            Me.valorField = value
            Me.RaisePropertyChanged("Valor")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One locally transferred tax line: an identifying string, a Decimal rate, a Decimal amount and a
''' name string. The rate and amount are independent fields, and nothing here derives one from the
''' other.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class TrasladoLocalR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private impLocTrasladadoField As String
    
    ''' <summary>
    ''' Decimal keeps rates such as 0.03 exact, where Double would not. XmlSerializer writes Decimal
    ''' with invariant formatting, so 0.03 appears as 0.03 with a period whatever the machine's
    ''' culture.
    ''' </summary>
    Private tasadeTrasladoField As Decimal
    
    Private importeField As Decimal
    
    Private nombreImpuestoField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ImpLocTrasladado() As String
        Get
            Return Me.impLocTrasladadoField
        End Get
        Set
            Me.impLocTrasladadoField = value
            Me.RaisePropertyChanged("ImpLocTrasladado")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property TasadeTraslado() As Decimal
        Get
            Return Me.tasadeTrasladoField
        End Get
        Set
            Me.tasadeTrasladoField = value
            Me.RaisePropertyChanged("TasadeTraslado")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            ' Setting TasadeTraslado does not recompute Importe. If the caller changes the rate
            ' for a base of 1000 from 0.03 to 0.05, Importe stays 30 until it is set to 50
            ' explicitly.
            Me.importeField = value
            Me.RaisePropertyChanged("Importe")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property NombreImpuesto() As String
        Get
            Return Me.nombreImpuestoField
        End Get
        Set
            Me.nombreImpuestoField = value
            Me.RaisePropertyChanged("NombreImpuesto")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Same shape as TrasladoLocalR, but with the rate named TasadeRetencion. The element names differ,
''' so the two classes are not interchangeable in the XML even though their values match one to one.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class RetencionLocalR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private impLocRetenidoField As String
    
    Private tasadeRetencionField As Decimal
    
    ''' <summary>
    ''' Defaults to 0 and is always written, so an unset amount appears as a zero element rather
    ''' than being missing.
    ''' </summary>
    Private importeField As Decimal
    
    Private nombreImpuestoField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ImpLocRetenido() As String
        Get
            Return Me.impLocRetenidoField
        End Get
        Set
            Me.impLocRetenidoField = value
            Me.RaisePropertyChanged("ImpLocRetenido")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property TasadeRetencion() As Decimal
        Get
            Return Me.tasadeRetencionField
        End Get
        Set
            ' Each assignment raises the event even if the rate is unchanged. Handlers that
            ' recompute Importe from this value should tolerate repeated notifications.
            Me.tasadeRetencionField = value
            Me.RaisePropertyChanged("TasadeRetencion")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
            Me.RaisePropertyChanged("Importe")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property NombreImpuesto() As String
        Get
            Return Me.nombreImpuestoField
        End Get
        Set
            Me.nombreImpuestoField = value
            Me.RaisePropertyChanged("NombreImpuesto")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Local tax aggregate: two stored totals plus two arrays of line items. The totals are plain
''' fields, not sums of the arrays. For retention lines of 10.50 and 4.50, the caller must set
''' TotaldeRetenciones to 15.00 itself, and it stays unchanged if the array is replaced later.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class ImpuestosLocalesR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private totaldeRetencionesField As Decimal
    
    Private totaldeTrasladosField As Decimal
    
    ''' <summary>
    ''' Arrays are held by reference. Replacing or editing an element inside the existing array
    ''' raises no PropertyChanged; only assigning a new array through the property does.
    ''' </summary>
    Private retencionesLocalesField() As RetencionLocalR
    
    Private trasladosLocalesField() As TrasladoLocalR
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property TotaldeRetenciones() As Decimal
        Get
            Return Me.totaldeRetencionesField
        End Get
        Set
            Me.totaldeRetencionesField = value
            Me.RaisePropertyChanged("TotaldeRetenciones")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property TotaldeTraslados() As Decimal
        Get
            Return Me.totaldeTrasladosField
        End Get
        Set
            Me.totaldeTrasladosField = value
            Me.RaisePropertyChanged("TotaldeTraslados")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArray wraps the items in a RetencionesLocales container element. With no XmlArrayItem,
    ''' each item element is named after its type, RetencionLocalR. A Nothing array writes no
    ''' container, while an empty array writes an empty one.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property RetencionesLocales() As RetencionLocalR()
        Get
            Return Me.retencionesLocalesField
        End Get
        Set
            Me.retencionesLocalesField = value
            Me.RaisePropertyChanged("RetencionesLocales")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
    Public Property TrasladosLocales() As TrasladoLocalR()
        Get
            Return Me.trasladosLocalesField
        End Get
        Set
            ' On reading, an absent TrasladosLocales container leaves this property Nothing, while
            ' an empty container yields a zero-length array. Code iterating the result should
            ' handle both.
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
''' Wraps a single string so it appears as its own XML type. A Nothing Regimen still produces the
''' outer element, just without a Regimen child.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class RegimenFiscalR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private regimenField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Regimen() As String
        Get
            Return Me.regimenField
        End Get
        Set
            Me.regimenField = value
            Me.RaisePropertyChanged("Regimen")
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class TrasladoR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Transferred tax line with the same four-field layout as TrasladoLocalR, but different
    ''' element names: Impuesto and Tasa instead of ImpLocTrasladado and TasadeTraslado.
    ''' </summary>
    Private impuestoField As String
    
    Private tasaField As Decimal
    
    Private importeField As Decimal
    
    Private nombreImpuestoField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Impuesto() As String
        Get
            Return Me.impuestoField
        End Get
        Set
            Me.impuestoField = value
            Me.RaisePropertyChanged("Impuesto")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Tasa() As Decimal
        Get
            Return Me.tasaField
        End Get
        Set
            Me.tasaField = value
            Me.RaisePropertyChanged("Tasa")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            ' Like the local variant, Importe is stored independently of Tasa. Keeping the two
            ' consistent is the caller's job.
            Me.importeField = value
            Me.RaisePropertyChanged("Importe")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property NombreImpuesto() As String
        Get
            Return Me.nombreImpuestoField
        End Get
        Set
            Me.nombreImpuestoField = value
            Me.RaisePropertyChanged("NombreImpuesto")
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
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class RetencionR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Unlike TrasladoR, this line carries no rate, so the Decimal amount is the only numeric value
    ''' per retention.
    ''' </summary>
    Private impuestoField As String
    
    Private importeField As Decimal
    
    Private nombreImpuestoField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property Impuesto() As String
        Get
            Return Me.impuestoField
        End Get
        Set
            Me.impuestoField = value
            Me.RaisePropertyChanged("Impuesto")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Importe() As Decimal
        Get
            Return Me.importeField
        End Get
        Set
            Me.importeField = value
            Me.RaisePropertyChanged("Importe")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property NombreImpuesto() As String
        Get
            Return Me.nombreImpuestoField
        End Get
        Set
            Me.nombreImpuestoField = value
            Me.RaisePropertyChanged("NombreImpuesto")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Tax aggregate with stored totals and arrays of RetencionR and TrasladoR. As with
''' ImpuestosLocalesR, the totals are not derived from the arrays: with traslado lines of 160 and
''' 16, totalImpuestosTrasladados must be set to 176 by the caller.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class ImpuestosR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private totalImpuestosRetenidosField As Decimal
    
    Private totalImpuestosTrasladadosField As Decimal
    
    Private retencionesField() As RetencionR
    
    Private trasladosField() As TrasladoR
    
    ''' <summary>
    ''' The property name starts lowercase, and that exact casing becomes the element name. Matching
    ''' against the other side's schema depends on it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property totalImpuestosRetenidos() As Decimal
        Get
            Return Me.totalImpuestosRetenidosField
        End Get
        Set
            Me.totalImpuestosRetenidosField = value
            Me.RaisePropertyChanged("totalImpuestosRetenidos")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property totalImpuestosTrasladados() As Decimal
        Get
            Return Me.totalImpuestosTrasladadosField
        End Get
        Set
            Me.totalImpuestosTrasladadosField = value
            Me.RaisePropertyChanged("totalImpuestosTrasladados")
        End Set
    End Property
    
    ''' <summary>
    ''' Items inside the Retenciones container are written as RetencionR elements, named after the
    ''' type because no item name is configured.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
    Public Property Retenciones() As RetencionR()
        Get
            Return Me.retencionesField
        End Get
        Set
            Me.retencionesField = value
            Me.RaisePropertyChanged("Retenciones")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=3)>  _
    Public Property Traslados() As TrasladoR()
        Get
            Return Me.trasladosField
        End Get
        Set
            Me.trasladosField = value
            Me.RaisePropertyChanged("Traslados")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Vehicle record of two strings plus a nested InformacionAduaneraR. A Nothing InformacionAduanera
''' omits that whole element from the output.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class VentaVehiculosR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private claveVehicularField As String
    
    Private nivField As String
    
    Private informacionAduaneraField As InformacionAduaneraR
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property ClaveVehicular() As String
        Get
            Return Me.claveVehicularField
        End Get
        Set
            Me.claveVehicularField = value
            Me.RaisePropertyChanged("ClaveVehicular")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property Niv() As String
        Get
            Return Me.nivField
        End Get
        Set
            Me.nivField = value
            Me.RaisePropertyChanged("Niv")
        End Set
    End Property
    
    ''' <summary>
    ''' The nested object is shared by reference. Two VentaVehiculosR instances given the same
    ''' InformacionAduaneraR see each other's edits to it.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property InformacionAduanera() As InformacionAduaneraR
        Get
            Return Me.informacionAduaneraField
        End Get
        Set
            Me.informacionAduaneraField = value
            Me.RaisePropertyChanged("InformacionAduanera")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Three values with lowercase property and element names: numero, fecha and aduana. Their casing
''' must match the XML exactly for reading to fill them.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class InformacionAduaneraR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private numeroField As String
    
    ''' <summary>
    ''' An unassigned fecha serializes as DateTime.MinValue, because Date is never Nothing and no
    ''' Specified flag exists to suppress it.
    ''' </summary>
    Private fechaField As Date
    
    Private aduanaField As String
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property fecha() As Date
        Get
            Return Me.fechaField
        End Get
        Set
            Me.fechaField = value
            Me.RaisePropertyChanged("fecha")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property aduana() As String
        Get
            Return Me.aduanaField
        End Get
        Set
            Me.aduanaField = value
            Me.RaisePropertyChanged("aduana")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Five string values written in Order 0 to 4. Any of them left as Nothing is dropped from the XML,
''' so the output may contain fewer than five child elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class InstEducativasR
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private nombreAlumnoField As String
    
    ''' <summary>
    ''' The field begins with a lowercase c while the property is CURP. The event literal and the
    ''' element name follow the property spelling, not the field.
    ''' </summary>
    Private cURPField As String
    
    Private nivelEducativoField As String
    
    Private autRVOEField As String
    
    Private rfcPagoField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property nombreAlumno() As String
        Get
            Return Me.nombreAlumnoField
        End Get
        Set
            Me.nombreAlumnoField = value
            Me.RaisePropertyChanged("nombreAlumno")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property CURP() As String
        Get
            Return Me.cURPField
        End Get
        Set
            Me.cURPField = value
            Me.RaisePropertyChanged("CURP")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property nivelEducativo() As String
        Get
            Return Me.nivelEducativoField
        End Get
        Set
            Me.nivelEducativoField = value
            Me.RaisePropertyChanged("nivelEducativo")
        End Set
    End Property
    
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
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property rfcPago() As String
        Get
            Return Me.rfcPagoField
        End Get
        Set
            Me.rfcPagoField = value
            ' As elsewhere, the event carries the property name. Mixed casing such as rfcPago has
            ' to be reproduced exactly by listeners filtering on it.
            Me.RaisePropertyChanged("rfcPago")
        End Set
    End Property
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
