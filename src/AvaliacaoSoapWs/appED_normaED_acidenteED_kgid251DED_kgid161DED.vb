' Defines the data objects exchanged with a SOAP web service, shaped so that XmlSerializer maps
' each property to a child element in a fixed order. Every setter stores its value and then calls
' one protected RaisePropertyChanged helper, so listeners hear about each assignment. appED is the
' abstract root with ten control members, a delete flag and a propLista. normaED extends appED,
' while acidenteED, kgid251DED and kgid161DED extend other bases whose members come first in the
' XML. Optional value-type members are paired with a Boolean ...Specified flag that decides
' whether the element is written. kgid161DED nests a kgid251DED, and acidenteED nests an
' avaliacaoED plus a list of further acidenteED objects, so one message is a tree of these
' objects.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace AvaliacaoSoapWs
    
    ''' <summary>
    ''' XmlInclude lets the serializer accept normaED, faltaED and avaliacaoED wherever a member is
    ''' declared as appED, writing xsi:type to name the concrete class. A new subclass left off this
    ''' list fails with "type was not expected" when serialized through such a member.
    ''' DebuggerStepThrough makes the debugger step over these accessors, and
    ''' DesignerCategory("code") opens the file in the code view. Because the class is MustInherit,
    ''' every appED value seen at run time is an instance of a derived class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(normaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faltaED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(avaliacaoED))>  _
    Public MustInherit Class appED
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type and cannot be Nothing, so an unset value holds Date.MinValue; only
        ''' the companion flag below says whether it is sent.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Every ...Specified flag starts False, so a freshly built object writes none of its
        ''' optional value members until the caller sets each flag True.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The String members have no Specified flag: Nothing leaves the element out, while an
        ''' empty string writes an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' A Long defaults to 0, so a real 0 and "never set" look the same here; only
        ''' ctrUsuAtuFieldSpecified tells them apart on the wire.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' delete has no Specified companion, so it is always written; an untouched object sends
        ''' &lt;delete&gt;false&lt;/delete&gt;.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' Holds a reference, not a copy. Nothing omits the element, and a shared instance is
        ''' shared by every object that points to it.
        ''' </summary>
        Private propListaField As propLista
        
        ''' <summary>
        ''' Order fixes the element's position in the sequence, and XmlSerializer requires it on
        ''' every serialized member of a class once one member uses it. Form Unqualified writes the
        ''' child elements without the service namespace, while the type itself carries it. For a
        ''' derived class, base members are written first, which is why the numbering restarts at 0
        ''' in each class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                ' The field is assigned before the event, so handlers that read the property see
                ' the new value. The event fires on every assignment, even when the value is
                ' unchanged, including while the serializer fills the object during
                ' deserialization.
                Me.ctrDthAtuField = value
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer pairs it with ctrDthAtu
        ''' purely by the name pattern &lt;member&gt;Specified, so renaming either side breaks the
        ''' pairing and the date is then written every time.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' Changing the flag leaves the stored date as it is; setting it False only stops
                ' the value from being written, and setting it True later sends the old value
                ' again.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' A date assigned here without also setting ctrDthIncSpecified to True is silently dropped
        ''' from the request. When reading, the serializer sets the flag to True only if the element
        ''' was present.
        ''' </summary>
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
        
        ''' <summary>
        ''' The string is passed through unchanged; no format or length is checked in this class.
        ''' </summary>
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
        ''' With ctrUsuAtuSpecified True and the value 0, the output is
        ''' &lt;ctrUsuAtu&gt;0&lt;/ctrUsuAtu&gt;. With the flag False, nothing is written, whatever
        ''' the value.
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
        ''' Same pairing as ctrUsuAtu: the value and its flag must be set together for the element
        ''' to be sent.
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
        
        ''' <summary>
        ''' Unlike the other value members, an incoming message that lacks this element leaves it
        ''' False, and nothing can tell that apart from an explicit false.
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
        
        ''' <summary>
        ''' Replacing the propLista instance raises PropertyChanged here, but changing members of
        ''' the existing instance does not, because that object has its own notifications.
        ''' </summary>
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
        ''' VB gives the event a hidden backing field named PropertyChangedEvent, which
        ''' RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that setters in derived classes share one path for notifications. The name
        ''' passed must match the property name exactly, or bound listeners ignore the change
        ''' without any error.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate to a local makes the test and the call use the same value, even
            ' if a handler detaches on another thread in between.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers, the setter only stores the value.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously on the caller's thread. An exception in a handler
                ' escapes from the property setter after the field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    ''' <summary>
    ''' Serialized as the appED elements followed by the seven below, in order. It is one of the
    ''' types named in appED's XmlInclude list, so it can travel in an appED-typed member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class normaED
        Inherits appED
        
        ''' <summary>
        ''' Integer members here follow the same Specified rule as appED's value members: a value is
        ''' sent only once its flag is True.
        ''' </summary>
        Private nroIntNormaField As Integer
        
        Private nroIntNormaFieldSpecified As Boolean
        
        Private seqRegAtuField As Integer
        
        Private seqRegAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' The Short members hold -32768 to 32767. Under Option Strict Off, assigning a wider
        ''' number compiles, but a value such as 40000 throws OverflowException at run time unless
        ''' integer overflow checks are turned off.
        ''' </summary>
        Private tpFaltaField As Short
        
        Private tpFaltaFieldSpecified As Boolean
        
        Private tpNormaField As Short
        
        Private tpNormaFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Both text members lack Specified flags: Nothing omits the element, and an empty string
        ''' writes an empty one.
        ''' </summary>
        Private txtLeiField As String
        
        Private txtNormaField As String
        
        ''' <summary>
        ''' Order 0 here is still written after appED's last element, propLista, because base-class
        ''' members come first.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nroIntNorma() As Integer
            Get
                Return Me.nroIntNormaField
            End Get
            Set
                Me.nroIntNormaField = value
                Me.RaisePropertyChanged("nroIntNorma")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntNormaSpecified() As Boolean
            Get
                Return Me.nroIntNormaFieldSpecified
            End Get
            Set
                Me.nroIntNormaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntNormaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Pairs with seqRegAtuSpecified; 0 is sent only if the flag is True.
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
        ''' Reading the element sets both tpFalta and tpFaltaSpecified; a value outside the Short
        ''' range in incoming XML fails deserialization.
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
        ''' Plain text with no Specified flag; whatever string is set is written as is.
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
    
    ''' <summary>
    ''' Extends appIncED rather than appED, so its inherited elements come from that base.
    ''' RaisePropertyChanged is reached through that base chain, and every setter below relies on
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class acidenteED
        Inherits appIncED
        
        ''' <summary>
        ''' A nested object serialized as a child element; Nothing leaves it out. Edits inside it
        ''' raise events only on that object, not on this one.
        ''' </summary>
        Private avaliacaoEDField As avaliacaoED
        
        ''' <summary>
        ''' Like every value member with a Specified flag, codRota is written only after
        ''' codRotaSpecified is set True.
        ''' </summary>
        Private codRotaField As Integer
        
        Private codRotaFieldSpecified As Boolean
        
        Private ctrUsuPpeAtuField As Long
        
        Private ctrUsuPpeAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' dtCorteRota and dthAcidente are Dates, so unset values read as Date.MinValue, and only
        ''' their flags mark them as real.
        ''' </summary>
        Private dtCorteRotaField As Date
        
        Private dtCorteRotaFieldSpecified As Boolean
        
        Private dthAcidenteField As Date
        
        Private dthAcidenteFieldSpecified As Boolean
        
        ''' <summary>
        ''' An array of the same type lets one acidenteED carry others. The graph must be a tree: an
        ''' object that reaches itself through this list makes XmlSerializer report a circular
        ''' reference instead of writing.
        ''' </summary>
        Private listaAcidenteEDField() As acidenteED
        
        Private nroIntAcidenteField As Integer
        
        Private nroIntAcidenteFieldSpecified As Boolean
        
        Private nroIntEquiptoField As Integer
        
        Private nroIntEquiptoFieldSpecified As Boolean
        
        Private nroIntInscricaoField As Long
        
        Private nroIntInscricaoFieldSpecified As Boolean
        
        Private nroIntTurmaField As Long
        
        Private nroIntTurmaFieldSpecified As Boolean
        
        Private nroSeqPpeAcidField As Integer
        
        Private nroSeqPpeAcidFieldSpecified As Boolean
        
        Private txtBoField As String
        
        Private txtDescrAcidField As String
        
        Private txtDescrDanosField As String
        
        Private txtDescrLocalField As String
        
        Private txtDescrProvidenciaField As String
        
        Private txtDescrSentidoField As String
        
        Private txtDescrVeiculoField As String
        
        Private txtOrgaoAcionadoField As String
        
        ''' <summary>
        ''' The property shares its name with its type, avaliacaoED; inside this class, the bare
        ''' name refers to the property.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property avaliacaoED() As avaliacaoED
            Get
                Return Me.avaliacaoEDField
            End Get
            Set
                Me.avaliacaoEDField = value
                Me.RaisePropertyChanged("avaliacaoED")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property codRota() As Integer
            Get
                Return Me.codRotaField
            End Get
            Set
                Me.codRotaField = value
                Me.RaisePropertyChanged("codRota")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codRotaSpecified() As Boolean
            Get
                Return Me.codRotaFieldSpecified
            End Get
            Set
                Me.codRotaFieldSpecified = value
                Me.RaisePropertyChanged("codRotaSpecified")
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
        ''' Assigning a date without setting dtCorteRotaSpecified to True leaves it out of the
        ''' message.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dthAcidente() As Date
            Get
                Return Me.dthAcidenteField
            End Get
            Set
                Me.dthAcidenteField = value
                Me.RaisePropertyChanged("dthAcidente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthAcidenteSpecified() As Boolean
            Get
                Return Me.dthAcidenteFieldSpecified
            End Get
            Set
                Me.dthAcidenteFieldSpecified = value
                Me.RaisePropertyChanged("dthAcidenteSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As XmlElement on an array, there is no wrapper element: each item is written as its own
        ''' sibling &lt;listaAcidenteED&gt; element. IsNullable True writes a Nothing entry as an
        ''' element with xsi:nil="true" instead of skipping it, so positions are preserved. A
        ''' Nothing array writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaAcidenteED", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=5)>  _
        Public Property listaAcidenteED() As acidenteED()
            Get
                Return Me.listaAcidenteEDField
            End Get
            Set
                ' Only replacing the whole array raises PropertyChanged; assigning an item, as in
                ' listaAcidenteED(0) = x, changes the shared array with no notification.
                Me.listaAcidenteEDField = value
                Me.RaisePropertyChanged("listaAcidenteED")
            End Set
        End Property
        
        ''' <summary>
        ''' Integer with a Specified flag; 0 is a legal value and is written only when the flag is
        ''' True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property nroIntAcidente() As Integer
            Get
                Return Me.nroIntAcidenteField
            End Get
            Set
                Me.nroIntAcidenteField = value
                Me.RaisePropertyChanged("nroIntAcidente")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAcidenteSpecified() As Boolean
            Get
                Return Me.nroIntAcidenteFieldSpecified
            End Get
            Set
                Me.nroIntAcidenteFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAcidenteSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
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
        ''' nroIntInscricao and nroIntTurma are Longs, unlike the Integer members around them, so
        ''' values above 2147483647 fit here but not in those members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' Follows the same value-plus-flag pairing; when reading, a missing element leaves this at
        ''' 0 and its flag False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroSeqPpeAcid() As Integer
            Get
                Return Me.nroSeqPpeAcidField
            End Get
            Set
                Me.nroSeqPpeAcidField = value
                Me.RaisePropertyChanged("nroSeqPpeAcid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSeqPpeAcidSpecified() As Boolean
            Get
                Return Me.nroSeqPpeAcidFieldSpecified
            End Get
            Set
                Me.nroSeqPpeAcidFieldSpecified = value
                Me.RaisePropertyChanged("nroSeqPpeAcidSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The eight text members from here to the end of the class have no flags; each is written
        ''' whenever it is not Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property txtBo() As String
            Get
                Return Me.txtBoField
            End Get
            Set
                Me.txtBoField = value
                Me.RaisePropertyChanged("txtBo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property txtDescrAcid() As String
            Get
                Return Me.txtDescrAcidField
            End Get
            Set
                Me.txtDescrAcidField = value
                Me.RaisePropertyChanged("txtDescrAcid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property txtDescrDanos() As String
            Get
                Return Me.txtDescrDanosField
            End Get
            Set
                Me.txtDescrDanosField = value
                Me.RaisePropertyChanged("txtDescrDanos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property txtDescrLocal() As String
            Get
                Return Me.txtDescrLocalField
            End Get
            Set
                Me.txtDescrLocalField = value
                Me.RaisePropertyChanged("txtDescrLocal")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property txtDescrProvidencia() As String
            Get
                Return Me.txtDescrProvidenciaField
            End Get
            Set
                Me.txtDescrProvidenciaField = value
                Me.RaisePropertyChanged("txtDescrProvidencia")
            End Set
        End Property
        
        ''' <summary>
        ''' Written at Order 16, between txtDescrProvidencia and txtDescrVeiculo; changing any Order
        ''' value here reorders the elements on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property txtDescrSentido() As String
            Get
                Return Me.txtDescrSentidoField
            End Get
            Set
                Me.txtDescrSentidoField = value
                Me.RaisePropertyChanged("txtDescrSentido")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property txtDescrVeiculo() As String
            Get
                Return Me.txtDescrVeiculoField
            End Get
            Set
                Me.txtDescrVeiculoField = value
                Me.RaisePropertyChanged("txtDescrVeiculo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property txtOrgaoAcionado() As String
            Get
                Return Me.txtOrgaoAcionadoField
            End Get
            Set
                Me.txtOrgaoAcionadoField = value
                Me.RaisePropertyChanged("txtOrgaoAcionado")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Extends appKgidED, whose elements precede these in the XML. It is used on its own and as the
    ''' nested member of kgid161DED.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class kgid251DED
        Inherits appKgidED
        
        Private codIndivField As Integer
        
        Private codIndivFieldSpecified As Boolean
        
        ''' <summary>
        ''' Stored as a number, so leading zeros in the digits are not kept: 01234567890 is held and
        ''' written as 1234567890. The element is sent only when cpfSpecified is True.
        ''' </summary>
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        ''' <summary>
        ''' identidade and nome are strings with no flags: Nothing omits them, and an empty string
        ''' sends an empty element.
        ''' </summary>
        Private identidadeField As String
        
        Private nomeField As String
        
        ''' <summary>
        ''' Integer with a Specified flag; the class does not restrict which numbers are accepted.
        ''' </summary>
        Private tpDoctoField As Integer
        
        Private tpDoctoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Free text with no length or format check; whatever is set is serialized.
        ''' </summary>
        Private ufIdentField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codIndiv() As Integer
            Get
                Return Me.codIndivField
            End Get
            Set
                Me.codIndivField = value
                Me.RaisePropertyChanged("codIndiv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codIndivSpecified() As Boolean
            Get
                Return Me.codIndivFieldSpecified
            End Get
            Set
                Me.codIndivFieldSpecified = value
                Me.RaisePropertyChanged("codIndivSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property identidade() As String
            Get
                Return Me.identidadeField
            End Get
            Set
                Me.identidadeField = value
                Me.RaisePropertyChanged("identidade")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
                Me.RaisePropertyChanged("nome")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property tpDocto() As Integer
            Get
                Return Me.tpDoctoField
            End Get
            Set
                Me.tpDoctoField = value
                Me.RaisePropertyChanged("tpDocto")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpDoctoSpecified() As Boolean
            Get
                Return Me.tpDoctoFieldSpecified
            End Get
            Set
                Me.tpDoctoFieldSpecified = value
                Me.RaisePropertyChanged("tpDoctoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property ufIdent() As String
            Get
                Return Me.ufIdentField
            End Get
            Set
                Me.ufIdentField = value
                Me.RaisePropertyChanged("ufIdent")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Also extends appKgidED. Its second member embeds a complete kgid251DED, whose own elements
    ''' are written inside the individuoKgid251dED element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class kgid161DED
        Inherits appKgidED
        
        ''' <summary>
        ''' A string without a Specified flag, omitted when Nothing.
        ''' </summary>
        Private formRenachField As String
        
        Private individuoKgid251dEDField As kgid251DED
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property formRenach() As String
            Get
                Return Me.formRenachField
            End Get
            Set
                Me.formRenachField = value
                Me.RaisePropertyChanged("formRenach")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a reference to the nested kgid251DED. Replacing it raises PropertyChanged here,
        ''' but edits made through the nested object notify only that object. Nothing leaves the
        ''' whole nested element out.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property individuoKgid251dED() As kgid251DED
            Get
                Return Me.individuoKgid251dEDField
            End Get
            Set
                Me.individuoKgid251dEDField = value
                Me.RaisePropertyChanged("individuoKgid251dED")
            End Set
        End Property
    End Class
End Namespace
