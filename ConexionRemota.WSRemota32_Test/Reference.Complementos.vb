
''' <summary>
''' Model the XML shapes of a set of complement records so XmlSerializer can read and write them:
''' each class maps its properties to XML attributes or child elements, and Complemento gathers the
''' complement types as ordered children, each in its own namespace, while Impuestos pairs two
''' arrays with two decimal totals. Every setter stores its value in a private field and then raises
''' PropertyChanged through the class's RaisePropertyChanged, so handlers already see the new value.
''' No member validates or computes anything; totals, dates and identifiers reach the XML exactly as
''' set. A class that orders its child elements needs an Order on every element member.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/implocal")>  _
Public Class ImpuestosLocales
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Held as a plain array: a setter call replaces it whole, while writing into one of its slots
    ''' changes the content without raising PropertyChanged. Null or empty writes no
    ''' RetencionesLocales element.
    ''' </summary>
    Private retencionesLocalesField() As RetencionLocal1
    
    Private trasladosLocalesField() As TrasladoLocal1
    
    Private versionField As String
    
    ''' <summary>
    ''' Decimal totals default to 0 and, being value types with no matching Specified member, are
    ''' always written as attributes, so an unset total still appears in the XML as 0.
    ''' </summary>
    Private totaldeRetencionesField As Decimal
    
    Private totaldeTrasladosField As Decimal
    
    ''' <summary>
    ''' Raised by every setter in this class, even when the new value equals the old one, because no
    ''' setter compares before raising.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' XmlElementAttribute on an array writes one sibling element named RetencionesLocales per
    ''' item, with no wrapper element around them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("RetencionesLocales", Order:=0)>  _
    Public Property RetencionesLocales() As RetencionLocal1()
        Get
            Return Me.retencionesLocalesField
        End Get
        Set
            Me.retencionesLocalesField = value
            ' Raising after the assignment lets a handler that reads RetencionesLocales get the
            ' array just stored; swapping these two lines would hand it the previous one.
            Me.RaisePropertyChanged("RetencionesLocales")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 1 writes every TrasladosLocales element after all RetencionesLocales elements, never
    ''' interleaved with them.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("TrasladosLocales", Order:=1)>  _
    Public Property TrasladosLocales() As TrasladoLocal1()
        Get
            Return Me.trasladosLocalesField
        End Get
        Set
            Me.trasladosLocalesField = value
            Me.RaisePropertyChanged("TrasladosLocales")
        End Set
    End Property
    
    ''' <summary>
    ''' A null version writes no attribute at all, while an empty string writes the attribute with
    ''' no text; attributes are not affected by the element Order values.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
            Me.RaisePropertyChanged("version")
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as given: nothing here derives it from RetencionesLocales, so keeping it consistent
    ''' is the caller's job. Decimal keeps its scale, so a value set as 15.00 is written as 15.00
    ''' while 15 is written as 15.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TotaldeRetenciones() As Decimal
        Get
            Return Me.totaldeRetencionesField
        End Get
        Set
            Me.totaldeRetencionesField = value
            Me.RaisePropertyChanged("TotaldeRetenciones")
        End Set
    End Property
    
    ''' <summary>
    ''' Same rule as TotaldeRetenciones: the value is not derived from TrasladosLocales.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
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
    ''' VB's RaiseEvent does nothing when no handler is attached, so setters work before any binding
    ''' exists. The name passed must match the property exactly, including case, as in version, or
    ''' listeners keyed on the name will not react. Protected so a derived class can raise the event
    ''' for its own members.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One legend entry whose three strings all become attributes in the namespace named by its
''' XmlTypeAttribute; LeyendaFiscal holds an array of these.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/leyendasFiscales")>  _
Public Class Leyenda
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private disposicionFiscalField As String
    
    Private normaField As String
    
    Private textoLeyendaField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Attribute names come from the property names, so renaming disposicionFiscal, norma or
    ''' textoLeyenda renames the XML attribute, and documents using the old name would then load
    ''' with the property left null.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property disposicionFiscal() As String
        Get
            Return Me.disposicionFiscalField
        End Get
        Set
            Me.disposicionFiscalField = value
            Me.RaisePropertyChanged("disposicionFiscal")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property norma() As String
        Get
            Return Me.normaField
        End Get
        Set
            Me.normaField = value
            Me.RaisePropertyChanged("norma")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property textoLeyenda() As String
        Get
            Return Me.textoLeyendaField
        End Get
        Set
            Me.textoLeyendaField = value
            Me.RaisePropertyChanged("textoLeyenda")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Wraps a list of Leyenda entries plus a version attribute; Complemento.LeyendasFiscales points to
