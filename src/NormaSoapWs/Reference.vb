' Defines the XML data types and SOAP message bodies that System.ServiceModel exchanges with a
' service, all built around the normaED record. The normaED class extends the MustInherit appED,
' which holds the ctr fields, a delete flag and a nested propLista; propLista in turn holds an
' array of ordem items. Every property setter on these four types raises PropertyChanged, and each
' value-typed member is written only when its companion Specified flag is True. Each call pairs a
' request wrapper (conta, consulta, lista, excluiLista, inclui, exclui, altera, consultaSimples)
' with its Response wrapper. The request object becomes the body element named after the wrapper,
' and the reply body is read into the matching response object.
Imports System.ComponentModel
Imports System.Xml.Serialization
Imports System.ServiceModel


Namespace NormaSoapWs
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public Class normaED
        Inherits appED
        
        ''' <summary>
        ''' Holds the value written to the nroIntNorma element. As an Integer it defaults to 0, so
        ''' without the companion flag below a real 0 cannot be told apart from a value that was
        ''' never set.
        ''' </summary>
        Private nroIntNormaField As Integer
        
        ''' <summary>
        ''' When False, XmlSerializer leaves the nroIntNorma element out. When a reply contains the
        ''' element, the serializer sets this to True, so reading it after a call shows whether the
        ''' service sent a value.
        ''' </summary>
        Private nroIntNormaFieldSpecified As Boolean
        
        Private seqRegAtuField As Integer
        
        Private seqRegAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' The shown code sets no range here beyond Short's -32768 to 32767. A received number
        ''' outside that range makes deserialization fail instead of wrapping around.
        ''' </summary>
        Private tpFaltaField As Short
        
        Private tpFaltaFieldSpecified As Boolean
        
        Private tpNormaField As Short
        
        Private tpNormaFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Strings need no Specified flag: XmlSerializer omits the element while the field is
        ''' Nothing and writes it for any other string.
        ''' </summary>
        Private txtLeiField As String
        
        Private txtNormaField As String
        
        ''' <summary>
        ''' Orders 0 to 6 fix the element sequence inside normaED. Once one serialized member of a
        ''' type has an Order, XmlSerializer requires all of them to have one, so a new member needs
        ''' the next number. Unqualified writes the element without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nroIntNorma() As Integer
            Get
                Return Me.nroIntNormaField
            End Get
            Set
                ' Setting the value does not touch nroIntNormaSpecified. For example, assigning 5
                ' here while the flag stays False still sends no nroIntNorma element, so callers
                ' must set both.
                Me.nroIntNormaField = value
                ' Raised on every assignment, even when the new value equals the old one, so
                ' listeners can be notified without any real change.
                Me.RaisePropertyChanged("nroIntNorma")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. XmlSerializer finds it through the name
        ''' pattern &lt;member&gt;Specified and uses it only to decide whether nroIntNorma is
        ''' written, or to record that it was read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNormaSpecified() As Boolean
            Get
                Return Me.nroIntNormaFieldSpecified
            End Get
            Set
                ' Changing the flag raises its own notification under the Specified name, separate
                ' from the one raised for the value.
                Me.nroIntNormaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNormaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same value-plus-flag rule: with seqRegAtuSpecified False, nothing is written
        ''' for seqRegAtu even if the field holds a nonzero number.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property seqRegAtu() As Integer
            Get
                Return Me.seqRegAtuField
            End Get
            Set
                Me.seqRegAtuField = value
                Me.RaisePropertyChanged("seqRegAtu")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property seqRegAtuSpecified() As Boolean
            Get
                Return Me.seqRegAtuFieldSpecified
            End Get
            Set
                Me.seqRegAtuFieldSpecified = value
                Me.RaisePropertyChanged("seqRegAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpFalta, tpNorma and tpSituacao each need their Specified flag set before they reach the
        ''' wire. Left unset, they read back as 0 from a reply that omits them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tpFalta() As Short
            Get
                Return Me.tpFaltaField
            End Get
            Set
                Me.tpFaltaField = value
                Me.RaisePropertyChanged("tpFalta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpFaltaSpecified() As Boolean
            Get
                Return Me.tpFaltaFieldSpecified
            End Get
            Set
                Me.tpFaltaFieldSpecified = value
                Me.RaisePropertyChanged("tpFaltaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 3 places tpNorma after tpFalta. Renumbering these values changes the element
        ''' sequence the service receives.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property tpNorma() As Short
            Get
                Return Me.tpNormaField
            End Get
            Set
                Me.tpNormaField = value
                Me.RaisePropertyChanged("tpNorma")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpNormaSpecified() As Boolean
            Get
                Return Me.tpNormaFieldSpecified
            End Get
            Set
                Me.tpNormaFieldSpecified = value
                Me.RaisePropertyChanged("tpNormaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSituacaoSpecified() As Boolean
            Get
                Return Me.tpSituacaoFieldSpecified
            End Get
            Set
                Me.tpSituacaoFieldSpecified = value
                Me.RaisePropertyChanged("tpSituacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' txtLei and txtNorma close the normaED sequence at Orders 5 and 6. In the full XML every
        ''' normaED element follows all appED elements, because XmlSerializer writes base-class
        ''' members before the ones declared on the derived class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property txtLei() As String
            Get
                Return Me.txtLeiField
            End Get
            Set
                Me.txtLeiField = value
                Me.RaisePropertyChanged("txtLei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property txtNorma() As String
            Get
                Return Me.txtNormaField
            End Get
            Set
                Me.txtNormaField = value
                Me.RaisePropertyChanged("txtNorma")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(normaED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public MustInherit Class appED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' XmlInclude on appED registers normaED, so a member typed as appED that holds a normaED
        ''' is written with an xsi:type naming normaED. Any further subclass would need its own
        ''' XmlInclude.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' A Date defaults to Date.MinValue. Pairing it with ctrDthIncFieldSpecified keeps that
        ''' default from being sent as if it were a real timestamp.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The ctr string fields (ctrNroIpAtu, ctrNroIpInc, ctrOrgAtu, ctrOrgInc) are left out of
        ''' the XML while Nothing, the same as normaED's strings.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc are Longs and use the same Specified scheme as the two Date
        ''' fields.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' delete has no Specified flag, so it is always written. A new object therefore sends
        ''' False unless the caller sets it.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' While this reference is Nothing, the propLista element is left out of the message.
        ''' Assigning an object nests that object's inicio, ordem and tamanho elements inside it.
        ''' </summary>
        Private propListaField As propLista
        
        ''' <summary>
        ''' Orders 0 to 9 number appED's own elements. The numbering is checked per declaring class,
        ''' so normaED restarting at 0 does not clash with these.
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
        
        ''' <summary>
        ''' Unlike the value fields above, delete is serialized as written, with no flag to suppress
        ''' it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                Me.deleteField = value
                Me.RaisePropertyChanged("delete")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' normaED has no event of its own and inherits this one. Its setters reach this event
        ''' through the Protected RaisePropertyChanged below.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected because a VB event can only be raised from the class that declares it, so
        ''' derived types must go through this method to notify listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so setters work on objects
            ' nobody listens to. Attached handlers run synchronously before the setter returns.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public Class propLista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Like tamanho below, inicio has no Specified flag and is always written, so 0 goes out if
        ''' it is never set.
        ''' </summary>
        Private inicioField As Integer
        
        ''' <summary>
        ''' Array of ordem items. Both Nothing and an empty array result in no ordem elements being
        ''' written.
        ''' </summary>
        Private ordemField() As ordem
        
        Private tamanhoField As Integer
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each item as a sibling ordem element, with no wrapping
        ''' element. IsNullable makes a Nothing entry appear as an xsi:nil ordem element instead of
        ''' being dropped, so an array of 3 with a Nothing in the middle still yields 3 elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set
                ' Only replacing the whole array raises this notification. Changing an item inside
                ' the array raises only that item's own event.
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 places tamanho after all ordem elements, so it always follows them in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tamanho() As Integer
            Get
                Return Me.tamanhoField
            End Get
            Set
                Me.tamanhoField = value
                Me.RaisePropertyChanged("tamanho")
            End Set
        End Property
        
        ''' <summary>
        ''' propLista and ordem each declare their own event and raise helper because neither
        ''' derives from appED.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public Class ordem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ascField As Boolean
        
        Private propriedadeField As String
        
        ''' <summary>
        ''' asc is a plain Boolean that is always serialized, so False is sent when it is unset.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set
                Me.ascField = value
                Me.RaisePropertyChanged("asc")
            End Set
        End Property
        
        ''' <summary>
        ''' While Nothing, the propriedade element is omitted, leaving the ordem element holding
        ''' only asc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class conta
        
        ''' <summary>
        ''' The request's single body member. IsWrapped puts it inside a conta wrapper element, and
        ''' because it is a public field rather than a property, assigning it raises no
        ''' PropertyChanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public normaED As normaED
        
        ''' <summary>
        ''' The parameterless constructor lets the message layer create the object before filling
        ''' its member from a message.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's object by reference, so changes to that normaED made before the call
        ''' is sent still show up in the message.
        ''' </summary>
        Public Sub New(ByVal normaED As normaED)
            MyBase.New
            Me.normaED = normaED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class contaResponse
        
        ''' <summary>
        ''' The brackets escape the VB keyword, so the element on the wire is named return. This
        ''' Long is the only value the conta reply carries.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consulta
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public normaED As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal normaED As normaED)
            MyBase.New
            Me.normaED = normaED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaResponse
        
        ''' <summary>
        ''' Holds the single normaED read from the consulta reply. If the reply has no return
        ''' element, this stays Nothing, so check it before reading members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return] As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As normaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class lista
        
        ''' <summary>
        ''' lista sends one normaED, the same shape as consulta, but its reply below carries an
        ''' array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public normaED As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal normaED As normaED)
            MyBase.New
            Me.normaED = normaED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaResponse
        
        ''' <summary>
        ''' The explicit name makes each array item a repeated return element placed directly inside
        ''' listaResponse, in the order received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return]() As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As normaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class excluiLista
        
        ''' <summary>
        ''' excluiLista is the only request here that carries several records. Each record goes out
        ''' as a repeated lista element, one per normaED, in array order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public lista() As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal lista() As normaED)
            MyBase.New
            Me.lista = lista
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class excluiListaResponse
        
        ''' <summary>
        ''' Empty reply body: the excluiListaResponse wrapper has no members, so nothing is read
        ''' back from it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class inclui
        
        ''' <summary>
        ''' inclui sends one normaED and, unlike exclui and altera, gets a normaED back in
        ''' incluiResponse.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public normaED As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal normaED As normaED)
            MyBase.New
            Me.normaED = normaED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class incluiResponse
        
        ''' <summary>
        ''' The normaED returned by inclui is a separate object built from the reply, not the
        ''' instance that was sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return] As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As normaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class exclui
        
        ''' <summary>
        ''' exclui sends one record, and its reply wrapper below has no members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public normaED As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal normaED As normaED)
            MyBase.New
            Me.normaED = normaED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class excluiResponse
        
        ''' <summary>
        ''' No members, so a completed call yields only an empty excluiResponse object.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class altera
        
        ''' <summary>
        ''' altera writes the whole record. Only value fields whose Specified flag is True, plus
        ''' strings that are not Nothing, reach the service.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public normaED As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal normaED As normaED)
            MyBase.New
            Me.normaED = normaED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class alteraResponse
        
        ''' <summary>
        ''' An empty body, like excluiResponse, so no updated record comes back from altera.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaSimples
        
        ''' <summary>
        ''' consultaSimples has the same request shape as consulta. The two differ only in their
        ''' wrapper names, so the message element names alone decide which call is made.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public normaED As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal normaED As normaED)
            MyBase.New
            Me.normaED = normaED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class consultaSimplesResponse
        
        ''' <summary>
        ''' Holds the normaED read from consultaSimplesResponse. Its nested propLista and any value
        ''' flags reflect only what the reply actually included.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return] As normaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As normaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
End Namespace
