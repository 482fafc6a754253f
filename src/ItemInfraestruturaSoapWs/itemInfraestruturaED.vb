' Holds one infrastructure item record for XML exchange with a SOAP service, and reports every
' property change to the inherited appED through RaisePropertyChanged. Each number field is paired
' with a Boolean Specified flag that XmlSerializer reads to decide whether that element is
' written, and sets when the element is found while reading. Callers must set both the value and
' its flag before sending, because no setter links the two.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ItemInfraestruturaSoapWs
    
    ''' <summary>
    ''' The XmlType namespace makes this type match its schema type, so the element order and
    ''' namespace settings on the properties below must stay as they are for the service to read the
    ''' XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8679"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ppe.soap.prv.teltalix.com/")>  _
    Public Class itemInfraestruturaED
        Inherits appED
        
        ''' <summary>
        ''' A value-type field has no null, so an unset number would still go out as 0; the
        ''' Specified field next to it records whether a value was really given.
        ''' </summary>
        Private nroIntItemField As Integer
        
        Private nroIntItemFieldSpecified As Boolean
        
        Private tpItemField As Short
        
        Private tpItemFieldSpecified As Boolean
        
        Private tpProvaItemField As Short
        
        Private tpProvaItemFieldSpecified As Boolean
        
        Private tpSituacaoField As Short
        
        Private tpSituacaoFieldSpecified As Boolean
        
        Private txtCategItemField As String
        
        Private txtDescrItemField As String
        
        ''' <summary>
        ''' Order fixes where this element sits in the written sequence (0 comes first, then 1 up to
        ''' 5), and Unqualified writes the element without the type's namespace.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=0)>  _
        Public Property nroIntItem() As Integer
            Get
                Return Me.nroIntItemField
            End Get
            Set
                ' Assigning here leaves nroIntItemSpecified unchanged. For example, setting
                ' nroIntItem to 42 while the flag is still False sends no nroIntItem element at
                ' all.
                Me.nroIntItemField = value
                Me.RaisePropertyChanged("nroIntItem")
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. XmlSerializer links it to nroIntItem
        ''' only through the shared name followed by "Specified", so renaming either breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property nroIntItemSpecified() As Boolean
            Get
                Return Me.nroIntItemFieldSpecified
            End Get
            Set
                Me.nroIntItemFieldSpecified = value
                Me.RaisePropertyChanged("nroIntItemSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=1)>  _
        Public Property tpItem() As Short
            Get
                Return Me.tpItemField
            End Get
            Set
                Me.tpItemField = value
                Me.RaisePropertyChanged("tpItem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpItemSpecified() As Boolean
            Get
                Return Me.tpItemFieldSpecified
            End Get
            Set
                Me.tpItemFieldSpecified = value
                Me.RaisePropertyChanged("tpItemSpecified")
            End Set
        End Property
        
        ''' <summary>
        ''' Like tpItem, this Short goes out only when tpProvaItemSpecified is True.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=2)>  _
        Public Property tpProvaItem() As Short
            Get
                Return Me.tpProvaItemField
            End Get
            Set
                Me.tpProvaItemField = value
                Me.RaisePropertyChanged("tpProvaItem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpProvaItemSpecified() As Boolean
            Get
                Return Me.tpProvaItemFieldSpecified
            End Get
            Set
                Me.tpProvaItemFieldSpecified = value
                Me.RaisePropertyChanged("tpProvaItemSpecified")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=3)>  _
        Public Property tpSituacao() As Short
            Get
                Return Me.tpSituacaoField
            End Get
            Set
                Me.tpSituacaoField = value
                Me.RaisePropertyChanged("tpSituacao")
            End Set
        End Property
        
        ''' <summary>
        ''' This flag is False after reading when the incoming XML has no tpSituacao element, which
        ''' tells a missing value apart from a real 0.
        ''' </summary>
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
        ''' Strings need no Specified flag, because XmlSerializer leaves out a Nothing string as a
        ''' missing element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=4)>  _
        Public Property txtCategItem() As String
            Get
                Return Me.txtCategItemField
            End Get
            Set
                Me.txtCategItemField = value
                Me.RaisePropertyChanged("txtCategItem")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, Order:=5)>  _
        Public Property txtDescrItem() As String
            Get
                Return Me.txtDescrItemField
            End Get
            Set
                ' The string is stored as given, with no trimming or length check, before the
                ' change is reported.
                Me.txtDescrItemField = value
                Me.RaisePropertyChanged("txtDescrItem")
            End Set
        End Property
        
    End Class
    
End Namespace
