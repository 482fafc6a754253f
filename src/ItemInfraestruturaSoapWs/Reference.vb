' Defines the client side of a SOAP service: XML-serializable data types, a request and response
' message class for each of eight operations, and a WCF client that calls them. The data types
' (appED, propLista, ordem) keep their values in private fields and raise PropertyChanged from
' every setter, so bound UI or other listeners see each assignment. A call goes through a public
' method on ItemInfraestruturaSoapClient, which wraps its argument in the matching request class,
' sends it through the ClientBase channel, and unwraps the response's [return] member. The only
' state beyond the data objects is the channel that ClientBase holds, so construct the client,
' call operations on it, then close or abort it.
Namespace ItemInfraestruturaSoapWs
    
    ''' <summary>
    ''' Abstract base for the service's data objects. Only derived types can be created, and
    ''' XmlInclude tells XmlSerializer about itemInfraestruturaED, so an instance held in a member
    ''' typed as appED is written and read with its real type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Public MustInherit Class appED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date is a value type and can never be Nothing, so XmlSerializer cannot tell an unset
        ''' date from a real one. The paired Specified field below decides whether the element is
        ''' written at all.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' Defaults to False, so a new object leaves ctrDthAtu out of the XML even after a date is
        ''' assigned, until this flag is set to True. On reading, the serializer sets it True when
        ''' the element is present.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Works the same way as ctrDthAtuField, paired with ctrDthIncFieldSpecified.
        ''' </summary>
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' String fields have no Specified partner: a Nothing value drops the element, and an empty
        ''' string writes an empty element.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' Long works like Date here: without ctrUsuAtuFieldSpecified set to True, even a non-zero
        ''' value is not sent.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' Has no Specified partner, so it is always serialized. An object that never sets it sends
        ''' false.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' Nested object serialized as its own element. Nothing omits the element entirely.
        ''' </summary>
        Private propListaField As propLista
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrDthAtu() As Date
            Get
                ' Returns the stored date even when ctrDthAtuSpecified is False, so reading this
                ' property cannot show whether the service actually sent a value.
                Return Me.ctrDthAtuField
            End Get
            Set
                ' Assigning here does not touch ctrDthAtuSpecified. Callers must set both, or the
                ' new date never reaches the wire.
                Me.ctrDthAtuField = value
                ' Raised after the field is stored, so handlers read the new value. It is raised
                ' even when the value did not change.
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthAtuSpecified() As Boolean
            Get
                Return Me.ctrDthAtuFieldSpecified
            End Get
            Set
                ' Setting this to False hides the date from serialization without clearing the
                ' stored ctrDthAtu value.
                Me.ctrDthAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrDthInc() As Date
            Get
                Return Me.ctrDthIncField
            End Get
            Set
                ' As with ctrDthAtu, pair this with ctrDthIncSpecified = True for the value to be
                ' sent.
                Me.ctrDthIncField = value
                Me.RaisePropertyChanged("ctrDthInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrDthIncSpecified() As Boolean
            Get
                Return Me.ctrDthIncFieldSpecified
            End Get
            Set
                ' Example: ctrDthInc assigned but this left False produces XML with no ctrDthInc
                ' element at all.
                Me.ctrDthIncFieldSpecified = value
                Me.RaisePropertyChanged("ctrDthIncSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrNroIpAtu() As String
            Get
                Return Me.ctrNroIpAtuField
            End Get
            Set
                ' Assigning Nothing removes the element from the next serialized message instead
                ' of sending an empty one.
                Me.ctrNroIpAtuField = value
                Me.RaisePropertyChanged("ctrNroIpAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrNroIpInc() As String
            Get
                Return Me.ctrNroIpIncField
            End Get
            Set
                ' Like ctrNroIpAtu, Nothing here means the element is omitted.
                Me.ctrNroIpIncField = value
                Me.RaisePropertyChanged("ctrNroIpInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrOrgAtu() As String
            Get
                Return Me.ctrOrgAtuField
            End Get
            Set
                ' Stored as given with no validation. Length or format rules, if any, are enforced
                ' only by the receiving side.
                Me.ctrOrgAtuField = value
                Me.RaisePropertyChanged("ctrOrgAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrOrgInc() As String
            Get
                Return Me.ctrOrgIncField
            End Get
            Set
                Me.ctrOrgIncField = value
                Me.RaisePropertyChanged("ctrOrgInc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrUsuAtu() As Long
            Get
                Return Me.ctrUsuAtuField
            End Get
            Set
                ' A value of 0 is sent only when ctrUsuAtuSpecified is True. Otherwise the element
                ' is absent, whatever the number.
                Me.ctrUsuAtuField = value
                Me.RaisePropertyChanged("ctrUsuAtu")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ctrUsuAtuSpecified() As Boolean
            Get
                Return Me.ctrUsuAtuFieldSpecified
            End Get
            Set
                ' Also set to True by the serializer when a reply contains ctrUsuAtu, so after a
                ' call it tells present from absent.
                Me.ctrUsuAtuFieldSpecified = value
                Me.RaisePropertyChanged("ctrUsuAtuSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ctrUsuInc() As Long
            Get
                Return Me.ctrUsuIncField
            End Get
            Set
                ' Needs ctrUsuIncSpecified = True to be serialized, same as the other Long and
                ' Date members.
                Me.ctrUsuIncField = value
                Me.RaisePropertyChanged("ctrUsuInc")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property delete() As Boolean
            Get
                Return Me.deleteField
            End Get
            Set
                ' Always written as true or false, because it has no Specified flag.
                Me.deleteField = value
                Me.RaisePropertyChanged("delete")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property propLista() As propLista
            Get
                Return Me.propListaField
            End Get
            Set
                ' Stores the reference as given. Later changes made inside that propLista raise
                ' its own PropertyChanged, not this object's.
                Me.propListaField = value
                Me.RaisePropertyChanged("propLista")
            End Set
        End Property
        
        ''' <summary>
        ''' Raising this event with no handlers attached does nothing in VB, so setters need no null
        ''' check.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so derived types such as itemInfraestruturaED can notify through the same
        ''' event. Property names are passed as string literals, so renaming a property means
        ''' updating its string too.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class propLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Integer with no Specified flag, so it is always serialized, as 0 when never set.
        ''' </summary>
        Private inicioField As Integer
        
        ''' <summary>
        ''' Serialized as repeated ordem elements with no wrapper element. The array order becomes
        ''' the element order.
        ''' </summary>
        Private ordemField() As ordem
        
        ''' <summary>
        ''' Always serialized, like inicio. The default is 0.
        ''' </summary>
        Private tamanhoField As Integer
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property inicio() As Integer
            Get
                ' Holds whatever the last setter or deserialization stored. No relation to tamanho
                ' or the ordem array is checked here.
                Return Me.inicioField
            End Get
            Set
                Me.inicioField = value
                Me.RaisePropertyChanged("inicio")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("ordem", IsNullable:=true, Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property ordem() As ordem()
            Get
                ' Returns the array itself, so changing an element in place changes this object
                ' but raises no PropertyChanged.
                Return Me.ordemField
            End Get
            Set
                ' Stores the reference. Nothing omits all ordem elements, while an array holding
                ' Nothing entries writes each of them as a nil ordem element, because IsNullable
                ' is true.
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property tamanho() As Integer
            Get
                Return Me.tamanhoField
            End Get
            Set
                ' Stored without checking against inicio or the ordem array.
                Me.tamanhoField = value
                Me.RaisePropertyChanged("tamanho")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Same notification helper as appED. propLista does not derive from appED, so it
            ' declares its own event.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Always serialized, because it has no Specified flag. A new ordem sends false unless it
        ''' is set.
        ''' </summary>
        Private ascField As Boolean
        
        ''' <summary>
        ''' Nothing omits the propriedade element.
        ''' </summary>
        Private propriedadeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property asc() As Boolean
            Get
                Return Me.ascField
            End Get
            Set
                ' Raises PropertyChanged only on this ordem. A containing propLista is not
                ' notified.
                Me.ascField = value
                Me.RaisePropertyChanged("asc")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1, Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property propriedade() As String
            Get
                Return Me.propriedadeField
            End Get
            Set
                ' The value is sent as given. This class does not check it against any property
                ' list.
                Me.propriedadeField = value
                Me.RaisePropertyChanged("propriedade")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Each data class carries its own copy of this helper because none of them share a
            ' base with ordem.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class conta
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' The parameterless constructor lets the WCF serializer create the message when it is
        ''' read.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference passed in. Passing Nothing sends a wrapper element named conta with
        ''' no child.
        ''' </summary>
        Public Sub New(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            MyBase.New
            Me.itemInfraEstruturaED = itemInfraEstruturaED
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As Long
        
        ''' <summary>
        ''' [return] is bracketed because Return is a VB keyword. The XML element name stays return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' If a reply lacks the return element, this Long stays 0, which looks the same as a real 0
        ''' result.
        ''' </summary>
        Public Sub New(ByVal [return] As Long)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consulta
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' Same shape as conta: an itemInfraEstruturaED wrapped in an element named consulta.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the reference without copying, so changes made before the send are included in
        ''' the message.
        ''' </summary>
        Public Sub New(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            MyBase.New
            Me.itemInfraEstruturaED = itemInfraEstruturaED
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' Holds the single object the service returns. It can be Nothing if the reply omits it.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' Request wrapper named lista carrying one itemInfraEstruturaED.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the reference passed in, as in the other request wrappers.
        ''' </summary>
        Public Sub New(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            MyBase.New
            Me.itemInfraEstruturaED = itemInfraEstruturaED
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return]() As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' The array is written as repeated return elements directly inside listaResponse, with no
        ''' inner array element.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            ' Keeps the reference as given. An array passed in is not copied.
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiLista
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public lista() As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' Request body whose array is sent as repeated lista elements, one per item.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' An empty or Nothing array sends the wrapper with no lista children.
        ''' </summary>
        Public Sub New(ByVal lista() As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            MyBase.New
            Me.lista = lista
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse
        
        ''' <summary>
        ''' Has no body members: the reply carries only an empty excluiListaResponse wrapper.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' Request wrapper named inclui carrying one itemInfraEstruturaED.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            ' Stores the reference. Members left unset follow the Specified and Nothing rules of
            ' appED.
            MyBase.New
            Me.itemInfraEstruturaED = itemInfraEstruturaED
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' Carries back one object, which can hold values set by the service.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            MyBase.New
            ' Keeps the reference passed in.
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class exclui
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' Request wrapper named exclui.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            MyBase.New
            Me.itemInfraEstruturaED = itemInfraEstruturaED
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse
        
        ''' <summary>
        ''' Empty reply wrapper. Arrival of the reply is the only result.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' Request wrapper named altera.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            MyBase.New
            Me.itemInfraEstruturaED = itemInfraEstruturaED
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse
        
        ''' <summary>
        ''' Empty reply wrapper, like excluiResponse.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' Request wrapper named consultaSimples, the same shape as consulta.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            MyBase.New
            Me.itemInfraEstruturaED = itemInfraEstruturaED
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse
        
        '''<remarks/>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0),  _
         System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public [return] As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
        
        ''' <summary>
        ''' Returns one object, which is Nothing if the reply omits return.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class ItemInfraestruturaSoapClient
        Inherits System.ServiceModel.ClientBase(Of ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap)
        Implements ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap
        
        ''' <summary>
        ''' Uses the single client endpoint defined in the application's configuration file. If none
        ''' is defined, or more than one matches this contract, construction throws.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Chooses the endpoint by its configuration name when several are defined.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String)
            MyBase.New(endpointConfigurationName)
        End Sub
        
        ''' <summary>
        ''' Takes binding and behaviors from the named configuration but sends to this address
        ''' instead of the configured one.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As String)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        ''' <summary>
        ''' Same as the previous constructor, with the address given as an EndpointAddress.
        ''' </summary>
        Public Sub New(ByVal endpointConfigurationName As String, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            MyBase.New(endpointConfigurationName, remoteAddress)
        End Sub
        
        Public Sub New(ByVal binding As System.ServiceModel.Channels.Binding, ByVal remoteAddress As System.ServiceModel.EndpointAddress)
            ' Needs no configuration file: binding and address come entirely from code.
            MyBase.New(binding, remoteAddress)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ItemInfraestruturaSoapWs_ItemInfraestruturaSoap_conta(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.conta) As ALTAFEN.ItemInfraestruturaSoapWs.contaResponse Implements ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap.conta
            ' Forwards the request message unchanged to the channel ClientBase manages. Transport
            ' and SOAP faults surface here as exceptions, and nothing in this class catches them.
            Return MyBase.Channel.conta(request)
        End Function
        
        Public Function conta(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED) As Long
            ' Builds a fresh request message for each call, so no state carries over between
            ' calls.
            Dim inValue As ALTAFEN.ItemInfraestruturaSoapWs.conta = New ALTAFEN.ItemInfraestruturaSoapWs.conta()
            inValue.itemInfraEstruturaED = itemInfraEstruturaED
            ' Casting Me to the service interface sends the call through the interface method
            ' above, which is the one that reaches the channel.
            Dim retVal As ALTAFEN.ItemInfraestruturaSoapWs.contaResponse = CType(Me,ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap).conta(inValue)
            ' Unwraps the Long. A reply without the element gives 0.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ItemInfraestruturaSoapWs_ItemInfraestruturaSoap_consulta(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.consulta) As ALTAFEN.ItemInfraestruturaSoapWs.consultaResponse Implements ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap.consulta
            ' Passes the message straight to the channel, as the other interface methods do.
            Return MyBase.Channel.consulta(request)
        End Function
        
        Public Function consulta(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED) As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
            Dim inValue As ALTAFEN.ItemInfraestruturaSoapWs.consulta = New ALTAFEN.ItemInfraestruturaSoapWs.consulta()
            inValue.itemInfraEstruturaED = itemInfraEstruturaED
            ' Blocks until the reply is read or an exception is raised.
            Dim retVal As ALTAFEN.ItemInfraestruturaSoapWs.consultaResponse = CType(Me,ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap).consulta(inValue)
            ' Returns the deserialized object, a new instance separate from the argument that was
            ' sent.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ItemInfraestruturaSoapWs_ItemInfraestruturaSoap_lista(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.lista) As ALTAFEN.ItemInfraestruturaSoapWs.listaResponse Implements ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap.lista
            ' Forwards to the channel without changing the message.
            Return MyBase.Channel.lista(request)
        End Function
        
        Public Function lista(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED) As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED()
            Dim inValue As ALTAFEN.ItemInfraestruturaSoapWs.lista = New ALTAFEN.ItemInfraestruturaSoapWs.lista()
            inValue.itemInfraEstruturaED = itemInfraEstruturaED
            ' Sends one object and receives the repeated return elements as one array.
            Dim retVal As ALTAFEN.ItemInfraestruturaSoapWs.listaResponse = CType(Me,ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap).lista(inValue)
            ' The array comes from deserializing the reply, so changing it does not affect the
            ' service.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ItemInfraestruturaSoapWs_ItemInfraestruturaSoap_excluiLista(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.excluiLista) As ALTAFEN.ItemInfraestruturaSoapWs.excluiListaResponse Implements ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap.excluiLista
            ' Forwards to the channel.
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        Public Sub excluiLista(ByVal lista() As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            Dim inValue As ALTAFEN.ItemInfraestruturaSoapWs.excluiLista = New ALTAFEN.ItemInfraestruturaSoapWs.excluiLista()
            ' The whole array is sent in one message rather than one call per item.
            inValue.lista = lista
            ' The empty reply is only awaited: the call returns when it arrives, or throws if the
            ' service faults.
            Dim retVal As ALTAFEN.ItemInfraestruturaSoapWs.excluiListaResponse = CType(Me,ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap).excluiLista(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ItemInfraestruturaSoapWs_ItemInfraestruturaSoap_inclui(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.inclui) As ALTAFEN.ItemInfraestruturaSoapWs.incluiResponse Implements ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap.inclui
            ' Forwards to the channel.
            Return MyBase.Channel.inclui(request)
        End Function
        
        Public Function inclui(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED) As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
            Dim inValue As ALTAFEN.ItemInfraestruturaSoapWs.inclui = New ALTAFEN.ItemInfraestruturaSoapWs.inclui()
            inValue.itemInfraEstruturaED = itemInfraEstruturaED
            ' Sends the object and waits for the service's reply.
            Dim retVal As ALTAFEN.ItemInfraestruturaSoapWs.incluiResponse = CType(Me,ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap).inclui(inValue)
            ' Returns the object from the reply, not the argument, so values set by the service
            ' appear only on the result.
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ItemInfraestruturaSoapWs_ItemInfraestruturaSoap_exclui(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.exclui) As ALTAFEN.ItemInfraestruturaSoapWs.excluiResponse Implements ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap.exclui
            ' Forwards to the channel.
            Return MyBase.Channel.exclui(request)
        End Function
        
        Public Sub exclui(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            Dim inValue As ALTAFEN.ItemInfraestruturaSoapWs.exclui = New ALTAFEN.ItemInfraestruturaSoapWs.exclui()
            inValue.itemInfraEstruturaED = itemInfraEstruturaED
            ' Nothing comes back but the empty wrapper. Success means no exception was raised.
            Dim retVal As ALTAFEN.ItemInfraestruturaSoapWs.excluiResponse = CType(Me,ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ItemInfraestruturaSoapWs_ItemInfraestruturaSoap_altera(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.altera) As ALTAFEN.ItemInfraestruturaSoapWs.alteraResponse Implements ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap.altera
            ' Forwards to the channel.
            Return MyBase.Channel.altera(request)
        End Function
        
        Public Sub altera(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED)
            Dim inValue As ALTAFEN.ItemInfraestruturaSoapWs.altera = New ALTAFEN.ItemInfraestruturaSoapWs.altera()
            inValue.itemInfraEstruturaED = itemInfraEstruturaED
            ' As with exclui, the reply has no body, so the method ends without a value once it
            ' arrives.
            Dim retVal As ALTAFEN.ItemInfraestruturaSoapWs.alteraResponse = CType(Me,ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap).altera(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Function ItemInfraestruturaSoapWs_ItemInfraestruturaSoap_consultaSimples(ByVal request As ALTAFEN.ItemInfraestruturaSoapWs.consultaSimples) As ALTAFEN.ItemInfraestruturaSoapWs.consultaSimplesResponse Implements ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap.consultaSimples
            ' Forwards to the channel.
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        Public Function consultaSimples(ByVal itemInfraEstruturaED As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED) As ALTAFEN.ItemInfraestruturaSoapWs.itemInfraestruturaED
            Dim inValue As ALTAFEN.ItemInfraestruturaSoapWs.consultaSimples = New ALTAFEN.ItemInfraestruturaSoapWs.consultaSimples()
            inValue.itemInfraEstruturaED = itemInfraEstruturaED
            ' Same wrap, call and unwrap steps as consulta, but through the consultaSimples
            ' message pair.
            Dim retVal As ALTAFEN.ItemInfraestruturaSoapWs.consultaSimplesResponse = CType(Me,ALTAFEN.ItemInfraestruturaSoapWs.ItemInfraestruturaSoap).consultaSimples(inValue)
            ' Nothing if the service's reply holds no return element.
            Return retVal.[return]
        End Function
    End Class
End Namespace