''' an instance of it.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/leyendasFiscales")>  _
Public Class LeyendaFiscal
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The serializer fills this array on reading; code that wants to add an entry must assign a
    ''' new array through the property, or no PropertyChanged is raised.
    ''' </summary>
    Private leyendaField() As Leyenda
    
    Private versionField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The property shares its name with the Leyenda type; each array item becomes its own Leyenda
    ''' element, so three entries write three sibling Leyenda elements inside this one.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("Leyenda", Order:=0)>  _
    Public Property Leyenda() As Leyenda()
        Get
            Return Me.leyendaField
        End Get
        Set
            Me.leyendaField = value
            Me.RaisePropertyChanged("Leyenda")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
            Me.RaisePropertyChanged("version")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Carries only two string attributes and no child elements, so it serializes as an empty element
''' whose content is entirely in version and tipoOperacion.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/divisas")>  _
Public Class Divisa
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private versionField As String
    
    Private tipoOperacionField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
            Me.RaisePropertyChanged("version")
        End Set
    End Property
    
    ''' <summary>
    ''' Free text here; no list of allowed values is checked in this class.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property tipoOperacion() As String
        Get
            Return Me.tipoOperacionField
        End Get
        Set
            Me.tipoOperacionField = value
            Me.RaisePropertyChanged("tipoOperacion")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' One transit record; TuristaPasajeroExtranjero holds an array of these as datosTransito elements.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/TuristaPasajeroExtranjero")>  _
Public Class DatoTransito
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private viaField As String
    
    Private tipoIdField As String
    
    Private numeroIdField As String
    
    Private nacionalidadField As String
    
    Private empresaTransporteField As String
    
    Private idTransporteField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' XML names are case-sensitive, so this class writes capitalized attributes such as Via and
    ''' TipoId, unlike the lowercase version used by its siblings; changing the property's case
    ''' changes the attribute it reads and writes.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Via() As String
        Get
            Return Me.viaField
        End Get
        Set
            Me.viaField = value
            Me.RaisePropertyChanged("Via")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property TipoId() As String
        Get
            Return Me.tipoIdField
        End Get
        Set
            Me.tipoIdField = value
            Me.RaisePropertyChanged("TipoId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property NumeroId() As String
        Get
            Return Me.numeroIdField
        End Get
        Set
            Me.numeroIdField = value
            Me.RaisePropertyChanged("NumeroId")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property Nacionalidad() As String
        Get
            Return Me.nacionalidadField
        End Get
        Set
            Me.nacionalidadField = value
            Me.RaisePropertyChanged("Nacionalidad")
        End Set
    End Property
    
    ''' <summary>
    ''' Like the other DatoTransito attributes, a null value here is simply left out of the element.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property EmpresaTransporte() As String
        Get
            Return Me.empresaTransporteField
        End Get
        Set
            Me.empresaTransporteField = value
            Me.RaisePropertyChanged("EmpresaTransporte")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property IdTransporte() As String
        Get
            Return Me.idTransporteField
        End Get
        Set
            Me.idTransporteField = value
            Me.RaisePropertyChanged("IdTransporte")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The date, type and version live as attributes on this element, while each transit record is a
''' child element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/TuristaPasajeroExtranjero")>  _
Public Class TuristaPasajeroExtranjero
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private datosTransitoField() As DatoTransito
    
    Private versionField As String
    
    Private fechadeTransitoField As String
    
    Private tipoTransitoField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Null writes no datosTransito element; each array item is written as one datosTransito
    ''' element, the name coming from the attribute rather than the DatoTransito type name.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("datosTransito", Order:=0)>  _
    Public Property datosTransito() As DatoTransito()
        Get
            Return Me.datosTransitoField
        End Get
        Set
            Me.datosTransitoField = value
            Me.RaisePropertyChanged("datosTransito")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
            Me.RaisePropertyChanged("version")
        End Set
    End Property
    
    ''' <summary>
    ''' Kept as String, so the serializer writes the text verbatim and applies no date parsing or
    ''' formatting; a value that isn't a valid date is still accepted and written.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property fechadeTransito() As String
        Get
            Return Me.fechadeTransitoField
        End Get
        Set
            Me.fechadeTransitoField = value
            Me.RaisePropertyChanged("fechadeTransito")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property tipoTransito() As String
        Get
            Return Me.tipoTransitoField
        End Get
        Set
            Me.tipoTransitoField = value
            Me.RaisePropertyChanged("tipoTransito")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Four string attributes; its leyenda is plain text and is unrelated to the Leyenda class used by
