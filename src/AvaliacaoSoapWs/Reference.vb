Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace AvaliacaoSoapWs
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public Class kgid205DED
        Inherits appKgidED
        
        ''' <summary>
        ''' Identification record whose XML follows its base appKgidED. XmlSerializer writes the
        ''' inherited delete and propLista elements first, then these in Order 0 to 6. Each
        ''' value-type field here has a Specified flag; the strings do not.
        ''' </summary>
        Private codIndivField As Long
        
        ''' <summary>
        ''' While this is False, codIndiv is left out of the message even if it holds a nonzero
        ''' value. Assigning codIndiv does not set this flag, so callers must set both. On reading,
        ''' the serializer sets the flag True only when the element was present, which is how a sent
        ''' 0 is told apart from an absent value.
        ''' </summary>
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs codOperSca, which is written right after codIndiv. Its default of 0 goes out only
        ''' once codOperScaSpecified has been set True.
        ''' </summary>
        Private codOperScaField As Long
        
        ''' <summary>
        ''' Flag for codOperSca, independent of the codIndiv flag, so each numeric element of one
        ''' record can be sent or left out on its own.
        ''' </summary>
        Private codOperScaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs codOperSoe, the third element of this class. A reader should trust its value only
        ''' when codOperSoeSpecified is True.
        ''' </summary>
        Private codOperSoeField As Long
        
        ''' <summary>
        ''' Flag for codOperSoe. After a reply is read, False means the element was absent and
        ''' codOperSoe still holds its default of 0.
        ''' </summary>
        Private codOperSoeFieldSpecified As Boolean
        
        ''' <summary>
        ''' A string left as Nothing is omitted from the message rather than sent empty, so strings
        ''' need no Specified flag.
        ''' </summary>
        Private docIdentField As String
        
        ''' <summary>
        ''' Backs nome, written between docIdent and nroCpf. An empty string, unlike Nothing, still
        ''' produces an empty nome element.
        ''' </summary>
        Private nomeField As String
        
        ''' <summary>
        ''' Backs nroCpf. As a Long it keeps no leading zeros: a value typed as 0123 is held as 123
        ''' and sent as &lt;nroCpf&gt;123&lt;/nroCpf&gt;.
        ''' </summary>
        Private nroCpfField As Long
        
        ''' <summary>
        ''' Flag for nroCpf. It must be True for the number to be sent, even when the number is
        ''' nonzero.
        ''' </summary>
        Private nroCpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs ufDocIdent, the last element of this class, so its element closes the record's
        ''' XML.
        ''' </summary>
        Private ufDocIdentField As String
        
        ''' <summary>
        ''' Order values must stay unique within the class and match the service's element sequence.
        ''' Renumbering changes the XML that is sent and can stop replies from being read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Long
            Get
                ' The getter returns the stored value whether or not codIndivSpecified is True.
                ' Code reading a reply should check the flag before treating a 0 as sent.
                Return Me.codIndivField
            End Get
            Set
                ' The value is stored before the event is raised, so a listener that reads
                ' codIndiv inside its handler already sees the new value.
                Me.codIndivField = value
                ' The string must match the property name exactly. The compiler does not check it,
                ' and a misspelling silently stops bound listeners from hearing this change.
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer still pairs it with codIndiv by
        ''' the name codIndiv plus "Specified", so renaming either property breaks the pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                ' Boolean fields start False, so a freshly created record sends none of its
                ' numeric elements until their flags are set.
                Return Me.codIndivFieldSpecified
            End Get
            Set
                ' Setting the flag leaves codIndiv untouched. Setting it True on a fresh instance
                ' therefore sends <codIndiv>0</codIndiv>.
                Me.codIndivFieldSpecified = value
                ' The flag raises its own notification under the Specified name, separate from the
                ' one for codIndiv.
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places codOperSca after codIndiv and before codOperSoe in the written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codOperSca() As Long
            Get
                Return Me.codOperScaField
            End Get
            Set
                Me.codOperScaField = value
                Me.RaisePropertyChanged("codOperSca")
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with codOperSca. XmlIgnore stops this Boolean from appearing as a
        ''' codOperScaSpecified element of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperScaSpecified() As Boolean
            Get
                Return Me.codOperScaFieldSpecified
            End Get
            Set
                Me.codOperScaFieldSpecified = value
                Me.RaisePropertyChanged("codOperScaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 2 puts codOperSoe third among this class's elements. The inherited delete and
        ''' propLista are still written before it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codOperSoe() As Long
            Get
                Return Me.codOperSoeField
            End Get
            Set
                Me.codOperSoeField = value
                Me.RaisePropertyChanged("codOperSoe")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperSoeSpecified() As Boolean
            Get
                Return Me.codOperSoeFieldSpecified
            End Get
            Set
                Me.codOperSoeFieldSpecified = value
                Me.RaisePropertyChanged("codOperSoeSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Form Unqualified writes the element as a plain &lt;docIdent&gt; in no namespace, even
        ''' though the type itself is declared in the service namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property docIdent() As String
            Get
                Return Me.docIdentField
            End Get
            Set
                Me.docIdentField = value
                Me.RaisePropertyChanged("docIdent")
            End Set
        End Property
        
        ''' <summary>
        ''' Whatever text is assigned is sent. Characters such as &amp; and &lt; are escaped by the
        ''' serializer on write and restored on read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        ''' <summary>
        ''' The element text is the decimal form of the Long, with no padding or separators added.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property nroCpf() As Long
            Get
                Return Me.nroCpfField
            End Get
            Set
                Me.nroCpfField = value
                Me.RaisePropertyChanged("nroCpf")
            End Set
        End Property
        
        ''' <summary>
        ''' Like every flag here, it raises its own change event, so listeners can follow whether
        ''' nroCpf will be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCpfSpecified() As Boolean
            Get
                Return Me.nroCpfFieldSpecified
            End Get
            Set
                Me.nroCpfFieldSpecified = value
                Me.RaisePropertyChanged("nroCpfSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' ufDocIdent has no flag. To leave it out, assign Nothing rather than an empty string.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property ufDocIdent() As String
            Get
                Return Me.ufDocIdentField
            End Get
            Set
                Me.ufDocIdentField = value
                Me.RaisePropertyChanged("ufDocIdent")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Carried in avaliacaoED.provaKgid168ED. It declares no elements of its own, so only the
    ''' appKgidED elements are written and read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public Class kgid168DED
        Inherits appKgidED
    End Class
    
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(kgid205DED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(kgid161DED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(kgid251DED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(kgid168DED)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public MustInherit Class appKgidED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base for identification records. Because it is MustInherit, every instance is one of the
        ''' four types listed in XmlInclude. Those attributes let the serializer write and read them
        ''' wherever this base type is declared, tagging each with xsi:type. A new subtype must be
        ''' listed there as well.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' Paging and sort settings carried with the record. A Nothing value leaves the element
        ''' out.
        ''' </summary>
        Private propListaField As propLista
        
        ''' <summary>
        ''' Order 0 within the base places delete first in every subclass's XML, ahead of a
        ''' subclass's own Order 0 element such as codIndiv.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                Me.deleteField = value
                ' The event is raised on every assignment, even when the value does not change, so
                ' listeners must tolerate repeated notifications.
                Me.RaisePropertyChanged("delete")
            End Set
        End Property
        
        ''' <summary>
        ''' At Order 1, propLista is written after delete and before every element the subclass
        ''' declares.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                ' The object is stored by reference, not copied. Later edits to it change what
                ' this record sends, but they raise propLista's own event, not this one.
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raiser. Subclasses such as kgid205DED reach the
        ''' event only through the Protected RaisePropertyChanged.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' The name arrives as a plain string. Passing Nothing or an empty string is taken by
        ''' standard binding listeners to mean that all properties changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the handler into a local first means a listener removed on another thread
            ' between the check and the call cannot make the call run on Nothing.
            ' PropertyChangedEvent is the hidden field VB creates for the event.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Is binds tighter than Not, so the test reads as Not (propertyChanged Is Nothing),
            ' and the call happens only when at least one handler is attached.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the thread that set the property. A setter called
                ' from a worker thread notifies bound controls on that same thread.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public Class propLista
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Page settings. inicio and tamanho are Integer with no Specified flag, so both are always
        ''' sent, 0 included.
        ''' </summary>
        Private inicioField As Integer
        
        ''' <summary>
        ''' Backs ordem. Only assigning a whole new array raises an event; replacing an item inside
        ''' the existing array raises nothing.
        ''' </summary>
        Private ordemField() As ordem
        
        ''' <summary>
        ''' Backs tamanho, the last element. The value is sent as given, with no check against
        ''' inicio or against the number of ordem items.
        ''' </summary>
        Private tamanhoField As Integer
        
        ''' <summary>
        ''' Order 0 puts inicio before every ordem element. For example, inicio 20 with two sort
        ''' keys and tamanho 10 writes inicio, ordem, ordem, tamanho, in that order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set
                ' Any Integer is accepted here, negatives included, because the setter does no
                ' range checking.
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        ''' <summary>
        ''' Each entry is written as its own repeated "ordem" element with no wrapper element, and
        ''' array order is kept in the XML. A Nothing entry is sent as an empty element marked
        ''' xsi:nil. A Nothing array sends no ordem elements at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                ' Returns the stored array itself. Callers that change its items alter what is
                ' sent, without any notification.
                Return Me.ordemField
            End Get
            Set
                ' An empty array also writes no ordem elements, so on the wire an empty array
                ' cannot be told apart from Nothing.
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        ''' <summary>
        ''' A propLista created without setting tamanho sends the Integer default of 0.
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
        ''' This event belongs to propLista alone. A listener on the record that holds it does not
        ''' hear changes made inside the propLista.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class keeps its own copy of this raiser, because a class can raise only an event
        ''' that it declares itself.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is read once, so the null test and the call below both use the same
            ' delegate.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no listeners attached, the method does nothing and allocates no
            ' PropertyChangedEventArgs.
            If (Not (propertyChanged) Is Nothing) Then
                ' The sender is Me, so one handler attached to several propLista objects can tell
                ' which one changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public Class ordem
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' One sort key. asc has no Specified flag, so it is written even when False. propriedade
        ''' is omitted when Nothing.
        ''' </summary>
        Private ascField As Boolean
        
        ''' <summary>
        ''' Backs propriedade. The text is sent as given; nothing here checks what it names.
        ''' </summary>
        Private propriedadeField As String
        
        ''' <summary>
        ''' For asc True and propriedade "x", the item is written as
        ''' &lt;asc&gt;true&lt;/asc&gt;&lt;propriedade&gt;x&lt;/propriedade&gt;, with the Boolean in
        ''' lowercase XML form.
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
        ''' Order 1 makes propriedade the closing element of each ordem item.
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
        
        ''' <summary>
        ''' Each ordem object has its own event, so the propLista holding it gets no notice when asc
        ''' or propriedade changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same local-copy step as in the other classes, so a handler removed concurrently
            ' cannot make the call below run on Nothing.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.Xml.Serialization.XmlIncludeAttribute(GetType(acidenteED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(historicoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(observacaoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(avaliacaoFaltaED)),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public MustInherit Class appIncED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Base for records that carry the ctr fields and delete. It is MustInherit, so instances
        ''' are one of the four XmlInclude types. Its elements, Order 0 to 4, come before the
        ''' subclass's elements in the XML.
        ''' </summary>
        Private ctrDthIncField As Date
        
        ''' <summary>
        ''' Flag for ctrDthInc. The date is dropped from the message unless this is set True as
        ''' well.
        ''' </summary>
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs ctrNroIpInc, sent as plain text at Order 1. No format is checked here.
        ''' </summary>
        Private ctrNroIpIncField As String
        
        ''' <summary>
        ''' Backs ctrOrgInc at Order 2. Nothing leaves the element out, while an empty string sends
        ''' it empty.
        ''' </summary>
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Backs ctrUsuInc, a Long at Order 3, which is sent only when ctrUsuIncSpecified is True.
        ''' </summary>
        Private ctrUsuIncField As Long
        
        ''' <summary>
        ''' Flag for ctrUsuInc. On read it separates a sent 0 from an absent element.
        ''' </summary>
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs this class's delete, which shares only its name with the field in appKgidED.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' This value is left out unless ctrDthIncSpecified is True, so an unset default Date is
        ''' not sent while the flag stays False. The serializer writes it as xs:dateTime, and the
        ''' value's Kind decides the suffix: Local adds an offset, Utc adds Z, and Unspecified adds
        ''' neither.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthInc() As Date
            Get
                ' A fresh instance returns DateTime.MinValue, the default of Date, whether or not
                ' the flag has been set.
                Return Me.ctrDthIncField
            End Get
            Set
                ' The assigned value keeps its Kind, and that Kind later decides how the timestamp
                ' is written.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this True without assigning ctrDthInc sends DateTime.MinValue as the timestamp.
        ''' </summary>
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
        
        ''' <summary>
        ''' Order 1 places ctrNroIpInc between ctrDthInc and ctrOrgInc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        ''' ctrUsuInc is a Long, so the full 64-bit range can be carried.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for ctrUsuInc, excluded from the XML itself. It raises its own change event when
        ''' set.
        ''' </summary>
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
        ''' This delete is declared separately from appKgidED.delete. It is a plain Boolean and is
        ''' always sent, False included.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                Me.deleteField = value
                Me.RaisePropertyChanged("delete")
            End Set
        End Property
        
        ''' <summary>
        ''' Subclasses such as observacaoED declare no event of their own and raise through this
        ''' one. A single listener therefore hears both the inherited ctr changes and the subclass's
        ''' own changes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Setters in observacaoED also call this method, which is why their notifications arrive
        ''' on the appIncED event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Not applies to the whole Is test, so handlers run only when at least one is
            ' attached.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public Class observacaoED
        Inherits appIncED
        
        ''' <summary>
        ''' Observation record. It inherits the five elements of appIncED, then adds these sixteen
        ''' in Order 0 to 15.
        ''' </summary>
        Private avaliacaoEDField As avaliacaoED
        
        ''' <summary>
        ''' Backs codCliente, a string sent as given at Order 1.
        ''' </summary>
        Private codClienteField As String
        
        ''' <summary>
        ''' Backs ctrUsuPpeAtu, a Long that is written after the inherited delete and after
        ''' avaliacaoED, once its flag is set.
        ''' </summary>
        Private ctrUsuPpeAtuField As Long
        
        ''' <summary>
        ''' Flag for ctrUsuPpeAtu. While it is False, the Long's value is ignored on write.
        ''' </summary>
        Private ctrUsuPpeAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs dtCorteRota. It is a full Date, so a time part is written along with the day.
        ''' </summary>
        Private dtCorteRotaField As Date
        
        ''' <summary>
        ''' Flag for dtCorteRota. False keeps the default DateTime.MinValue out of the message.
        ''' </summary>
        Private dtCorteRotaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs dthObs, a Date at Order 4 that needs dthObsSpecified to be sent.
        ''' </summary>
        Private dthObsField As Date
        
        ''' <summary>
        ''' Flag for dthObs. After a read, it shows whether the reply carried an observation
        ''' timestamp.
        ''' </summary>
        Private dthObsFieldSpecified As Boolean
        
        Private dthObsFiltroField As String
        
        ''' <summary>
        ''' Backs imagemObs, a string sent unchanged. No encoding is applied here.
        ''' </summary>
        Private imagemObsField As String
        
        ''' <summary>
        ''' Backs listaObservacaoED. Assigning an array that contains this same instance builds the
        ''' cycle the serializer rejects.
        ''' </summary>
        Private listaObservacaoEDField() As observacaoED
        
        ''' <summary>
        ''' Backs nroIntEquipto, which uses the nroIntEquiptoSpecified flag like the other numbers.
        ''' </summary>
        Private nroIntEquiptoField As Integer
        
        Private nroIntEquiptoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs nroIntInscricao, a Long at Order 9.
        ''' </summary>
        Private nroIntInscricaoField As Long
        
        Private nroIntInscricaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs nroIntObservacao, an Integer, so values above 2147483647 cannot be stored here.
        ''' </summary>
        Private nroIntObservacaoField As Integer
        
        Private nroIntObservacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs nroIntTurma, a Long at Order 11.
        ''' </summary>
        Private nroIntTurmaField As Long
        
        Private nroIntTurmaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs nroSeqPpeFalta, an Integer at Order 12, sent only once its flag is set.
        ''' </summary>
        Private nroSeqPpeFaltaField As Integer
        
        Private nroSeqPpeFaltaFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs nroSeqPpeObs, an Integer at Order 13, sent only once its flag is set.
        ''' </summary>
        Private nroSeqPpeObsField As Integer
        
        Private nroSeqPpeObsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs tpEventoObs, an Integer sent as its decimal value. No set of allowed values is
        ''' enforced here.
        ''' </summary>
        Private tpEventoObsField As Integer
        
        Private tpEventoObsFieldSpecified As Boolean
        
        ''' <summary>
        ''' Backs txtDescrObs, the last element, Order 15, of every observacaoED.
        ''' </summary>
        Private txtDescrObsField As String
        
        ''' <summary>
        ''' Nested evaluation record. A Nothing value leaves the element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property avaliacaoED() As avaliacaoED
            Get
                Return Me.avaliacaoEDField
            End Get
            Set
                ' The nested object is stored by reference, so changes made to it later are
                ' included in the next send.
                Me.avaliacaoEDField = value
                Me.RaisePropertyChanged("avaliacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 1 places codCliente directly after avaliacaoED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codCliente() As String
            Get
                Return Me.codClienteField
            End Get
            Set
                Me.codClienteField = value
                Me.RaisePropertyChanged("codCliente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property ctrUsuPpeAtu() As Long
            Get
                Return Me.ctrUsuPpeAtuField
            End Get
            Set
                Me.ctrUsuPpeAtuField = value
                Me.RaisePropertyChanged("ctrUsuPpeAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' Flag for ctrUsuPpeAtu, kept out of the XML and found by the serializer through its name.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuPpeAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuPpeAtuFieldSpecified
            End Get
            Set
                Me.ctrUsuPpeAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuPpeAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dtCorteRota is Order 3, after ctrUsuPpeAtu and before dthObs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property dtCorteRota() As Date
            Get
                Return Me.dtCorteRotaField
            End Get
            Set
                Me.dtCorteRotaField = value
                Me.RaisePropertyChanged("dtCorteRota")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtCorteRotaSpecified() As Boolean
            Get
                Return Me.dtCorteRotaFieldSpecified
            End Get
            Set
                Me.dtCorteRotaFieldSpecified = value
                Me.RaisePropertyChanged("dtCorteRotaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthObs is an xs:dateTime element whose suffix depends on the value's Kind, in the same
        ''' way as ctrDthInc.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthObs() As Date
            Get
                Return Me.dthObsField
            End Get
            Set
                Me.dthObsField = value
                Me.RaisePropertyChanged("dthObs")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthObsSpecified() As Boolean
            Get
                Return Me.dthObsFieldSpecified
            End Get
            Set
                Me.dthObsFieldSpecified = value
                Me.RaisePropertyChanged("dthObsSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Unlike dthObs, this is a String. Its text goes out exactly as given, with no date
        ''' formatting applied.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dthObsFiltro() As String
            Get
                Return Me.dthObsFiltroField
            End Get
            Set
                Me.dthObsFiltroField = value
                Me.RaisePropertyChanged("dthObsFiltro")
            End Set
        End Property
        
        ''' <summary>
        ''' imagemObs is Order 6 and sits just before the repeated listaObservacaoED elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property imagemObs() As String
            Get
                Return Me.imagemObsField
            End Get
            Set
                Me.imagemObsField = value
                Me.RaisePropertyChanged("imagemObs")
            End Set
        End Property
        
        ''' <summary>
        ''' Nested observations of the same type. Each item is written as a repeated
        ''' listaObservacaoED element, and a Nothing item is sent as xsi:nil. Items can hold their
        ''' own lists, so the structure must not contain a cycle; the serializer stops with an error
        ''' when it meets one.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaObservacaoED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=7)>  _
        Public Property listaObservacaoED() As observacaoED()
            Get
                Return Me.listaObservacaoEDField
            End Get
            Set
                ' Only assigning a whole array raises this event. Changing an item inside the
                ' array raises none.
                Me.listaObservacaoEDField = value
                Me.RaisePropertyChanged("listaObservacaoED")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntEquipto is Integer while nroIntInscricao and nroIntTurma are Long. Values outside
        ''' the Integer range cannot be held here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property nroIntEquipto() As Integer
            Get
                Return Me.nroIntEquiptoField
            End Get
            Set
                Me.nroIntEquiptoField = value
                Me.RaisePropertyChanged("nroIntEquipto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntEquiptoSpecified() As Boolean
            Get
                Return Me.nroIntEquiptoFieldSpecified
            End Get
            Set
                Me.nroIntEquiptoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntEquiptoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 9 places nroIntInscricao between nroIntEquipto and nroIntObservacao.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nroIntInscricao() As Long
            Get
                Return Me.nroIntInscricaoField
            End Get
            Set
                Me.nroIntInscricaoField = value
                Me.RaisePropertyChanged("nroIntInscricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntInscricaoSpecified() As Boolean
            Get
                Return Me.nroIntInscricaoFieldSpecified
            End Get
            Set
                Me.nroIntInscricaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntInscricaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' nroIntObservacao needs nroIntObservacaoSpecified set before it is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntObservacao() As Integer
            Get
                Return Me.nroIntObservacaoField
            End Get
            Set
                Me.nroIntObservacaoField = value
                Me.RaisePropertyChanged("nroIntObservacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntObservacaoSpecified() As Boolean
            Get
                Return Me.nroIntObservacaoFieldSpecified
            End Get
            Set
                Me.nroIntObservacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntObservacaoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 11. nroIntTurma, like nroIntInscricao, is a Long.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntTurma() As Long
            Get
                Return Me.nroIntTurmaField
            End Get
            Set
                Me.nroIntTurmaField = value
                Me.RaisePropertyChanged("nroIntTurma")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntTurmaSpecified() As Boolean
            Get
                Return Me.nroIntTurmaFieldSpecified
            End Get
            Set
                Me.nroIntTurmaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntTurmaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 12. A 0 is sent here only when nroSeqPpeFaltaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroSeqPpeFalta() As Integer
            Get
                Return Me.nroSeqPpeFaltaField
            End Get
            Set
                Me.nroSeqPpeFaltaField = value
                Me.RaisePropertyChanged("nroSeqPpeFalta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSeqPpeFaltaSpecified() As Boolean
            Get
                Return Me.nroSeqPpeFaltaFieldSpecified
            End Get
            Set
                Me.nroSeqPpeFaltaFieldSpecified = value
                Me.RaisePropertyChanged("nroSeqPpeFaltaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 13 places nroSeqPpeObs after nroSeqPpeFalta.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property nroSeqPpeObs() As Integer
            Get
                Return Me.nroSeqPpeObsField
            End Get
            Set
                Me.nroSeqPpeObsField = value
                Me.RaisePropertyChanged("nroSeqPpeObs")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSeqPpeObsSpecified() As Boolean
            Get
                Return Me.nroSeqPpeObsFieldSpecified
            End Get
            Set
                Me.nroSeqPpeObsFieldSpecified = value
                Me.RaisePropertyChanged("nroSeqPpeObsSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Order 14 places tpEventoObs just before txtDescrObs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property tpEventoObs() As Integer
            Get
                Return Me.tpEventoObsField
            End Get
            Set
                Me.tpEventoObsField = value
                Me.RaisePropertyChanged("tpEventoObs")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEventoObsSpecified() As Boolean
            Get
                Return Me.tpEventoObsFieldSpecified
            End Get
            Set
                Me.tpEventoObsFieldSpecified = value
                Me.RaisePropertyChanged("tpEventoObsSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' txtDescrObs has no flag. Nothing omits it, while an empty string sends it empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property txtDescrObs() As String
            Get
                Return Me.txtDescrObsField
            End Get
            Set
                Me.txtDescrObsField = value
                Me.RaisePropertyChanged("txtDescrObs")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="trataProcessamentoOcorrencia", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class trataProcessamentoOcorrencia
        
        ''' <summary>
        ''' The first body member inside the trataProcessamentoOcorrencia wrapper element. Order 0
        ''' puts it before lista.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public avaliacaoED As avaliacaoED
        
        ''' <summary>
        ''' Each array item becomes a repeated "lista" element placed straight inside the wrapper
        ''' after avaliacaoED, with no enclosing list element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=1)>  _
        Public lista() As avaliacaoED
        
        ''' <summary>
        ''' Lets the framework create the message and then fill its fields. Both fields start as
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores both arguments as given, with no check for Nothing on either one.
        ''' </summary>
        Public Sub New(ByVal avaliacaoED As avaliacaoED, ByVal lista() As avaliacaoED)
            MyBase.New
            Me.avaliacaoED = avaliacaoED
            ' The caller's array reference is shared, so items changed before the call is sent are
            ' included.
            Me.lista = lista
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="trataProcessamentoOcorrenciaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class trataProcessamentoOcorrenciaResponse
        
        ''' <summary>
        ''' The reply declares no body members, so its wrapper carries no data to read back.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="quantidadeOcorrencias", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class quantidadeOcorrencias
        
        ''' <summary>
        ''' The single body member of the request, sent at Order 0 inside the quantidadeOcorrencias
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public avaliacaoED As avaliacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument as given. Nothing is not rejected here.
        ''' </summary>
        Public Sub New(ByVal avaliacaoED As avaliacaoED)
            MyBase.New
            Me.avaliacaoED = avaliacaoED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="quantidadeOcorrenciasResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class quantidadeOcorrenciasResponse
        
        ''' <summary>
        ''' A plain Long with no flag, so a 0 here cannot be told from the default by looking at
        ''' this field alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return] As Long
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The brackets are needed because Return is a Visual Basic keyword. The element name comes
        ''' from the member name, "return".
        ''' </summary>
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaTodasOcorrencias", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class cancelaTodasOcorrencias
        
        ''' <summary>
        ''' lista is the only body member, so the wrapper holds just the repeated lista elements.
        ''' Nothing or an empty array leaves it empty.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public lista() As avaliacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' The caller's array is kept by reference, not copied.
        ''' </summary>
        Public Sub New(ByVal lista() As avaliacaoED)
            MyBase.New
            Me.lista = lista
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cancelaTodasOcorrenciasResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class cancelaTodasOcorrenciasResponse
        
        ''' <summary>
        ''' Like the other empty replies, it has no members, so nothing in the reply body is read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDetalhe", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaDetalhe
        
        ''' <summary>
        ''' Sends one avaliacaoED as the only content of the listaDetalhe wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public avaliacaoED As avaliacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal avaliacaoED As avaliacaoED)
            MyBase.New
            Me.avaliacaoED = avaliacaoED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaDetalheResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaDetalheResponse
        
        ''' <summary>
        ''' Each reply item arrives as a repeated "return" element and is read back into this array
        ''' in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return]() As avaliacaoED
        
        ''' <summary>
        ''' Used when reading the reply. If no return elements arrive, the array can remain Nothing,
        ''' so check it before looping.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As avaliacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoPorAvaliacao", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaHistoricoPorAvaliacao
        
        ''' <summary>
        ''' historicoED is one of the types listed in appIncED's XmlInclude, and it is sent as the
        ''' only body member.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public historicoED As historicoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument as given, without checking for Nothing.
        ''' </summary>
        Public Sub New(ByVal historicoED As historicoED)
            MyBase.New
            Me.historicoED = historicoED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaHistoricoPorAvaliacaoResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaHistoricoPorAvaliacaoResponse
        
        ''' <summary>
        ''' Repeated "return" elements are collected into this array of historicoED, kept in the
        ''' order received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return]() As historicoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As historicoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAvaliacaoPorTpSitProcessoEIntervaloDtCorte", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaAvaliacaoPorTpSitProcessoEIntervaloDtCorte
        
        ''' <summary>
        ''' The request carries a single avaliacaoED at Order 0, with no separate paging or list
        ''' members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public avaliacaoED As avaliacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the argument as given, without checking for Nothing.
        ''' </summary>
        Public Sub New(ByVal avaliacaoED As avaliacaoED)
            MyBase.New
            Me.avaliacaoED = avaliacaoED
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaAvaliacaoPorTpSitProcessoEIntervaloDtCorteResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Partial Public Class listaAvaliacaoPorTpSitProcessoEIntervaloDtCorteResponse
        
        ''' <summary>
        ''' Repeated "return" elements are collected into this array, kept in the order received.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return]() As avaliacaoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the array reference as given, which callers that build replies by hand can use.
        ''' </summary>
        Public Sub New(ByVal [return]() As avaliacaoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
End Namespace
