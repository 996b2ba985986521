''' <summary>
''' ConfigurationName must match the contract attribute of the client endpoint in the
''' application config, or the proxy cannot find its endpoint. Regenerating the reference
''' overwrites any hand edits here.
''' </summary>
<System.ServiceModel.ServiceContractAttribute([Namespace]:="http://www.melderix.com/", ConfigurationName:="WSRemota32_Test.ConexionRemotaSoap"),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
Public Interface ConexionRemotaSoap

    ''' <summary>
    ''' Each operation declares these two known types so the XmlSerializer can read and write
    ''' them in that operation's messages. The order of the two attributes has no effect.
    ''' </summary>
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/GenerarCFDIv32", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GenerarCFDIv32(ByVal credenciales As Credenciales, ByVal comprobante As ComprobanteRemota) As RespuestaOperacion

    ''' <summary>
    ''' GenerarTicket takes the same ComprobanteRemota type as GenerarCFDIv32 but returns
    ''' RespuestaTicket, so moving a call from one operation to the other also changes the response
    ''' type the caller must read.
    ''' </summary>
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/GenerarTicket", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GenerarTicket(ByVal credenciales As Credenciales, ByVal ticket As ComprobanteRemota) As RespuestaTicket

    ''' <summary>
    ''' Unlike the two operations above, this one takes a ComprobanteR rather than a
    ''' ComprobanteRemota, though it still returns RespuestaOperacion. ReplyAction "*" lets the
    ''' client accept a reply carrying any action header.
    ''' </summary>
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/GenerarCFDIv32Escritorio", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function GenerarCFDIv32Escritorio(ByVal credenciales As Credenciales, ByVal comprobante As ComprobanteR) As RespuestaOperacion

    ''' <summary>
    ''' All the ids in uuids travel in one request message, and the outcome for all of them comes
    ''' back in a single RespuestaCancelacionR rather than in one response per id.
    ''' </summary>
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/CancelarCFDIs", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function CancelarCFDIs(ByVal credenciales As Credenciales, ByVal uuids() As String) As RespuestaCancelacionR

    ''' <summary>
    ''' Setting SupportFaults to True makes the XmlSerializer, rather than the default serializer,
    ''' read and write faults for this operation, so SOAP faults the service returns are
    ''' deserialized with the same serializer as its normal messages.
    ''' </summary>
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/EnviarCFDI", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function EnviarCFDI(ByVal credenciales As Credenciales, ByVal uuid As String, ByVal email As String) As RespuestaOperacion

    ''' <summary>
    ''' Its only input is the credentials object, so the result can vary only with those credentials
    ''' and with state held by the service.
    ''' </summary>
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/ObtenerDatosSucursal", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ObtenerDatosSucursal(ByVal credenciales As Credenciales) As RespuestaDatosSucursal

    ''' <summary>
    ''' Returns RespuestaNumeroCreditos, a response type used by no other operation in this
    ''' contract.
    ''' </summary>
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/ObtenerNumeroCreditos", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ObtenerNumeroCreditos(ByVal credenciales As Credenciales) As RespuestaNumeroCreditos

    ''' <summary>
    ''' ObtenerPDF, ObtenerXMLPorUUID and EnviarCFDI all look up by a uuid string and share
    ''' RespuestaOperacion, so code reading that response must know which operation produced it.
    ''' </summary>
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/ObtenerPDF", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ObtenerPDF(ByVal credenciales As Credenciales, ByVal uuid As String) As RespuestaOperacion

    ''' <summary>
    ''' Looks up by a referencia string instead of a uuid. Both XML lookups return the same
    ''' RespuestaOperacion type.
    ''' </summary>
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/ObtenerXMLPorReferencia", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ObtenerXMLPorReferencia(ByVal credenciales As Credenciales, ByVal referencia As String) As RespuestaOperacion

    ''' <summary>
    ''' Every Action must be unique within the contract. Two operations sharing one Action make WCF
    ''' reject the contract when the proxy is built.
    ''' </summary>
    <System.ServiceModel.ServiceKnownTypeAttribute(GetType(RetencionLocal)),  _
     System.ServiceModel.ServiceKnownTypeAttribute(GetType(TrasladoLocal)),  _
     System.ServiceModel.OperationContractAttribute(Action:="http://www.melderix.com/ObtenerXMLPorUUID", ReplyAction:="*"),  _
     System.ServiceModel.XmlSerializerFormatAttribute(SupportFaults:=true)>  _
    Function ObtenerXMLPorUUID(ByVal credenciales As Credenciales, ByVal uuid As String) As RespuestaOperacion
End Interface

''' <summary>
''' The XmlSerializer writes member names, not numbers, so renaming a member changes the text
''' sent. Each name must stay one the service accepts.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.18408"),  _
 System.SerializableAttribute(),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.melderix.com/")>  _
Public Enum TipoCalculoPartida

    ''' <summary>
    ''' Zero is also the default of an unset field of this type, so a partida whose calculation type
    ''' was never assigned is sent as PARTIDA.
    ''' </summary>
    PARTIDA = 0

    ''' <summary>
    ''' Casting a number that matches no member into this enum compiles, but the XmlSerializer
    ''' throws when it writes that value.
    ''' </summary>
    IEPS_GASOLINA = 1

    ''' <summary>
    ''' A member added here can be sent only if the service's schema has a value with the same name.
    ''' </summary>
    IEPS_TABACO = 2
End Enum
