' Defines three XML-serializable data classes, veiculoED, sessionED and telefoneED, which
' XmlSerializer maps to and from elements under one schema namespace. veiculoED and telefoneED
' each hold a sessionED in dadosSessao, so one session object can be attached to several records
' and is written as a nested element inside each of them. Every public property stores straight
' into a private backing field and then raises PropertyChanged with its own name, so bound views
' can follow edits. Optional value-typed elements are paired with a Boolean property ending in
' Specified that the serializer reads to decide whether the element is written, so callers must
' set both the value and its flag.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CafCredenciadoWS
    
    ''' <summary>
    ''' The attributes prepare veiculoED for both XmlSerializer and runtime serialization. XmlType
    ''' places the type in the namespace given here, while every child element below is declared
    ''' Unqualified, so child names are written bare, without a namespace prefix.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and DesignerCategory keeps
    ''' the class opening in the code view.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Public Class veiculoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a reference to the session record sent with this vehicle. The setter stores the
        ''' caller's instance as is, so later edits to that sessionED show up here too. When it is
        ''' Nothing, XmlSerializer writes no dadosSessao element, because the element is not marked
        ''' nullable.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' This is a string element with no presence flag, so Nothing leaves the element out
        ''' entirely.
        ''' </summary>
        Private ensinaCNHField As String
        
        Private k230AnoFabField As Integer
        
        ''' <summary>
        ''' This is the presence flag for k230AnoFabField. An Integer cannot be Nothing, so this
        ''' flag is the only way the message tells an absent value apart from a real zero. It starts
        ''' False, which keeps the element out until someone sets the flag.
        ''' </summary>
        Private k230AnoFabFieldSpecified As Boolean
        
        Private k230Categ2rField As String
        
        Private k230Categ4rField As String
        
        ''' <summary>
        ''' This is a signed byte, so values must lie between -128 and 127. XmlSerializer maps it to
        ''' xs:byte and fails to read incoming text outside that range.
        ''' </summary>
        Private k230CategVinField As SByte
        
        Private k230CategVinFieldSpecified As Boolean
        
        Private k230CodClienteField As String
        
        Private k230CodRecursoField As Integer
        
        Private k230CodRecursoFieldSpecified As Boolean
        
        Private k230KmAtualField As Integer
        
        Private k230KmAtualFieldSpecified As Boolean
        
        Private k230MarcaField As String
        
        Private k230PendDoctoField As SByte
        
        Private k230PendDoctoFieldSpecified As Boolean
        
        Private k230PlacaField As String
        
        Private k230SamdDesvincField As Integer
        
        Private k230SamdDesvincFieldSpecified As Boolean
        
        Private k230SamdIpvaField As Integer
        
        Private k230SamdIpvaFieldSpecified As Boolean
        
        Private k230SamdLicencField As Integer
        
        Private k230SamdLicencFieldSpecified As Boolean
        
        Private k230SamdValidField As Integer
        
        Private k230SamdValidFieldSpecified As Boolean
        
        Private k230SamdVincField As Integer
        
        Private k230SamdVincFieldSpecified As Boolean
        
        Private k230SituacaoField As SByte
        
        Private k230SituacaoFieldSpecified As Boolean
        
        Private k230TpVeiculoField As String
        
        Private k230UfPlacaField As String
        
        Private k230VinculacaoField As SByte
        
        Private k230VinculacaoFieldSpecified As Boolean
        
        Private txtCategoriaField As String
        
        Private vencimentoLicenciamentoField As Integer
        
        Private vencimentoLicenciamentoFieldSpecified As Boolean
        
        Private vinculacaoField As String
        
        ''' <summary>
        ''' Order fixes each element's position in the written sequence, which runs from 0 through
        ''' 23 in this class. Once any member carries Order, XmlSerializer requires it on every
        ''' serialized member. A new property therefore needs its own Order number, or the
        ''' serializer refuses to build the mapping.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                ' The setter has no equality check, so assigning the same value again still stores
                ' it and raises PropertyChanged. Handlers should tolerate repeated notices.
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ensinaCNH() As String
            Get
                Return Me.ensinaCNHField
            End Get
            Set
                Me.ensinaCNHField = value
                Me.RaisePropertyChanged("ensinaCNH")
            End Set
        End Property
        
        ''' <summary>
        ''' This value is written only when k230AnoFabSpecified is True. A value assigned here alone
        ''' stays on the object but never reaches the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k230AnoFab() As Integer
            Get
                Return Me.k230AnoFabField
            End Get
            Set
                Me.k230AnoFabField = value
                Me.RaisePropertyChanged("k230AnoFab")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer finds the flag by its
        ''' name, which is the member name plus Specified, and on reading it sets the flag True
        ''' whenever the k230AnoFab element was present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230AnoFabSpecified() As Boolean
            Get
                Return Me.k230AnoFabFieldSpecified
            End Get
            Set
                ' Changing the flag leaves k230AnoFabField untouched. Clearing the flag and later
                ' setting it again resends whatever value was stored before.
                Me.k230AnoFabFieldSpecified = value
                Me.RaisePropertyChanged("k230AnoFabSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k230Categ2r and k230Categ4r are independent string elements at positions 3 and 4.
        ''' Nothing omits an element, while an empty string still writes an empty element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k230Categ2r() As String
            Get
                Return Me.k230Categ2rField
            End Get
            Set
                Me.k230Categ2rField = value
                Me.RaisePropertyChanged("k230Categ2r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k230Categ4r() As String
            Get
                Return Me.k230Categ4rField
            End Get
            Set
                Me.k230Categ4rField = value
                Me.RaisePropertyChanged("k230Categ4r")
            End Set
        End Property
        
        ''' <summary>
        ''' Option Strict Off lets an Integer be assigned here without a cast, and the narrowing is
        ''' checked at run time. Assigning 200 compiles but throws OverflowException, while 100 is
        ''' stored as is. Like the other value elements, this one is written only when
        ''' k230CategVinSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k230CategVin() As SByte
            Get
                Return Me.k230CategVinField
            End Get
            Set
                Me.k230CategVinField = value
                Me.RaisePropertyChanged("k230CategVin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230CategVinSpecified() As Boolean
            Get
                Return Me.k230CategVinFieldSpecified
            End Get
            Set
                Me.k230CategVinFieldSpecified = value
                Me.RaisePropertyChanged("k230CategVinSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This string element has no presence flag. Nothing means the element is omitted, while an
        ''' empty string still produces an empty k230CodCliente element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k230CodCliente() As String
            Get
                Return Me.k230CodClienteField
            End Get
            Set
                Me.k230CodClienteField = value
                Me.RaisePropertyChanged("k230CodCliente")
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer has its own flag at k230CodRecursoSpecified. On a reply, an absent element
        ''' leaves the value at 0 and the flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k230CodRecurso() As Integer
            Get
                Return Me.k230CodRecursoField
            End Get
            Set
                Me.k230CodRecursoField = value
                Me.RaisePropertyChanged("k230CodRecurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230CodRecursoSpecified() As Boolean
            Get
                Return Me.k230CodRecursoFieldSpecified
            End Get
            Set
                Me.k230CodRecursoFieldSpecified = value
                Me.RaisePropertyChanged("k230CodRecursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, after k230KmAtual = 45000 with k230KmAtualSpecified still False, the
        ''' vehicle serializes without any k230KmAtual element. Setting the flag to True as well
        ''' produces the element with the text 45000.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k230KmAtual() As Integer
            Get
                Return Me.k230KmAtualField
            End Get
            Set
                Me.k230KmAtualField = value
                Me.RaisePropertyChanged("k230KmAtual")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230KmAtualSpecified() As Boolean
            Get
                Return Me.k230KmAtualFieldSpecified
            End Get
            Set
                Me.k230KmAtualFieldSpecified = value
                Me.RaisePropertyChanged("k230KmAtualSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k230Marca() As String
            Get
                Return Me.k230MarcaField
            End Get
            Set
                Me.k230MarcaField = value
                Me.RaisePropertyChanged("k230Marca")
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same SByte range and flag rule as k230CategVin. A received element is
        ''' accepted only when its text parses within -128 to 127.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k230PendDocto() As SByte
            Get
                Return Me.k230PendDoctoField
            End Get
            Set
                Me.k230PendDoctoField = value
                Me.RaisePropertyChanged("k230PendDocto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230PendDoctoSpecified() As Boolean
            Get
                Return Me.k230PendDoctoFieldSpecified
            End Get
            Set
                Me.k230PendDoctoFieldSpecified = value
                Me.RaisePropertyChanged("k230PendDoctoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k230Placa is a plain string with no presence flag, so it is sent whenever it is not
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k230Placa() As String
            Get
                Return Me.k230PlacaField
            End Get
            Set
                Me.k230PlacaField = value
                Me.RaisePropertyChanged("k230Placa")
            End Set
        End Property
        
        ''' <summary>
        ''' Each of the five k230Samd integers, from this one through k230SamdVinc, has its own
        ''' flag, so they can be sent in any combination. A flag left False drops only its own
        ''' element, and the rest are still written in their Order positions.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k230SamdDesvinc() As Integer
            Get
                Return Me.k230SamdDesvincField
            End Get
            Set
                Me.k230SamdDesvincField = value
                Me.RaisePropertyChanged("k230SamdDesvinc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdDesvincSpecified() As Boolean
            Get
                Return Me.k230SamdDesvincFieldSpecified
            End Get
            Set
                Me.k230SamdDesvincFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdDesvincSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This element is sent only alongside a True k230SamdIpvaSpecified. Assigning a value
        ''' never sets the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k230SamdIpva() As Integer
            Get
                Return Me.k230SamdIpvaField
            End Get
            Set
                Me.k230SamdIpvaField = value
                Me.RaisePropertyChanged("k230SamdIpva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdIpvaSpecified() As Boolean
            Get
                Return Me.k230SamdIpvaFieldSpecified
            End Get
            Set
                Me.k230SamdIpvaFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdIpvaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This element follows the same value-plus-flag pairing as the other k230Samd integers.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k230SamdLicenc() As Integer
            Get
                Return Me.k230SamdLicencField
            End Get
            Set
                Me.k230SamdLicencField = value
                Me.RaisePropertyChanged("k230SamdLicenc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdLicencSpecified() As Boolean
            Get
                Return Me.k230SamdLicencFieldSpecified
            End Get
            Set
                Me.k230SamdLicencFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdLicencSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' When reading a reply, test k230SamdValidSpecified before treating 0 here as a received
        ''' value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k230SamdValid() As Integer
            Get
                Return Me.k230SamdValidField
            End Get
            Set
                Me.k230SamdValidField = value
                Me.RaisePropertyChanged("k230SamdValid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdValidSpecified() As Boolean
            Get
                Return Me.k230SamdValidFieldSpecified
            End Get
            Set
                Me.k230SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdValidSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k230SamdVinc() As Integer
            Get
                Return Me.k230SamdVincField
            End Get
            Set
                Me.k230SamdVincField = value
                Me.RaisePropertyChanged("k230SamdVinc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SamdVincSpecified() As Boolean
            Get
                Return Me.k230SamdVincFieldSpecified
            End Get
            Set
                Me.k230SamdVincFieldSpecified = value
                Me.RaisePropertyChanged("k230SamdVincSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, an absent element leaves both this value at 0 and its flag False. Code
        ''' handling a reply should test k230SituacaoSpecified before trusting a 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k230Situacao() As SByte
            Get
                Return Me.k230SituacaoField
            End Get
            Set
                Me.k230SituacaoField = value
                Me.RaisePropertyChanged("k230Situacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230SituacaoSpecified() As Boolean
            Get
                Return Me.k230SituacaoFieldSpecified
            End Get
            Set
                Me.k230SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k230SituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' k230TpVeiculo and k230UfPlaca are flagless strings at positions 18 and 19, and each is
        ''' omitted only when Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k230TpVeiculo() As String
            Get
                Return Me.k230TpVeiculoField
            End Get
            Set
                Me.k230TpVeiculoField = value
                Me.RaisePropertyChanged("k230TpVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k230UfPlaca() As String
            Get
                Return Me.k230UfPlacaField
            End Get
            Set
                Me.k230UfPlacaField = value
                Me.RaisePropertyChanged("k230UfPlaca")
            End Set
        End Property
        
        ''' <summary>
        ''' This SByte is separate from the String property vinculacao at position 23. The two map
        ''' to different element names, and this class neither links them nor keeps them in step.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k230Vinculacao() As SByte
            Get
                Return Me.k230VinculacaoField
            End Get
            Set
                Me.k230VinculacaoField = value
                Me.RaisePropertyChanged("k230Vinculacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k230VinculacaoSpecified() As Boolean
            Get
                Return Me.k230VinculacaoFieldSpecified
            End Get
            Set
                Me.k230VinculacaoFieldSpecified = value
                Me.RaisePropertyChanged("k230VinculacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' txtCategoria is a free string element at position 21 that is written whenever it is not
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property txtCategoria() As String
            Get
                Return Me.txtCategoriaField
            End Get
            Set
                Me.txtCategoriaField = value
                Me.RaisePropertyChanged("txtCategoria")
            End Set
        End Property
        
        ''' <summary>
        ''' This Integer is written only when vencimentoLicenciamentoSpecified is True. A value of 0
        ''' with the flag True is sent as a real 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property vencimentoLicenciamento() As Integer
            Get
                Return Me.vencimentoLicenciamentoField
            End Get
            Set
                Me.vencimentoLicenciamentoField = value
                Me.RaisePropertyChanged("vencimentoLicenciamento")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vencimentoLicenciamentoSpecified() As Boolean
            Get
                Return Me.vencimentoLicenciamentoFieldSpecified
            End Get
            Set
                Me.vencimentoLicenciamentoFieldSpecified = value
                Me.RaisePropertyChanged("vencimentoLicenciamentoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last element in the sequence. Any element added after it needs Order 24 or
        ''' higher to keep the written order stable.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property vinculacao() As String
            Get
                Return Me.vinculacaoField
            End Get
            Set
                Me.vinculacaoField = value
                Me.RaisePropertyChanged("vinculacao")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is required by INotifyPropertyChanged. Every setter in this class, including
        ''' the flag setters, raises it with the exact property name as a string. Renaming a
        ''' property means changing that string too, or listeners will watch the wrong name.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All change notices go through this one method. Because it is Protected, a derived class
        ''' can raise the same event for members it adds.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' VB's RaiseEvent does nothing when no handler is attached, so setters can run before
            ' anything subscribes. Handlers run synchronously on the setter's thread, so an
            ' exception thrown in one surfaces from the property assignment.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' This session record is carried inside both other classes as dadosSessao. It uses the same
    ''' attributes and the same field-then-notify accessors, and its elements are written in Order 0
    ''' through 20.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Public Class sessionED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private sES_MensagemField As String
        
        Private sES_Nro_IPField As String
        
        ''' <summary>
        ''' This is an untyped array. XmlSerializer writes each item with an xsi:type naming its
        ''' runtime type, so only types the serializer already knows can be placed here, and an
        ''' unknown type makes serialization fail.
        ''' </summary>
        Private sOE_AcoesField() As Object
        
        ''' <summary>
        ''' This Integer has no presence flag, so it is always written, as 0 when never set. A
        ''' receiver cannot tell an unset value from a real 0.
        ''' </summary>
        Private sOE_CodOrganizacaoField As Integer
        
        Private sOE_CodRetornoField As Integer
        
        Private sOE_CodRetornoFieldSpecified As Boolean
        
        Private sOE_EmailLogonField As String
        
        Private sOE_IdeDocLogonField As String
        
        Private sOE_ListaField() As Object
        
        ''' <summary>
        ''' A Long maps to xs:long, and because there is no flag it is always written.
        ''' </summary>
        Private sOE_MatriculaField As Long
        
        Private sOE_MsgPrazoOpeField As String
        
        Private sOE_Nome_UsuarioField As String
        
        Private sOE_NrDiasPrazoOpeField As Integer
        
        Private sOE_NrDiasPrazoOpeFieldSpecified As Boolean
        
        ''' <summary>
        ''' This field defaults to DateTime.MinValue. It is written only when SOE_PrazoSisSpecified
        ''' is True, which keeps that default out of the message.
        ''' </summary>
        Private sOE_PrazoSisField As System.DateTime
        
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
        ''' This Boolean has no flag, so it is always written, as false when never set.
        ''' </summary>
        Private sOE_VerificaAutorizacaoField As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property SES_Mensagem() As String
            Get
                Return Me.sES_MensagemField
            End Get
            Set
                Me.sES_MensagemField = value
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
        ''' Naming the element here, with no XmlArray attribute, flattens the array: each item
        ''' becomes its own SOE_Acoes element directly inside sessionED, with no wrapper. IsNullable
        ''' True turns a Nothing item into an element marked xsi:nil instead of skipping it. For
        ''' example, an array holding a string and Nothing yields two SOE_Acoes elements, with the
        ''' second one nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Acoes", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=2)>  _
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
        ''' SOE_CodOrganizacao has no presence flag, so it is always written, as 0 if never set.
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
        ''' Unlike SOE_CodOrganizacao just above, this Integer has a presence flag, so it is omitted
        ''' unless SOE_CodRetornoSpecified is True. When reading a reply, check the flag before
        ''' treating 0 as a returned code.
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
        ''' This array is flattened in the same way as SOE_Acoes, but at position 7. A Nothing array
        ''' writes no SOE_Lista elements, and Nothing items are written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SOE_Lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=7)>  _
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
        ''' This value is always written, because no flag accompanies it. A Long also accepts values
        ''' beyond the Integer range used by the other numeric members.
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
        ''' This value is sent only with SOE_NrDiasPrazoOpeSpecified set to True. On reading, an
        ''' absent element keeps the value at 0.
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
        ''' This value is serialized as an xs:dateTime, and only when SOE_PrazoSisSpecified is True.
        ''' An incoming element sets both this value and the flag.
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
        ''' This Integer has no flag, so it is always present in the output, as 0 by default.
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
        ''' For example, SOE_Usuario = 7 with SOE_UsuarioSpecified False sends no SOE_Usuario
        ''' element. Setting both values writes the element with the text 7.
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
        ''' The last session element is always written, as false unless it has been set.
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
        ''' This event follows the same contract as in veiculoED. Each setter in sessionED raises it
        ''' after storing its value.
        ''' </summary>
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Handlers run inline during the property assignment, and this does nothing when no
            ' handler is attached.
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' telefoneED holds a session plus five k193 elements, written in Order 0 through 5. It uses
    ''' the same accessor and notification rules as veiculoED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Public Class telefoneED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This holds a shared session reference, just as in veiculoED. When it is Nothing, no
        ''' dadosSessao element is written.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        ''' <summary>
        ''' k193CodEmpresa, k193Ddd, k193NroFone and k193NroRamal are flagless strings. Each is
        ''' dropped when Nothing and written empty when set to an empty string.
        ''' </summary>
        Private k193CodEmpresaField As String
        
        Private k193DddField As String
        
        Private k193NroFoneField As String
        
        Private k193NroRamalField As String
        
        ''' <summary>
        ''' A Short limits the value to -32768 through 32767, which maps to xs:short.
        ''' </summary>
        Private k193SeqField As Short
        
        Private k193SeqFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k193CodEmpresa() As String
            Get
                Return Me.k193CodEmpresaField
            End Get
            Set
                Me.k193CodEmpresaField = value
                Me.RaisePropertyChanged("k193CodEmpresa")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property k193Ddd() As String
            Get
                Return Me.k193DddField
            End Get
            Set
                Me.k193DddField = value
                Me.RaisePropertyChanged("k193Ddd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property k193NroFone() As String
            Get
                Return Me.k193NroFoneField
            End Get
            Set
                Me.k193NroFoneField = value
                Me.RaisePropertyChanged("k193NroFone")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property k193NroRamal() As String
            Get
                Return Me.k193NroRamalField
            End Get
            Set
                Me.k193NroRamalField = value
                Me.RaisePropertyChanged("k193NroRamal")
            End Set
        End Property
        
        ''' <summary>
        ''' Under Option Strict Off, assigning 40000 from an Integer compiles but throws
        ''' OverflowException at run time. A value of 12 is stored, but it is written only when
        ''' k193SeqSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k193Seq() As Short
            Get
                Return Me.k193SeqField
            End Get
            Set
                Me.k193SeqField = value
                Me.RaisePropertyChanged("k193Seq")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer reads it to decide whether
        ''' k193Seq is written, and sets it True when that element arrives.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k193SeqSpecified() As Boolean
            Get
                Return Me.k193SeqFieldSpecified
            End Get
            Set
                Me.k193SeqFieldSpecified = value
                Me.RaisePropertyChanged("k193SeqSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the single point where telefoneED raises PropertyChanged, and each setter passes
        ''' it its own property name.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
