' Calls a remote SOAP service over WCF with five operations on credenciadoCafED records:
' consultaSimples, consulta, exclui, excluiLista and lista. Each operation has a wrapped request
' message class and a response message class, whose wrapper names and body-member order fix the
' XML the service receives. For each operation, CafCredenciadoRNImplClient offers a method taking
' plain arguments. That method fills a request object, calls the interface member (which forwards
' through the ClientBase Channel) and unwraps the reply's return member. exclui and excluiLista
' get empty replies, so their plain methods are Subs that return once the service answers without
' a fault.
Option Strict On
Option Explicit On

Imports System.ComponentModel
Imports System.ServiceModel
Imports System.ServiceModel.Channels
Imports System.Xml.Serialization

Namespace CafCredenciadoWS
    
    ''' <summary>
    ''' Request body for consultaSimples. With IsWrapped true, arg0 is written inside a single
    ''' consultaSimples element in the service namespace, so renaming WrapperName or
    ''' WrapperNamespace breaks the match with the service.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://cafcredenciado.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesRequest
        
        ''' <summary>
        ''' Unqualified form writes the child as a bare arg0 element with no namespace; only the
        ''' wrapper carries the namespace. Order 0 places it first inside the wrapper.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cafcredenciado.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED
        
        ''' <summary>
        ''' Leaves arg0 Nothing; the client's plain methods use this constructor and then assign the
        ''' field.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consultaSimples, read from a consultaSimplesResponse wrapper. Its single member is
    ''' named return on the wire and is bracketed here because Return is a VB keyword.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://cafcredenciado.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cafcredenciado.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As TELNONIX.CafCredenciadoWS.credenciadoCafED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As TELNONIX.CafCredenciadoWS.credenciadoCafED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Same shape as consultaSimplesRequest, but the consulta wrapper name routes the message to
    ''' the other operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://cafcredenciado.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cafcredenciado.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for consulta, with the same single return member as consultaSimplesResponse1, read
    ''' from a consultaResponse wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://cafcredenciado.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse1
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cafcredenciado.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As TELNONIX.CafCredenciadoWS.credenciadoCafED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As TELNONIX.CafCredenciadoWS.credenciadoCafED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for excluiLista, the only operation in this file that sends an array of records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://cafcredenciado.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaRequest
        
        ''' <summary>
        ''' XmlElement on an array writes one arg0 element per item directly inside the wrapper,
        ''' with no container element, so three records become three sibling arg0 elements.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cafcredenciado.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("arg0", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0() As TELNONIX.CafCredenciadoWS.credenciadoCafED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0() As TELNONIX.CafCredenciadoWS.credenciadoCafED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no body members, so the reply is just an empty excluiListaResponse wrapper; receiving it
    ''' without a fault is the only result.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://cafcredenciado.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for exclui, carrying a single record rather than the array sent by
    ''' excluiListaRequest.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://cafcredenciado.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cafcredenciado.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED)
            MyBase.New
            Me.arg0 = arg0
        End Sub
    End Class
    
    ''' <summary>
    ''' Empty reply for exclui, like excluiListaResponse1.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://cafcredenciado.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse1
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for lista, the only one with two body members: a credenciadoCafED followed by a
    ''' propriedadesLista.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://cafcredenciado.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaRequest
        
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cafcredenciado.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED
        
        ''' <summary>
        ''' Order 1 puts arg1 after arg0 inside the lista wrapper; swapping the Order values changes
        ''' the element sequence the service receives.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cafcredenciado.caf.teltalix.com/", Order:=1)>  _
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public arg1 As TELNONIX.CafCredenciadoWS.propriedadesLista
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED, ByVal arg1 As TELNONIX.CafCredenciadoWS.propriedadesLista)
            MyBase.New
            Me.arg0 = arg0
            Me.arg1 = arg1
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply for lista. Unlike the other replies, its class name has no 1 suffix, and both of the
    ''' client's lista overloads use it.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://cafcredenciado.caf.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' Like excluiListaRequest.arg0, the array is read from repeated return elements directly
        ''' inside listaResponse, one credenciadoCafED per element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute(Namespace:="http://cafcredenciado.caf.teltalix.com/", Order:=0)>  _
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As TELNONIX.CafCredenciadoWS.credenciadoCafED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As TELNONIX.CafCredenciadoWS.credenciadoCafED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Each operation appears twice: an interface member that takes the message class and forwards
    ''' it to the Channel supplied by ClientBase, and a public method that takes plain arguments and
    ''' wraps and unwraps those messages.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class CafCredenciadoRNImplClient
        Inherits System.ServiceModel.ClientBase(Of TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl)
        Implements TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl
        
        ''' <summary>
        ''' Uses the endpoint for this contract from the application configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Selects a named endpoint entry from the application configuration.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes the binding and settings from the named configuration entry but sends to
        ''' remoteAddress instead of the configured address.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Builds the client from code alone, without reading an endpoint entry from configuration.
        ''' </summary>
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Explicit implementation with a distinct name, hidden from IntelliSense by
        ''' EditorBrowsable Advanced. Callers reach it only through the CafCredenciadoRNImpl
        ''' interface, as consultaSimples below does.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CafCredenciadoWS_CafCredenciadoRNImpl_consultaSimples(ByVal request As TELNONIX.CafCredenciadoWS.consultaSimplesRequest) As TELNONIX.CafCredenciadoWS.consultaSimplesResponse1 Implements TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Wraps arg0 in a consultaSimplesRequest, sends it and returns the record from the reply's
        ''' return member. Communication errors and service faults surface as exceptions from the
        ''' Channel call.
        ''' </summary>
        Public Function consultaSimples(ByVal arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED) As TELNONIX.CafCredenciadoWS.credenciadoCafED
            Dim inValue As TELNONIX.CafCredenciadoWS.consultaSimplesRequest = New TELNONIX.CafCredenciadoWS.consultaSimplesRequest()
            inValue.arg0 = arg0
            ' The cast is needed because the implementing function has a different name; no public
            ' member of this class named consultaSimples takes a consultaSimplesRequest.
            Dim retVal As TELNONIX.CafCredenciadoWS.consultaSimplesResponse1 = CType(Me,TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl).consultaSimples(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CafCredenciadoWS_CafCredenciadoRNImpl_consulta(ByVal request As TELNONIX.CafCredenciadoWS.consultaRequest) As TELNONIX.CafCredenciadoWS.consultaResponse1 Implements TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Same steps as consultaSimples, but sends a consulta message to the consulta operation.
        ''' </summary>
        Public Function consulta(ByVal arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED) As TELNONIX.CafCredenciadoWS.credenciadoCafED
            Dim inValue As TELNONIX.CafCredenciadoWS.consultaRequest = New TELNONIX.CafCredenciadoWS.consultaRequest()
            inValue.arg0 = arg0
            Dim retVal As TELNONIX.CafCredenciadoWS.consultaResponse1 = CType(Me,TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CafCredenciadoWS_CafCredenciadoRNImpl_excluiLista(ByVal request As TELNONIX.CafCredenciadoWS.excluiListaRequest) As TELNONIX.CafCredenciadoWS.excluiListaResponse1 Implements TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        ''' <summary>
        ''' Sends every record of arg0 in one excluiLista message and returns nothing, since
        ''' excluiListaResponse1 has no members.
        ''' </summary>
        Public Sub excluiLista(ByVal arg0() As TELNONIX.CafCredenciadoWS.credenciadoCafED)
            Dim inValue As TELNONIX.CafCredenciadoWS.excluiListaRequest = New TELNONIX.CafCredenciadoWS.excluiListaRequest()
            inValue.arg0 = arg0
            Dim retVal As TELNONIX.CafCredenciadoWS.excluiListaResponse1 = CType(Me,TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl).excluiLista(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function CafCredenciadoWS_CafCredenciadoRNImpl_exclui(ByVal request As TELNONIX.CafCredenciadoWS.excluiRequest) As TELNONIX.CafCredenciadoWS.excluiResponse1 Implements TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' Sends a single record in an exclui message; like excluiLista, it has no result to
        ''' return.
        ''' </summary>
        Public Sub exclui(ByVal arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED)
            Dim inValue As TELNONIX.CafCredenciadoWS.excluiRequest = New TELNONIX.CafCredenciadoWS.excluiRequest()
            inValue.arg0 = arg0
            Dim retVal As TELNONIX.CafCredenciadoWS.excluiResponse1 = CType(Me,TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl).exclui(inValue)
        End Sub
        
        ''' <summary>
        ''' Unlike the other operations, this interface member is public and named lista, so callers
        ''' can pass a listaRequest directly; the overload below is told apart by its parameter
        ''' types.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function lista(ByVal request As TELNONIX.CafCredenciadoWS.listaRequest) As TELNONIX.CafCredenciadoWS.listaResponse Implements TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Packs the record and the list properties into one listaRequest in that order, then
        ''' returns the array read from the reply.
        ''' </summary>
        Public Function lista(ByVal arg0 As TELNONIX.CafCredenciadoWS.credenciadoCafED, ByVal arg1 As TELNONIX.CafCredenciadoWS.propriedadesLista) As TELNONIX.CafCredenciadoWS.credenciadoCafED()
            Dim inValue As TELNONIX.CafCredenciadoWS.listaRequest = New TELNONIX.CafCredenciadoWS.listaRequest()
            inValue.arg0 = arg0
            inValue.arg1 = arg1
            ' The cast reaches the same method as the public lista(listaRequest) overload above.
            Dim retVal As TELNONIX.CafCredenciadoWS.listaResponse = CType(Me,TELNONIX.CafCredenciadoWS.CafCredenciadoRNImpl).lista(inValue)
            Return retVal.[return]
        End Function
    End Class
    
End Namespace
