' Defines the classes that XmlSerializer reads and writes as XML elements for a web service
' contract. credenciadoCafED nests a controlePropriedadesOrg along with credenciadoED,
' credenciadoProfissionalED and sessionED objects, and excluiListaResponse is an empty body. The
' attributes make each property an unqualified child element, written and read in its Order
' position. Each value-type property is paired with an XmlIgnore'd ...Specified flag that decides
' whether its element exists, while strings and object references are written only when they are
' not Nothing. Every setter stores the value and then raises PropertyChanged with the property's
' name, so listeners see every assignment.
Option Strict On
Option Explicit On



Namespace CafCredenciadoWS
    
    ''' <summary>
    ''' Has eleven serialized properties in Order 0 to 10, four of them value types with a companion
    ''' ...Specified flag. DebuggerStepThrough makes the debugger step over these accessors, and
    ''' Serializable also allows runtime serialization of the fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Public Class credenciadoCafED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Reference-type backing fields such as this string have no Specified flag; Nothing alone
        ''' means the element is left out.
        ''' </summary>
        Private codClienteKgid200Field As String
        
        Private controlePropriedadesField As controlePropriedadesOrg
        
        Private credenciadoGidEDField As credenciadoED
        
        Private credenciadoProfissionalEDField As credenciadoProfissionalED
        
        Private dadosSessaoField As sessionED
        
        Private docIdentKgid205Field As String
        
        ''' <summary>
        ''' An Integer defaults to 0, which cannot be told apart from a real 0, so the Boolean below
        ''' records whether the value is present.
        ''' </summary>
        Private nroIntCredenciadoField As Integer
        
        Private nroIntCredenciadoFieldSpecified As Boolean
        
        Private nroIntProcessoAdmField As Integer
        
        Private nroIntProcessoAdmFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Short holds only -32768 to 32767, so a larger number in incoming XML cannot be read
        ''' into this field.
        ''' </summary>
        Private tpCredenKgid213Field As Short
        
        Private tpCredenKgid213FieldSpecified As Boolean
        
        Private tpProfisKgid206Field As Short
        
        Private tpProfisKgid206FieldSpecified As Boolean
        
        Private ufDocIdentKgid205Field As String
        
        ''' <summary>
        ''' Order fixes the sequence in which elements are written and expected when reading. Once
        ''' any member uses Order, every serialized member of the class needs one, so a new property
        ''' must get a new number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codClienteKgid200() As String
            Get
                Return Me.codClienteKgid200Field
            End Get
            Set
                Me.codClienteKgid200Field = value
                ' The literal must equal the property name exactly, because listeners compare it;
                ' renaming the property without this string silently breaks notifications. The
                ' event fires even when the new value equals the old one.
                Me.RaisePropertyChanged("codClienteKgid200")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a new object raises this class's event, but changes made inside the nested
        ''' object raise only that object's own PropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property controlePropriedades() As controlePropriedadesOrg
            Get
                Return Me.controlePropriedadesField
            End Get
            Set
                Me.controlePropriedadesField = value
                ' Setting Nothing here removes the whole nested element from the next
                ' serialization.
                Me.RaisePropertyChanged("controlePropriedades")
            End Set
        End Property
        
        ''' <summary>
        ''' The property type has the same name as a class, so inside this class the bare name
        ''' credenciadoProfissionalED on the next property refers to that property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property credenciadoGidED() As credenciadoED
            Get
                Return Me.credenciadoGidEDField
            End Get
            Set
                Me.credenciadoGidEDField = value
                Me.RaisePropertyChanged("credenciadoGidED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property credenciadoProfissionalED() As credenciadoProfissionalED
            Get
                Return Me.credenciadoProfissionalEDField
            End Get
            Set
                Me.credenciadoProfissionalEDField = value
                Me.RaisePropertyChanged("credenciadoProfissionalED")
            End Set
        End Property
        
        ''' <summary>
        ''' The session object is sent as the dadosSessao element in position 4, after the
        ''' credenciado objects.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property docIdentKgid205() As String
            Get
                Return Me.docIdentKgid205Field
            End Get
            Set
                Me.docIdentKgid205Field = value
                Me.RaisePropertyChanged("docIdentKgid205")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a number is not enough to send it. For example, nroIntCredenciado = 42 with
        ''' nroIntCredenciadoSpecified still False produces no element, and the receiver sees the
        ''' field as absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntCredenciado() As Integer
            Get
                Return Me.nroIntCredenciadoField
            End Get
            Set
                Me.nroIntCredenciadoField = value
                Me.RaisePropertyChanged("nroIntCredenciado")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer finds it by the
        ''' &lt;property&gt;Specified naming pattern, checks it when writing, and sets it to True
        ''' when the element appears during reading.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntCredenciadoSpecified() As Boolean
            Get
                Return Me.nroIntCredenciadoFieldSpecified
            End Get
            Set
                Me.nroIntCredenciadoFieldSpecified = value
                ' The flag raises its own notification, separate from the one raised when the
                ' value changes.
                Me.RaisePropertyChanged("nroIntCredenciadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same rule as nroIntCredenciado: the element is written only when
        ''' nroIntProcessoAdmSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property nroIntProcessoAdm() As Integer
            Get
                Return Me.nroIntProcessoAdmField
            End Get
            Set
                Me.nroIntProcessoAdmField = value
                Me.RaisePropertyChanged("nroIntProcessoAdm")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntProcessoAdmSpecified() As Boolean
            Get
                Return Me.nroIntProcessoAdmFieldSpecified
            End Get
            Set
                Me.nroIntProcessoAdmFieldSpecified = value
                Me.RaisePropertyChanged("nroIntProcessoAdmSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized only when tpCredenKgid213Specified is True; after reading, the flag tells
        ''' whether the element was actually received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property tpCredenKgid213() As Short
            Get
                Return Me.tpCredenKgid213Field
            End Get
            Set
                Me.tpCredenKgid213Field = value
                Me.RaisePropertyChanged("tpCredenKgid213")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpCredenKgid213Specified() As Boolean
            Get
                Return Me.tpCredenKgid213FieldSpecified
            End Get
            Set
                Me.tpCredenKgid213FieldSpecified = value
                Me.RaisePropertyChanged("tpCredenKgid213Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized only when tpProfisKgid206Specified is True, in position 9.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property tpProfisKgid206() As Short
            Get
                Return Me.tpProfisKgid206Field
            End Get
            Set
                Me.tpProfisKgid206Field = value
                Me.RaisePropertyChanged("tpProfisKgid206")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProfisKgid206Specified() As Boolean
            Get
                Return Me.tpProfisKgid206FieldSpecified
            End Get
            Set
                Me.tpProfisKgid206FieldSpecified = value
                Me.RaisePropertyChanged("tpProfisKgid206Specified")
            End Set
        End Property
        
        ''' <summary>
        ''' This is the last element in the sequence (Order 10), so a new property would take Order
        ''' 11.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property ufDocIdentKgid205() As String
            Get
                Return Me.ufDocIdentKgid205Field
            End Get
            Set
                Me.ufDocIdentKgid205Field = value
                Me.RaisePropertyChanged("ufDocIdentKgid205")
            End Set
        End Property
        
        ''' <summary>
        ''' When no handler is attached, RaiseEvent in Visual Basic does nothing, so setters can
        ''' always call RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All setters share this method; it is Protected so a derived class can raise
        ''' notifications for its own properties.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has eight serialized properties in Order 0 to 7 that form Atu/Inc pairs of Date, String and
    ''' Long values. The two Date and two Long values each carry a Specified flag, and the four
    ''' strings rely on Nothing to be left out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Public Class controlePropriedadesOrg
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' A Date left at its default is still a valid value, so only ctrDthAtuSpecified tells
        ''' whether it is sent.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Four string fields follow with no flags; each element is omitted whenever its value is
        ''' Nothing.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' A Long default of 0 is also a valid value, so presence again depends on the Specified
        ''' flag.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes a Date as an xs:dateTime value in this element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when ctrUsuAtuSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when ctrUsuIncSpecified is True; it closes the sequence at Order 7.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuIncSpecified() As Boolean
            Get
                Return Me.ctrUsuIncFieldSpecified
            End Get
            Set
                Me.ctrUsuIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuIncSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Has no properties, so it reads and writes as an empty element, and nothing in the class ever
    ''' calls RaisePropertyChanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Public Class excluiListaResponse
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
