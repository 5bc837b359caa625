Option Strict On
Option Explicit On

Namespace CafCredenciadoWS
    
    ''' <summary>
    ''' Service contract of CafCredenciado. Every operation takes and returns the wrapped
    ''' message contracts beside it, serialized with XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/", ConfigurationName:="CafCredenciadoWS.CafCredenciadoRNImpl")>  _
    Public Interface CafCredenciadoRNImpl
        
        ''' <summary>
        ''' With Action empty, WCF sends an empty SOAPAction for every operation of this contract,
        ''' so the server must tell operations apart by the body element. ReplyAction "*" lets the
        ''' client take a reply whatever its action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As TELNONIX.CafCredenciadoWS.consultaSimplesRequest) As TELNONIX.CafCredenciadoWS.consultaSimplesResponse1
        
        ''' <summary>
        ''' consulta and consultaSimples take distinct request types, so each call must build the
        ''' request class of its own operation even where their fields match.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As TELNONIX.CafCredenciadoWS.consultaRequest) As TELNONIX.CafCredenciadoWS.consultaResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiLista(ByVal request As TELNONIX.CafCredenciadoWS.excluiListaRequest) As TELNONIX.CafCredenciadoWS.excluiListaResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function exclui(ByVal request As TELNONIX.CafCredenciadoWS.excluiRequest) As TELNONIX.CafCredenciadoWS.excluiResponse1
        
        ''' <summary>
        ''' Unlike the four above, lista replies with listaResponse, a name without the trailing 1,
        ''' so its result is read from that type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As TELNONIX.CafCredenciadoWS.listaRequest) As TELNONIX.CafCredenciadoWS.listaResponse
    End Interface
End Namespace
