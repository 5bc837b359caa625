' Declares two XML-serializable data classes in the service's XML namespace: profissionalED, which
' holds one record of strings, numbers and nested objects, and credenciadoED, which holds its own
' scalar values plus arrays of profissionalED, telefoneED and veiculoED records. Every public
' property is a plain wrapper over a private field whose setter stores the value and then raises
' PropertyChanged through the class's RaisePropertyChanged. Optional value-typed members come in
' pairs: the value property is written as an element, and a companion Boolean "Specified"
' property, hidden from XML, tells XmlSerializer whether that element is present. The XmlElement
' Order values fix the sequence in which child elements are written.
Namespace CafCredenciadoWS

    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute()> _
    Partial Public Class profissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each private field backs exactly one public property below. String and object fields use
        ''' Nothing to mean absent, while numeric fields cannot be Nothing and rely on a separate
        ''' Boolean flag field instead.
        ''' </summary>
        Private cafPenalidadeDescricaoField As String

        Private cafPenalidadeTextoKgid260Field As String

        Private credenciadoProfissionalEDField As credenciadoProfissionalED

        Private dadosSessaoField As sessionED

        Private k228CodCliOperField As String

        Private k228CodEmpresaField As String

        ''' <summary>
        ''' Long backing value for k228CodOperador. It is only meaningful on the wire when
        ''' k228CodOperadorFieldSpecified is True.
        ''' </summary>
        Private k228CodOperadorField As Long

        ''' <summary>
        ''' Defaults to False, so a new instance omits k228CodOperador from the XML even though the
        ''' value field already holds 0. A caller who wants 0 actually sent must set the flag to
        ''' True.
        ''' </summary>
        Private k228CodOperadorFieldSpecified As Boolean

        Private k228DocIdentField As String

        Private k228HmsTransField As Integer

        Private k228HmsTransFieldSpecified As Boolean

        Private k228RegionalField As Short

        Private k228RegionalFieldSpecified As Boolean

        ''' <summary>
        ''' Double value serialized through XmlSerializer's culture-invariant number formatting, so
        ''' the decimal separator in the XML does not follow the thread culture.
        ''' </summary>
        Private k228RsnField As Double

        Private k228RsnFieldSpecified As Boolean

        Private k228SamdEncvincField As Integer

        Private k228SamdEncvincFieldSpecified As Boolean

        Private k228SamdImposicField As Integer

        Private k228SamdImposicFieldSpecified As Boolean

        Private k228SamdTransField As Integer

        Private k228SamdTransFieldSpecified As Boolean

        Private k228SamdValidField As Integer

        Private k228SamdValidFieldSpecified As Boolean

        Private k228SeqTextoField As Integer

        Private k228SeqTextoFieldSpecified As Boolean

        Private k228TpHistField As Short

        Private k228TpHistFieldSpecified As Boolean

        Private k228TpProfisField As Short

        Private k228TpProfisFieldSpecified As Boolean

        ''' <summary>
        ''' SByte holds only -128 through 127. A VB conversion of a larger Integer, such as
        ''' CSByte(200), throws OverflowException before the setter is even reached.
        ''' </summary>
        Private k228TpVinculoField As SByte

        Private k228TpVinculoFieldSpecified As Boolean

        Private k228UfDocIdentField As String

        ''' <summary>
        ''' Long value paired with k228ValorMultaFieldSpecified. With the flag False the element is
        ''' left out entirely. With the value 0 and the flag True, the output is an element holding
        ''' 0.
        ''' </summary>
        Private k228ValorMultaField As Long

        Private k228ValorMultaFieldSpecified As Boolean

        Private tipoProfissionalEDField As tipoProfissionalED

        ''' <summary>
        ''' Form Unqualified writes the child element without a namespace prefix. Because every
        ''' serialized member carries an Order, any member added later must also get one, or
        ''' XmlSerializer refuses to build a serializer for this type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property cafPenalidadeDescricao() As String
            Get
                ' Returns the field as is, with no lazy creation, so an unset string reads back as
                ' Nothing.
                Return Me.cafPenalidadeDescricaoField
            End Get
            Set
                ' The field is assigned before the notification is raised, so handlers that read
                ' the property see the new value.
                Me.cafPenalidadeDescricaoField = value
                ' Raised on every assignment. There is no equality check, so setting the same
                ' value again still notifies. The string must match the property name exactly, or
                ' bound listeners will ignore the change.
                Me.RaisePropertyChanged("cafPenalidadeDescricao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property cafPenalidadeTextoKgid260() As String
            Get
                Return Me.cafPenalidadeTextoKgid260Field
            End Get
            Set
                Me.cafPenalidadeTextoKgid260Field = value
                Me.RaisePropertyChanged("cafPenalidadeTextoKgid260")
            End Set
        End Property

        ''' <summary>
        ''' The nested object has no Specified flag. When it is Nothing, XmlSerializer writes no
        ''' element for it, because IsNullable is left at its default of False here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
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
        ''' sessionED is also the type of credenciadoED.dadosSessao. Both classes carry this data at
        ''' their own Order position: 3 here and 2 in credenciadoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property k228CodCliOper() As String
            Get
                Return Me.k228CodCliOperField
            End Get
            Set
                Me.k228CodCliOperField = value
                Me.RaisePropertyChanged("k228CodCliOper")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property k228CodEmpresa() As String
            Get
                Return Me.k228CodEmpresaField
            End Get
            Set
                Me.k228CodEmpresaField = value
                Me.RaisePropertyChanged("k228CodEmpresa")
            End Set
        End Property

        ''' <summary>
        ''' Assigning this value does not touch k228CodOperadorSpecified. The two are independent,
        ''' and a caller must set both for the value to be serialized.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property k228CodOperador() As Long
            Get
                Return Me.k228CodOperadorField
            End Get
            Set
                Me.k228CodOperadorField = value
                Me.RaisePropertyChanged("k228CodOperador")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag from becoming an element of its own. XmlSerializer links it to
        ''' k228CodOperador purely by the name suffix "Specified", so renaming either property
        ''' silently breaks that link.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228CodOperadorSpecified() As Boolean
            Get
                Return Me.k228CodOperadorFieldSpecified
            End Get
            Set
                Me.k228CodOperadorFieldSpecified = value
                ' Raising a separate notification for the flag means a caller who sets both the
                ' value and the flag triggers two PropertyChanged events, one per property.
                Me.RaisePropertyChanged("k228CodOperadorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property k228DocIdent() As String
            Get
                Return Me.k228DocIdentField
            End Get
            Set
                Me.k228DocIdentField = value
                Me.RaisePropertyChanged("k228DocIdent")
            End Set
        End Property

        ''' <summary>
        ''' Integer value. If the incoming XML lacks this element, deserialization leaves it at 0
        ''' with k228HmsTransSpecified False, so the flag is the only way to tell a missing value
        ''' from a real 0.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property k228HmsTrans() As Integer
            Get
                Return Me.k228HmsTransField
            End Get
            Set
                Me.k228HmsTransField = value
                Me.RaisePropertyChanged("k228HmsTrans")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer reads this flag when writing, and sets it to True when it reads a
        ''' k228HmsTrans element back in.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228HmsTransSpecified() As Boolean
            Get
                Return Me.k228HmsTransFieldSpecified
            End Get
            Set
                Me.k228HmsTransFieldSpecified = value
                Me.RaisePropertyChanged("k228HmsTransSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short restricts the value to -32768 through 32767. It is still optional through
        ''' k228RegionalSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property k228Regional() As Short
            Get
                Return Me.k228RegionalField
            End Get
            Set
                Me.k228RegionalField = value
                Me.RaisePropertyChanged("k228Regional")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228RegionalSpecified() As Boolean
            Get
                Return Me.k228RegionalFieldSpecified
            End Get
            Set
                Me.k228RegionalFieldSpecified = value
                Me.RaisePropertyChanged("k228RegionalSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Default 0.0 is indistinguishable from a sent zero unless k228RsnSpecified is checked.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property k228Rsn() As Double
            Get
                Return Me.k228RsnField
            End Get
            Set
                Me.k228RsnField = value
                Me.RaisePropertyChanged("k228Rsn")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228RsnSpecified() As Boolean
            Get
                Return Me.k228RsnFieldSpecified
            End Get
            Set
                Me.k228RsnFieldSpecified = value
                Me.RaisePropertyChanged("k228RsnSpecified")
            End Set
        End Property

        ''' <summary>
        ''' First of four Integer members, each paired with its own Specified flag and placed at
        ''' consecutive Order positions 11 through 14.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property k228SamdEncvinc() As Integer
            Get
                Return Me.k228SamdEncvincField
            End Get
            Set
                Me.k228SamdEncvincField = value
                Me.RaisePropertyChanged("k228SamdEncvinc")
            End Set
        End Property

        ''' <summary>
        ''' This flag governs only k228SamdEncvinc. Each of the neighbouring members has its own
        ''' flag, and none of them affects the others.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228SamdEncvincSpecified() As Boolean
            Get
                Return Me.k228SamdEncvincFieldSpecified
            End Get
            Set
                Me.k228SamdEncvincFieldSpecified = value
                Me.RaisePropertyChanged("k228SamdEncvincSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The same optional-Integer pattern as k228SamdEncvinc, at Order 12.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property k228SamdImposic() As Integer
            Get
                Return Me.k228SamdImposicField
            End Get
            Set
                Me.k228SamdImposicField = value
                Me.RaisePropertyChanged("k228SamdImposic")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228SamdImposicSpecified() As Boolean
            Get
                Return Me.k228SamdImposicFieldSpecified
            End Get
            Set
                Me.k228SamdImposicFieldSpecified = value
                Me.RaisePropertyChanged("k228SamdImposicSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 13. When this element is omitted, Order still decides where the remaining elements
        ''' fall, because present elements keep their relative sequence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property k228SamdTrans() As Integer
            Get
                Return Me.k228SamdTransField
            End Get
            Set
                Me.k228SamdTransField = value
                Me.RaisePropertyChanged("k228SamdTrans")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228SamdTransSpecified() As Boolean
            Get
                Return Me.k228SamdTransFieldSpecified
            End Get
            Set
                Me.k228SamdTransFieldSpecified = value
                Me.RaisePropertyChanged("k228SamdTransSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The last of the four, at Order 14.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property k228SamdValid() As Integer
            Get
                Return Me.k228SamdValidField
            End Get
            Set
                Me.k228SamdValidField = value
                Me.RaisePropertyChanged("k228SamdValid")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228SamdValidSpecified() As Boolean
            Get
                Return Me.k228SamdValidFieldSpecified
            End Get
            Set
                Me.k228SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k228SamdValidSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Integer value whose presence is controlled by k228SeqTextoSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property k228SeqTexto() As Integer
            Get
                Return Me.k228SeqTextoField
            End Get
            Set
                Me.k228SeqTextoField = value
                Me.RaisePropertyChanged("k228SeqTexto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228SeqTextoSpecified() As Boolean
            Get
                Return Me.k228SeqTextoFieldSpecified
            End Get
            Set
                Me.k228SeqTextoFieldSpecified = value
                Me.RaisePropertyChanged("k228SeqTextoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short value at Order 16. Both this member and k228TpProfis below follow the same
        ''' optional Short pattern as k228Regional.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property k228TpHist() As Short
            Get
                Return Me.k228TpHistField
            End Get
            Set
                Me.k228TpHistField = value
                Me.RaisePropertyChanged("k228TpHist")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228TpHistSpecified() As Boolean
            Get
                Return Me.k228TpHistFieldSpecified
            End Get
            Set
                Me.k228TpHistFieldSpecified = value
                Me.RaisePropertyChanged("k228TpHistSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Order 17. Its flag, k228TpProfisSpecified, defaults to False, like every other flag in
        ''' this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property k228TpProfis() As Short
            Get
                Return Me.k228TpProfisField
            End Get
            Set
                Me.k228TpProfisField = value
                Me.RaisePropertyChanged("k228TpProfis")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228TpProfisSpecified() As Boolean
            Get
                Return Me.k228TpProfisFieldSpecified
            End Get
            Set
                Me.k228TpProfisFieldSpecified = value
                Me.RaisePropertyChanged("k228TpProfisSpecified")
            End Set
        End Property

        ''' <summary>
        ''' SByte value at Order 18. XmlSerializer maps SByte to the schema's signed byte type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property k228TpVinculo() As SByte
            Get
                Return Me.k228TpVinculoField
            End Get
            Set
                Me.k228TpVinculoField = value
                Me.RaisePropertyChanged("k228TpVinculo")
            End Set
        End Property

        ''' <summary>
        ''' With this flag False, k228TpVinculo is skipped on output whatever value it holds.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228TpVinculoSpecified() As Boolean
            Get
                Return Me.k228TpVinculoFieldSpecified
            End Get
            Set
                Me.k228TpVinculoFieldSpecified = value
                Me.RaisePropertyChanged("k228TpVinculoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' A string member, so it needs no Specified flag: Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property k228UfDocIdent() As String
            Get
                Return Me.k228UfDocIdentField
            End Get
            Set
                Me.k228UfDocIdentField = value
                Me.RaisePropertyChanged("k228UfDocIdent")
            End Set
        End Property

        ''' <summary>
        ''' Long value at Order 20. It is the last numeric member with a flag in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property k228ValorMulta() As Long
            Get
                Return Me.k228ValorMultaField
            End Get
            Set
                Me.k228ValorMultaField = value
                Me.RaisePropertyChanged("k228ValorMulta")
            End Set
        End Property

        ''' <summary>
        ''' Set this to True after assigning k228ValorMulta, or the value is not transmitted.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k228ValorMultaSpecified() As Boolean
            Get
                Return Me.k228ValorMultaFieldSpecified
            End Get
            Set
                Me.k228ValorMultaFieldSpecified = value
                Me.RaisePropertyChanged("k228ValorMultaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Nested tipoProfissionalED object, written last at Order 21. Nothing omits it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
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
        ''' VB backs this event with a hidden field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Called by every setter in this class after the field is assigned. Being Protected, it is
        ''' also reachable from derived classes.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copies the delegate into a local first. If the last handler unsubscribes on another
            ' thread between the check and the call, the local still holds the old delegate, so no
            ' NullReferenceException occurs.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is binds tighter than Not, so this reads as Not (propertyChanged Is Nothing). With
            ' no subscribers, the method does nothing.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the caller's thread, with this instance as sender.
                ' An exception thrown by a handler escapes the setter after the field has already
                ' changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    <System.SerializableAttribute(), _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")> _
    Partial Public Class credenciadoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' credenciadoED keeps the same shape as profissionalED: one backing field per property,
        ''' and a Boolean companion field for each optional value type. This first value is an
        ''' Integer, optional through anoRegiaoFieldSpecified.
        ''' </summary>
        Private anoRegiaoField As Integer

        Private anoRegiaoFieldSpecified As Boolean

        ''' <summary>
        ''' Array of profissionalED records, the same record type used for profissionaisVinculados
        ''' and profissionaisDesvinculados.
        ''' </summary>
        Private cafPenalidadesField() As profissionalED

        Private dadosSessaoField As sessionED

        Private descRegionalField As String

        ''' <summary>
        ''' Stored as Integer, so any leading zeros present in the XML text are not preserved when
        ''' the value is read back and written out again.
        ''' </summary>
        Private k200CepField As Integer

        Private k200CepFieldSpecified As Boolean

        ''' <summary>
        ''' Long value paired with k200CgcNroFieldSpecified.
        ''' </summary>
        Private k200CgcNroField As Long

        Private k200CgcNroFieldSpecified As Boolean

        Private k200CodClienteField As String

        Private k200CodLogrField As Integer

        Private k200CodLogrFieldSpecified As Boolean

        Private k200CodMunicField As Integer

        Private k200CodMunicFieldSpecified As Boolean

        Private k200ComplField As String

        ''' <summary>
        ''' SByte value with its own flag, restricted to -128 through 127.
        ''' </summary>
        Private k200IndRestricField As SByte

        Private k200IndRestricFieldSpecified As Boolean

        Private k200NomeAbrevField As String

        Private k200NomeRespNField As String

        Private k200NroField As String

        Private k200RegionalField As Short

        Private k200RegionalFieldSpecified As Boolean

        Private k200RzSocialField As String

        Private k200SamVenctoField As Integer

        Private k200SamVenctoFieldSpecified As Boolean

        Private k200SamdHomolField As Integer

        Private k200SamdHomolFieldSpecified As Boolean

        Private k200SamdVenGadField As Integer

        Private k200SamdVenGadFieldSpecified As Boolean

        Private k200SituacaoField As SByte

        Private k200SituacaoFieldSpecified As Boolean

        Private k200TipoEmpresaField As SByte

        Private k200TipoEmpresaFieldSpecified As Boolean

        Private k200TpCredenField As Short

        Private k200TpCredenFieldSpecified As Boolean

        ''' <summary>
        ''' Nested municipioED object. It has no flag and is omitted when Nothing.
        ''' </summary>
        Private municipioEDField As municipioED

        Private nroIntRegiaoField As Integer

        Private nroIntRegiaoFieldSpecified As Boolean

        ''' <summary>
        ''' Backing array for profissionaisDesvinculados. Nothing means no elements are written at
        ''' all.
        ''' </summary>
        Private profissionaisDesvinculadosField() As profissionalED

        Private profissionaisVinculadosField() As profissionalED

        ''' <summary>
        ''' Backing array for telefoneED. Its property has the same name as the element type, which
        ''' VB permits.
        ''' </summary>
        Private telefoneEDField() As telefoneED

        ''' <summary>
        ''' The two veiculoED arrays, this one and veiculosVinculadosField below, are serialized at
        ''' Order 27 and 28.
        ''' </summary>
        Private veiculosDesvinculadosField() As veiculoED

        Private veiculosVinculadosField() As veiculoED

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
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
        ''' Works like every other Specified flag here: False by default, hidden from XML, and found
        ''' by XmlSerializer through its name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property anoRegiaoSpecified() As Boolean
            Get
                Return Me.anoRegiaoFieldSpecified
            End Get
            Set
                Me.anoRegiaoFieldSpecified = value
                Me.RaisePropertyChanged("anoRegiaoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array writes each item as a repeated sibling element named
        ''' cafPenalidades, with no wrapper element. IsNullable True writes a Nothing item as an
        ''' empty element marked xsi:nil. For example, an array of two items whose second is Nothing
        ''' yields two cafPenalidades elements, the second nil.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("cafPenalidades", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=1)> _
        Public Property cafPenalidades() As profissionalED()
            Get
                ' Returns the stored array itself. Changing an element through it does not pass
                ' through the setter and raises no notification; only assigning a whole new array
                ' does.
                Return Me.cafPenalidadesField
            End Get
            Set
                Me.cafPenalidadesField = value
                Me.RaisePropertyChanged("cafPenalidades")
            End Set
        End Property

        ''' <summary>
        ''' Same sessionED type as profissionalED.dadosSessao, but at Order 2 in this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property dadosSessao() As sessionED
            Get
                Return Me.dadosSessaoField
            End Get
            Set
                Me.dadosSessaoField = value
                Me.RaisePropertyChanged("dadosSessao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property descRegional() As String
            Get
                Return Me.descRegionalField
            End Get
            Set
                Me.descRegionalField = value
                Me.RaisePropertyChanged("descRegional")
            End Set
        End Property

        ''' <summary>
        ''' Optional Integer. When k200CepSpecified is False, the value is ignored on output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property k200Cep() As Integer
            Get
                Return Me.k200CepField
            End Get
            Set
                Me.k200CepField = value
                Me.RaisePropertyChanged("k200Cep")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200CepSpecified() As Boolean
            Get
                Return Me.k200CepFieldSpecified
            End Get
            Set
                Me.k200CepFieldSpecified = value
                Me.RaisePropertyChanged("k200CepSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Long value. Its flag is k200CgcNroSpecified, defined just below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property k200CgcNro() As Long
            Get
                Return Me.k200CgcNroField
            End Get
            Set
                Me.k200CgcNroField = value
                Me.RaisePropertyChanged("k200CgcNro")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200CgcNroSpecified() As Boolean
            Get
                Return Me.k200CgcNroFieldSpecified
            End Get
            Set
                Me.k200CgcNroFieldSpecified = value
                Me.RaisePropertyChanged("k200CgcNroSpecified")
            End Set
        End Property

        ''' <summary>
        ''' String member, so Nothing omits it and no flag is needed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property k200CodCliente() As String
            Get
                Return Me.k200CodClienteField
            End Get
            Set
                Me.k200CodClienteField = value
                Me.RaisePropertyChanged("k200CodCliente")
            End Set
        End Property

        ''' <summary>
        ''' Both k200CodLogr and k200CodMunic are optional Integers, each with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property k200CodLogr() As Integer
            Get
                Return Me.k200CodLogrField
            End Get
            Set
                Me.k200CodLogrField = value
                Me.RaisePropertyChanged("k200CodLogr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200CodLogrSpecified() As Boolean
            Get
                Return Me.k200CodLogrFieldSpecified
            End Get
            Set
                Me.k200CodLogrFieldSpecified = value
                Me.RaisePropertyChanged("k200CodLogrSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)> _
        Public Property k200CodMunic() As Integer
            Get
                Return Me.k200CodMunicField
            End Get
            Set
                Me.k200CodMunicField = value
                Me.RaisePropertyChanged("k200CodMunic")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200CodMunicSpecified() As Boolean
            Get
                Return Me.k200CodMunicFieldSpecified
            End Get
            Set
                Me.k200CodMunicFieldSpecified = value
                Me.RaisePropertyChanged("k200CodMunicSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)> _
        Public Property k200Compl() As String
            Get
                Return Me.k200ComplField
            End Get
            Set
                Me.k200ComplField = value
                Me.RaisePropertyChanged("k200Compl")
            End Set
        End Property

        ''' <summary>
        ''' SByte value. Assigning through a narrowing conversion from a wider type can overflow
        ''' before the setter is reached.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)> _
        Public Property k200IndRestric() As SByte
            Get
                Return Me.k200IndRestricField
            End Get
            Set
                Me.k200IndRestricField = value
                Me.RaisePropertyChanged("k200IndRestric")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200IndRestricSpecified() As Boolean
            Get
                Return Me.k200IndRestricFieldSpecified
            End Get
            Set
                Me.k200IndRestricFieldSpecified = value
                Me.RaisePropertyChanged("k200IndRestricSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The three string members at Order 11 through 13 (k200NomeAbrev, k200NomeRespN, k200Nro)
        ''' are each omitted when Nothing. k200Nro is kept as text rather than as a number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)> _
        Public Property k200NomeAbrev() As String
            Get
                Return Me.k200NomeAbrevField
            End Get
            Set
                Me.k200NomeAbrevField = value
                Me.RaisePropertyChanged("k200NomeAbrev")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)> _
        Public Property k200NomeRespN() As String
            Get
                Return Me.k200NomeRespNField
            End Get
            Set
                Me.k200NomeRespNField = value
                Me.RaisePropertyChanged("k200NomeRespN")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)> _
        Public Property k200Nro() As String
            Get
                Return Me.k200NroField
            End Get
            Set
                Me.k200NroField = value
                Me.RaisePropertyChanged("k200Nro")
            End Set
        End Property

        ''' <summary>
        ''' Short value paired with k200RegionalSpecified.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)> _
        Public Property k200Regional() As Short
            Get
                Return Me.k200RegionalField
            End Get
            Set
                Me.k200RegionalField = value
                Me.RaisePropertyChanged("k200Regional")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200RegionalSpecified() As Boolean
            Get
                Return Me.k200RegionalFieldSpecified
            End Get
            Set
                Me.k200RegionalFieldSpecified = value
                Me.RaisePropertyChanged("k200RegionalSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)> _
        Public Property k200RzSocial() As String
            Get
                Return Me.k200RzSocialField
            End Get
            Set
                Me.k200RzSocialField = value
                Me.RaisePropertyChanged("k200RzSocial")
            End Set
        End Property

        ''' <summary>
        ''' First of three optional Integers at Order 16 through 18, each checked independently for
        ''' presence.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)> _
        Public Property k200SamVencto() As Integer
            Get
                Return Me.k200SamVenctoField
            End Get
            Set
                Me.k200SamVenctoField = value
                Me.RaisePropertyChanged("k200SamVencto")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200SamVenctoSpecified() As Boolean
            Get
                Return Me.k200SamVenctoFieldSpecified
            End Get
            Set
                Me.k200SamVenctoFieldSpecified = value
                Me.RaisePropertyChanged("k200SamVenctoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)> _
        Public Property k200SamdHomol() As Integer
            Get
                Return Me.k200SamdHomolField
            End Get
            Set
                Me.k200SamdHomolField = value
                Me.RaisePropertyChanged("k200SamdHomol")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200SamdHomolSpecified() As Boolean
            Get
                Return Me.k200SamdHomolFieldSpecified
            End Get
            Set
                Me.k200SamdHomolFieldSpecified = value
                Me.RaisePropertyChanged("k200SamdHomolSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)> _
        Public Property k200SamdVenGad() As Integer
            Get
                Return Me.k200SamdVenGadField
            End Get
            Set
                Me.k200SamdVenGadField = value
                Me.RaisePropertyChanged("k200SamdVenGad")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200SamdVenGadSpecified() As Boolean
            Get
                Return Me.k200SamdVenGadFieldSpecified
            End Get
            Set
                Me.k200SamdVenGadFieldSpecified = value
                Me.RaisePropertyChanged("k200SamdVenGadSpecified")
            End Set
        End Property

        ''' <summary>
        ''' k200Situacao and k200TipoEmpresa are SByte values, each with its own flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)> _
        Public Property k200Situacao() As SByte
            Get
                Return Me.k200SituacaoField
            End Get
            Set
                Me.k200SituacaoField = value
                Me.RaisePropertyChanged("k200Situacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200SituacaoSpecified() As Boolean
            Get
                Return Me.k200SituacaoFieldSpecified
            End Get
            Set
                Me.k200SituacaoFieldSpecified = value
                Me.RaisePropertyChanged("k200SituacaoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)> _
        Public Property k200TipoEmpresa() As SByte
            Get
                Return Me.k200TipoEmpresaField
            End Get
            Set
                Me.k200TipoEmpresaField = value
                Me.RaisePropertyChanged("k200TipoEmpresa")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200TipoEmpresaSpecified() As Boolean
            Get
                Return Me.k200TipoEmpresaFieldSpecified
            End Get
            Set
                Me.k200TipoEmpresaFieldSpecified = value
                Me.RaisePropertyChanged("k200TipoEmpresaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Short value at Order 21, followed by the nested municipioED at Order 22.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)> _
        Public Property k200TpCreden() As Short
            Get
                Return Me.k200TpCredenField
            End Get
            Set
                Me.k200TpCredenField = value
                Me.RaisePropertyChanged("k200TpCreden")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property k200TpCredenSpecified() As Boolean
            Get
                Return Me.k200TpCredenFieldSpecified
            End Get
            Set
                Me.k200TpCredenFieldSpecified = value
                Me.RaisePropertyChanged("k200TpCredenSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)> _
        Public Property municipioED() As municipioED
            Get
                Return Me.municipioEDField
            End Get
            Set
                Me.municipioEDField = value
                Me.RaisePropertyChanged("municipioED")
            End Set
        End Property

        ''' <summary>
        ''' Optional Integer at Order 23, placed between municipioED and the array members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)> _
        Public Property nroIntRegiao() As Integer
            Get
                Return Me.nroIntRegiaoField
            End Get
            Set
                Me.nroIntRegiaoField = value
                Me.RaisePropertyChanged("nroIntRegiao")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
        ''' Flat repeated elements named profissionaisDesvinculados, written at Order 24 ahead of
        ''' profissionaisVinculados at Order 25. Nothing items are written as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("profissionaisDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=24)> _
        Public Property profissionaisDesvinculados() As profissionalED()
            Get
                Return Me.profissionaisDesvinculadosField
            End Get
            Set
                Me.profissionaisDesvinculadosField = value
                Me.RaisePropertyChanged("profissionaisDesvinculados")
            End Set
        End Property

        ''' <summary>
        ''' Replacing this array raises one notification for the whole collection, whatever number
        ''' of items changed.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("profissionaisVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=25)> _
        Public Property profissionaisVinculados() As profissionalED()
            Get
                Return Me.profissionaisVinculadosField
            End Get
            Set
                Me.profissionaisVinculadosField = value
                Me.RaisePropertyChanged("profissionaisVinculados")
            End Set
        End Property

        ''' <summary>
        ''' Each telefoneED item becomes a telefoneED sibling element at Order 26. A Nothing array
        ''' writes no elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("telefoneED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=26)> _
        Public Property telefoneED() As telefoneED()
            Get
                Return Me.telefoneEDField
            End Get
            Set
                Me.telefoneEDField = value
                Me.RaisePropertyChanged("telefoneED")
            End Set
        End Property

        ''' <summary>
        ''' veiculoED array written as repeated veiculosDesvinculados elements. Nil entries are kept
        ''' because IsNullable is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("veiculosDesvinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=27)> _
        Public Property veiculosDesvinculados() As veiculoED()
            Get
                Return Me.veiculosDesvinculadosField
            End Get
            Set
                Me.veiculosDesvinculadosField = value
                Me.RaisePropertyChanged("veiculosDesvinculados")
            End Set
        End Property

        ''' <summary>
        ''' Last serialized member, at Order 28. Any member added after it needs a higher Order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("veiculosVinculados", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=28)> _
        Public Property veiculosVinculados() As veiculoED()
            Get
                Return Me.veiculosVinculadosField
            End Get
            Set
                Me.veiculosVinculadosField = value
                Me.RaisePropertyChanged("veiculosVinculados")
            End Set
        End Property

        ''' <summary>
        ''' This event is separate from the one in profissionalED. A listener on a credenciadoED is
        ''' not notified when a profissionalED inside one of its arrays changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The local copy guards against a handler being removed between the test and the
            ' invocation.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Nothing is raised when no handler is attached, so setters cost only the assignment
            ' and this check.
            If (Not (propertyChanged) Is Nothing) Then
                ' A new PropertyChangedEventArgs is created for each call, carrying the name
                ' passed in by the setter.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

End Namespace
