' Holds three data classes, historicoED, avaliacaoFaltaED and faltaED, whose public properties
' XmlSerializer maps to unqualified child elements in the sequence fixed by each Order value.
' avaliacaoFaltaED nests a faltaED, and both it and historicoED nest an avaliacaoED and a
' kgid205DED. Every setter first stores into a private backing field and then calls
' RaisePropertyChanged with the property's own name. Each value-type property has an XmlIgnore'd
' companion with a Specified suffix: XmlSerializer writes the element only while that flag is
' True, and sets the flag True when it reads the element. Callers must therefore set a value and
' its flag together, whereas strings and object references need no flag and are left out of the
' XML while Nothing.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace AvaliacaoSoapWs

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class historicoED
        Inherits appIncED

        ''' <summary>
        ''' The nested avaliacaoED reference is Nothing until it is assigned or read from XML.
        ''' Because Nothing already leaves the element out, it needs no Specified flag.
        ''' </summary>
        Private avaliacaoEDField As avaliacaoED

        ''' <summary>
        ''' Held as a Long, so only the numeric value survives: text such as 00123 read from XML
        ''' becomes 123 and is written back as 123, without the leading zeros.
        ''' </summary>
        Private cpfField As Long

        ''' <summary>
        ''' Like every ...FieldSpecified field in this file, this starts False. A new historicoED
        ''' therefore writes no cpf element until the flag is set, whatever number cpfField holds.
        ''' </summary>
        Private cpfFieldSpecified As Boolean

        Private ctrUsuPpeAtuField As Long

        Private ctrUsuPpeAtuFieldSpecified As Boolean

        ''' <summary>
        ''' A Date can never be Nothing; when unset it holds Date.MinValue. Only
        ''' dtCorteRotaFieldSpecified tells an absent value from a real one.
        ''' </summary>
        Private dtCorteRotaField As Date

        Private dtCorteRotaFieldSpecified As Boolean

        ''' <summary>
        ''' Nothing in this class checks that dtInicioField is earlier than dtFimField; each date
        ''' and its flag are stored independently.
        ''' </summary>
        Private dtFimField As Date

        Private dtFimFieldSpecified As Boolean

        Private dtInicioField As Date

        Private dtInicioFieldSpecified As Boolean

        Private dthEventoField As Date

        Private dthEventoFieldSpecified As Boolean

        ''' <summary>
        ''' Plain text held beside the typed dthEventoField; it is stored and serialized as given,
        ''' never parsed or compared with the Date here.
        ''' </summary>
        Private dthEventoFiltroField As String

        ''' <summary>
        ''' Kept apart from nomeExaminadorField: assigning one does not fill, clear or check the
        ''' other.
        ''' </summary>
        Private examinadorKgid205EDField As kgid205DED

        Private nomeExaminadorField As String

        ''' <summary>
        ''' An Integer, while nroIntInscricaoField is a Long. A value of 2147483648 fits
        ''' nroIntInscricao, but as nroIntEquipto it cannot be read, and XmlSerializer rejects the
        ''' whole message with InvalidOperationException.
        ''' </summary>
        Private nroIntEquiptoField As Integer

        Private nroIntEquiptoFieldSpecified As Boolean

        Private nroIntHistoricoField As Integer

        Private nroIntHistoricoFieldSpecified As Boolean

        Private nroIntInfraConferidaField As Integer

        Private nroIntInfraConferidaFieldSpecified As Boolean

        ''' <summary>
        ''' nroIntInscricao is a Long in both historicoED and avaliacaoFaltaED, so a value can be
        ''' copied from one to the other without narrowing.
        ''' </summary>
        Private nroIntInscricaoField As Long

        Private nroIntInscricaoFieldSpecified As Boolean

        Private nroSeqPpeHistField As Integer

        Private nroSeqPpeHistFieldSpecified As Boolean

        ''' <summary>
        ''' A bare Integer code; no allowed range or set of values is checked when it is assigned or
        ''' deserialized.
        ''' </summary>
        Private tpEventoHistField As Integer

        Private tpEventoHistFieldSpecified As Boolean

        ''' <summary>
        ''' No length limit or trimming is applied; XmlSerializer escapes characters such as &lt;
        ''' and &amp; when writing and restores them when reading.
        ''' </summary>
        Private txtDescrHistoricoField As String

        ''' <summary>
        ''' Order fixes element positions, here 0 to 16 in the ordinal alphabetical order of the
        ''' names, so dtInicio (capital I) comes before dthEvento. Once any member has an Order,
        ''' XmlSerializer demands one on every serialized member, so a new property needs its own
        ''' number too.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property avaliacaoED() As avaliacaoED
            Get
                ' Returns the stored reference itself, not a copy, so changing the returned
                ' avaliacaoED changes what this historicoED will serialize.
                Return Me.avaliacaoEDField
            End Get
            Set
                ' The field is assigned before RaisePropertyChanged runs, so code reached from
                ' that call already sees the new value through the getter.
                Me.avaliacaoEDField = value
                ' The name is a string literal and is the only link between the notification and
                ' the property, so renaming the property means changing this text as well.
                Me.RaisePropertyChanged("avaliacaoED")
            End Set
        End Property

        ''' <summary>
        ''' No ElementName is given, so the element is named exactly cpf. XML names are
        ''' case-sensitive, so renaming the property to Cpf would write and expect a different
        ''' element, &lt;Cpf&gt;.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                ' Assigning cpf leaves cpfSpecified untouched; setting cpf to 123 while the flag
                ' is still False sends no cpf element at all.
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, yet XmlSerializer still finds it by the name
        ''' cpf plus Specified. It writes cpf only when this is True, and sets it True when a cpf
        ''' element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfSpecified() As Boolean
            Get
                Return Me.cpfFieldSpecified
            End Get
            Set
                ' This raises a notification of its own, so a caller setting cpf and then
                ' cpfSpecified causes two RaisePropertyChanged calls, one per name.
                Me.cpfFieldSpecified = value
                Me.RaisePropertyChanged("cpfSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The same name and Long type occur on avaliacaoFaltaED, so copying between the two
        ''' classes is direct, provided ctrUsuPpeAtuSpecified is copied along with it.
        ''' </summary>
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
        ''' No DataType is given, so the Date is written as xs:dateTime including its time of day,
        ''' and its Kind decides whether a time-zone offset or Z is appended.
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
                ' Turning this flag off after a date was set keeps dtCorteRotaField intact; the
                ' element is merely left out of the next serialization.
                Me.dtCorteRotaFieldSpecified = value
                Me.RaisePropertyChanged("dtCorteRotaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dtFim() As Date
            Get
                Return Me.dtFimField
            End Get
            Set
                Me.dtFimField = value
                Me.RaisePropertyChanged("dtFim")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtFimSpecified() As Boolean
            Get
                Return Me.dtFimFieldSpecified
            End Get
            Set
                Me.dtFimFieldSpecified = value
                Me.RaisePropertyChanged("dtFimSpecified")
            End Set
        End Property

        ''' <summary>
        ''' dtInicio (Order 5) is written after dtFim (Order 4) because the numbers follow the
        ''' names, not the meaning of the dates.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property dtInicio() As Date
            Get
                Return Me.dtInicioField
            End Get
            Set
                Me.dtInicioField = value
                Me.RaisePropertyChanged("dtInicio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtInicioSpecified() As Boolean
            Get
                Return Me.dtInicioFieldSpecified
            End Get
            Set
                Me.dtInicioFieldSpecified = value
                Me.RaisePropertyChanged("dtInicioSpecified")
            End Set
        End Property

        ''' <summary>
        ''' dthEvento and dthEventoFiltro are separate elements, 6 and 7; either, both or neither
        ''' may be present.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dthEvento() As Date
            Get
                Return Me.dthEventoField
            End Get
            Set
                Me.dthEventoField = value
                Me.RaisePropertyChanged("dthEvento")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthEventoSpecified() As Boolean
            Get
                Return Me.dthEventoFieldSpecified
            End Get
            Set
                Me.dthEventoFieldSpecified = value
                Me.RaisePropertyChanged("dthEventoSpecified")
            End Set
        End Property

        ''' <summary>
        ''' With no Specified flag, presence depends on the value: Nothing omits the element, while
        ''' any other string, even one with no characters, is written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthEventoFiltro() As String
            Get
                Return Me.dthEventoFiltroField
            End Get
            Set
                Me.dthEventoFiltroField = value
                Me.RaisePropertyChanged("dthEventoFiltro")
            End Set
        End Property

        ''' <summary>
        ''' Written as a nested element holding that object's own members; it is left out when
        ''' Nothing and has no separate flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property examinadorKgid205ED() As kgid205DED
            Get
                Return Me.examinadorKgid205EDField
            End Get
            Set
                Me.examinadorKgid205EDField = value
                Me.RaisePropertyChanged("examinadorKgid205ED")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property nomeExaminador() As String
            Get
                Return Me.nomeExaminadorField
            End Get
            Set
                Me.nomeExaminadorField = value
                Me.RaisePropertyChanged("nomeExaminador")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property nroIntEquipto() As Integer
            Get
                Return Me.nroIntEquiptoField
            End Get
            Set
                Me.nroIntEquiptoField = value
                Me.RaisePropertyChanged("nroIntEquipto")
            End Set
        End Property

        ''' <summary>
        ''' A message containing nroIntEquipto sets this True on reading. Without the element, the
        ''' flag stays False and nroIntEquipto stays 0, so 0 alone cannot show whether the element
        ''' came in.
        ''' </summary>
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
        ''' Assigning 0 is not the same as leaving it unset: with nroIntHistoricoSpecified True, 0
        ''' is written as a real element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property nroIntHistorico() As Integer
            Get
                Return Me.nroIntHistoricoField
            End Get
            Set
                Me.nroIntHistoricoField = value
                Me.RaisePropertyChanged("nroIntHistorico")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntHistoricoSpecified() As Boolean
            Get
                Return Me.nroIntHistoricoFieldSpecified
            End Get
            Set
                Me.nroIntHistoricoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntHistoricoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property nroIntInfraConferida() As Integer
            Get
                Return Me.nroIntInfraConferidaField
            End Get
            Set
                Me.nroIntInfraConferidaField = value
                Me.RaisePropertyChanged("nroIntInfraConferida")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntInfraConferidaSpecified() As Boolean
            Get
                Return Me.nroIntInfraConferidaFieldSpecified
            End Get
            Set
                Me.nroIntInfraConferidaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntInfraConferidaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nroSeqPpeHist() As Integer
            Get
                Return Me.nroSeqPpeHistField
            End Get
            Set
                Me.nroSeqPpeHistField = value
                Me.RaisePropertyChanged("nroSeqPpeHist")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroSeqPpeHistSpecified() As Boolean
            Get
                Return Me.nroSeqPpeHistFieldSpecified
            End Get
            Set
                Me.nroSeqPpeHistFieldSpecified = value
                Me.RaisePropertyChanged("nroSeqPpeHistSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property tpEventoHist() As Integer
            Get
                Return Me.tpEventoHistField
            End Get
            Set
                Me.tpEventoHistField = value
                Me.RaisePropertyChanged("tpEventoHist")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpEventoHistSpecified() As Boolean
            Get
                Return Me.tpEventoHistFieldSpecified
            End Get
            Set
                Me.tpEventoHistFieldSpecified = value
                Me.RaisePropertyChanged("tpEventoHistSpecified")
            End Set
        End Property

        ''' <summary>
        ''' The last element (Order 16); as a String it follows the rule that Nothing omits it,
        ''' instead of using a Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property txtDescrHistorico() As String
            Get
                Return Me.txtDescrHistoricoField
            End Get
            Set
                Me.txtDescrHistoricoField = value
                ' As in every setter here, the notification is raised even when the new text
                ' equals the old, since no comparison is made first.
                Me.RaisePropertyChanged("txtDescrHistorico")
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class avaliacaoFaltaED
        Inherits appIncED

        ''' <summary>
        ''' Like historicoED, this class holds an avaliacaoED and a kgid205DED. The two classes
        ''' share several members by name and type, but nothing links their instances.
        ''' </summary>
        Private avaliacaoEDField As avaliacaoED

        Private cfcAvaliacaoField As String

        ''' <summary>
        ''' A Long like historicoED's cpfField but under another name, so code mapping between the
        ''' two classes must pair them explicitly.
        ''' </summary>
        Private cpfCandidatoField As Long

        Private cpfCandidatoFieldSpecified As Boolean

        Private ctrUsuPpeAtuField As Long

        Private ctrUsuPpeAtuFieldSpecified As Boolean

        ''' <summary>
        ''' Free text, separate from dthFaltaFiltroField; neither string is parsed or checked
        ''' against the Date members.
        ''' </summary>
        Private dataFiltroField As String

        Private descLocalField As String

        Private dtCorteRotaField As Date

        Private dtCorteRotaFieldSpecified As Boolean

        ''' <summary>
        ''' A single instant. dthFaltaInicioField and dthFaltaFimField are separate Dates with their
        ''' own flags, and nothing here checks that dthFalta lies between them or that the start
        ''' precedes the end.
        ''' </summary>
        Private dthFaltaField As Date

        Private dthFaltaFieldSpecified As Boolean

        Private dthFaltaFiltroField As String

        Private dthFaltaFimField As Date

        Private dthFaltaFimFieldSpecified As Boolean

        Private dthFaltaInicioField As Date

        Private dthFaltaInicioFieldSpecified As Boolean

        Private examinadorKgid205EDField As kgid205DED

        ''' <summary>
        ''' Holds one faltaED, which has its own tpFalta; that value and tpFaltaField on this class
        ''' are stored and serialized separately.
        ''' </summary>
        Private faltaEDField As faltaED

        ''' <summary>
        ''' A Short holds only -32768 to 32767; an incoming mmssFalta of 40000 cannot be read, and
        ''' XmlSerializer fails the whole message with InvalidOperationException.
        ''' </summary>
        Private mmssFaltaField As Short

        Private mmssFaltaFieldSpecified As Boolean

        Private nomeExaminadorField As String

        Private normaEDField As normaED

        ''' <summary>
        ''' nroCpfExaminadorField, nomeExaminadorField and examinadorKgid205EDField are three
        ''' independent members; no code here keeps them consistent.
        ''' </summary>
        Private nroCpfExaminadorField As Long

        Private nroCpfExaminadorFieldSpecified As Boolean

        Private nroIntAvaliacaoFaltaField As Integer

        Private nroIntAvaliacaoFaltaFieldSpecified As Boolean

        Private nroIntEquiptoField As Integer

        Private nroIntEquiptoFieldSpecified As Boolean

        Private nroIntInscricaoField As Long

        Private nroIntInscricaoFieldSpecified As Boolean

        Private nroSeqPpeFaltaField As Integer

        Private nroSeqPpeFaltaFieldSpecified As Boolean

        ''' <summary>
        ''' No lower bound is enforced: a negative count is stored and, with its flag set,
        ''' serialized as given.
        ''' </summary>
        Private qtdFaltaField As Integer

        Private qtdFaltaFieldSpecified As Boolean

        ''' <summary>
        ''' An Integer here but a Short on faltaED. Copying 40000 from this tpFalta into
        ''' faltaED.tpFalta overflows, which under Visual Basic's default overflow checking throws
        ''' OverflowException.
        ''' </summary>
        Private tpFaltaField As Integer

        Private tpFaltaFieldSpecified As Boolean

        ''' <summary>
        ''' A String, while the other tp... members in this file are numeric, so it carries whatever
        ''' text the caller supplies.
        ''' </summary>
        Private tpLocalField As String

        Private txtCategAgendAvaliacaoField As String

        ''' <summary>
        ''' Order runs 0 to 24 here, again in ordinal name order, so dtCorteRota (Order 6) comes
        ''' before dthFalta (Order 7) because capital C sorts before h.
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
        Public Property cfcAvaliacao() As String
            Get
                Return Me.cfcAvaliacaoField
            End Get
            Set
                Me.cfcAvaliacaoField = value
                Me.RaisePropertyChanged("cfcAvaliacao")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property cpfCandidato() As Long
            Get
                Return Me.cpfCandidatoField
            End Get
            Set
                Me.cpfCandidatoField = value
                Me.RaisePropertyChanged("cpfCandidato")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property cpfCandidatoSpecified() As Boolean
            Get
                Return Me.cpfCandidatoFieldSpecified
            End Get
            Set
                Me.cpfCandidatoFieldSpecified = value
                Me.RaisePropertyChanged("cpfCandidatoSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property dataFiltro() As String
            Get
                Return Me.dataFiltroField
            End Get
            Set
                Me.dataFiltroField = value
                Me.RaisePropertyChanged("dataFiltro")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property descLocal() As String
            Get
                Return Me.descLocalField
            End Get
            Set
                Me.descLocalField = value
                Me.RaisePropertyChanged("descLocal")
            End Set
        End Property

        ''' <summary>
        ''' Same name and Date type as historicoED.dtCorteRota, with the same Kind-dependent
        ''' time-zone output when written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dthFalta() As Date
            Get
                Return Me.dthFaltaField
            End Get
            Set
                Me.dthFaltaField = value
                Me.RaisePropertyChanged("dthFalta")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFaltaSpecified() As Boolean
            Get
                Return Me.dthFaltaFieldSpecified
            End Get
            Set
                Me.dthFaltaFieldSpecified = value
                Me.RaisePropertyChanged("dthFaltaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dthFaltaFiltro() As String
            Get
                Return Me.dthFaltaFiltroField
            End Get
            Set
                Me.dthFaltaFiltroField = value
                Me.RaisePropertyChanged("dthFaltaFiltro")
            End Set
        End Property

        ''' <summary>
        ''' dthFaltaFim (Order 9) is written before dthFaltaInicio (Order 10), following the names
        ''' rather than the timeline.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
        Public Property dthFaltaFim() As Date
            Get
                Return Me.dthFaltaFimField
            End Get
            Set
                Me.dthFaltaFimField = value
                Me.RaisePropertyChanged("dthFaltaFim")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFaltaFimSpecified() As Boolean
            Get
                Return Me.dthFaltaFimFieldSpecified
            End Get
            Set
                Me.dthFaltaFimFieldSpecified = value
                Me.RaisePropertyChanged("dthFaltaFimSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthFaltaInicio() As Date
            Get
                Return Me.dthFaltaInicioField
            End Get
            Set
                Me.dthFaltaInicioField = value
                Me.RaisePropertyChanged("dthFaltaInicio")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFaltaInicioSpecified() As Boolean
            Get
                Return Me.dthFaltaInicioFieldSpecified
            End Get
            Set
                Me.dthFaltaInicioFieldSpecified = value
                Me.RaisePropertyChanged("dthFaltaInicioSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property examinadorKgid205ED() As kgid205DED
            Get
                Return Me.examinadorKgid205EDField
            End Get
            Set
                Me.examinadorKgid205EDField = value
                Me.RaisePropertyChanged("examinadorKgid205ED")
            End Set
        End Property

        ''' <summary>
        ''' Element 12 nests a whole faltaED, whose own elements appear inside it in faltaED's Order
        ''' 0 to 10.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property faltaED() As faltaED
            Get
                Return Me.faltaEDField
            End Get
            Set
                Me.faltaEDField = value
                Me.RaisePropertyChanged("faltaED")
            End Set
        End Property

        ''' <summary>
        ''' Written as xs:short. The Short type alone limits the range, since the setter checks
        ''' nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property mmssFalta() As Short
            Get
                Return Me.mmssFaltaField
            End Get
            Set
                Me.mmssFaltaField = value
                Me.RaisePropertyChanged("mmssFalta")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property mmssFaltaSpecified() As Boolean
            Get
                Return Me.mmssFaltaFieldSpecified
            End Get
            Set
                Me.mmssFaltaFieldSpecified = value
                Me.RaisePropertyChanged("mmssFaltaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property nomeExaminador() As String
            Get
                Return Me.nomeExaminadorField
            End Get
            Set
                Me.nomeExaminadorField = value
                Me.RaisePropertyChanged("nomeExaminador")
            End Set
        End Property

        ''' <summary>
        ''' Another nested reference; Nothing omits it, and there is no flag to set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property normaED() As normaED
            Get
                Return Me.normaEDField
            End Get
            Set
                Me.normaEDField = value
                Me.RaisePropertyChanged("normaED")
            End Set
        End Property

        ''' <summary>
        ''' Element 16; the Long type lets it carry values beyond Integer's 2147483647, unlike
        ''' nroIntAvaliacaoFalta at Order 17.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property nroCpfExaminador() As Long
            Get
                Return Me.nroCpfExaminadorField
            End Get
            Set
                Me.nroCpfExaminadorField = value
                Me.RaisePropertyChanged("nroCpfExaminador")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroCpfExaminadorSpecified() As Boolean
            Get
                Return Me.nroCpfExaminadorFieldSpecified
            End Get
            Set
                Me.nroCpfExaminadorFieldSpecified = value
                Me.RaisePropertyChanged("nroCpfExaminadorSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
        Public Property nroIntAvaliacaoFalta() As Integer
            Get
                Return Me.nroIntAvaliacaoFaltaField
            End Get
            Set
                Me.nroIntAvaliacaoFaltaField = value
                Me.RaisePropertyChanged("nroIntAvaliacaoFalta")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoFaltaSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFaltaFieldSpecified
            End Get
            Set
                Me.nroIntAvaliacaoFaltaFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoFaltaSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property qtdFalta() As Integer
            Get
                Return Me.qtdFaltaField
            End Get
            Set
                ' Setting qtdFalta to 3 without qtdFaltaSpecified = True leaves the count out of
                ' the XML; reading a message that has the element sets both.
                Me.qtdFaltaField = value
                Me.RaisePropertyChanged("qtdFalta")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdFaltaSpecified() As Boolean
            Get
                Return Me.qtdFaltaFieldSpecified
            End Get
            Set
                Me.qtdFaltaFieldSpecified = value
                Me.RaisePropertyChanged("qtdFaltaSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Written as xs:int here, whereas faltaED writes its tpFalta as xs:short; the same element
        ''' name appears under different parent elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=22)>  _
        Public Property tpFalta() As Integer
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

        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=23)>  _
        Public Property tpLocal() As String
            Get
                Return Me.tpLocalField
            End Get
            Set
                Me.tpLocalField = value
                Me.RaisePropertyChanged("tpLocal")
            End Set
        End Property

        ''' <summary>
        ''' Last element (Order 24); a String, so it is omitted while Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=24)>  _
        Public Property txtCategAgendAvaliacao() As String
            Get
                Return Me.txtCategAgendAvaliacaoField
            End Get
            Set
                Me.txtCategAgendAvaliacaoField = value
                Me.RaisePropertyChanged("txtCategAgendAvaliacao")
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.example/"),  _
     System.SerializableAttribute()>  _
    Partial Public Class faltaED
        Inherits appED

        ''' <summary>
        ''' faltaED inherits from appED rather than appIncED, but its value-type members follow the
        ''' same value-plus-flag pattern as the other two classes.
        ''' </summary>
        Private codFaltaField As Integer

        Private codFaltaFieldSpecified As Boolean

        Private nroIntFaltaField As Integer

        Private nroIntFaltaFieldSpecified As Boolean

        ''' <summary>
        ''' A plain Integer that nothing here increments, so any sequence value comes from the XML
        ''' or from the caller.
        ''' </summary>
        Private seqRegAtuField As Integer

        Private seqRegAtuFieldSpecified As Boolean

        ''' <summary>
        ''' tpEtapaField, tpFaltaField and tpSituacaoField are Shorts limited to -32768 to 32767; a
        ''' wider value in the XML fails deserialization.
        ''' </summary>
        Private tpEtapaField As Short

        Private tpEtapaFieldSpecified As Boolean

        Private tpFaltaField As Short

        Private tpFaltaFieldSpecified As Boolean

        Private tpSituacaoField As Short

        Private tpSituacaoFieldSpecified As Boolean

        ''' <summary>
        ''' The five text fields from here on have no flags; each is omitted while Nothing and
        ''' written as given otherwise.
        ''' </summary>
        Private txtCategAplicField As String

        Private txtDescrCaracField As String

        Private txtDescrFaltaField As String

        Private txtIncisoAlinField As String

        Private txtObsField As String

        ''' <summary>
        ''' Order runs 0 to 10 in this class, and these positions apply inside the faltaED element
        ''' wherever it is nested, such as under avaliacaoFaltaED.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property codFalta() As Integer
            Get
                Return Me.codFaltaField
            End Get
            Set
                Me.codFaltaField = value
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
        ''' When this is filled from avaliacaoFaltaED.tpFalta, the Integer must be narrowed; with
        ''' Option Strict On that needs an explicit CShort.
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

        ''' <summary>
        ''' Last element of faltaED (Order 10); a new member placed after it would take Order 11.
        ''' </summary>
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
    End Class

End Namespace
