' Defines data classes that carry values to and from a remote XML service. Each class keeps
' private fields behind public properties, and XmlSerializer writes those properties as child
' elements in the sequence their Order values set. The classes nest into larger messages:
' ImpuestosR groups RetencionR and TrasladoR arrays with two decimal totals, ImpuestosLocalesR
' groups RetencionLocalR and TrasladoLocalR arrays with two totals, and VentaVehiculosR holds one
' InformacionAduaneraR. Every property setter stores the value and then raises PropertyChanged
' with the property's own name. No setter validates or computes anything, so totals are kept
' exactly as assigned and are never summed from the arrays.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace WSRemota32

    ''' <summary>
    ''' Serializable lets the runtime serializers copy the private fields, XmlType puts this type's
    ''' element content in the service namespace, and DebuggerStepThrough makes the debugger step
    ''' over these accessors. When XmlSerializer reads a response, it builds the object with the
    ''' implicit parameterless constructor and then assigns each property. PropertyChanged fires
    ''' during that step too, but no caller can have subscribed yet, so those events reach no
    ''' handler.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class RetencionLocalR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields hold the raw values, and only the property setters raise notifications.
        ''' Any code in the class that writes a field directly would skip PropertyChanged.
        ''' </summary>
        Private impLocRetenidoField As String

        Private tasadeRetencionField As Decimal

        Private importeField As Decimal

        Private nombreImpuestoField As String

        ''' <summary>
        ''' Order fixes the element sequence here as ImpLocRetenido, TasadeRetencion, Importe,
        ''' NombreImpuesto. Once any member uses Order, XmlSerializer requires it on every
        ''' serialized member, so a new property needs its own value (the next is 4) or building the
        ''' serializer fails.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ImpLocRetenido() As String
            Get
                Return Me.impLocRetenidoField
            End Get
            Set
                Me.impLocRetenidoField = value
                ' The string must match the property name exactly, because binding code finds the
                ' changed property by this name. The event is raised on every assignment, even
                ' when the new value equals the old one.
                Me.RaisePropertyChanged("ImpLocRetenido")
            End Set
        End Property

        ''' <summary>
        ''' Decimal fields start at 0, and with no matching Specified member they are always
        ''' written. A rate that was never set goes out as 0 instead of being left out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property TasadeRetencion() As Decimal
            Get
                Return Me.tasadeRetencionField
            End Get
            Set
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

        ''' <summary>
        ''' A string left as Nothing produces no element at all in the XML, so the service sees the
        ''' element as absent.
        ''' </summary>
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

        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so no null check is needed. Because
        ''' the method is Protected, a derived class can raise the event for properties it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Pairs two decimal totals with two arrays of entries. Nothing here checks either total
    ''' against the Importe values inside the arrays, so callers must keep them consistent
    ''' themselves.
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
        ''' Arrays are held by reference: the setter swaps in the whole array. Changing a slot or an
        ''' element's property in place raises no PropertyChanged on this object.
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
        ''' XmlArray writes a wrapper element named after the property with one child per item.
        ''' Because no XmlArrayItem name is given, each child is named after the item type. A
        ''' Nothing array omits the wrapper, while a zero-length array writes it with no children.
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
    ''' Holds a single string at Order 0. Any member added later must also carry an Order value,
    ''' starting at 1.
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

    ''' <summary>
    ''' Has the same Importe and NombreImpuesto members as RetencionR, but Tasa sits at Order 1,
    ''' which pushes Importe to 2 and NombreImpuesto to 3. The two classes therefore serialize in
    ''' different element sequences, so mapping code must not assume the positions line up.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class TrasladoR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private impuestoField As String

        ''' <summary>
        ''' Tasa is a Decimal, so a value never assigned is written as 0 alongside Importe. The
        ''' class never derives Importe from Tasa; both are stored exactly as given.
        ''' </summary>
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
        ''' Has three members ordered 0 to 2. Any member added must take Order 3 or later, or else
        ''' all existing Order values must be renumbered consistently.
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class ImpuestosR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The two totals are stored independently of the Retenciones and Traslados arrays.
        ''' Assigning an array does not update them, and assigning a total does not touch the
        ''' arrays.
        ''' </summary>
        Private totalImpuestosRetenidosField As Decimal

        Private totalImpuestosTrasladadosField As Decimal

        Private retencionesField() As RetencionR

        Private trasladosField() As TrasladoR

        ''' <summary>
        ''' XmlElement gives no ElementName, so the element name copies the property name exactly,
        ''' including the lower-case first letter. Renaming this property changes the XML the
        ''' service receives.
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
        ''' As in ImpuestosLocalesR, the wrapper element is named Retenciones and each item element
        ''' takes the item type name. A Nothing array leaves the wrapper out entirely.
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
    ''' Nests one InformacionAduaneraR object rather than an array. Its element appears after
    ''' ClaveVehicular and Niv because of Order 2.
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
        ''' Replacing the nested object raises PropertyChanged here. Edits to the nested object's
        ''' own properties raise only on that object, so listeners on this class do not see them. A
        ''' Nothing value omits the element.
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
    ''' Holds three values. All three property names start in lower case, and the XML element names
    ''' follow that casing exactly.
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
        ''' Date is a value type, so it is always serialized. With no DataType given it goes out as
        ''' an xs:dateTime, and a date never assigned is written as Date.MinValue instead of being
        ''' omitted.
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

        ''' <summary>
        ''' Changing this property's name or Order value changes the element name or its position. A
        ''' service expecting the current sequence would then reject or misread the message.
        ''' </summary>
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
End Namespace
