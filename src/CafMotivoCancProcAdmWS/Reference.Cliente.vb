' A SOAP client proxy for a remote service, built with WCF. It holds a session data class
' (sessionED) that XmlSerializer reads and writes, plus one request and one response
' message-contract class for each operation: altera, consultaSimples, consulta, excluiLista,
' exclui, inclui and lista. The client class has a typed convenience method for each operation.
' Each one wraps its arguments in the matching request object and calls itself through the service
' interface. The explicit interface member then passes that request to the ClientBase channel, and
' the convenience method unwraps the response's return field when there is one.
Imports System.ComponentModel
Imports System.ServiceModel
Imports System.Xml.Serialization


Namespace CafMotivoCancProcAdmWS
    
    ''' <summary>
    ''' Session data carried as XML in the service's namespace, with unqualified child elements.
    ''' Every public property is read and written through a private backing field, and every setter
    ''' raises PropertyChanged. The explicit Order values fix the element sequence. XmlSerializer
    ''' expects either all serialized members of a type to carry an Order or none, so a new property
    ''' added here needs its own unique Order value.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/"),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' Backing array for SOE_Acoes. It is typed as Object, so each item is written with an
        ''' xsi:type naming its runtime class, and XmlSerializer must be able to handle that class.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        ''' <summary>
        ''' Under the XmlSerializer "Specified" convention, this flag decides whether SOE_CodRetorno
        ''' is written. After a read, it is True only if the element was present in the XML.
        ''' </summary>
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_ListaField() As Object
        
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        ''' <summary>
        ''' When no value has been assigned, this holds Date.MinValue. It is only sent if
        ''' sOE_PrazoSisFieldSpecified is True.
        ''' </summary>
        Private sOE_PrazoSisField As Date
        
        Private sOE_PrazoSisFieldSpecified As Boolean
        
        Private sOE_SetorField As String
        
        Private sOE_SiglaOrganizacaoField As String
        
        Private sOE_SistemaField As String
        
        Private sOE_TicketField As String
        
        Private sOE_TipoAutenticacaoField As Integer
        
        Private sOE_TipoDocLogonField As String
        
        Private sOE_UsuarioField As Integer
        
        Private sOE_UsuarioFieldSpecified As Boolean
        
        ''' <summary>
        ''' No Specified companion exists for this field, so its value is always written, and False
        ''' is sent when it was never set.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        ''' <summary>
        ''' This is Order 0, so it is the first element inside the sessionED XML. Changing any Order
        ''' value changes the element sequence on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
                ' The event fires on every assignment, even when the new value equals the old one,
                ' so handlers cannot assume the value actually changed.
                Me.RaisePropertyChanged("SES_Mensagem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property SES_Nro_IP() As String
            Get
                Return Me.sES_Nro_IPField
            End Get
            Set
                Me.sES_Nro_IPField = value
                Me.RaisePropertyChanged("SES_Nro_IP")
            End Set
        End Property
        
        ''' <summary>
        ''' The array is flattened: each item becomes its own SOE_Acoes element, with no wrapper
        ''' element around the list. IsNullable lets a Nothing item be written as an element marked
        ''' xsi:nil, while a Nothing array writes no SOE_Acoes elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=2)>  _
        Public Property SOE_Acoes() As Object()
            Get
                Return Me.sOE_AcoesField
            End Get
            Set
                Me.sOE_AcoesField = value
                Me.RaisePropertyChanged("SOE_Acoes")
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer has no Specified flag, so it is always serialized. An unset instance sends
        ''' 0 rather than leaving the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property SOE_CodOrganizacao() As Integer
            Get
                Return Me.sOE_CodOrganizacaoField
            End Get
            Set
                Me.sOE_CodOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_CodOrganizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' This value is only emitted when SOE_CodRetornoSpecified is True. Setting the number
        ''' alone does not put it on the wire; for example, assigning 5 while the flag stays False
        ''' sends nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property SOE_CodRetorno() As Integer
            Get
                Return Me.sOE_CodRetornoField
            End Get
            Set
                Me.sOE_CodRetornoField = value
                Me.RaisePropertyChanged("SOE_CodRetorno")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer still reads it by naming
        ''' convention to decide whether to write SOE_CodRetorno, and sets it on deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_CodRetornoSpecified() As Boolean
            Get
                Return Me.sOE_CodRetornoFieldSpecified
            End Get
            Set
                Me.sOE_CodRetornoFieldSpecified = value
                Me.RaisePropertyChanged("SOE_CodRetornoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property SOE_EmailLogon() As String
            Get
                Return Me.sOE_EmailLogonField
            End Get
            Set
                Me.sOE_EmailLogonField = value
                Me.RaisePropertyChanged("SOE_EmailLogon")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property SOE_IdeDocLogon() As String
            Get
                Return Me.sOE_IdeDocLogonField
            End Get
            Set
                Me.sOE_IdeDocLogonField = value
                Me.RaisePropertyChanged("SOE_IdeDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same flattened, nillable, Object-typed array layout as SOE_Acoes, but
        ''' with repeated SOE_Lista elements at Order 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property SOE_Lista() As Object()
            Get
                Return Me.sOE_ListaField
            End Get
            Set
                Me.sOE_ListaField = value
                Me.RaisePropertyChanged("SOE_Lista")
            End Set
        End Property
        
        ''' <summary>
        ''' This Long has no Specified flag, so it is always serialized, and 0 is sent when it was
        ''' never assigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property SOE_Matricula() As Long
            Get
                Return Me.sOE_MatriculaField
            End Get
            Set
                Me.sOE_MatriculaField = value
                Me.RaisePropertyChanged("SOE_Matricula")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property SOE_MsgPrazoOpe() As String
            Get
                Return Me.sOE_MsgPrazoOpeField
            End Get
            Set
                Me.sOE_MsgPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_MsgPrazoOpe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property SOE_Nome_Usuario() As String
            Get
                Return Me.sOE_Nome_UsuarioField
            End Get
            Set
                Me.sOE_Nome_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Nome_Usuario")
            End Set
        End Property
        
        ''' <summary>
        ''' This value is written only when SOE_NrDiasPrazoOpeSpecified is True. Otherwise the
        ''' element is left out, and a reader cannot tell 0 from absent except through that flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property SOE_NrDiasPrazoOpe() As Integer
            Get
                Return Me.sOE_NrDiasPrazoOpeField
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeField = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpe")
            End Set
        End Property
        
        ''' <summary>
        ''' Set this to True together with SOE_NrDiasPrazoOpe, or the day count is dropped from the
        ''' outgoing XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_NrDiasPrazoOpeSpecified() As Boolean
            Get
                Return Me.sOE_NrDiasPrazoOpeFieldSpecified
            End Get
            Set
                Me.sOE_NrDiasPrazoOpeFieldSpecified = value
                Me.RaisePropertyChanged("SOE_NrDiasPrazoOpeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' With no DataType override, this Date is serialized as an xs:dateTime value. It is sent
        ''' only when SOE_PrazoSisSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property SOE_PrazoSis() As Date
            Get
                Return Me.sOE_PrazoSisField
            End Get
            Set
                Me.sOE_PrazoSisField = value
                Me.RaisePropertyChanged("SOE_PrazoSis")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag guards SOE_PrazoSis in the same way as the other Specified flags. Without it,
        ''' an unset property would send Date.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_PrazoSisSpecified() As Boolean
            Get
                Return Me.sOE_PrazoSisFieldSpecified
            End Get
            Set
                Me.sOE_PrazoSisFieldSpecified = value
                Me.RaisePropertyChanged("SOE_PrazoSisSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property SOE_Setor() As String
            Get
                Return Me.sOE_SetorField
            End Get
            Set
                Me.sOE_SetorField = value
                Me.RaisePropertyChanged("SOE_Setor")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property SOE_SiglaOrganizacao() As String
            Get
                Return Me.sOE_SiglaOrganizacaoField
            End Get
            Set
                Me.sOE_SiglaOrganizacaoField = value
                Me.RaisePropertyChanged("SOE_SiglaOrganizacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property SOE_Sistema() As String
            Get
                Return Me.sOE_SistemaField
            End Get
            Set
                Me.sOE_SistemaField = value
                Me.RaisePropertyChanged("SOE_Sistema")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property SOE_Ticket() As String
            Get
                Return Me.sOE_TicketField
            End Get
            Set
                Me.sOE_TicketField = value
                Me.RaisePropertyChanged("SOE_Ticket")
            End Set
        End Property
        
        ''' <summary>
        ''' This has no Specified companion, so it is always written, and 0 is sent when unassigned.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property SOE_TipoAutenticacao() As Integer
            Get
                Return Me.sOE_TipoAutenticacaoField
            End Get
            Set
                Me.sOE_TipoAutenticacaoField = value
                Me.RaisePropertyChanged("SOE_TipoAutenticacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property SOE_TipoDocLogon() As String
            Get
                Return Me.sOE_TipoDocLogonField
            End Get
            Set
                Me.sOE_TipoDocLogonField = value
                Me.RaisePropertyChanged("SOE_TipoDocLogon")
            End Set
        End Property
        
        ''' <summary>
        ''' This is sent only when SOE_UsuarioSpecified is True. Unlike SOE_Matricula, it can be
        ''' omitted from the message.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property SOE_Usuario() As Integer
            Get
                Return Me.sOE_UsuarioField
            End Get
            Set
                Me.sOE_UsuarioField = value
                Me.RaisePropertyChanged("SOE_Usuario")
            End Set
        End Property
        
        ''' <summary>
        ''' This is an XmlIgnore'd presence flag for SOE_Usuario. XmlSerializer sets it to True when
        ''' it reads an SOE_Usuario element.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property SOE_UsuarioSpecified() As Boolean
            Get
                Return Me.sOE_UsuarioFieldSpecified
            End Get
            Set
                Me.sOE_UsuarioFieldSpecified = value
                Me.RaisePropertyChanged("SOE_UsuarioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last element, at Order 20. It is always written, so False goes out
        ''' explicitly if never set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property SOE_VerificaAutorizacao() As Boolean
            Get
                Return Me.sOE_VerificaAutorizacaoField
            End Get
            Set
                Me.sOE_VerificaAutorizacaoField = value
                Me.RaisePropertyChanged("SOE_VerificaAutorizacao")
            End Set
        End Property
        
        ''' <summary>
        ''' INotifyPropertyChanged event, raised by every property setter with that property's own
        ''' name.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' RaiseEvent in Visual Basic does nothing when no handler is attached, so no null check is
        ''' needed before raising.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the wrapped message contract for the altera operation. The SOAP body holds an
    ''' element named altera in the service namespace, containing the arg0 body member.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraRequest
        
        ''' <summary>
        ''' The only body member. It is serialized as an unqualified arg0 element inside the altera
        ''' wrapper, and Nothing here sends the request without real payload.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancProcAdmED
        
        ''' <summary>
        ''' The parameterless constructor is needed so the message formatter can create the object.
        ''' The convenience method in the client uses it too and then fills arg0.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancProcAdmED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This response contract has no body members. It only matches an empty alteraResponse wrapper,
    ''' so the client gets no data back from altera.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request wrapper for consultaSimples, with the same single-arg0 shape as
    ''' alteraRequest but a different wrapper element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancProcAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancProcAdmED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This maps the consultaSimplesResponse wrapper. Its one return element is deserialized into
    ''' [return].
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        ''' <summary>
        ''' The field is bracketed because return is a reserved word in Visual Basic. If the reply
        ''' has no return element, the field stays Nothing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As motivoCancProcAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As motivoCancProcAdmED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request wrapper for consulta. On this side it differs from
    ''' consultaSimplesRequest only in the wrapper element name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancProcAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancProcAdmED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This maps consultaResponse. As with consultaSimplesResponse1, it carries at most one return
    ''' element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As motivoCancProcAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As motivoCancProcAdmED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request wrapper for excluiLista, the only request here whose body carries an
    ''' array.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaRequest
        
        ''' <summary>
        ''' The explicit element name flattens the array, so each item is written as a repeated arg0
        ''' element directly inside excluiLista. An empty or Nothing array therefore sends a wrapper
        ''' with no arg0 children.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As motivoCancProcAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As motivoCancProcAdmED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This response has no body members, so excluiLista gives the caller nothing but success or an
    ''' exception.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request wrapper for exclui, which takes a single arg0 rather than the array
    ''' excluiListaRequest sends.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancProcAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancProcAdmED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This is an empty response contract, like alteraResponse1 and excluiListaResponse1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request wrapper for inclui, with a single arg0.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancProcAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancProcAdmED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' This response to inclui carries a return element, unlike the responses to altera and exclui.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As motivoCancProcAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As motivoCancProcAdmED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the request wrapper for lista, the only operation with two body members.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As motivoCancProcAdmED
        
        ''' <summary>
        ''' The second body member, with Order 1, is written after arg0. Both are unqualified
        ''' elements inside the lista wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=1),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As motivoCancProcAdmED, ByVal arg1 As propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' This maps listaResponse, whose body can hold many return elements.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://motivocancprocadm.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' The array is flattened, so each repeated return element in the reply becomes one array
        ''' item.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://motivocancprocadm.caf.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As motivoCancProcAdmED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As motivoCancProcAdmED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' This is the typed client over ClientBase. Each operation appears twice: once as an explicit
    ''' interface member that sends the message contract over Channel, and once as a public method
    ''' taking plain arguments. Calls are not wrapped in any exception handling here, so
    ''' communication, timeout and fault exceptions reach the caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CafMotivoCancProcAdmRNImplClient
        Inherits System.ServiceModel.ClientBase(Of TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl)
        Implements TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl
        
        ''' <summary>
        ''' This uses ClientBase's default lookup of the endpoint configured for this contract in
        ''' the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' This picks a named endpoint element from configuration, taking its binding and address
        ''' from there.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' This takes the named configuration endpoint but replaces its address with the given URI
        ''' string.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the same as the previous constructor, but takes the address as an
        ''' EndpointAddress, which can also carry identity and headers.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This builds the client entirely in code, with no configuration lookup.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' This is the interface implementation behind altera. EditorBrowsable Advanced hides it
        ''' from default IntelliSense, and it passes the request unchanged to Channel, which
        ''' serializes it and sends the SOAP call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafMotivoCancProcAdmWS_CafMotivoCancProcAdmRNImpl_altera(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.alteraRequest) As TELNONIX.CafMotivoCancProcAdmWS.alteraResponse1 Implements TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' This fills a fresh alteraRequest and dispatches it through the interface cast. The cast
        ''' matters because the implementing member has a different public name, so calling altera
        ''' on Me directly would pick this Sub again.
        ''' </summary>
        Public Sub altera(ByVal arg0 As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED)
            Dim inValue As TELNONIX.CafMotivoCancProcAdmWS.alteraRequest = New TELNONIX.CafMotivoCancProcAdmWS.alteraRequest()
            inValue.arg0 = arg0
            ' The response carries no data, so retVal is only the completed call. Any failure
            ' surfaces as an exception from this line.
            Dim retVal As TELNONIX.CafMotivoCancProcAdmWS.alteraResponse1 = CType(Me,TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl).altera(inValue)
        End Sub
        
        ''' <summary>
        ''' This is the interface member for consultaSimples, and it passes the request straight to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafMotivoCancProcAdmWS_CafMotivoCancProcAdmRNImpl_consultaSimples(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.consultaSimplesRequest) As TELNONIX.CafMotivoCancProcAdmWS.consultaSimplesResponse1 Implements TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Trace: given x, this builds consultaSimplesRequest with arg0 = x, calls the interface
        ''' member above, and receives consultaSimplesResponse1. It then returns that response's
        ''' [return], which is Nothing if the reply held no return element.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED) As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED
            Dim inValue As TELNONIX.CafMotivoCancProcAdmWS.consultaSimplesRequest = New TELNONIX.CafMotivoCancProcAdmWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            Dim retVal As TELNONIX.CafMotivoCancProcAdmWS.consultaSimplesResponse1 = CType(Me,TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' This is the interface member for consulta, and it forwards the request directly to
        ''' Channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafMotivoCancProcAdmWS_CafMotivoCancProcAdmRNImpl_consulta(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.consultaRequest) As TELNONIX.CafMotivoCancProcAdmWS.consultaResponse1 Implements TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' This wraps arg0 in consultaRequest, dispatches through the interface, and returns only
        ''' the unwrapped [return] value.
        ''' </summary>
        Public Function consulta(ByVal arg0 As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED) As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED
            Dim inValue As TELNONIX.CafMotivoCancProcAdmWS.consultaRequest = New TELNONIX.CafMotivoCancProcAdmWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As TELNONIX.CafMotivoCancProcAdmWS.consultaResponse1 = CType(Me,TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' This is the interface member for excluiLista, and it passes the array-bearing request to
        ''' the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafMotivoCancProcAdmWS_CafMotivoCancProcAdmRNImpl_excluiLista(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.excluiListaRequest) As TELNONIX.CafMotivoCancProcAdmWS.excluiListaResponse1 Implements TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        ''' <summary>
        ''' The caller's array reference is stored in the request as it is, and each element becomes
        ''' one arg0 element on the wire. For example, an array of three items sends three arg0
        ''' elements.
        ''' </summary>
        Public Sub excluiLista(ByVal arg0() As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED)
            Dim inValue As TELNONIX.CafMotivoCancProcAdmWS.excluiListaRequest = New TELNONIX.CafMotivoCancProcAdmWS.excluiListaRequest()
            inValue.arg0 = arg0
            ' There is nothing to unwrap, so returning without an exception is the only sign the
            ' call completed.
            Dim retVal As TELNONIX.CafMotivoCancProcAdmWS.excluiListaResponse1 = CType(Me,TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl).excluiLista(inValue)
        End Sub
        
        ''' <summary>
        ''' This is the interface member for exclui, and it forwards the request directly to
        ''' Channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafMotivoCancProcAdmWS_CafMotivoCancProcAdmRNImpl_exclui(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.excluiRequest) As TELNONIX.CafMotivoCancProcAdmWS.excluiResponse1 Implements TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' This sends a single item in excluiRequest, where excluiLista sends an array. The empty
        ''' response is discarded.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED)
            Dim inValue As TELNONIX.CafMotivoCancProcAdmWS.excluiRequest = New TELNONIX.CafMotivoCancProcAdmWS.excluiRequest()
            inValue.arg0 = arg0
            Dim retVal As TELNONIX.CafMotivoCancProcAdmWS.excluiResponse1 = CType(Me,TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl).exclui(inValue)
        End Sub
        
        ''' <summary>
        ''' This is the interface member for inclui, and it passes the request to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function CafMotivoCancProcAdmWS_CafMotivoCancProcAdmRNImpl_inclui(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.incluiRequest) As TELNONIX.CafMotivoCancProcAdmWS.incluiResponse1 Implements TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' This wraps arg0, calls inclui through the interface, and returns the [return] from the
        ''' reply rather than the argument passed in.
        ''' </summary>
        Public Function inclui(ByVal arg0 As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED) As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED
            Dim inValue As TELNONIX.CafMotivoCancProcAdmWS.incluiRequest = New TELNONIX.CafMotivoCancProcAdmWS.incluiRequest()
            inValue.arg0 = arg0
            Dim retVal As TELNONIX.CafMotivoCancProcAdmWS.incluiResponse1 = CType(Me,TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl).inclui(inValue)
            Return retVal.[return]
        End Function
        
        ''' <summary>
        ''' Here the interface member is public and named lista. It is a distinct overload from the
        ''' two-argument lista below, because it takes a single listaRequest.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As TELNONIX.CafMotivoCancProcAdmWS.listaRequest) As TELNONIX.CafMotivoCancProcAdmWS.listaResponse Implements TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' This fills both body members of listaRequest and calls the one-argument overload through
        ''' the interface. It returns the flattened return array from the reply.
        ''' </summary>
        Public Function lista(ByVal arg0 As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED, ByVal arg1 As TELNONIX.CafMotivoCancProcAdmWS.propriedadesLista) As TELNONIX.CafMotivoCancProcAdmWS.motivoCancProcAdmED()
            Dim inValue As TELNONIX.CafMotivoCancProcAdmWS.listaRequest = New TELNONIX.CafMotivoCancProcAdmWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast sends this call to the listaRequest overload above, and from there to
            ' Channel.lista.
            Dim retVal As TELNONIX.CafMotivoCancProcAdmWS.listaResponse = CType(Me,TELNONIX.CafMotivoCancProcAdmWS.CafMotivoCancProcAdmRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
