' Holds one record for a SOAP exchange as a plain data object that XmlSerializer reads from and
' writes to XML, and adds no logic beyond storage. Each value sits in a private backing field
' behind a public property. Each setter stores the value and then passes the property's own name
' to RaisePropertyChanged. Every numeric and Date value is paired with a Boolean "Specified"
' property that XmlSerializer consults to decide whether that element is present. The Order values
' 0 through 51 fix the sequence of the child elements, and four array properties carry repeated
' nested records.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace AvaliacaoSoapWs
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Partial Public Class avaliacaoED
        Inherits appED
        
        ''' <summary>
        ''' Backing fields, one per property, each read and written only through its matching
        ''' property. Fields the caller never sets keep the language defaults: Nothing for strings,
        ''' arrays and objects, 0 for numbers, False for flags, and Date.MinValue for dates.
        ''' </summary>
        Private assCandidatoField As String
        
        ''' <summary>
        ''' String fields have no companion flag: Nothing means the element is left out of the XML,
        ''' while an empty string is still written as an empty element.
        ''' </summary>
        Private cfcField As String
        
        ''' <summary>
        ''' Value-type fields such as this Long can never be Nothing, so the flag on the next line
        ''' carries "present or absent" instead.
        ''' </summary>
        Private codOper2ExamField As Long
        
        ''' <summary>
        ''' Companion flag for codOper2ExamField. It stays False until a caller or the deserializer
        ''' sets it, so a fresh object serializes without this element.
        ''' </summary>
        Private codOper2ExamFieldSpecified As Boolean
        
        Private codOperScaAgField As Long
        
        Private codOperScaAgFieldSpecified As Boolean
        
        ''' <summary>
        ''' Kept as a Long, so leading zeros are not stored: the text "01234567890" becomes
        ''' 1234567890, and it is written back as "1234567890". Code that needs a fixed-width string
        ''' must pad the number itself.
        ''' </summary>
        Private cpfField As Long
        
        Private cpfFieldSpecified As Boolean
        
        Private ctrUsuPpeAtuField As Long
        
        Private ctrUsuPpeAtuFieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike dataFimField and dataInicioField, this is plain text and is passed through as-is.
        ''' The code applies no date parsing or format check to it.
        ''' </summary>
        Private dataFiltroField As String
        
        ''' <summary>
        ''' A Date field has no "empty" value. When no element arrives, it holds Date.MinValue, so
        ''' read dataFimSpecified rather than testing the date itself.
        ''' </summary>
        Private dataFimField As Date
        
        Private dataFimFieldSpecified As Boolean
        
        Private dataInicioField As Date
        
        Private dataInicioFieldSpecified As Boolean
        
        Private dtCorteRotaField As Date
        
        Private dtCorteRotaFieldSpecified As Boolean
        
        ''' <summary>
        ''' The begin and end date/time pairs below are independent fields. Nothing here checks that
        ''' an end falls after its start or that a start is set before an end.
        ''' </summary>
        Private dthFimBalizaField As Date
        
        Private dthFimBalizaFieldSpecified As Boolean
        
        Private dthFimPercursoField As Date
        
        Private dthFimPercursoFieldSpecified As Boolean
        
        Private dthFimProvaField As Date
        
        Private dthFimProvaFieldSpecified As Boolean
        
        Private dthInicBalizaField As Date
        
        Private dthInicBalizaFieldSpecified As Boolean
        
        Private dthInicPercursoField As Date
        
        Private dthInicPercursoFieldSpecified As Boolean
        
        Private dthInicProvaField As Date
        
        Private dthInicProvaFieldSpecified As Boolean
        
        Private dthSitProcessField As Date
        
        Private dthSitProcessFieldSpecified As Boolean
        
        ''' <summary>
        ''' A nested object reference with no Specified flag: Nothing leaves the element out, and
        ''' any instance is written as a child element with its own members.
        ''' </summary>
        Private examinadorKgid205EDField As kgid205DED
        
        Private hmsHistoricoField As Integer
        
        Private hmsHistoricoFieldSpecified As Boolean
        
        Private indOcorrenciaField As Integer
        
        Private indOcorrenciaFieldSpecified As Boolean
        
        ''' <summary>
        ''' SByte holds only -128 to 127, so assigning a larger number from an Integer fails at run
        ''' time with an overflow rather than wrapping.
        ''' </summary>
        Private indPendLadvField As SByte
        
        Private indPendLadvFieldSpecified As Boolean
        
        Private indResultadoField As Integer
        
        Private indResultadoFieldSpecified As Boolean
        
        ''' <summary>
        ''' The four list fields are arrays. Nothing and a zero-length array both produce no
        ''' elements on output, and the code does not tell the two apart.
        ''' </summary>
        Private listaAcidenteField() As acidenteED
        
        Private listaAvaliacaoFaltaField() As avaliacaoFaltaED
        
        Private listaHistoricoField() As historicoED
        
        Private listaObservacaoField() As observacaoED
        
        ''' <summary>
        ''' Free-text fields are stored without trimming or length limits. Any length limit has to
        ''' be enforced by the code that fills them.
        ''' </summary>
        Private nomeExaminadorField As String
        
        Private nroIntAvaliacaoField As Integer
        
        Private nroIntAvaliacaoFieldSpecified As Boolean
        
        Private nroIntEquiptoField As Integer
        
        Private nroIntEquiptoFieldSpecified As Boolean
        
        Private nroIntExameField As Long
        
        Private nroIntExameFieldSpecified As Boolean
        
        Private nroIntInscricaoField As Long
        
        Private nroIntInscricaoFieldSpecified As Boolean
        
        Private nroIntMotivoField As Integer
        
        Private nroIntMotivoFieldSpecified As Boolean
        
        Private nroIntTurmaField As Long
        
        Private nroIntTurmaFieldSpecified As Boolean
        
        Private provaKgid168EDField As kgid168DED
        
        ''' <summary>
        ''' Another SByte, so its valid range is -128 to 127. For example, 130 coming from an
        ''' Integer source overflows.
        ''' </summary>
        Private qtdPontosField As SByte
        
        Private qtdPontosFieldSpecified As Boolean
        
        Private renachField As String
        
        Private samdHistoricoField As Integer
        
        Private samdHistoricoFieldSpecified As Boolean
        
        Private sitAvaliacaoField As Integer
        
        Private sitAvaliacaoFieldSpecified As Boolean
        
        Private tpOcorrenciaField As Integer
        
        Private tpOcorrenciaFieldSpecified As Boolean
        
        Private tpSitProcessField As Integer
        
        Private tpSitProcessFieldSpecified As Boolean
        
        Private txtAvalOcorrenciaField As String
        
        Private txtCategAgendField As String
        
        Private txtCronometroField As String
        
        Private txtCronometroBalizaField As String
        
        Private txtCronometroPercursoField As String
        
        Private txtIdVideoField As String
        
        Private txtMotivoField As String
        
        Private txtObservacaoField As String
        
        Private txtOcorrenciaField As String
        
        Private txtPlacaAgField As String
        
        Private txtPlacaProvaField As String
        
        Private txtRestrMedicField As String
        
        ''' <summary>
        ''' Order pins this element first among the 52 ordered elements. XmlSerializer refuses a
        ''' type where some serialized members have Order and others do not, so a new property here
        ''' also needs an Order value. Unqualified writes the child element name without the class's
        ''' XML namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property assCandidato() As String
            Get
                ' The getter returns the stored reference directly, with no copy, default
                ' substitution or trimming.
                Return Me.assCandidatoField
            End Get
            Set
                ' The value is stored before the notification on the next line, so anything
                ' reached through that call that reads assCandidato already sees the new value.
                Me.assCandidatoField = value
                ' The string must match the property name exactly, so renaming the property
                ' requires editing this literal too. The call runs on every assignment, even when
                ' the new value equals the old one.
                Me.RaisePropertyChanged("assCandidato")
            End Set
        End Property
        
        ''' <summary>
        ''' Nothing omits the cfc element when writing. When reading, a missing element leaves
        ''' cfcField at Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property cfc() As String
            Get
                Return Me.cfcField
            End Get
            Set
                Me.cfcField = value
                Me.RaisePropertyChanged("cfc")
            End Set
        End Property
        
        ''' <summary>
        ''' This value is written only when codOper2ExamSpecified is True. Setting codOper2Exam
        ''' alone does not make it appear in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property codOper2Exam() As Long
            Get
                Return Me.codOper2ExamField
            End Get
            Set
                Me.codOper2ExamField = value
                Me.RaisePropertyChanged("codOper2Exam")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer recognizes it by the name
        ''' pattern "&lt;member&gt;Specified": it reads the flag before writing codOper2Exam, and
        ''' sets it to True when that element is read.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOper2ExamSpecified() As Boolean
            Get
                Return Me.codOper2ExamFieldSpecified
            End Get
            Set
                ' The flag and the value are separate members. A caller that sets both raises two
                ' notifications, one per name.
                Me.codOper2ExamFieldSpecified = value
                Me.RaisePropertyChanged("codOper2ExamSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property codOperScaAg() As Long
            Get
                Return Me.codOperScaAgField
            End Get
            Set
                Me.codOperScaAgField = value
                Me.RaisePropertyChanged("codOperScaAg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property codOperScaAgSpecified() As Boolean
            Get
                Return Me.codOperScaAgFieldSpecified
            End Get
            Set
                Me.codOperScaAgFieldSpecified = value
                Me.RaisePropertyChanged("codOperScaAgSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' As with the other numeric members, a cpf of 0 is still written when cpfSpecified is
        ''' True. Whether the element appears depends only on the flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property cpf() As Long
            Get
                Return Me.cpfField
            End Get
            Set
                Me.cpfField = value
                Me.RaisePropertyChanged("cpf")
            End Set
        End Property
        
        ''' <summary>
        ''' Traced: setting cpf = 123 with this flag still False writes no cpf element. After also
        ''' setting cpfSpecified = True, the XML carries cpf with the value 123. Reading XML without
        ''' cpf leaves cpf at 0 and this flag at False.
        ''' </summary>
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
        
        ''' <summary>
        ''' ctrUsuPpeAtu follows the same Long-plus-flag pattern as cpf. The flag must be set for a
        ''' nonzero or zero value to be sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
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
        ''' dataFiltro is text, so whatever format the caller supplies is sent unchanged. The code
        ''' does not compare it with dataInicio or dataFim.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=6)>  _
        Public Property dataFiltro() As String
            Get
                Return Me.dataFiltroField
            End Get
            Set
                Me.dataFiltroField = value
                Me.RaisePropertyChanged("dataFiltro")
            End Set
        End Property
        
        ''' <summary>
        ''' Date members are written in XML dateTime form by XmlSerializer, which includes the time
        ''' part. A date meant as a whole day still carries a midnight time.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=7)>  _
        Public Property dataFim() As Date
            Get
                Return Me.dataFimField
            End Get
            Set
                Me.dataFimField = value
                Me.RaisePropertyChanged("dataFim")
            End Set
        End Property
        
        ''' <summary>
        ''' When this flag is False after reading, dataFim holds Date.MinValue. Code that formats or
        ''' compares dataFim without checking the flag will use that minimum date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataFimSpecified() As Boolean
            Get
                Return Me.dataFimFieldSpecified
            End Get
            Set
                Me.dataFimFieldSpecified = value
                Me.RaisePropertyChanged("dataFimSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=8)>  _
        Public Property dataInicio() As Date
            Get
                Return Me.dataInicioField
            End Get
            Set
                Me.dataInicioField = value
                Me.RaisePropertyChanged("dataInicio")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dataInicioSpecified() As Boolean
            Get
                Return Me.dataInicioFieldSpecified
            End Get
            Set
                Me.dataInicioFieldSpecified = value
                Me.RaisePropertyChanged("dataInicioSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dtCorteRota follows the same Date-plus-flag pattern. The element is written only when
        ''' dtCorteRotaSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=9)>  _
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
        ''' The end of a phase and its start (dthInicBaliza, Order 13) are set and sent separately.
        ''' Sending only one of the pair is allowed by this class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=10)>  _
        Public Property dthFimBaliza() As Date
            Get
                Return Me.dthFimBalizaField
            End Get
            Set
                Me.dthFimBalizaField = value
                Me.RaisePropertyChanged("dthFimBaliza")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimBalizaSpecified() As Boolean
            Get
                Return Me.dthFimBalizaFieldSpecified
            End Get
            Set
                Me.dthFimBalizaFieldSpecified = value
                Me.RaisePropertyChanged("dthFimBalizaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=11)>  _
        Public Property dthFimPercurso() As Date
            Get
                Return Me.dthFimPercursoField
            End Get
            Set
                Me.dthFimPercursoField = value
                Me.RaisePropertyChanged("dthFimPercurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimPercursoSpecified() As Boolean
            Get
                Return Me.dthFimPercursoFieldSpecified
            End Get
            Set
                Me.dthFimPercursoFieldSpecified = value
                Me.RaisePropertyChanged("dthFimPercursoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The dthFimProva element comes before dthInicProva in the XML because Order follows the
        ''' alphabetical member sequence, not start-then-end.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=12)>  _
        Public Property dthFimProva() As Date
            Get
                Return Me.dthFimProvaField
            End Get
            Set
                Me.dthFimProvaField = value
                Me.RaisePropertyChanged("dthFimProva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthFimProvaSpecified() As Boolean
            Get
                Return Me.dthFimProvaFieldSpecified
            End Get
            Set
                Me.dthFimProvaFieldSpecified = value
                Me.RaisePropertyChanged("dthFimProvaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthInicBaliza may be later than dthFimBaliza. The setter accepts any Date, and no member
        ''' compares the two.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=13)>  _
        Public Property dthInicBaliza() As Date
            Get
                Return Me.dthInicBalizaField
            End Get
            Set
                Me.dthInicBalizaField = value
                Me.RaisePropertyChanged("dthInicBaliza")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicBalizaSpecified() As Boolean
            Get
                Return Me.dthInicBalizaFieldSpecified
            End Get
            Set
                Me.dthInicBalizaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicBalizaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=14)>  _
        Public Property dthInicPercurso() As Date
            Get
                Return Me.dthInicPercursoField
            End Get
            Set
                Me.dthInicPercursoField = value
                Me.RaisePropertyChanged("dthInicPercurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicPercursoSpecified() As Boolean
            Get
                Return Me.dthInicPercursoFieldSpecified
            End Get
            Set
                Me.dthInicPercursoFieldSpecified = value
                Me.RaisePropertyChanged("dthInicPercursoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=15)>  _
        Public Property dthInicProva() As Date
            Get
                Return Me.dthInicProvaField
            End Get
            Set
                Me.dthInicProvaField = value
                Me.RaisePropertyChanged("dthInicProva")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthInicProvaSpecified() As Boolean
            Get
                Return Me.dthInicProvaFieldSpecified
            End Get
            Set
                Me.dthInicProvaFieldSpecified = value
                Me.RaisePropertyChanged("dthInicProvaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' dthSitProcess is a Date paired with dthSitProcessSpecified, with the same rules as the
        ''' other date members: the flag, not the date value, controls output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=16)>  _
        Public Property dthSitProcess() As Date
            Get
                Return Me.dthSitProcessField
            End Get
            Set
                Me.dthSitProcessField = value
                Me.RaisePropertyChanged("dthSitProcess")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dthSitProcessSpecified() As Boolean
            Get
                Return Me.dthSitProcessFieldSpecified
            End Get
            Set
                Me.dthSitProcessFieldSpecified = value
                Me.RaisePropertyChanged("dthSitProcessSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Holds a kgid205DED reference. Because it has no flag, assigning Nothing removes the
        ''' whole nested element from the output.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=17)>  _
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
        ''' hmsHistorico and samdHistorico (Order 36) are plain Integers with flags. The code gives
        ''' them no range or format check.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=18)>  _
        Public Property hmsHistorico() As Integer
            Get
                Return Me.hmsHistoricoField
            End Get
            Set
                Me.hmsHistoricoField = value
                Me.RaisePropertyChanged("hmsHistorico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property hmsHistoricoSpecified() As Boolean
            Get
                Return Me.hmsHistoricoFieldSpecified
            End Get
            Set
                Me.hmsHistoricoFieldSpecified = value
                Me.RaisePropertyChanged("hmsHistoricoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=19)>  _
        Public Property indOcorrencia() As Integer
            Get
                Return Me.indOcorrenciaField
            End Get
            Set
                Me.indOcorrenciaField = value
                Me.RaisePropertyChanged("indOcorrencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indOcorrenciaSpecified() As Boolean
            Get
                Return Me.indOcorrenciaFieldSpecified
            End Get
            Set
                Me.indOcorrenciaFieldSpecified = value
                Me.RaisePropertyChanged("indOcorrenciaSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning a value outside -128..127 from a wider numeric type throws an overflow during
        ''' conversion, before this setter runs.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=20)>  _
        Public Property indPendLadv() As SByte
            Get
                Return Me.indPendLadvField
            End Get
            Set
                Me.indPendLadvField = value
                Me.RaisePropertyChanged("indPendLadv")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indPendLadvSpecified() As Boolean
            Get
                Return Me.indPendLadvFieldSpecified
            End Get
            Set
                Me.indPendLadvFieldSpecified = value
                Me.RaisePropertyChanged("indPendLadvSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' indResultado is an Integer whose accepted values are not restricted here. Any Integer is
        ''' stored and, with the flag set, sent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=21)>  _
        Public Property indResultado() As Integer
            Get
                Return Me.indResultadoField
            End Get
            Set
                Me.indResultadoField = value
                Me.RaisePropertyChanged("indResultado")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indResultadoSpecified() As Boolean
            Get
                Return Me.indResultadoFieldSpecified
            End Get
            Set
                Me.indResultadoFieldSpecified = value
                Me.RaisePropertyChanged("indResultadoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array, instead of XmlArray, writes each item as its own sibling element
        ''' named listaAcidente with no wrapping element. IsNullable lets a Nothing entry inside the
        ''' array be written as a nil element instead of being dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaAcidente", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=22)>  _
        Public Property listaAcidente() As acidenteED()
            Get
                ' The caller receives the same array instance held in the field. Changing one of
                ' its items alters this object without passing through the setter or raising a
                ' notification.
                Return Me.listaAcidenteField
            End Get
            Set
                ' Only replacing the whole array is announced. To add an item, a caller must build
                ' a new array and assign it here.
                Me.listaAcidenteField = value
                Me.RaisePropertyChanged("listaAcidente")
            End Set
        End Property
        
        ''' <summary>
        ''' listaAvaliacaoFalta uses the same flat repeated-element layout as listaAcidente, so its
        ''' items sit directly after the listaAcidente items in element order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaAvaliacaoFalta", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=23)>  _
        Public Property listaAvaliacaoFalta() As avaliacaoFaltaED()
            Get
                Return Me.listaAvaliacaoFaltaField
            End Get
            Set
                Me.listaAvaliacaoFaltaField = value
                Me.RaisePropertyChanged("listaAvaliacaoFalta")
            End Set
        End Property
        
        ''' <summary>
        ''' listaHistorico follows the same flat layout. Items are kept in array order, so their
        ''' position in the XML matches their index.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaHistorico", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=24)>  _
        Public Property listaHistorico() As historicoED()
            Get
                Return Me.listaHistoricoField
            End Get
            Set
                Me.listaHistoricoField = value
                Me.RaisePropertyChanged("listaHistorico")
            End Set
        End Property
        
        ''' <summary>
        ''' listaObservacao is the last of the four lists, and Order 25 places its items before
        ''' nomeExaminador.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("listaObservacao", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true, Order:=25)>  _
        Public Property listaObservacao() As observacaoED()
            Get
                Return Me.listaObservacaoField
            End Get
            Set
                Me.listaObservacaoField = value
                Me.RaisePropertyChanged("listaObservacao")
            End Set
        End Property
        
        ''' <summary>
        ''' Plain string with no flag. Nothing omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=26)>  _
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
        ''' nroIntAvaliacao and nroIntEquipto are Integer while nroIntExame, nroIntInscricao and
        ''' nroIntTurma are Long, so a number above Integer's maximum fits only in the Long members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=27)>  _
        Public Property nroIntAvaliacao() As Integer
            Get
                Return Me.nroIntAvaliacaoField
            End Get
            Set
                Me.nroIntAvaliacaoField = value
                Me.RaisePropertyChanged("nroIntAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntAvaliacaoSpecified() As Boolean
            Get
                Return Me.nroIntAvaliacaoFieldSpecified
            End Get
            Set
                Me.nroIntAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntAvaliacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=28)>  _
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
        ''' nroIntExame is a Long with a flag. A value of 0 with nroIntExameSpecified True is sent
        ''' as 0, not omitted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=29)>  _
        Public Property nroIntExame() As Long
            Get
                Return Me.nroIntExameField
            End Get
            Set
                Me.nroIntExameField = value
                Me.RaisePropertyChanged("nroIntExame")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntExameSpecified() As Boolean
            Get
                Return Me.nroIntExameFieldSpecified
            End Get
            Set
                Me.nroIntExameFieldSpecified = value
                Me.RaisePropertyChanged("nroIntExameSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=30)>  _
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
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=31)>  _
        Public Property nroIntMotivo() As Integer
            Get
                Return Me.nroIntMotivoField
            End Get
            Set
                Me.nroIntMotivoField = value
                Me.RaisePropertyChanged("nroIntMotivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntMotivoSpecified() As Boolean
            Get
                Return Me.nroIntMotivoFieldSpecified
            End Get
            Set
                Me.nroIntMotivoFieldSpecified = value
                Me.RaisePropertyChanged("nroIntMotivoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=32)>  _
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
        ''' Holds a kgid168DED reference, serialized as a nested element when set and omitted when
        ''' Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=33)>  _
        Public Property provaKgid168ED() As kgid168DED
            Get
                Return Me.provaKgid168EDField
            End Get
            Set
                Me.provaKgid168EDField = value
                Me.RaisePropertyChanged("provaKgid168ED")
            End Set
        End Property
        
        ''' <summary>
        ''' A value of -1 is a valid SByte and is sent as "-1". The setter does no sign or range
        ''' check beyond the type's own limits.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=34)>  _
        Public Property qtdPontos() As SByte
            Get
                Return Me.qtdPontosField
            End Get
            Set
                Me.qtdPontosField = value
                Me.RaisePropertyChanged("qtdPontos")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdPontosSpecified() As Boolean
            Get
                Return Me.qtdPontosFieldSpecified
            End Get
            Set
                Me.qtdPontosFieldSpecified = value
                Me.RaisePropertyChanged("qtdPontosSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' renach is text, so any leading zeros in it are preserved, unlike the Long members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=35)>  _
        Public Property renach() As String
            Get
                Return Me.renachField
            End Get
            Set
                Me.renachField = value
                Me.RaisePropertyChanged("renach")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=36)>  _
        Public Property samdHistorico() As Integer
            Get
                Return Me.samdHistoricoField
            End Get
            Set
                Me.samdHistoricoField = value
                Me.RaisePropertyChanged("samdHistorico")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property samdHistoricoSpecified() As Boolean
            Get
                Return Me.samdHistoricoFieldSpecified
            End Get
            Set
                Me.samdHistoricoFieldSpecified = value
                Me.RaisePropertyChanged("samdHistoricoSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' sitAvaliacao, tpOcorrencia and tpSitProcess are bare Integers. This class attaches no
        ''' named values to them, so any Integer is accepted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=37)>  _
        Public Property sitAvaliacao() As Integer
            Get
                Return Me.sitAvaliacaoField
            End Get
            Set
                Me.sitAvaliacaoField = value
                Me.RaisePropertyChanged("sitAvaliacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property sitAvaliacaoSpecified() As Boolean
            Get
                Return Me.sitAvaliacaoFieldSpecified
            End Get
            Set
                Me.sitAvaliacaoFieldSpecified = value
                Me.RaisePropertyChanged("sitAvaliacaoSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=38)>  _
        Public Property tpOcorrencia() As Integer
            Get
                Return Me.tpOcorrenciaField
            End Get
            Set
                Me.tpOcorrenciaField = value
                Me.RaisePropertyChanged("tpOcorrencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpOcorrenciaSpecified() As Boolean
            Get
                Return Me.tpOcorrenciaFieldSpecified
            End Get
            Set
                Me.tpOcorrenciaFieldSpecified = value
                Me.RaisePropertyChanged("tpOcorrenciaSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=39)>  _
        Public Property tpSitProcess() As Integer
            Get
                Return Me.tpSitProcessField
            End Get
            Set
                Me.tpSitProcessField = value
                Me.RaisePropertyChanged("tpSitProcess")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpSitProcessSpecified() As Boolean
            Get
                Return Me.tpSitProcessFieldSpecified
            End Get
            Set
                Me.tpSitProcessFieldSpecified = value
                Me.RaisePropertyChanged("tpSitProcessSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' The txt string members run from Order 40 to 51. Each is omitted when Nothing, and none
        ''' has a Specified flag.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=40)>  _
        Public Property txtAvalOcorrencia() As String
            Get
                Return Me.txtAvalOcorrenciaField
            End Get
            Set
                Me.txtAvalOcorrenciaField = value
                Me.RaisePropertyChanged("txtAvalOcorrencia")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=41)>  _
        Public Property txtCategAgend() As String
            Get
                Return Me.txtCategAgendField
            End Get
            Set
                Me.txtCategAgendField = value
                Me.RaisePropertyChanged("txtCategAgend")
            End Set
        End Property
        
        ''' <summary>
        ''' The three timer texts are free strings, and their format is not checked against the
        ''' date/time members.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=42)>  _
        Public Property txtCronometro() As String
            Get
                Return Me.txtCronometroField
            End Get
            Set
                Me.txtCronometroField = value
                Me.RaisePropertyChanged("txtCronometro")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=43)>  _
        Public Property txtCronometroBaliza() As String
            Get
                Return Me.txtCronometroBalizaField
            End Get
            Set
                Me.txtCronometroBalizaField = value
                Me.RaisePropertyChanged("txtCronometroBaliza")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=44)>  _
        Public Property txtCronometroPercurso() As String
            Get
                Return Me.txtCronometroPercursoField
            End Get
            Set
                Me.txtCronometroPercursoField = value
                Me.RaisePropertyChanged("txtCronometroPercurso")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=45)>  _
        Public Property txtIdVideo() As String
            Get
                Return Me.txtIdVideoField
            End Get
            Set
                Me.txtIdVideoField = value
                Me.RaisePropertyChanged("txtIdVideo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=46)>  _
        Public Property txtMotivo() As String
            Get
                Return Me.txtMotivoField
            End Get
            Set
                Me.txtMotivoField = value
                Me.RaisePropertyChanged("txtMotivo")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=47)>  _
        Public Property txtObservacao() As String
            Get
                Return Me.txtObservacaoField
            End Get
            Set
                Me.txtObservacaoField = value
                Me.RaisePropertyChanged("txtObservacao")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=48)>  _
        Public Property txtOcorrencia() As String
            Get
                Return Me.txtOcorrenciaField
            End Get
            Set
                Me.txtOcorrenciaField = value
                Me.RaisePropertyChanged("txtOcorrencia")
            End Set
        End Property
        
        ''' <summary>
        ''' txtPlacaAg and txtPlacaProva are separate values, and nothing here requires them to
        ''' match.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=49)>  _
        Public Property txtPlacaAg() As String
            Get
                Return Me.txtPlacaAgField
            End Get
            Set
                Me.txtPlacaAgField = value
                Me.RaisePropertyChanged("txtPlacaAg")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=50)>  _
        Public Property txtPlacaProva() As String
            Get
                Return Me.txtPlacaProvaField
            End Get
            Set
                Me.txtPlacaProvaField = value
                Me.RaisePropertyChanged("txtPlacaProva")
            End Set
        End Property
        
        ''' <summary>
        ''' Highest Order in the class. A property added after this one would take 52 to keep the
        ''' existing element sequence unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=51)>  _
        Public Property txtRestrMedic() As String
            Get
                Return Me.txtRestrMedicField
            End Get
            Set
                Me.txtRestrMedicField = value
                ' Like every setter here, this notifies even during XML reading, because
                ' XmlSerializer assigns each element it reads through the public setter.
                Me.RaisePropertyChanged("txtRestrMedic")
            End Set
        End Property
    End Class
End Namespace
