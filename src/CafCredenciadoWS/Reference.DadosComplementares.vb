Option Strict Off
Option Explicit On

Namespace CafCredenciadoWS
    
    ''' <summary>
    ''' Activity of a professional type; k208Nome is the name the professionals list shows as the
    ''' function.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Public Class atividadeProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store of k208Nome; it starts as Nothing, and XmlSerializer leaves the element
        ''' out while it is Nothing.
        ''' </summary>
        Private k208NomeField As String
        
        ''' <summary>
        ''' Unqualified writes the element without the namespace of the type, and Order fixes its
        ''' place among the class's elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property k208Nome() As String
            Get
                Return Me.k208NomeField
            End Get
            Set
                Me.k208NomeField = value
                ' The event is raised on every assignment, even of an equal value, and also while
                ' XmlSerializer fills the object on reading a reply.
                Me.RaisePropertyChanged("k208Nome")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' With no handler attached, RaiseEvent does nothing, so an object nobody watches can
            ' be set freely.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Person data of a professional. k251SamdValid is the driving licence validity as YYYYMMDD,
    ''' written only while k251SamdValidSpecified is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Public Class individuoED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer, so it holds 0 until a value is read or set; 0 alone does not tell an absent
        ''' validity from a set one.
        ''' </summary>
        Private k251SamdValidField As Integer
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with k251SamdValid by the name ending in Specified and
        ''' sets it True when the element is present on reading, so False after a reply means the
        ''' validity was absent and k251SamdValid is 0.
        ''' </summary>
        Private k251SamdValidFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property k251SamdValid() As Integer
            Get
                Return Me.k251SamdValidField
            End Get
            Set
                ' Setting the value does not touch k251SamdValidSpecified; a caller that wants the
                ' validity sent must set both.
                Me.k251SamdValidField = value
                Me.RaisePropertyChanged("k251SamdValid")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself off the wire; renaming either property breaks the
        ''' pairing, and the value would then always be written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k251SamdValidSpecified() As Boolean
            Get
                Return Me.k251SamdValidFieldSpecified
            End Get
            Set
                Me.k251SamdValidFieldSpecified = value
                Me.RaisePropertyChanged("k251SamdValidSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Municipality of an address; nome is the city shown with the registration data.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Public Class municipioED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing store of nome; while it is Nothing the element is left out of the XML and a
        ''' reply without it leaves this Nothing.
        ''' </summary>
        Private nomeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Type of a professional: its activity and k206SamdVenGad, the GAD expiry as YYYYMMDD.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8009"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://cafcredenciado.caf.teltalix.com/")>  _
    Public Class tipoProfissionalED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Nested activity record; while it is Nothing no atividadeProfissionalED element is
        ''' written, and a reply without one leaves it Nothing, so readers of k208Nome must test it
        ''' first.
        ''' </summary>
        Private atividadeProfissionalEDField As atividadeProfissionalED
        
        Private k206SamdVenGadField As Integer
        
        Private k206SamdVenGadFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property atividadeProfissionalED() As atividadeProfissionalED
            Get
                Return Me.atividadeProfissionalEDField
            End Get
            Set
                Me.atividadeProfissionalEDField = value
                Me.RaisePropertyChanged("atividadeProfissionalED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 puts this element after atividadeProfissionalED. XmlSerializer rejects a class
        ''' where some elements carry Order and others do not, so any element added here needs an
        ''' Order too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property k206SamdVenGad() As Integer
            Get
                Return Me.k206SamdVenGadField
            End Get
            Set
                ' As with k251SamdValid, k206SamdVenGadSpecified must also be set True for this
                ' value to be serialized.
                Me.k206SamdVenGadField = value
                Me.RaisePropertyChanged("k206SamdVenGad")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property k206SamdVenGadSpecified() As Boolean
            Get
                Return Me.k206SamdVenGadFieldSpecified
            End Get
            Set
                Me.k206SamdVenGadFieldSpecified = value
                Me.RaisePropertyChanged("k206SamdVenGadSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
End Namespace
