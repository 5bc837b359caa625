' Defines XML-serializable message types for a SOAP web service. One is a request wrapper, exclui,
' which carries a single credenciadoCafED as its arg0 element. The other,
' credenciadoProfissionalED, is a flat record of 27 ordered elements. Each property setter stores
' its value and then raises PropertyChanged with the property's name, so bound views can follow
' every assignment. Each value-typed element has a companion Boolean "Specified" property.
' XmlSerializer reads that flag to decide whether to write the element, and sets it when reading,
' so callers must set a value and its flag together.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace CafCredenciadoWS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Partial Public Class exclui
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store for arg0. It is a reference type with no Specified companion, so it stays
        ''' Nothing until assigned, and XmlSerializer writes no arg0 element while it is Nothing.
        ''' </summary>
        Private arg0Field As credenciadoCafED
        
        ''' <summary>
        ''' Unqualified form writes the child element without a namespace prefix, even though the
        ''' type itself is bound to the service namespace. Order 0 makes it the first, and only,
        ''' element of the wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property arg0() As credenciadoCafED
            Get
                Return Me.arg0Field
            End Get
            Set
                Me.arg0Field = value
                ' The notification fires after the field is written, so a handler that reads arg0
                ' already sees the new value. There is no equality check: assigning the same
                ' object again still raises the event.
                Me.RaisePropertyChanged("arg0")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is declared through Implements, so the class can be handed to anything that
        ''' listens through INotifyPropertyChanged. With no handlers attached, RaiseEvent does
        ''' nothing.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is the single point where notifications are raised for this class. It is Protected
        ''' so that derived classes, or other parts of this partial class, can signal changes to
        ''' members they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is always Me and the argument carries only the name string. Listeners
            ' must compare that name against the property names exactly, including the "Specified"
            ' suffix used by the sibling class.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Partial Public Class credenciadoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Value-typed backing fields such as this one default to 0 and can never be Nothing.
        ''' Absence is therefore tracked separately in the matching FieldSpecified Boolean that
        ''' follows.
        ''' </summary>
        Private anoRegiaoField As Integer
        
        ''' <summary>
        ''' This field defaults to False, so a newly created instance omits anoRegiao from outgoing
        ''' XML until a caller sets anoRegiaoSpecified to True.
        ''' </summary>
        Private anoRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This array is serialized as repeated cafPenalidades elements directly inside the record,
        ''' with no wrapper element. A Nothing array writes no elements; an empty array also writes
        ''' none.
        ''' </summary>
        Private cafPenalidadesField() As profissionalED
        
        ''' <summary>
        ''' Reference-typed fields like this one need no Specified flag, because Nothing already
        ''' means absent to XmlSerializer.
        ''' </summary>
        Private dadosSessaoField As sessionED
        
        Private descRegionalField As String
        
        Private individuoEDField As individuoED
        
        Private k205Categ2rField As String
        
        Private k205Categ4rField As String
        
        Private k205CepField As Integer
        
        Private k205CepFieldSpecified As Boolean
        
        Private k205CodIndivField As Integer
        
        Private k205CodIndivFieldSpecified As Boolean
        
        Private k205CodLogrField As Integer
        
        Private k205CodLogrFieldSpecified As Boolean
        
        Private k205CodMunicField As Integer
        
        Private k205CodMunicFieldSpecified As Boolean
        
        Private k205ComplField As String
        
        Private k205DddField As String
        
        Private k205DocIdentField As String
        
        Private k205DtValCnhField As Integer
        
        Private k205DtValCnhFieldSpecified As Boolean
        
        Private k205NomeField As String
        
        Private k205NroField As String
        
        ''' <summary>
        ''' The field is held as a Long rather than a string, so any leading zeros in the value are
        ''' not preserved through a round trip.
        ''' </summary>
        Private k205NroCpfField As Long
        
        Private k205NroCpfFieldSpecified As Boolean
        
        Private k205NroFoneField As String
        
        ''' <summary>
        ''' This Short field accepts -32768 to 32767. An incoming XML value outside that range makes
        ''' deserialization fail rather than wrap around.
        ''' </summary>
        Private k205RegionalField As Short
        
        Private k205RegionalFieldSpecified As Boolean
        
        Private k205RegistroField As Long
        
        Private k205RegistroFieldSpecified As Boolean
        
        Private k205UfDocIdentField As String
        
        Private municipioEDField As municipioED
        
        Private nroIntRegiaoField As Integer
        
        Private nroIntRegiaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' This SByte field holds -128 to 127. For example, an incoming
        ''' &lt;status&gt;200&lt;/status&gt; cannot be stored, and reading the message throws.
        ''' </summary>
        Private statusField As SByte
        
        Private statusFieldSpecified As Boolean
        
        Private tipoProfissionalEDField As tipoProfissionalED
        
        Private tpCredenField As Short
        
        Private tpCredenFieldSpecified As Boolean
        
        ''' <summary>
        ''' Order numbers run from 0 to 26 across the serialized properties of this class.
        ''' XmlSerializer requires that, once any member uses Order, every serialized member does. A
        ''' new element must therefore get its own Order value, or the serializer refuses to build
        ''' the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property anoRegiao() As Integer
            Get
                Return Me.anoRegiaoField
            End Get
            Set
                Me.anoRegiaoField = value
                Me.RaisePropertyChanged("anoRegiao")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer matches it to anoRegiao by
        ''' its "Specified" naming, and writes anoRegiao only while this returns True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set
                ' Setting the value does not set this flag, and the flag does not reset the value.
                ' For example, assigning anoRegiao = 5 alone sends nothing; anoRegiaoSpecified
                ' must also be True.
                Me.anoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable True means a Nothing entry inside a non-empty array is written as an element
        ''' marked xsi:nil="true". That keeps the entry's position, rather than silently dropping
        ''' the entry.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("cafPenalidades", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property cafPenalidades() As profissionalED()
            Get
                Return Me.cafPenalidadesField
            End Get
            Set
                ' The event reports a change only when the whole array reference is replaced.
                ' Assigning into an element of the existing array, such as cafPenalidades(0),
                ' raises nothing.
                Me.cafPenalidadesField = value
                Me.RaisePropertyChanged("cafPenalidades")
            End Set
        End Property
        
        ''' <summary>
        ''' When deserializing, an absent dadosSessao element leaves this property Nothing. Code
        ''' reading a response must allow for that before touching its members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property descRegional() As String
            Get
                Return Me.descRegionalField
            End Get
            Set
                Me.descRegionalField = value
                Me.RaisePropertyChanged("descRegional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property individuoED() As individuoED
            Get
                Return Me.individuoEDField
            End Get
            Set
                Me.individuoEDField = value
                Me.RaisePropertyChanged("individuoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property k205Categ2r() As String
            Get
                Return Me.k205Categ2rField
            End Get
            Set
                Me.k205Categ2rField = value
                Me.RaisePropertyChanged("k205Categ2r")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property k205Categ4r() As String
            Get
                Return Me.k205Categ4rField
            End Get
            Set
                Me.k205Categ4rField = value
                Me.RaisePropertyChanged("k205Categ4r")
            End Set
        End Property
        
        ''' <summary>
        ''' A worked case: incoming &lt;k205Cep&gt;0&lt;/k205Cep&gt; yields k205Cep = 0 with
        ''' k205CepSpecified = True. A message lacking the element yields 0 with False. Only the
        ''' flag tells the two apart.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property k205Cep() As Integer
            Get
                Return Me.k205CepField
            End Get
            Set
                Me.k205CepField = value
                Me.RaisePropertyChanged("k205Cep")
            End Set
        End Property
        
        ''' <summary>
        ''' When building a request, leaving this flag False while assigning k205Cep sends no
        ''' k205Cep element at all. The receiver then sees the value as missing, whatever number was
        ''' stored.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CepSpecified() As Boolean
            Get
                Return Me.k205CepFieldSpecified
            End Get
            Set
                ' Flags raise their own notification under the name "k205CepSpecified". A listener
                ' watching only "k205Cep" misses changes in whether the element will be sent.
                Me.k205CepFieldSpecified = value
                Me.RaisePropertyChanged("k205CepSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This element follows the same pattern as the other numeric elements. The value is
        ''' carried as a plain Integer, and it is sent only when k205CodIndivSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property k205CodIndiv() As Integer
            Get
                Return Me.k205CodIndivField
            End Get
            Set
                Me.k205CodIndivField = value
                Me.RaisePropertyChanged("k205CodIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CodIndivSpecified() As Boolean
            Get
                Return Me.k205CodIndivFieldSpecified
            End Get
            Set
                Me.k205CodIndivFieldSpecified = value
                Me.RaisePropertyChanged("k205CodIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property k205CodLogr() As Integer
            Get
                Return Me.k205CodLogrField
            End Get
            Set
                Me.k205CodLogrField = value
                Me.RaisePropertyChanged("k205CodLogr")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CodLogrSpecified() As Boolean
            Get
                Return Me.k205CodLogrFieldSpecified
            End Get
            Set
                Me.k205CodLogrFieldSpecified = value
                Me.RaisePropertyChanged("k205CodLogrSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property k205CodMunic() As Integer
            Get
                Return Me.k205CodMunicField
            End Get
            Set
                Me.k205CodMunicField = value
                Me.RaisePropertyChanged("k205CodMunic")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205CodMunicSpecified() As Boolean
            Get
                Return Me.k205CodMunicFieldSpecified
            End Get
            Set
                Me.k205CodMunicFieldSpecified = value
                Me.RaisePropertyChanged("k205CodMunicSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property k205Compl() As String
            Get
                Return Me.k205ComplField
            End Get
            Set
                Me.k205ComplField = value
                Me.RaisePropertyChanged("k205Compl")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property k205Ddd() As String
            Get
                Return Me.k205DddField
            End Get
            Set
                Me.k205DddField = value
                Me.RaisePropertyChanged("k205Ddd")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property k205DocIdent() As String
            Get
                Return Me.k205DocIdentField
            End Get
            Set
                Me.k205DocIdentField = value
                Me.RaisePropertyChanged("k205DocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' The value is stored as an Integer, not a date type, so no date parsing or validation
        ''' happens here. Whatever number is assigned is written as-is, once k205DtValCnhSpecified
        ''' is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property k205DtValCnh() As Integer
            Get
                Return Me.k205DtValCnhField
            End Get
            Set
                Me.k205DtValCnhField = value
                Me.RaisePropertyChanged("k205DtValCnh")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205DtValCnhSpecified() As Boolean
            Get
                Return Me.k205DtValCnhFieldSpecified
            End Get
            Set
                Me.k205DtValCnhFieldSpecified = value
                Me.RaisePropertyChanged("k205DtValCnhSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property k205Nome() As String
            Get
                Return Me.k205NomeField
            End Get
            Set
                Me.k205NomeField = value
                Me.RaisePropertyChanged("k205Nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property k205Nro() As String
            Get
                Return Me.k205NroField
            End Get
            Set
                Me.k205NroField = value
                Me.RaisePropertyChanged("k205Nro")
            End Set
        End Property
        
        ''' <summary>
        ''' This Long element, like k205Registro, is omitted from output unless its Specified flag
        ''' is True. A zero value with the flag True is still written as
        ''' &lt;k205NroCpf&gt;0&lt;/k205NroCpf&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property k205NroCpf() As Long
            Get
                Return Me.k205NroCpfField
            End Get
            Set
                Me.k205NroCpfField = value
                Me.RaisePropertyChanged("k205NroCpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205NroCpfSpecified() As Boolean
            Get
                Return Me.k205NroCpfFieldSpecified
            End Get
            Set
                Me.k205NroCpfFieldSpecified = value
                Me.RaisePropertyChanged("k205NroCpfSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property k205NroFone() As String
            Get
                Return Me.k205NroFoneField
            End Get
            Set
                Me.k205NroFoneField = value
                Me.RaisePropertyChanged("k205NroFone")
            End Set
        End Property
        
        ''' <summary>
        ''' Changing this element's position in the serialized sequence means changing its Order
        ''' value. The service schema expects elements in exactly this order, so renumbering can
        ''' make requests fail validation on the other side.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property k205Regional() As Short
            Get
                Return Me.k205RegionalField
            End Get
            Set
                Me.k205RegionalField = value
                Me.RaisePropertyChanged("k205Regional")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205RegionalSpecified() As Boolean
            Get
                Return Me.k205RegionalFieldSpecified
            End Get
            Set
                Me.k205RegionalFieldSpecified = value
                Me.RaisePropertyChanged("k205RegionalSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This element holds a 64-bit value, so values beyond Integer range are accepted. It still
        ''' needs k205RegistroSpecified set to True to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property k205Registro() As Long
            Get
                Return Me.k205RegistroField
            End Get
            Set
                Me.k205RegistroField = value
                Me.RaisePropertyChanged("k205Registro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k205RegistroSpecified() As Boolean
            Get
                Return Me.k205RegistroFieldSpecified
            End Get
            Set
                Me.k205RegistroFieldSpecified = value
                Me.RaisePropertyChanged("k205RegistroSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' String elements have no Specified flag. Nothing omits the element, while an empty string
        ''' writes an empty element, so the two reach the service differently.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property k205UfDocIdent() As String
            Get
                Return Me.k205UfDocIdentField
            End Get
            Set
                Me.k205UfDocIdentField = value
                Me.RaisePropertyChanged("k205UfDocIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' The nested municipioED object is serialized in place as a child element at position 22,
        ''' using its own type's rules for its inner members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property municipioED() As municipioED
            Get
                Return Me.municipioEDField
            End Get
            Set
                Me.municipioEDField = value
                Me.RaisePropertyChanged("municipioED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set
                Me.nroIntRegiaoField = value
                Me.RaisePropertyChanged("nroIntRegiao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntRegiaoSpecified() As Boolean
            Get
                Return Me.nroIntRegiaoFieldSpecified
            End Get
            Set
                Me.nroIntRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntRegiaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The status value travels as a signed byte. Assigning through Option Strict Off from a
        ''' wider type converts implicitly, and a number outside -128 to 127 raises an overflow at
        ''' runtime.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property status() As SByte
            Get
                Return Me.statusField
            End Get
            Set
                Me.statusField = value
                Me.RaisePropertyChanged("status")
            End Set
        End Property
        
        ''' <summary>
        ''' This follows the same pairing as the other flags: status is written only while this is
        ''' True. Deserialization sets it True whenever a status element is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property statusSpecified() As Boolean
            Get
                Return Me.statusFieldSpecified
            End Get
            Set
                Me.statusFieldSpecified = value
                Me.RaisePropertyChanged("statusSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like other object-typed elements, this is left Nothing when the element is absent from a
        ''' response.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=25)>  _
        Public Property tipoProfissionalED() As tipoProfissionalED
            Get
                Return Me.tipoProfissionalEDField
            End Get
            Set
                Me.tipoProfissionalEDField = value
                Me.RaisePropertyChanged("tipoProfissionalED")
            End Set
        End Property
        
        ''' <summary>
        ''' tpCreden is the last element, at Order 26. A new element added after it needs Order 27
        ''' or higher to keep the sequence unique.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
        Public Property tpCreden() As Short
            Get
                Return Me.tpCredenField
            End Get
            Set
                Me.tpCredenField = value
                Me.RaisePropertyChanged("tpCreden")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the final flag of the record. As with the others, forgetting to set it True
        ''' leaves tpCreden out of the message, even though a number is stored.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenSpecified() As Boolean
            Get
                Return Me.tpCredenFieldSpecified
            End Get
            Set
                Me.tpCredenFieldSpecified = value
                Me.RaisePropertyChanged("tpCredenSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' This event is separate from the one in exclui. Each class raises notifications only for
        ''' its own properties, so a change inside a nested object does not reach listeners of the
        ''' outer one.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter above routes through this method with a literal name. Renaming a property
        ''' without updating its string leaves listeners watching a name that is never raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' A new PropertyChangedEventArgs is allocated on every assignment, even when no
            ' handler is attached. Deserializing a full record therefore produces one notification
            ' per element read.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