''' LeyendaFiscal.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/donat")>  _
Public Class Donatarias
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private versionField As String
    
    Private noAutorizacionField As String
    
    Private fechaAutorizacionField As String
    
    Private leyendaField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' A null version is left out of the XML; nothing supplies a default value.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
            Me.RaisePropertyChanged("version")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property noAutorizacion() As String
        Get
            Return Me.noAutorizacionField
        End Get
        Set
            Me.noAutorizacionField = value
            Me.RaisePropertyChanged("noAutorizacion")
        End Set
    End Property
    
    ''' <summary>
    ''' A String like fechadeTransito: whatever date text is set is written unchanged.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property fechaAutorizacion() As String
        Get
            Return Me.fechaAutorizacionField
        End Get
        Set
            Me.fechaAutorizacionField = value
            Me.RaisePropertyChanged("fechaAutorizacion")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property leyenda() As String
        Get
            Return Me.leyendaField
        End Get
        Set
            Me.leyendaField = value
            Me.RaisePropertyChanged("leyenda")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Holds its values as strings, so each one, including the UUID and both seals, round-trips through
''' the XML as text without any parsing or checks.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.sat.gob.mx/TimbreFiscalDigital")>  _
Public Class TimbreFiscalDigital
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    Private versionField As String
    
    Private uUIDField As String
    
    Private fechaTimbradoField As String
    
    Private selloCFDField As String
    
    Private noCertificadoSATField As String
    
    Private selloSATField As String
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property version() As String
        Get
            Return Me.versionField
        End Get
        Set
            Me.versionField = value
            Me.RaisePropertyChanged("version")
        End Set
    End Property
    
    ''' <summary>
    ''' Not parsed into a Guid, so letter case and hyphens are kept exactly as they appear in the
    ''' document.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property UUID() As String
        Get
            Return Me.uUIDField
        End Get
        Set
            Me.uUIDField = value
            Me.RaisePropertyChanged("UUID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property FechaTimbrado() As String
        Get
            Return Me.fechaTimbradoField
        End Get
        Set
            Me.fechaTimbradoField = value
            Me.RaisePropertyChanged("FechaTimbrado")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property selloCFD() As String
        Get
            Return Me.selloCFDField
        End Get
        Set
            Me.selloCFDField = value
            Me.RaisePropertyChanged("selloCFD")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property noCertificadoSAT() As String
        Get
            Return Me.noCertificadoSATField
        End Get
        Set
            Me.noCertificadoSATField = value
            Me.RaisePropertyChanged("noCertificadoSAT")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property selloSAT() As String
        Get
            Return Me.selloSATField
        End Get
        Set
            ' Setting selloSAT raises PropertyChanged only for selloSAT; no related property such
            ' as noCertificadoSAT is notified with it.
            Me.selloSATField = value
            Me.RaisePropertyChanged("selloSAT")
        End Set
    End Property
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' The container: each property holds at most one complement object, and only the non-null ones
''' appear in the XML, in the sequence given by the Order values 0 through 11.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class Complemento
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' Every field starts as Nothing; a complement reaches the output only when the matching
    ''' property is assigned.
    ''' </summary>
    Private timbreFiscalDigitalField As TimbreFiscalDigital
    
    Private donatariasField As Donatarias
    
    Private turistaPasajeroExtranjeroField As TuristaPasajeroExtranjero
    
    Private divisasField As Divisa
    
    Private leyendasFiscalesField As LeyendaFiscal
    
    Private impuestosLocalesField As ImpuestosLocales
    
    Private pFintegranteCoordinadoField As IntegranteCoordinado
    
    ''' <summary>
    ''' The only array among these fields, so it holds several SPEI_Tercero entries where every
    ''' other field holds one object.
    ''' </summary>
    Private complemento_SPEIField() As SPEI_Tercero
    
    Private nominaField As Nomina
    
    Private notariosPublicosField As NotariosPublicos
    
    Private aerolineasField As Aerolineas
    
    Private valesDeDespensaField As ValesDeDespensa
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' The element name defaults to the property name and its namespace is set here on the element,
    ''' matching the one the TimbreFiscalDigital type declares; Order 0 makes it the first child.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/TimbreFiscalDigital", Order:=0)>  _
    Public Property TimbreFiscalDigital() As TimbreFiscalDigital
        Get
            Return Me.timbreFiscalDigitalField
        End Get
        Set
            Me.timbreFiscalDigitalField = value
            Me.RaisePropertyChanged("TimbreFiscalDigital")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/donat", Order:=1)>  _
    Public Property Donatarias() As Donatarias
        Get
            Return Me.donatariasField
        End Get
        Set
            Me.donatariasField = value
            Me.RaisePropertyChanged("Donatarias")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/TuristaPasajeroExtranjero", Order:=2)>  _
    Public Property TuristaPasajeroExtranjero() As TuristaPasajeroExtranjero
        Get
            Return Me.turistaPasajeroExtranjeroField
        End Get
        Set
            Me.turistaPasajeroExtranjeroField = value
            Me.RaisePropertyChanged("TuristaPasajeroExtranjero")
        End Set
    End Property
    
    ''' <summary>
    ''' The element is named after the property, Divisas, not the Divisa type, so the XML carries
    ''' Divisas while code works with a Divisa object.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/divisas", Order:=3)>  _
    Public Property Divisas() As Divisa
        Get
            Return Me.divisasField
        End Get
        Set
            Me.divisasField = value
            Me.RaisePropertyChanged("Divisas")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/leyendasFiscales", Order:=4)>  _
    Public Property LeyendasFiscales() As LeyendaFiscal
        Get
            Return Me.leyendasFiscalesField
        End Get
        Set
            Me.leyendasFiscalesField = value
            Me.RaisePropertyChanged("LeyendasFiscales")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 5 places it between LeyendasFiscales at 4 and PFintegranteCoordinado at 6; inserting a
    ''' new complement means renumbering so the sequence stays as intended.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/implocal", Order:=5)>  _
    Public Property ImpuestosLocales() As ImpuestosLocales
        Get
            Return Me.impuestosLocalesField
        End Get
        Set
            Me.impuestosLocalesField = value
            Me.RaisePropertyChanged("ImpuestosLocales")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/pfic", Order:=6)>  _
    Public Property PFintegranteCoordinado() As IntegranteCoordinado
        Get
            Return Me.pFintegranteCoordinadoField
        End Get
        Set
            Me.pFintegranteCoordinadoField = value
            Me.RaisePropertyChanged("PFintegranteCoordinado")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlArrayAttribute writes one Complemento_SPEI wrapper element in its namespace and puts each
    ''' SPEI_Tercero inside it; with IsNullable false on the items no xsi:nil item is written, and a
    ''' null array writes no wrapper.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute([Namespace]:="http://www.sat.gob.mx/spei", Order:=7),  _
     System.Xml.Serialization.XmlArrayItemAttribute(IsNullable:=false)>  _
    Public Property Complemento_SPEI() As SPEI_Tercero()
        Get
            Return Me.complemento_SPEIField
        End Get
        Set
            Me.complemento_SPEIField = value
            Me.RaisePropertyChanged("Complemento_SPEI")
        End Set
    End Property
    
    ''' <summary>
    ''' Nomina, NotariosPublicos, Aerolineas and ValesDeDespensa follow the TimbreFiscalDigital
    ''' pattern: one optional child element in its own namespace, positioned by Order 8 to 11.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/nomina", Order:=8)>  _
    Public Property Nomina() As Nomina
        Get
            Return Me.nominaField
        End Get
        Set
            Me.nominaField = value
            Me.RaisePropertyChanged("Nomina")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/notariospublicos", Order:=9)>  _
    Public Property NotariosPublicos() As NotariosPublicos
        Get
            Return Me.notariosPublicosField
        End Get
        Set
            Me.notariosPublicosField = value
            Me.RaisePropertyChanged("NotariosPublicos")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/aerolineas", Order:=10)>  _
    Public Property Aerolineas() As Aerolineas
        Get
            Return Me.aerolineasField
        End Get
        Set
            Me.aerolineasField = value
            Me.RaisePropertyChanged("Aerolineas")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.sat.gob.mx/valesdedespensa", Order:=11)>  _
    Public Property ValesDeDespensa() As ValesDeDespensa
        Get
            Return Me.valesDeDespensaField
        End Get
        Set
            Me.valesDeDespensaField = value
            Me.RaisePropertyChanged("ValesDeDespensa")
        End Set
    End Property
    
    ''' <summary>
    ''' The names raised here are the property names, which also serve as the XML element names, so
    ''' a rename must change the property and this string together.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

''' <summary>
''' Declared in the same namespace as Complemento, pairing two arrays with two decimal totals.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Class Impuestos
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' The Retencion and Traslado arrays are kept separately; a null array writes no wrapper
    ''' element.
    ''' </summary>
    Private retencionesField() As Retencion
    
    Private trasladosField() As Traslado
    
    Private totalImpuestosRetenidosField As Decimal
    
    Private totalImpuestosTrasladadosField As Decimal
    
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Unlike the flat arrays in ImpuestosLocales, XmlArrayAttribute adds a wrapper: two Retencion
    ''' items write one Retenciones element holding two item elements, and Order 0 puts it before
    ''' Traslados.
    ''' </summary>
    <System.Xml.Serialization.XmlArrayAttribute(Order:=0)>  _
    Public Property Retenciones() As Retencion()
        Get
            Return Me.retencionesField
        End Get
        Set
            Me.retencionesField = value
            Me.RaisePropertyChanged("Retenciones")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlArrayAttribute(Order:=1)>  _
    Public Property Traslados() As Traslado()
        Get
            Return Me.trasladosField
        End Get
        Set
            Me.trasladosField = value
            Me.RaisePropertyChanged("Traslados")
        End Set
    End Property
    
    ''' <summary>
    ''' As in ImpuestosLocales, the totals are stored as given and always written; nothing here adds
    ''' up Retenciones or Traslados, and a Decimal of 160.00 is written with its two decimal places.
    ''' </summary>
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
    Public Property totalImpuestosRetenidos() As Decimal
        Get
            Return Me.totalImpuestosRetenidosField
        End Get
        Set
            Me.totalImpuestosRetenidosField = value
            Me.RaisePropertyChanged("totalImpuestosRetenidos")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlAttributeAttribute()>  _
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
    ''' Every setter in Impuestos calls this after storing its value, passing its own property name.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class
