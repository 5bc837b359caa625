Option Strict On
Option Explicit On

Namespace CafMotivoCancProcAdmWS
    
    ''' <summary>
    ''' Service contract of CafMotivoCancProcAdm. Every operation takes and returns the wrapped
    ''' message contracts beside it, serialized with XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.ServiceContractAttribute([Namespace]:="http://motivocancprocadm.caf.teltalix.com/", ConfigurationName:="CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl")>  _
    Public Interface CafMotivoCancProcAdmRNImpl
        
        ''' <summary>
        ''' The Action is empty, so the SOAPAction header says nothing and the operation is known
        ''' only from the body element; "*" accepts any reply action.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function altera(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.alteraRequest) As TELNONIX.CafMotivoCancProcAdmWS.alteraResponse1
        
        ''' <summary>
        ''' consultaSimples and consulta each have their own request and reply classes, so one
        ''' cannot be passed where the other is expected.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consultaSimples(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.consultaSimplesRequest) As TELNONIX.CafMotivoCancProcAdmWS.consultaSimplesResponse1
        
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function consulta(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.consultaRequest) As TELNONIX.CafMotivoCancProcAdmWS.consultaResponse1
        
        ''' <summary>
        ''' The list form gathers every selected row into one array and deletes them all with a
        ''' single excluiLista call, then reloads its list.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function excluiLista(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.excluiListaRequest) As TELNONIX.CafMotivoCancProcAdmWS.excluiListaResponse1
        
        ''' <summary>
        ''' exclui has its own request class; a caller removing one record builds that instead of an
        ''' excluiLista request.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function exclui(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.excluiRequest) As TELNONIX.CafMotivoCancProcAdmWS.excluiResponse1
        
        ''' <summary>
        ''' The list form calls inclui with a new record holding only descricao, ignores the reply
        ''' and reloads the whole list to show the new reason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function inclui(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.incluiRequest) As TELNONIX.CafMotivoCancProcAdmWS.incluiResponse1
        
        ''' <summary>
        ''' lista takes a filter record and a propriedadesLista whose ordenacao entries set the
        ''' sort; the list form sends an empty record and sorts by descricao ascending.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(Action:="", ReplyAction:="*"),  _
         System.ServiceModel.XmlSerializerFormatAttribute()>  _
        Function lista(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.listaRequest) As TELNONIX.CafMotivoCancProcAdmWS.listaResponse
    End Interface
End Namespace
