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
    ''' A separate copy of appED in the FaltaSoapWs namespace, with the same XML type name and
    ''' namespace as the copy in EquipamentoSoapWs. The two are distinct .NET types. An object from
    ''' one proxy cannot be passed to the other, and moving data between them means copying each
    ''' property. Only faltaED is included here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(faltaED))>  _
    Public MustInherit Class appED
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private ctrDthAtuField As Date
        
        ''' <summary>
        ''' ctrDthAtu is written only while this flag is true. The flag is set to true when the
        ''' element arrives in a response.
        ''' </summary>
        Private ctrDthAtuFieldSpecified As Boolean
        
        Private ctrDthIncField As Date
        
        Private ctrDthIncFieldSpecified As Boolean
        
        Private ctrNroIpAtuField As String
        
        Private ctrNroIpIncField As String
        
        Private ctrOrgAtuField As String
        
        Private ctrOrgIncField As String
        
        Private ctrUsuAtuField As Long
        
        Private ctrUsuAtuFieldSpecified As Boolean
        
        Private ctrUsuIncField As Long
        
        Private ctrUsuIncFieldSpecified As Boolean
        
        Private deleteField As Boolean
        
        Private propListaField As propLista
        
        ''' <summary>
        ''' The element sequence follows Order 0 to 9. The Specified, omission and always-written
        ''' rules are the same as in the EquipamentoSoapWs copy of this class.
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
        ''' Always written, because there is no Specified flag. It defaults to false.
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
        ''' The event is raised on every set, including the sets made during deserialisation. Attach
        ''' handlers to returned objects only after the call.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    ''' <summary>
    ''' A single fault record. XmlSerializer writes the base appED elements first, then these
    ''' elements in their own Order sequence starting again at 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class faltaED
        Inherits ALTAFEN.FaltaSoapWs.appED
        
        Private codFaltaField As Integer
        
        ''' <summary>
        ''' A codFalta of 0 set in code is not sent unless codFaltaSpecified is true. On a response,
        ''' this flag shows whether the element was actually present.
        ''' </summary>
        Private codFaltaFieldSpecified As Boolean
        
        Private nroIntFaltaField As Integer
        
        Private nroIntFaltaFieldSpecified As Boolean
        
        Private seqRegAtuField As Integer
        
        Private seqRegAtuFieldSpecified As Boolean
        
        Private tpEtapaField As Short
        
        Private tpEtapaFieldSpecified As Boolean
        
        Private tpFaltaField As Short
        
        Private tpFaltaFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        Private txtCategAplicField As String
        
        Private txtDescrCaracField As String
        
        Private txtDescrFaltaField As String
        
        Private txtIncisoAlinField As String
        
        Private txtObsField As String
        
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
        
        ''' <summary>
        ''' nroIntFalta and seqRegAtu follow the same Specified rule. When absent from a response,
        ''' they read as 0.
        ''' </summary>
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
        
        ''' <summary>
        ''' The tp fields are Short, range -32768 to 32767. A response value outside that range
        ''' makes deserialisation of the whole reply fail.
        ''' </summary>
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
        
        ''' <summary>
        ''' The string fields have no Specified flag. A value left at Nothing is not written.
        ''' </summary>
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
        ''' txtObs is the last element of the sequence. A new field added after it must take Order
        ''' 11.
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
