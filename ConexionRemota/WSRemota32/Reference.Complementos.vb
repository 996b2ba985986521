' Holds data exchanged with a remote XML web service: a transfer record with its beneficiary and
' ordering party, transit details for a foreign tourist or passenger, vehicle identification for a
' coordinated member, a name/value label, and a local tax transfer line. Each class pairs private
' backing fields with public properties whose setters store the value and then raise
' PropertyChanged, so every assignment reaches any subscribed listener. XmlSerializer reads and
' writes these objects, and the Order value on each property fixes the sequence of child elements.
' SPEIR and TuristaPasajeroExtranjeroR hold references to other records, which are written as
' nested elements.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace WSRemota32
    
    ''' <summary>
    ''' Serializable and mapped to an XML type in the service's namespace. DebuggerStepThrough makes
    ''' the debugger step over these members, and DesignerCategory "code" opens the file in the code
    ''' editor instead of a designer. It holds the receiving side of a transfer: bank, name, account
    ''' type and number, tax id, concept, optional VAT and payment amount.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class BeneficiarioR
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private bancoReceptorField As String
        
        Private nombreField As String
        
        ''' <summary>
        ''' TipoCuenta and Cuenta are Decimal, so an account is carried as a number. Leading zeros
        ''' are not kept, and an account that was never set is written as 0 instead of being left
        ''' out.
        ''' </summary>
        Private tipoCuentaField As Decimal
        
        Private cuentaField As Decimal
        
        Private rFCField As String
        
        Private conceptoField As String
        
        ''' <summary>
        ''' Nullable, so the VAT can be absent (Nothing) as well as zero. Zero and absent are
        ''' separate states that callers must not mix up.
        ''' </summary>
        Private iVAField As System.Nullable(Of Decimal)
        
        ''' <summary>
        ''' Decimal keeps fractions exact, so 1234.56 is stored without binary rounding. The default
        ''' 0 is still written out when the amount is never assigned.
        ''' </summary>
        Private montoPagoField As Decimal
        
        ''' <summary>
        ''' The Order values 0 through 7 fix the element sequence. XmlSerializer requires every
        ''' serialized member to carry an Order once any member does, so a new property here needs
        ''' its own distinct Order value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property BancoReceptor() As String
            Get
                Return Me.bancoReceptorField
            End Get
            Set
                ' The field is assigned before the event is raised, so handlers that read
                ' BancoReceptor see the new value. The setter does not compare with the old value,
                ' so assigning the same string again still raises the event.
                Me.bancoReceptorField = value
                ' The name passed must match the property name exactly. A misspelled name raises
                ' no error but leaves bindings on this property stale.
                Me.RaisePropertyChanged("BancoReceptor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
                Me.RaisePropertyChanged("Nombre")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property TipoCuenta() As Decimal
            Get
                Return Me.tipoCuentaField
            End Get
            Set
                Me.tipoCuentaField = value
                Me.RaisePropertyChanged("TipoCuenta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Cuenta() As Decimal
            Get
                Return Me.cuentaField
            End Get
            Set
                Me.cuentaField = value
                Me.RaisePropertyChanged("Cuenta")
            End Set
        End Property
        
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
        Public Property Concepto() As String
            Get
                Return Me.conceptoField
            End Get
            Set
                Me.conceptoField = value
                Me.RaisePropertyChanged("Concepto")
            End Set
        End Property
        
        ''' <summary>
        ''' Because IsNullable is set, a Nothing IVA is written as an empty element marked
        ''' xsi:nil="true" rather than dropped. Reading such an element back gives Nothing, not 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True, Order:=6)>  _
        Public Property IVA() As System.Nullable(Of Decimal)
            Get
                Return Me.iVAField
            End Get
            Set
                Me.iVAField = value
                Me.RaisePropertyChanged("IVA")
            End Set
        End Property
        
        ''' <summary>
        ''' Last in the sequence (Order 7). The service therefore sees the amount after the optional
        ''' IVA element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property MontoPago() As Decimal
            Get
                Return Me.montoPagoField
            End Get
            Set
                Me.montoPagoField = value
                Me.RaisePropertyChanged("MontoPago")
            End Set
        End Property
        
        ''' <summary>
        ''' Subscribers receive this object and the name of the property that was set. The event
        ''' carries no old value, so listeners must read the property again to get the current one.
        ''' </summary>
        Public Event PropertyChanged As  _
            System.ComponentModel.PropertyChangedEventHandler Implements  _
            System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected, so a derived class can raise change notification for its own properties. A
        ''' new PropertyChangedEventArgs is created on every call.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached. Setters are therefore harmless
            ' to run while XmlSerializer fills a new object.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Groups an operation date, an integer key, three strings (sello, numeroCertificado,
    ''' cadenaCDA) and one BeneficiarioR and one OrdenanteR. The nested objects are written as child
    ''' elements in Order 5 and 6, after the scalar values.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class SPEIR
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type: if it is never set it holds the type's minimum value and is still
        ''' serialized, not omitted.
        ''' </summary>
        Private fechaOperacionField As Date
        
        ''' <summary>
        ''' Integer key that defaults to 0 and is always written. A 0 in the output can mean either
        ''' a real key of 0 or a key that was never assigned.
        ''' </summary>
        Private claveSPEIField As Integer
        
        Private selloField As String
        
        Private numeroCertificadoField As String
        
        Private cadenaCDAField As String
        
        Private beneficiarioField As BeneficiarioR
        
        Private ordenanteField As OrdenanteR
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property FechaOperacion() As Date
            Get
                Return Me.fechaOperacionField
            End Get
            Set
                Me.fechaOperacionField = value
                Me.RaisePropertyChanged("FechaOperacion")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property ClaveSPEI() As Integer
            Get
                Return Me.claveSPEIField
            End Get
            Set
                Me.claveSPEIField = value
                Me.RaisePropertyChanged("ClaveSPEI")
            End Set
        End Property
        
        ''' <summary>
        ''' The property name starts lower-case, and the XmlElement attribute gives no ElementName,
        ''' so the XML element is spelled exactly "sello". Renaming the property changes the element
        ''' the service reads, and the string passed to RaisePropertyChanged must change with it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property sello() As String
            Get
                Return Me.selloField
            End Get
            Set
                Me.selloField = value
                Me.RaisePropertyChanged("sello")
            End Set
        End Property
        
        ''' <summary>
        ''' Element name is taken from the property, so it stays "numeroCertificado" with this
        ''' casing. Like sello, it is held as plain text with no format check in the setter.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property numeroCertificado() As String
            Get
                Return Me.numeroCertificadoField
            End Get
            Set
                Me.numeroCertificadoField = value
                Me.RaisePropertyChanged("numeroCertificado")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as the element "cadenaCDA". The string is stored as given, with no length or
        ''' content check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property cadenaCDA() As String
            Get
                Return Me.cadenaCDAField
            End Get
            Set
                Me.cadenaCDAField = value
                Me.RaisePropertyChanged("cadenaCDA")
            End Set
        End Property
        
        ''' <summary>
        ''' Stores the reference it is given, so later edits to that BeneficiarioR show up here.
        ''' Those edits raise PropertyChanged on the BeneficiarioR itself, not on this SPEIR,
        ''' because SPEIR does not subscribe to it; only replacing the whole object notifies here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property Beneficiario() As BeneficiarioR
            Get
                Return Me.beneficiarioField
            End Get
            Set
                Me.beneficiarioField = value
                Me.RaisePropertyChanged("Beneficiario")
            End Set
        End Property
        
        ''' <summary>
        ''' Same reference behavior as Beneficiario. Only assigning a different object raises
        ''' "Ordenante" on this instance.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property Ordenante() As OrdenanteR
            Get
                Return Me.ordenanteField
            End Get
            Set
                Me.ordenanteField = value
                Me.RaisePropertyChanged("Ordenante")
            End Set
        End Property
        
        Public Event PropertyChanged As  _
            System.ComponentModel.PropertyChangedEventHandler Implements  _
            System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Carries six string values describing how a transit happens: route, id type and number,
    ''' nationality, transport company and transport id. Every value is text stored as given, so any
    ''' format rules for these ids are enforced elsewhere or by the service.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class DatoTransitoR
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private viaField As String
        
        Private tipoIdField As String
        
        Private numeroIdField As String
        
        Private nacionalidadField As String
        
        Private empresaTransporteField As String
        
        Private idTransporteField As String
        
        ''' <summary>
        ''' Order 0 through 5 on the properties of this class decides the sequence of their
        ''' elements. That sequence matters when the receiving schema expects a fixed order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Via() As String
            Get
                Return Me.viaField
            End Get
            Set
                Me.viaField = value
                Me.RaisePropertyChanged("Via")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property TipoId() As String
            Get
                Return Me.tipoIdField
            End Get
            Set
                Me.tipoIdField = value
                Me.RaisePropertyChanged("TipoId")
            End Set
        End Property
        
        ''' <summary>
        ''' String rather than number, so an id such as one with leading zeros or letters keeps its
        ''' exact characters.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property NumeroId() As String
            Get
                Return Me.numeroIdField
            End Get
            Set
                Me.numeroIdField = value
                Me.RaisePropertyChanged("NumeroId")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property Nacionalidad() As String
            Get
                Return Me.nacionalidadField
            End Get
            Set
                Me.nacionalidadField = value
                Me.RaisePropertyChanged("Nacionalidad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property EmpresaTransporte() As String
            Get
                Return Me.empresaTransporteField
            End Get
            Set
                Me.empresaTransporteField = value
                Me.RaisePropertyChanged("EmpresaTransporte")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property IdTransporte() As String
            Get
                Return Me.idTransporteField
            End Get
            Set
                Me.idTransporteField = value
                Me.RaisePropertyChanged("IdTransporte")
            End Set
        End Property
        
        ''' <summary>
        ''' Same notification contract as the other classes: one event per assignment, carrying the
        ''' property name.
        ''' </summary>
        Public Event PropertyChanged As  _
            System.ComponentModel.PropertyChangedEventHandler Implements  _
            System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Pairs a transit date and transit type with one DatoTransitoR holding the details. It is
    ''' written as a parent element containing the nested transit details.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class TuristaPasajeroExtranjeroR
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private fechadeTransitoField As Date
        
        Private tipoTransitoField As String
        
        Private datosTransitoField As DatoTransitoR
        
        ''' <summary>
        ''' Lower-case property names become lower-case element names ("fechadeTransito",
        ''' "tipoTransito"), since no ElementName overrides them. Renaming breaks the match with the
        ''' service's XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property fechadeTransito() As Date
            Get
                ' An unset date returns the Date type's minimum value, not Nothing, because the
                ' field is a non-nullable Date.
                Return Me.fechadeTransitoField
            End Get
            Set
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
                Me.RaisePropertyChanged("tipoTransito")
            End Set
        End Property
        
        ''' <summary>
        ''' A single object, not a list, so one record carries one set of transit details. Replacing
        ''' it raises "DatosTransito" here, while editing its fields raises events only on the
        ''' DatoTransitoR.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property DatosTransito() As DatoTransitoR
            Get
                Return Me.datosTransitoField
            End Get
            Set
                Me.datosTransitoField = value
                Me.RaisePropertyChanged("DatosTransito")
            End Set
        End Property
        
        Public Event PropertyChanged As  _
            System.ComponentModel.PropertyChangedEventHandler Implements  _
            System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Three strings identifying a vehicle and a person's tax id. Each is written as its own
    ''' element in Order 0 to 2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class IntegranteCoordinadoR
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
        
        ''' <summary>
        ''' Serialized as the element "RFCPF", separate from the RFC element of BeneficiarioR. Both
        ''' values are plain text stored without validation.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property RFCPF() As String
            Get
                Return Me.rFCPFField
            End Get
            Set
                Me.rFCPFField = value
                Me.RaisePropertyChanged("RFCPF")
            End Set
        End Property
        
        Public Event PropertyChanged As  _
            System.ComponentModel.PropertyChangedEventHandler Implements  _
            System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A free-form name/value pair. Both parts are strings, so numeric or date values must be
    ''' formatted to text by the caller before assignment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class EtiquetaPersonalizadaR
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has its own nombreField, independent of BeneficiarioR's field of the same
        ''' name.
        ''' </summary>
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
                Me.valorField = value
                Me.RaisePropertyChanged("Valor")
            End Set
        End Property
        
        Public Event PropertyChanged As  _
            System.ComponentModel.PropertyChangedEventHandler Implements  _
            System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Describes one local tax transfer: its name and a description string, a rate and an amount.
    ''' The rate and the amount are independent fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class TrasladoLocalR
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private impLocTrasladadoField As String
        
        ''' <summary>
        ''' Nothing here derives one value from another. Setting TasadeTraslado to 0.03 on a base of
        ''' 1000 leaves Importe unchanged; the caller must set Importe to 30 itself.
        ''' </summary>
        Private tasadeTrasladoField As Decimal
        
        ''' <summary>
        ''' Decimal keeps the computed amount exact, so 30.00 is not turned into a binary
        ''' approximation before it is sent.
        ''' </summary>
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
                Me.importeField = value
                Me.RaisePropertyChanged("Importe")
            End Set
        End Property
        
        ''' <summary>
        ''' Last element of this record (Order 3). The setter raises "NombreImpuesto" after storing
        ''' the text.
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
        
        Public Event PropertyChanged As  _
            System.ComponentModel.PropertyChangedEventHandler Implements  _
            System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Same helper as in the other classes. Each class raises its own event, so listeners must
        ''' subscribe to every object they want to watch.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
