' Sends equipment records to a SOAP service through three operations, consulta, cadastra and
' desativa, and defines the XML-bound types those messages carry. A caller fills an equipamentoED
' and passes it to EquipamentoSoapClient. The client wraps the record in the request message class
' named after the operation and sends it through the WCF channel. Only consulta has a record to
' unwrap from its reply. appED holds the audit, delete and list fields shared by the records,
' propLista and ordem describe a window and sort keys nested under it, every setter raises
' PropertyChanged, and each value-type property paired with a Specified flag is written only while
' that flag is True.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Security.Permissions
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace EquipamentoSoapWs
    
    ''' <summary>
    ''' Abstract base for the records exchanged with the service. The XmlInclude entries let
    ''' XmlSerializer accept equipamentoED and appSoeED wherever an appED is typed, writing an
    ''' xsi:type attribute for the derived type; a new derived record not listed here would fail to
    ''' serialize through a base-typed member. Every serialized member carries an Order, and
    ''' XmlSerializer rejects a type that mixes ordered and unordered members, so any member added
    ''' here needs the next Order, 10.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(equipamentoED)),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(appSoeED))>  _
    Public MustInherit Class appED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing value for ctrDthAtu. Assigning a date here or through the property sends nothing
        ''' on its own, because XmlSerializer writes the ctrDthAtu element only while
        ''' ctrDthAtuFieldSpecified is True; set both before a call.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Read and written through ctrDthAtuSpecified. When a response is read, the serializer
        ''' sets it True only if a ctrDthAtu element was present, so False tells an absent date
        ''' apart from one that merely equals the default Date.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The string fields carry no Specified flag: a Nothing value is left out of the XML, and
        ''' any other value is written exactly as assigned.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long fields use the Specified pattern too, so the default 0 is never sent unless
        ''' ctrUsuAtuFieldSpecified is set True; after a response without the element, both stay at
        ''' 0 and False.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' delete has no Specified companion, so every serialized record carries a delete element,
        ''' written as false unless set.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' Nested settings object; Nothing omits the propLista element, while a non-Nothing value
        ''' is written with its inicio and tamanho elements always present.
        ''' </summary>
        Private propListaField As propLista
        
        ''' <summary>
        ''' Unqualified form writes the element name with no namespace even though the enclosing
        ''' type sits in the service namespace; the Order values 0 to 9 fix the sequence in which
        ''' these base elements appear.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                ' The event fires on every assignment, even when the value is unchanged, and also
                ' when XmlSerializer fills an object from a response through this setter.
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML itself; the serializer still matches the name
        ''' ctrDthAtuSpecified to ctrDthAtu, consulting it when writing and setting it when reading.
        ''' </summary>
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
                ' Changing a flag raises its own notification, separate from the one raised for
                ' the value it governs.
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
        ''' appED, propLista and ordem each declare their own PropertyChanged, so a handler on a
        ''' record hears only the record's setters, not edits made inside its propLista or ordem
        ''' entries.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so equipamentoED raises its notifications through this same event; RaiseEvent
        ''' does nothing when no handler is attached, so no null check is needed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' Equipment record sent by consulta, cadastra and desativa. Its elements, Order 0 to 6, follow
    ''' the appED elements. nroIntEquipto and tipoEquip are sent only while their Specified flags
    ''' are True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class equipamentoED
        Inherits appED
        
        ''' <summary>
        ''' None of these four strings is checked for length or content here; whatever is assigned
        ''' is serialized, and Nothing drops the element.
        ''' </summary>
        Private cfcField As String
        
        Private descricaoField As String
        
        Private imeiField As String
        
        Private modeloField As String
        
        ''' <summary>
        ''' nroIntEquipto goes out only with nroIntEquiptoFieldSpecified True: for example, setting
        ''' nroIntEquipto = 15 alone sends no element, while also setting nroIntEquiptoSpecified =
        ''' True sends 15.
        ''' </summary>
        Private nroIntEquiptoField As Integer
        
        Private nroIntEquiptoFieldSpecified As Boolean
        
        ''' <summary>
        ''' tipoEquip follows the same rule; a response without it leaves tipoEquip at 0 and
        ''' tipoEquipSpecified False.
        ''' </summary>
        Private tipoEquipField As Integer
        
        Private tipoEquipFieldSpecified As Boolean
        
        ''' <summary>
        ''' urlFilmagem is an ordinary string to the serializer; it is not parsed as an address
        ''' before sending.
        ''' </summary>
        Private urlFilmagemField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property cfc() As String
            Get
                Return Me.cfcField
            End Get
            Set
                Me.cfcField = value
                Me.RaisePropertyChanged("cfc")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property descricao() As String
            Get
                Return Me.descricaoField
            End Get
            Set
                Me.descricaoField = value
                Me.RaisePropertyChanged("descricao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property imei() As String
            Get
                Return Me.imeiField
            End Get
            Set
                Me.imeiField = value
                Me.RaisePropertyChanged("imei")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property modelo() As String
            Get
                Return Me.modeloField
            End Get
            Set
                Me.modeloField = value
                Me.RaisePropertyChanged("modelo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property nroIntEquipto() As Integer
            Get
                Return Me.nroIntEquiptoField
            End Get
            Set
                Me.nroIntEquiptoField = value
                ' Setting nroIntEquipto leaves nroIntEquiptoSpecified as it was; the two setters
                ' raise separate notifications.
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property tipoEquip() As Integer
            Get
                Return Me.tipoEquipField
            End Get
            Set
                Me.tipoEquipField = value
                Me.RaisePropertyChanged("tipoEquip")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tipoEquipSpecified() As Boolean
            Get
                Return Me.tipoEquipFieldSpecified
            End Get
            Set
                Me.tipoEquipFieldSpecified = value
                Me.RaisePropertyChanged("tipoEquipSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property urlFilmagem() As String
            Get
                Return Me.urlFilmagemField
            End Get
            Set
                Me.urlFilmagemField = value
                Me.RaisePropertyChanged("urlFilmagem")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Named by the XmlInclude on appED. It adds no elements of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Public MustInherit Class appSoeED
        Inherits appED
    End Class

    ''' <summary>
    ''' Window with sort keys, written as inicio, the repeated ordem entries, then tamanho. In this
    ''' namespace only appED.propLista refers to it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")> _
    Public Class propLista
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' inicio and tamanho are Integers with no Specified flag, so any propLista that is sent
        ''' carries both, as 0 when left unset.
        ''' </summary>
        Private inicioField As Integer

        ''' <summary>
        ''' Editing an entry of this array in place raises no notification from propLista; only
        ''' assigning a new array through ordem does.
        ''' </summary>
        Private ordemField() As ordem

        Private tamanhoField As Integer

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property inicio() As Integer
            Get
                Return Me.inicioField
            End Get
            Set(ByVal value As Integer)
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property

        ''' <summary>
        ''' With no XmlArray wrapper each item becomes a sibling ordem element between inicio and
        ''' tamanho; IsNullable True writes a Nothing entry as an ordem element marked xsi:nil, and
        ''' a Nothing array writes no ordem elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=True, Order:=1)> _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set(ByVal value As ordem())
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property tamanho() As Integer
            Get
                Return Me.tamanhoField
            End Get
            Set(ByVal value As Integer)
                Me.tamanhoField = value
                Me.RaisePropertyChanged("tamanho")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' One sort key, written as asc then propriedade; asc has no Specified flag, so a key built
    ''' without setting it sends asc as false.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")> _
    Public Class ordem
        Implements System.ComponentModel.INotifyPropertyChanged

        Private ascField As Boolean

        ''' <summary>
        ''' Sent exactly as assigned and omitted when Nothing; nothing here compares it with the
        ''' names of any record's properties.
        ''' </summary>
        Private propriedadeField As String

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set(ByVal value As Boolean)
                Me.ascField = value
                Me.RaisePropertyChanged("asc")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set(ByVal value As String)
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Request body for consulta: the wrapper element consulta, in the service namespace, holds one
    ''' unqualified equipamentoED element. cadastra and desativa have the same shape and differ only
    ''' in wrapper name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consulta
        
        ''' <summary>
        ''' A Nothing record still produces the wrapper element, just with no equipamentoED inside;
        ''' this class does not block that.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public equipamentoED As equipamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference, not a copy, so edits made to the record before the message is
        ''' serialized are the ones sent.
        ''' </summary>
        Public Sub New(ByVal equipamentoED As equipamentoED)
            MyBase.New
            Me.equipamentoED = equipamentoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply to consulta: its return element is read into a new equipamentoED that
    ''' EquipamentoSoapClient.consulta hands back.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse
        
        ''' <summary>
        ''' Brackets let the keyword Return serve as the member name, matching the element name
        ''' return in the reply.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As equipamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As equipamentoED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' cadastra sends the whole record, so unset Specified flags and Nothing strings decide which
    ''' fields the service receives.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cadastra", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class cadastra
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public equipamentoED As equipamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal equipamentoED As equipamentoED)
            MyBase.New
            Me.equipamentoED = equipamentoED
        End Sub
    End Class
    
    ''' <summary>
    ''' cadastraResponse has no body members: the reply wrapper carries no data, so success shows
    ''' only as the call returning without an exception.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="cadastraResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class cadastraResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativa", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativa
        
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public equipamentoED As equipamentoED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal equipamentoED As equipamentoED)
            MyBase.New
            Me.equipamentoED = equipamentoED
        End Sub
    End Class
    
    ''' <summary>
    ''' Like cadastraResponse, an empty reply; desativa likewise returns nothing to its caller.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="desativaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class desativaResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF client for the equipment contract. Each operation appears twice: an Advanced-only
    ''' interface implementation that forwards the message object to the channel, and a public
    ''' method that takes a plain record, builds the message and unpacks the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class EquipamentoSoapClient
        Inherits System.ServiceModel.ClientBase(Of ALTAFEN.EquipamentoSoapWs.EquipamentoSoap)
        Implements ALTAFEN.EquipamentoSoapWs.EquipamentoSoap
        
        ''' <summary>
        ''' The parameterless constructor takes the endpoint configured for the contract from the
        ''' application configuration; the string forms pick a named endpoint and may replace its
        ''' address, and the Binding form needs no configuration.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(binding, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' EditorBrowsable Advanced hides this from default IntelliSense lists; it runs when
        ''' consulta below calls through the interface, because its Implements clause binds it to
        ''' the contract's consulta.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EquipamentoSoapWs_EquipamentoSoap_consulta(ByVal request As ALTAFEN.EquipamentoSoapWs.consulta) As ALTAFEN.EquipamentoSoapWs.consultaResponse Implements ALTAFEN.EquipamentoSoapWs.EquipamentoSoap.consulta
            ' No method in this class catches exceptions, so faults and communication errors
            ' raised by the channel reach the caller unchanged.
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Builds a consulta message around the caller's record, sends it and returns
        ''' retVal.return; the caller receives whatever record the reply carries, as a new object
        ''' distinct from the argument.
        ''' </summary>
        Public Function consulta(ByVal equipamentoED As equipamentoED) As equipamentoED
            Dim inValue As ALTAFEN.EquipamentoSoapWs.consulta = New ALTAFEN.EquipamentoSoapWs.consulta()
            inValue.equipamentoED = equipamentoED
            ' Calling through the contract interface runs the method mapped to consulta by its
            ' Implements clause.
            Dim retVal As ALTAFEN.EquipamentoSoapWs.consultaResponse = CType(Me,ALTAFEN.EquipamentoSoapWs.EquipamentoSoap).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EquipamentoSoapWs_EquipamentoSoap_cadastra(ByVal request As ALTAFEN.EquipamentoSoapWs.cadastra) As ALTAFEN.EquipamentoSoapWs.cadastraResponse Implements ALTAFEN.EquipamentoSoapWs.EquipamentoSoap.cadastra
            Return MyBase.Channel.cadastra(request)
        End Function
        
        ''' <summary>
        ''' Same wrap-and-send steps as consulta, ending as a Sub because the reply holds no data.
        ''' </summary>
        Public Sub cadastra(ByVal equipamentoED As equipamentoED)
            Dim inValue As ALTAFEN.EquipamentoSoapWs.cadastra = New ALTAFEN.EquipamentoSoapWs.cadastra()
            inValue.equipamentoED = equipamentoED
            Dim retVal As ALTAFEN.EquipamentoSoapWs.cadastraResponse = CType(Me,ALTAFEN.EquipamentoSoapWs.EquipamentoSoap).cadastra(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function EquipamentoSoapWs_EquipamentoSoap_desativa(ByVal request As ALTAFEN.EquipamentoSoapWs.desativa) As ALTAFEN.EquipamentoSoapWs.desativaResponse Implements ALTAFEN.EquipamentoSoapWs.EquipamentoSoap.desativa
            Return MyBase.Channel.desativa(request)
        End Function
        
        ''' <summary>
        ''' Mirrors cadastra with the desativa wrapper; a fault from the service surfaces here as an
        ''' exception.
        ''' </summary>
        Public Sub desativa(ByVal equipamentoED As equipamentoED)
            Dim inValue As ALTAFEN.EquipamentoSoapWs.desativa = New ALTAFEN.EquipamentoSoapWs.desativa()
            inValue.equipamentoED = equipamentoED
            Dim retVal As ALTAFEN.EquipamentoSoapWs.desativaResponse = CType(Me,ALTAFEN.EquipamentoSoapWs.EquipamentoSoap).desativa(inValue)
        End Sub
    End Class
End Namespace
