Namespace WSRemota32
    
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
        ''' Same three fields as the Credenciales declared outside WSRemota32, but a distinct type,
        ''' so one instance cannot be assigned to the other without copying each property.
        ''' </summary>
        Private usuarioField As String
        
        Private cuentaField As String
        
        Private passwordField As String
        
        ''' <summary>
        ''' These Order values fix the sequence Usuario, Cuenta, Password; any added element member
        ''' also needs an explicit Order, or XmlSerializer refuses the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Usuario() As String
            Get
                Return Me.usuarioField
            End Get
            Set
                Me.usuarioField = value
                ' The field is updated before notifying, so handlers read the new value; the event
                ' fires even when the value is unchanged.
                Me.RaisePropertyChanged("Usuario")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property Cuenta() As String
            Get
                Return Me.cuentaField
            End Get
            Set
                Me.cuentaField = value
                Me.RaisePropertyChanged("Cuenta")
            End Set
        End Property
        
        ''' <summary>
        ''' The password is held and serialized as plain element text, last of the three elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property Password() As String
            Get
                Return Me.passwordField
            End Get
            Set
                Me.passwordField = value
                ' The event carries only the name "Password"; listeners read the property to get
                ' the value.
                Me.RaisePropertyChanged("Password")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent does nothing when no handler is attached, so the setters need no null check.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' The outcome comes from OperacionExitosa, which reads as False when its element is missing
    ''' from the reply.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.servicio-remoto.example/")>  _
    Public Class RespuestaCancelacionR
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private operacionExitosaField As Boolean
        
        ''' <summary>
        ''' Nothing when the reply has no ErrorGeneral element.
        ''' </summary>
        Private errorGeneralField As String
        
        Private errorDetalladoField As String
        
        ''' <summary>
        ''' Order 0 makes OperacionExitosa the first element expected in the reply.
        ''' </summary>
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' InformacionCertificado and InformacionFiscal are the classes of the WSRemota32_Test part.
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
        ''' A reference to a nested notifying object; its internal changes do not raise this class's
        ''' event.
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
        ''' Fires only when a different InformacionCertificado is assigned, not when a field inside
        ''' the current one changes.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property InformacionCertificado() As InformacionCertificado
            Get
                Return Me.informacionCertificadoField
            End Get
            Set
                Me.informacionCertificadoField = value
                Me.RaisePropertyChanged("InformacionCertificado")
            End Set
        End Property
        
        ''' <summary>
        ''' Stays Nothing when the reply has no such element, so callers check it before reading rfc
        ''' or nombre.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property InformacionFiscal() As InformacionFiscal
            Get
                Return Me.informacionFiscalField
            End Get
            Set
                Me.informacionFiscalField = value
                Me.RaisePropertyChanged("InformacionFiscal")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Adds a Nombre element to the attributes of Traslado, which comes from the WSRemota32_Test part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class DetalleTraslado
        Inherits Traslado
        
        ''' <summary>
        ''' The only field added; the inherited members still live in Traslado.
        ''' </summary>
        Private nombreField As String
        
        ''' <summary>
        ''' Nombre becomes a child element, while the inherited members are written as attributes on
        ''' the same start tag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property Nombre() As String
            Get
                Return Me.nombreField
            End Get
            Set
                Me.nombreField = value
                ' Uses the protected method inherited from Traslado, so base and derived changes
                ' share one PropertyChanged event.
                Me.RaisePropertyChanged("Nombre")
            End Set
        End Property
        
    End Class
    
    ''' <summary>
    ''' Has no members, so an instance is written as an empty element, and any child content is
    ''' skipped when reading.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
    Public Class OrdenanteR
        Inherits Object
    End Class
End Namespace
