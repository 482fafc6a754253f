' Calls a SOAP service that handles faltaED records through eight operations: conta, consulta,
' lista, excluiLista, inclui, exclui, altera and consultaSimples. FaltaSoapClient wraps each
' argument in the request message class named after the operation, sends it through the WCF
' channel and unwraps the return member where the reply has one. Those members are a Long for
' conta, an array of records for lista, and a single record for consulta, inclui and
' consultaSimples; excluiLista, exclui and altera get empty replies. faltaED extends this
' namespace's appED, which carries the shared audit fields, and adds sort and list members built
' from the propLista and ordem types declared here. Value-type members paired with a Specified
' flag are written only while that flag is True, and every setter raises PropertyChanged.
Option Strict On
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Security.Permissions
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace FaltaSoapWs
    
    ''' <summary>
    ''' Base for faltaED, the only derived type named by XmlInclude here, so a faltaED placed where
    ''' an appED is typed is written with xsi:type. It matches the appED of the equipment namespace
    ''' field for field but is a distinct type, so records built for one client cannot be passed to
    ''' the other.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faltaED))>  _
    Public MustInherit Class appED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Date values travel only with their Specified flags: for example, ctrDthAtu set to a date
        ''' while ctrDthAtuSpecified stays False produces no ctrDthAtu element, and the request
        ''' carries no date at all.
        ''' </summary>
        Private ctrDthAtuField As Date
        
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four strings here are written unchanged whenever they are not Nothing, and left out
        ''' when they are.
        ''' </summary>
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        ''' <summary>
        ''' ctrUsuAtu and ctrUsuInc are Long values that, like the dates, are sent only while their
        ''' Specified flags are True, so the default 0 is never sent by accident.
        ''' </summary>
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        ''' <summary>
        ''' delete is always serialized, false by default, since it has no flag.
        ''' </summary>
        Private deleteField As Boolean
        
        ''' <summary>
        ''' A single propLista held by the base; faltaED adds a separate lista array of propLista,
        ''' and both can be filled in one record.
        ''' </summary>
        Private propListaField As propLista
        
        ''' <summary>
        ''' Counting both classes, a faltaED writes the 10 base members at Order 0 to 9 first and
        ''' then its own 17 members at Order 0 to 16.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property ctrDthAtu() As Date
            Get
                Return Me.ctrDthAtuField
            End Get
            Set
                Me.ctrDthAtuField = value
                ' Raised on every assignment, including repeated identical values and assignments
                ' made by XmlSerializer while it reads a response.
                Me.RaisePropertyChanged("ctrDthAtu")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this flag from becoming an element; XmlSerializer still pairs it with
        ''' ctrDthAtu by name.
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
                ' ctrDthInc follows the same pairing as ctrDthAtu; its flag is ctrDthIncSpecified,
                ' and the two must be set together.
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
                ' Setting this flag True with ctrUsuAtu still at 0 sends an explicit 0 rather than
                ' omitting the element.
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
        ''' delete sits at Order 8, just before propLista, in every record of this namespace.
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
        ''' Raised only by appED's and faltaED's setters; propLista and ordem entries raise their
        ''' own separate events.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so faltaED's setters reuse this event; with no handlers attached RaiseEvent is
        ''' a no-op.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public Class faltaED
        Inherits ALTAFEN.FaltaSoapWs.appED
        
        ''' <summary>
        ''' faltaED is the record type that every request of this service carries. Six value fields
        ''' use Specified flags, the text fields drop out when Nothing, and tamanhoPagina and
        ''' numeroPagina have no flags. codFalta and nroIntFalta are Integers sent only with their
        ''' flags; for example, codFalta = 7 without codFaltaSpecified = True is not written at all.
        ''' </summary>
        Private codFaltaField As Integer
        
        Private codFaltaFieldSpecified As Boolean
        
        ''' <summary>
        ''' After a response is read, nroIntFaltaSpecified True means the element was present;
        ''' nroIntFalta alone cannot tell a real 0 from an absent value.
        ''' </summary>
        Private nroIntFaltaField As Integer
        
        Private nroIntFaltaFieldSpecified As Boolean
        
        ''' <summary>
        ''' seqRegAtu follows the same Specified rule; a response record that omits it keeps 0 and
        ''' False.
        ''' </summary>
        Private seqRegAtuField As Integer
        
        Private seqRegAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' The three tp fields are Short, range -32768 to 32767; under Option Strict an Integer
        ''' must be converted with CShort, which throws OverflowException for a value such as 40000
        ''' when overflow checks are on.
        ''' </summary>
        Private tpEtapaField As Short
        
        Private tpEtapaFieldSpecified As Boolean
        
        Private tpFaltaField As Short
        
        Private tpFaltaFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        ''' <summary>
        ''' Five free-text fields, Order 6 to 10; each is written as assigned and omitted when
        ''' Nothing.
        ''' </summary>
        Private txtCategAplicField As String
        
        Private txtDescrCaracField As String
        
        Private txtDescrFaltaField As String
        
        Private txtIncisoAlinField As String
        
        Private txtObsField As String
        
        ''' <summary>
        ''' sistemaOrigem and codPessoalTrabalho are plain strings without flags, omitted when
        ''' Nothing.
        ''' </summary>
        Private sistemaOrigemField As String
        
        ''' <summary>
        ''' tamanhoPagina and numeroPagina have no Specified flags, so every serialized faltaED
        ''' carries both, as 0 when the caller sets neither; a caller cannot leave them out.
        ''' </summary>
        Private tamanhoPaginaField As Integer
        
        Private numeroPaginaField As Integer
        
        ''' <summary>
        ''' Sort keys as ordem entries, serialized as repeated ordenar elements with no wrapper; a
        ''' Nothing array writes none.
        ''' </summary>
        Private ordenarField() As ordem
        
        Private codPessoalTrabalhoField As String
        
        ''' <summary>
        ''' Each entry is written as its own lista element at Order 16, the final position; a
        ''' Nothing array writes none.
        ''' </summary>
        Private listaField() As propLista
        
        ''' <summary>
        ''' Within faltaED the Order numbers restart at 0 and run without gaps to 16; a new member
        ''' needs the next free Order, or the serializer rejects the type for mixing ordered and
        ''' unordered members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codFalta() As Integer
            Get
                Return Me.codFaltaField
            End Get
            Set
                Me.codFaltaField = value
                ' As in appED, the setter notifies even when the value is unchanged, and it leaves
                ' codFaltaSpecified as it was.
                Me.RaisePropertyChanged("codFalta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codFaltaSpecified() As Boolean
            Get
                Return Me.codFaltaFieldSpecified
            End Get
            Set
                Me.codFaltaFieldSpecified = value
                Me.RaisePropertyChanged("codFaltaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property nroIntFalta() As Integer
            Get
                Return Me.nroIntFaltaField
            End Get
            Set
                Me.nroIntFaltaField = value
                Me.RaisePropertyChanged("nroIntFalta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntFaltaSpecified() As Boolean
            Get
                Return Me.nroIntFaltaFieldSpecified
            End Get
            Set
                Me.nroIntFaltaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntFaltaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property tpEtapa() As Short
            Get
                Return Me.tpEtapaField
            End Get
            Set
                Me.tpEtapaField = value
                Me.RaisePropertyChanged("tpEtapa")
            End Set
        End Property
        
        ''' <summary>
        ''' The flag is read when writing and set when reading; a tpEtapa value of 0 with this flag
        ''' True is written as 0.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEtapaSpecified() As Boolean
            Get
                Return Me.tpEtapaFieldSpecified
            End Get
            Set
                Me.tpEtapaFieldSpecified = value
                Me.RaisePropertyChanged("tpEtapaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' tpFalta, like tpEtapa, is only written with tpFaltaSpecified True; for example, tpFalta
        ''' = 3 with the flag True yields a tpFalta element holding 3.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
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
        ''' tpSituacao is the last flagged field of the record; the members after it have no
        ''' Specified flags.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property txtCategAplic() As String
            Get
                Return Me.txtCategAplicField
            End Get
            Set
                Me.txtCategAplicField = value
                Me.RaisePropertyChanged("txtCategAplic")
            End Set
        End Property
        
        ''' <summary>
        ''' txtDescrCarac and txtDescrFalta are separate elements at Order 7 and 8; neither is
        ''' copied into the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property txtDescrCarac() As String
            Get
                Return Me.txtDescrCaracField
            End Get
            Set
                Me.txtDescrCaracField = value
                Me.RaisePropertyChanged("txtDescrCarac")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property txtDescrFalta() As String
            Get
                Return Me.txtDescrFaltaField
            End Get
            Set
                Me.txtDescrFaltaField = value
                Me.RaisePropertyChanged("txtDescrFalta")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property txtIncisoAlin() As String
            Get
                Return Me.txtIncisoAlinField
            End Get
            Set
                Me.txtIncisoAlinField = value
                Me.RaisePropertyChanged("txtIncisoAlin")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property txtObs() As String
            Get
                Return Me.txtObsField
            End Get
            Set
                Me.txtObsField = value
                Me.RaisePropertyChanged("txtObs")
            End Set
        End Property
        
        ''' <summary>
        ''' These members take Order 11 to 16, after txtObs, in declaration order; keep the
        ''' declaration order when editing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property sistemaOrigem() As String
            Get
                Return Me.sistemaOrigemField
            End Get
            Set
                Me.sistemaOrigemField = value
                Me.RaisePropertyChanged("sistemaOrigem")
            End Set
        End Property
        
        ''' <summary>
        ''' For example, a caller setting tamanhoPagina = 20 and numeroPagina = 3 sends those two
        ''' numbers unchanged; no range check happens on the client side, so negative values are
        ''' sent too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property tamanhoPagina() As Integer
            Get
                Return Me.tamanhoPaginaField
            End Get
            Set
                Me.tamanhoPaginaField = value
                Me.RaisePropertyChanged("tamanhoPagina")
            End Set
        End Property
        
        ''' <summary>
        ''' numeroPagina, like tamanhoPagina, is always present in the XML, even for requests that
        ''' never set it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property numeroPagina() As Integer
            Get
                Return Me.numeroPaginaField
            End Get
            Set
                Me.numeroPaginaField = value
                Me.RaisePropertyChanged("numeroPagina")
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing ordenar raises a notification; changing asc or propriedade on an entry raises
        ''' only that ordem's own event.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ordenar", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property ordenar() As ordem()
            Get
                Return Me.ordenarField
            End Get
            Set
                Me.ordenarField = value
                Me.RaisePropertyChanged("ordenar")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property codPessoalTrabalho() As String
            Get
                Return Me.codPessoalTrabalhoField
            End Get
            Set
                Me.codPessoalTrabalhoField = value
                Me.RaisePropertyChanged("codPessoalTrabalho")
            End Set
        End Property
        
        ''' <summary>
        ''' The element name lista here names propLista entries inside a record; the excluiLista
        ''' request uses the same name for whole faltaED records, but at the level of the request
        ''' wrapper, so the two do not collide.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property lista() As propLista()
            Get
                Return Me.listaField
            End Get
            Set
                Me.listaField = value
                Me.RaisePropertyChanged("lista")
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same layout as the equipment namespace's propLista, but a separate type; Inherits Object
    ''' only restates the default base.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class propLista
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private inicioField As Integer
        
        ''' <summary>
        ''' ordem entries may be Nothing, and the IsNullable setting on the property keeps such an
        ''' entry in place as an xsi:nil ordem element instead of dropping it.
        ''' </summary>
        Private ordemField() As ordem
        
        Private tamanhoField As Integer
        
        ''' <summary>
        ''' inicio and tamanho are always written, 0 when unset, since neither has a Specified flag.
        ''' </summary>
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
        
        <System.Xml.Serialization.XmlElementAttribute("ordem", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=1)>  _
        Public Property ordem() As ordem()
            Get
                Return Me.ordemField
            End Get
            Set
                Me.ordemField = value
                Me.RaisePropertyChanged("ordem")
            End Set
        End Property
        
        ''' <summary>
        ''' tamanho is written after all ordem elements, at Order 2, so it closes every propLista in
        ''' the XML.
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
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A sort key of this namespace, used both by propLista.ordem and faltaED.ordenar; asc is
    ''' always written, false when unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class ordem
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ascField As Boolean
        
        ''' <summary>
        ''' propriedade is written verbatim and dropped when Nothing.
        ''' </summary>
        Private propriedadeField As String
        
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
        ''' ordem keeps its own event, so edits to a key do not notify the record or list holding
        ''' it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    
    ''' <summary>
    ''' Request for conta: wrapper conta holding one unqualified faltaED. The record's filled fields
    ''' are the only input, and the reply is the Long in contaResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="conta", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class conta
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public faltaED As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Stores the caller's record by reference; it is serialized only when the call runs, so
        ''' edits before then are sent.
        ''' </summary>
        Public Sub New(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.faltaED = faltaED
        End Sub
    End Class
    
    ''' <summary>
    ''' Reply wrapper for conta holding a single Long.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="contaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class contaResponse
        
        ''' <summary>
        ''' Long reply value; as a value type it cannot be Nothing, so the caller of conta always
        ''' receives a number.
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
    
    ''' <summary>
    ''' Every request here except excluiLista shares this shape, one faltaED inside a wrapper named
    ''' after the operation.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consulta", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consulta
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public faltaED As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.faltaED = faltaED
        End Sub
    End Class
    
    ''' <summary>
    ''' consultaResponse, incluiResponse and consultaSimplesResponse each carry one faltaED under a
    ''' return element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaResponse
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return] As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' Request for lista: one faltaED whose filled fields are sent as they are; the reply can hold
    ''' many records.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="lista", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class lista
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public faltaED As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.faltaED = faltaED
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="listaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class listaResponse
        
        ''' <summary>
        ''' Each record comes back as its own return element inside listaResponse, and the
        ''' serializer gathers them into this array in document order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("return", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return]() As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return]() As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' The only request carrying several records: each array entry is written as a lista element
    ''' directly inside the excluiLista wrapper.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiLista", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiLista
        
        <System.Xml.Serialization.XmlElementAttribute("lista", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public lista() As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        ''' <summary>
        ''' Keeps the caller's array itself, so changing its entries before the call is sent changes
        ''' what is sent.
        ''' </summary>
        Public Sub New(ByVal lista() As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.lista = lista
        End Sub
    End Class
    
    ''' <summary>
    ''' No body members: excluiLista, exclui and altera replies carry no data, so success shows only
    ''' as a return without exception.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiListaResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiListaResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' inclui sends one record and, unlike exclui and altera, gets a record back in incluiResponse.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="inclui", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class inclui
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public faltaED As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.faltaED = faltaED
        End Sub
    End Class
    
    ''' <summary>
    ''' inclui returns a full faltaED; the returned object is a new instance built from the reply,
    ''' not the one passed in.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="incluiResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class incluiResponse
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return] As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="exclui", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class exclui
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public faltaED As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.faltaED = faltaED
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="excluiResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class excluiResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' altera also sends the whole record; flags left False and Nothing strings decide which of its
    ''' fields are present in the request.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="altera", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class altera
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public faltaED As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.faltaED = faltaED
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="alteraResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class alteraResponse
        
        Public Sub New()
            MyBase.New
        End Sub
    End Class
    
    ''' <summary>
    ''' Same request shape as consulta under a different wrapper name, so the service tells the two
    ''' apart only by that name.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimples", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimples
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public faltaED As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.faltaED = faltaED
        End Sub
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(WrapperName:="consultaSimplesResponse", WrapperNamespace:="http://ppe.soap.prv.teltalix.com/", IsWrapped:=true)>  _
    Public Class consultaSimplesResponse
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified),  _
         System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/", Order:=0)>  _
        Public [return] As ALTAFEN.FaltaSoapWs.faltaED
        
        Public Sub New()
            MyBase.New
        End Sub
        
        Public Sub New(ByVal [return] As ALTAFEN.FaltaSoapWs.faltaED)
            MyBase.New
            Me.[return] = [return]
        End Sub
    End Class
    
    ''' <summary>
    ''' WCF client for the faltaED contract. Each operation has an Advanced-only method bound to the
    ''' interface by Implements that forwards the message to MyBase.Channel, and a public method of
    ''' the operation's name that builds the request from plain arguments and unwraps the reply.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "3.0.0.0")>  _
    Public Class FaltaSoapClient
        Inherits System.ServiceModel.ClientBase(Of ALTAFEN.FaltaSoapWs.FaltaSoap)
        Implements ALTAFEN.FaltaSoapWs.FaltaSoap
        
        ''' <summary>
        ''' Constructors only pass through to ClientBase: the parameterless form takes the
        ''' contract's endpoint from configuration, the string forms choose a named endpoint and can
        ''' override its address, and the Binding form supplies everything in code.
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
        ''' Called by conta below through the interface; EditorBrowsable Advanced keeps it off
        ''' default IntelliSense lists.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FaltaSoapWs_FaltaSoap_conta(ByVal request As ALTAFEN.FaltaSoapWs.conta) As ALTAFEN.FaltaSoapWs.contaResponse Implements ALTAFEN.FaltaSoapWs.FaltaSoap.conta
            ' Exceptions from the channel are not caught anywhere in this class and reach the
            ' public caller as thrown.
            Return MyBase.Channel.conta(request)
        End Function
        
        ''' <summary>
        ''' Returns the Long from contaResponse directly; no conversion is involved since both sides
        ''' are Long.
        ''' </summary>
        Public Function conta(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED) As Long
            Dim inValue As ALTAFEN.FaltaSoapWs.conta = New ALTAFEN.FaltaSoapWs.conta()
            inValue.faltaED = faltaED
            ' Calling through the FaltaSoap interface runs the method bound to conta by its
            ' Implements clause.
            Dim retVal As ALTAFEN.FaltaSoapWs.contaResponse = CType(Me,ALTAFEN.FaltaSoapWs.FaltaSoap).conta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FaltaSoapWs_FaltaSoap_consulta(ByVal request As ALTAFEN.FaltaSoapWs.consulta) As ALTAFEN.FaltaSoapWs.consultaResponse Implements ALTAFEN.FaltaSoapWs.FaltaSoap.consulta
            Return MyBase.Channel.consulta(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply's record, a new object distinct from the argument, so the argument is
        ''' never updated in place.
        ''' </summary>
        Public Function consulta(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED) As ALTAFEN.FaltaSoapWs.faltaED
            Dim inValue As ALTAFEN.FaltaSoapWs.consulta = New ALTAFEN.FaltaSoapWs.consulta()
            inValue.faltaED = faltaED
            Dim retVal As ALTAFEN.FaltaSoapWs.consultaResponse = CType(Me,ALTAFEN.FaltaSoapWs.FaltaSoap).consulta(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FaltaSoapWs_FaltaSoap_lista(ByVal request As ALTAFEN.FaltaSoapWs.lista) As ALTAFEN.FaltaSoapWs.listaResponse Implements ALTAFEN.FaltaSoapWs.FaltaSoap.lista
            Return MyBase.Channel.lista(request)
        End Function
        
        ''' <summary>
        ''' Returns the reply's array as is; the records arrive in the order of the return elements.
        ''' </summary>
        Public Function lista(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED) As ALTAFEN.FaltaSoapWs.faltaED()
            Dim inValue As ALTAFEN.FaltaSoapWs.lista = New ALTAFEN.FaltaSoapWs.lista()
            inValue.faltaED = faltaED
            Dim retVal As ALTAFEN.FaltaSoapWs.listaResponse = CType(Me,ALTAFEN.FaltaSoapWs.FaltaSoap).lista(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FaltaSoapWs_FaltaSoap_excluiLista(ByVal request As ALTAFEN.FaltaSoapWs.excluiLista) As ALTAFEN.FaltaSoapWs.excluiListaResponse Implements ALTAFEN.FaltaSoapWs.FaltaSoap.excluiLista
            Return MyBase.Channel.excluiLista(request)
        End Function
        
        ''' <summary>
        ''' The parameter is named lista, matching the request member it fills; the whole array goes
        ''' out in one message and nothing comes back.
        ''' </summary>
        Public Sub excluiLista(ByVal lista() As ALTAFEN.FaltaSoapWs.faltaED)
            Dim inValue As ALTAFEN.FaltaSoapWs.excluiLista = New ALTAFEN.FaltaSoapWs.excluiLista()
            inValue.lista = lista
            Dim retVal As ALTAFEN.FaltaSoapWs.excluiListaResponse = CType(Me,ALTAFEN.FaltaSoapWs.FaltaSoap).excluiLista(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FaltaSoapWs_FaltaSoap_inclui(ByVal request As ALTAFEN.FaltaSoapWs.inclui) As ALTAFEN.FaltaSoapWs.incluiResponse Implements ALTAFEN.FaltaSoapWs.FaltaSoap.inclui
            Return MyBase.Channel.inclui(request)
        End Function
        
        ''' <summary>
        ''' inclui hands back the reply's faltaED; the argument is not updated, so callers must use
        ''' the returned object to see the reply's values.
        ''' </summary>
        Public Function inclui(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED) As ALTAFEN.FaltaSoapWs.faltaED
            Dim inValue As ALTAFEN.FaltaSoapWs.inclui = New ALTAFEN.FaltaSoapWs.inclui()
            inValue.faltaED = faltaED
            Dim retVal As ALTAFEN.FaltaSoapWs.incluiResponse = CType(Me,ALTAFEN.FaltaSoapWs.FaltaSoap).inclui(inValue)
            Return retVal.[return]
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FaltaSoapWs_FaltaSoap_exclui(ByVal request As ALTAFEN.FaltaSoapWs.exclui) As ALTAFEN.FaltaSoapWs.excluiResponse Implements ALTAFEN.FaltaSoapWs.FaltaSoap.exclui
            Return MyBase.Channel.exclui(request)
        End Function
        
        ''' <summary>
        ''' exclui, like altera below, is a Sub because its reply wrapper is empty.
        ''' </summary>
        Public Sub exclui(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED)
            Dim inValue As ALTAFEN.FaltaSoapWs.exclui = New ALTAFEN.FaltaSoapWs.exclui()
            inValue.faltaED = faltaED
            Dim retVal As ALTAFEN.FaltaSoapWs.excluiResponse = CType(Me,ALTAFEN.FaltaSoapWs.FaltaSoap).exclui(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FaltaSoapWs_FaltaSoap_altera(ByVal request As ALTAFEN.FaltaSoapWs.altera) As ALTAFEN.FaltaSoapWs.alteraResponse Implements ALTAFEN.FaltaSoapWs.FaltaSoap.altera
            Return MyBase.Channel.altera(request)
        End Function
        
        ''' <summary>
        ''' Sends the whole record, including the base appED elements such as delete, which is
        ''' always written.
        ''' </summary>
        Public Sub altera(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED)
            Dim inValue As ALTAFEN.FaltaSoapWs.altera = New ALTAFEN.FaltaSoapWs.altera()
            inValue.faltaED = faltaED
            Dim retVal As ALTAFEN.FaltaSoapWs.alteraResponse = CType(Me,ALTAFEN.FaltaSoapWs.FaltaSoap).altera(inValue)
        End Sub
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function FaltaSoapWs_FaltaSoap_consultaSimples(ByVal request As ALTAFEN.FaltaSoapWs.consultaSimples) As ALTAFEN.FaltaSoapWs.consultaSimplesResponse Implements ALTAFEN.FaltaSoapWs.FaltaSoap.consultaSimples
            Return MyBase.Channel.consultaSimples(request)
        End Function
        
        ''' <summary>
        ''' Same wrap, call and unwrap steps as consulta, with the consultaSimples wrapper and
        ''' reply.
        ''' </summary>
        Public Function consultaSimples(ByVal faltaED As ALTAFEN.FaltaSoapWs.faltaED) As ALTAFEN.FaltaSoapWs.faltaED
            Dim inValue As ALTAFEN.FaltaSoapWs.consultaSimples = New ALTAFEN.FaltaSoapWs.consultaSimples()
            inValue.faltaED = faltaED
            Dim retVal As ALTAFEN.FaltaSoapWs.consultaSimplesResponse = CType(Me,ALTAFEN.FaltaSoapWs.FaltaSoap).consultaSimples(inValue)
            Return retVal.[return]
        End Function
    End Class
End Namespace
