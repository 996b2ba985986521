' Defines the XML data contracts for the parties, notary, operation and property records.
' XmlSerializer maps each property to a child element in the declared namespace, in the sequence
' its Order value gives. DatosAdquirienteR and DatosEnajenanteR each group one single-party
' record, an array of co-owner records and a string flag. DatosNotarioR, DatosOperacionR and
' DescInmuebleR stand alone. Every setter stores its value in a per-instance backing field and
' then raises PropertyChanged with the property's name, so a bound view can refresh. No setter
' validates input, and no type shares state with another.
Option Strict On
Option Explicit On

Imports System

Namespace WSRemota32
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Partial Public Class DatosAdquirienteR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds the single acquirer record serialized first (Order 0); it stays Nothing until
        ''' assigned, and XmlSerializer then writes no element for it.
        ''' </summary>
        Private datosUnAdquirienteField As DatosUnAdquirienteR
        
        ''' <summary>
        ''' Backing array for the co-owner list; the setter keeps the caller's array reference, so
        ''' the caller and this object hold the same elements.
        ''' </summary>
        Private datosAdquirienteCopSCField() As DatosAdquirienteCopSCR
        
        ''' <summary>
        ''' Plain string written as the last element (Order 2); nothing here restricts which text it
        ''' may hold.
        ''' </summary>
        Private coproSocConyugalEField As String
        
        ''' <summary>
        ''' Browsable(false) keeps the event out of designer property grids; subscribers receive one
        ''' notification per setter call.
        ''' </summary>
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' XmlSerializer requires Order on every serialized member once any member uses it, so a
        ''' property added here needs its own distinct Order value or serialization throws
        ''' InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property DatosUnAdquiriente() As DatosUnAdquirienteR
            Get
                Return Me.datosUnAdquirienteField
            End Get
            Set
                ' The field is written before the notification, so a handler that reads
                ' DatosUnAdquiriente already sees the new value.
                Me.datosUnAdquirienteField = value
                ' No equality check precedes this call, so assigning the same instance twice
                ' raises PropertyChanged twice.
                Me.RaisePropertyChanged("DatosUnAdquiriente")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlArray, unlike XmlElement, wraps the items in one container element named after the
        ''' property, with one child per array entry.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
        Public Property DatosAdquirienteCopSC() As DatosAdquirienteCopSCR()
            Get
                Return Me.datosAdquirienteCopSCField
            End Get
            Set
                ' Only replacing the whole array reaches this setter; writing arr(0) = x on the
                ' returned array changes the data without raising PropertyChanged.
                Me.datosAdquirienteCopSCField = value
                Me.RaisePropertyChanged("DatosAdquirienteCopSC")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property CoproSocConyugalE() As String
            Get
                Return Me.coproSocConyugalEField
            End Get
            Set
                ' Any string is accepted, including Nothing and empty text; an empty string still
                ' serializes as an empty element, while Nothing omits it.
                Me.coproSocConyugalEField = value
                Me.RaisePropertyChanged("CoproSocConyugalE")
            End Set
        End Property
        
        ''' <summary>
        ''' Raises the event for the named property; each class carries its own copy of this helper,
        ''' and it is Protected so other parts of the partial class or subclasses can notify too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the handler into a local first means a subscriber that detaches on another
            ' thread between the check and the call cannot turn the invocation into a null
            ' reference.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the handler is Nothing and the notification is skipped silently,
            ' so setters work the same with or without binding.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Partial Public Class DatosEnajenanteCopSCR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Name of one co-owner; with the two surname fields it makes up a person entry, and none
        ''' of the three is checked for content.
        ''' </summary>
        Private nombreField As String
        
        Private apellidoPaternoField As String
        
        Private apellidoMaternoField As String
        
        ''' <summary>
        ''' RFC and CURP below are kept as free text; their length and format are not checked
        ''' anywhere in this class.
        ''' </summary>
        Private rFCField As String
        
        Private cURPField As String
        
        ''' <summary>
        ''' Decimal is a value type, so it defaults to 0 and XmlSerializer always writes it; a
        ''' co-owner created without a Porcentaje serializes as 0 rather than being omitted.
        ''' </summary>
        Private porcentajeField As Decimal
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 to 5 fix the element sequence Nombre, ApellidoPaterno, ApellidoMaterno, RFC,
        ''' CURP, Porcentaje inside each co-owner element.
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
                ' No range check is applied, so 150 or -5 are stored and serialized as given, and
                ' nothing makes the percentages in a list add up to 100.
                Me.porcentajeField = value
                Me.RaisePropertyChanged("Porcentaje")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification helper as in the other types; a handler gets this instance as sender
        ''' and the property name as text, so renaming a property also requires updating its string
        ''' literal.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Partial Public Class DatosUnEnajenanteR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same five person fields as the co-owner type but without a percentage, for the case
        ''' where a single person is recorded.
        ''' </summary>
        Private nombreField As String
        
        Private apellidoPaternoField As String
        
        Private apellidoMaternoField As String
        
        Private rFCField As String
        
        Private cURPField As String
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Element order matches the co-owner type, Nombre through CURP at Order 0 to 4, so both
        ''' serialize their shared fields in the same sequence.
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
                ' Stored verbatim; surrounding spaces or lowercase letters are kept and sent as
                ' typed.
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
        ''' Raises PropertyChanged only when at least one handler is attached; otherwise the call
        ''' does nothing.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Partial Public Class DatosEnajenanteR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This flag is serialized first here (Order 0), while in DatosAdquirienteR the field with
        ''' the same name comes last (Order 2), so the two party types do not share an element
        ''' layout.
        ''' </summary>
        Private coproSocConyugalEField As String
        
        ''' <summary>
        ''' Single-party record written second; both it and ListaEnajenantes can be set at once,
        ''' since nothing here makes them exclusive.
        ''' </summary>
        Private datosUnEnajenanteField As DatosUnEnajenanteR
        
        ''' <summary>
        ''' Array of co-owner entries; Nothing omits the container element, while a zero-length
        ''' array writes an empty container.
        ''' </summary>
        Private listaEnajenantesField() As DatosEnajenanteCopSCR
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Changing this Order value moves the element within the XML and changes the layout the
        ''' receiving side must parse.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CoproSocConyugalE() As String
            Get
                Return Me.coproSocConyugalEField
            End Get
            Set
                Me.coproSocConyugalEField = value
                Me.RaisePropertyChanged("CoproSocConyugalE")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property DatosUnEnajenante() As DatosUnEnajenanteR
            Get
                Return Me.datosUnEnajenanteField
            End Get
            Set
                Me.datosUnEnajenanteField = value
                Me.RaisePropertyChanged("DatosUnEnajenante")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlArrayAttribute(Order:=2)>  _
        Public Property ListaEnajenantes() As DatosEnajenanteCopSCR()
            Get
                Return Me.listaEnajenantesField
            End Get
            Set
                ' The setter keeps the array reference it is given; resizing with ReDim on the
                ' caller's variable creates a new array that is not seen here until assigned
                ' again.
                Me.listaEnajenantesField = value
                Me.RaisePropertyChanged("ListaEnajenantes")
            End Set
        End Property
        
        ''' <summary>
        ''' Notifies listeners after each assignment to CoproSocConyugalE, DatosUnEnajenante or
        ''' ListaEnajenantes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Partial Public Class DatosNotarioR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Four notary fields serialized in the sequence CURP, NumNotaria, EntidadFederativa,
        ''' Adscripcion.
        ''' </summary>
        Private cURPField As String
        
        ''' <summary>
        ''' Integer defaults to 0 and, as a value type, is always written; an unset number
        ''' serializes as 0, which the XML cannot tell apart from an explicit 0.
        ''' </summary>
        Private numNotariaField As Integer
        
        ''' <summary>
        ''' Kept as text rather than a code or enumeration, so any spelling passes through
        ''' unchanged.
        ''' </summary>
        Private entidadFederativaField As String
        
        Private adscripcionField As String
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property CURP() As String
            Get
                Return Me.cURPField
            End Get
            Set
                Me.cURPField = value
                Me.RaisePropertyChanged("CURP")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property NumNotaria() As Integer
            Get
                Return Me.numNotariaField
            End Get
            Set
                ' Accepts any Integer, negative numbers included; no range is enforced.
                Me.numNotariaField = value
                Me.RaisePropertyChanged("NumNotaria")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property EntidadFederativa() As String
            Get
                Return Me.entidadFederativaField
            End Get
            Set
                Me.entidadFederativaField = value
                Me.RaisePropertyChanged("EntidadFederativa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Adscripcion() As String
            Get
                Return Me.adscripcionField
            End Get
            Set
                Me.adscripcionField = value
                Me.RaisePropertyChanged("Adscripcion")
            End Set
        End Property
        
        ''' <summary>
        ''' Each call builds a new PropertyChangedEventArgs, so handlers may keep the args without
        ''' them being reused.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Partial Public Class DatosOperacionR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer defaults to 0 and is always serialized, like the other value-type fields of this
        ''' class.
        ''' </summary>
        Private numInstrumentoNotarialField As Integer
        
        ''' <summary>
        ''' An unset Date holds Date.MinValue and is still written, because value types are never
        ''' omitted; XmlSerializer emits it as an xs:dateTime value.
        ''' </summary>
        Private fechaInstNotarialField As Date
        
        ''' <summary>
        ''' MontoOperacion, Subtotal and IVA are three separate Decimals; setting Subtotal to 100
        ''' and IVA to 16 leaves MontoOperacion at 0, as nothing here computes one from the others.
        ''' </summary>
        Private montoOperacionField As Decimal
        
        Private subtotalField As Decimal
        
        Private iVAField As Decimal
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 to 4 write the instrument number, date, amount, subtotal and tax in that
        ''' sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property NumInstrumentoNotarial() As Integer
            Get
                Return Me.numInstrumentoNotarialField
            End Get
            Set
                Me.numInstrumentoNotarialField = value
                Me.RaisePropertyChanged("NumInstrumentoNotarial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property FechaInstNotarial() As Date
            Get
                Return Me.fechaInstNotarialField
            End Get
            Set
                ' The Date is stored as given, including its time part and Kind, so the serialized
                ' text can carry a time and offset as well as the day.
                Me.fechaInstNotarialField = value
                Me.RaisePropertyChanged("FechaInstNotarial")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property MontoOperacion() As Decimal
            Get
                Return Me.montoOperacionField
            End Get
            Set
                Me.montoOperacionField = value
                Me.RaisePropertyChanged("MontoOperacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Subtotal() As Decimal
            Get
                Return Me.subtotalField
            End Get
            Set
                ' No rounding is applied; a Decimal such as 100.125 keeps all its digits in the
                ' XML.
                Me.subtotalField = value
                Me.RaisePropertyChanged("Subtotal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property IVA() As Decimal
            Get
                Return Me.iVAField
            End Get
            Set
                ' Negative values are accepted; the setter only stores and notifies.
                Me.iVAField = value
                Me.RaisePropertyChanged("IVA")
            End Set
        End Property
        
        ''' <summary>
        ''' Fires after each of the five setters of this class, with the name matching the property
        ''' just changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Partial Public Class DescInmuebleR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' All eleven address fields are strings, so a field left as Nothing is simply omitted from
        ''' the serialized element.
        ''' </summary>
        Private tipoInmuebleField As String
        
        Private calleField As String
        
        ''' <summary>
        ''' Exterior and interior numbers are text, so values such as 12-B or S/N can be stored
        ''' without conversion.
        ''' </summary>
        Private noExteriorField As String
        
        Private noInteriorField As String
        
        Private coloniaField As String
        
        Private localidadField As String
        
        Private referenciaField As String
        
        Private municipioField As String
        
        Private estadoField As String
        
        Private paisField As String
        
        Private codigoPostalField As String
        
        <System.ComponentModel.BrowsableAttribute(false)>  _
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Order 0 to 10 fix the sequence from TipoInmueble through CodigoPostal; inserting a field
        ''' in the middle means renumbering every Order after it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property TipoInmueble() As String
            Get
                Return Me.tipoInmuebleField
            End Get
            Set
                ' Free text with no list of allowed property types enforced here.
                Me.tipoInmuebleField = value
                Me.RaisePropertyChanged("TipoInmueble")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Calle() As String
            Get
                Return Me.calleField
            End Get
            Set
                Me.calleField = value
                Me.RaisePropertyChanged("Calle")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property NoExterior() As String
            Get
                Return Me.noExteriorField
            End Get
            Set
                Me.noExteriorField = value
                Me.RaisePropertyChanged("NoExterior")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property NoInterior() As String
            Get
                Return Me.noInteriorField
            End Get
            Set
                Me.noInteriorField = value
                Me.RaisePropertyChanged("NoInterior")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property Colonia() As String
            Get
                Return Me.coloniaField
            End Get
            Set
                Me.coloniaField = value
                Me.RaisePropertyChanged("Colonia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Localidad() As String
            Get
                Return Me.localidadField
            End Get
            Set
                ' Localidad, Municipio and Estado are separate texts; nothing checks that they
                ' agree with one another or with CodigoPostal.
                Me.localidadField = value
                Me.RaisePropertyChanged("Localidad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property Referencia() As String
            Get
                Return Me.referenciaField
            End Get
            Set
                ' Optional descriptive text; left as Nothing, it produces no element.
                Me.referenciaField = value
                Me.RaisePropertyChanged("Referencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property Municipio() As String
            Get
                Return Me.municipioField
            End Get
            Set
                Me.municipioField = value
                Me.RaisePropertyChanged("Municipio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property Estado() As String
            Get
                Return Me.estadoField
            End Get
            Set
                Me.estadoField = value
                Me.RaisePropertyChanged("Estado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property Pais() As String
            Get
                Return Me.paisField
            End Get
            Set
                ' Stored as given, with no default country filled in when it is left empty.
                Me.paisField = value
                Me.RaisePropertyChanged("Pais")
            End Set
        End Property
        
        ''' <summary>
        ''' A string keeps leading zeros, so "01000" serializes as 01000, whereas an Integer field
        ''' would have written 1000.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property CodigoPostal() As String
            Get
                Return Me.codigoPostalField
            End Get
            Set
                ' Length and digits are not checked; any text, including an empty string, is
                ' accepted and written.
                Me.codigoPostalField = value
                Me.RaisePropertyChanged("CodigoPostal")
            End Set
        End Property
        
        ''' <summary>
        ''' Shared notification path for the eleven address setters; it runs synchronously on the
        ''' thread that called the setter.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run before the setter returns, so an exception thrown in a handler
                ' propagates to the code that assigned the property, even though the field has
                ' already been updated.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
