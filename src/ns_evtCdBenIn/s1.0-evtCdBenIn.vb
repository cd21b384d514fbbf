' Holds the beneficio data carried by an evtCdBenIn event as plain classes that XmlSerializer maps
' to and from elements in the event's schema namespace. Each property only passes its value to a
' private backing field, so nothing here checks formats or ranges. Nesting follows the object
' graph: the benefit data object owns an infoPenMorte object, which owns an instPenMorte object,
' and both are created by constructors as soon as the parent is. The succession, CPF-change and
' termination classes hold no references to the other classes declared here.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtCdBenIn
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenInInfoBenInicioDadosBeneficio
        
        ''' <summary>
        ''' Kept as String rather than a number because the property maps it to xs:integer, which
        ''' has no size limit; the text is carried as stored.
        ''' </summary>
        Private tpBeneficioField As String
        
        ''' <summary>
        ''' A value type with no matching Specified flag, so it is always serialized; an instance
        ''' that never sets it writes 0.
        ''' </summary>
        Private tpPlanRPField As Short
        
        Private dscField As String
        
        Private indDecJudField As String
        
        ''' <summary>
        ''' Companion flag for indDecJud. XmlSerializer writes indDecJud only while this is True,
        ''' and sets it to True when it reads a document that contains that element. Assigning
        ''' indDecJud alone leaves this flag False, so the element is silently left out of the
        ''' output.
        ''' </summary>
        Private indDecJudFieldSpecified As Boolean
        
        Private infoPenMorteField As EvtCdBenInInfoBenInicioDadosBeneficioInfoPenMorte
        
        ''' <summary>
        ''' Builds the infoPenMorte subtree at construction time. A fresh instance therefore
        ''' serializes an infoPenMorte element holding tpPenMorte 0 and an instPenMorte with dtInst
        ''' 0001-01-01, unless infoPenMorte is set to Nothing first. XmlSerializer runs this
        ''' constructor before it fills in elements, so a deserialized object has a non-null
        ''' infoPenMorte even when the XML had none. Absence of that element can't be detected with
        ''' a Nothing check.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoPenMorteField = New EvtCdBenInInfoBenInicioDadosBeneficioInfoPenMorte()
        End Sub
        
        ''' <summary>
        ''' DataType integer declares the element as xs:integer while the property itself stays a
        ''' String.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property tpBeneficio() As String
            Get
                Return Me.tpBeneficioField
            End Get
            Set
                Me.tpBeneficioField = value
            End Set
        End Property
        
        Public Property tpPlanRP() As Short
            Get
                Return Me.tpPlanRPField
            End Get
            Set
                Me.tpPlanRPField = value
            End Set
        End Property
        
        Public Property dsc() As String
            Get
                Return Me.dscField
            End Get
            Set
                Me.dscField = value
            End Set
        End Property
        
        Public Property indDecJud() As String
            Get
                Return Me.indDecJudField
            End Get
            Set
                Me.indDecJudField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. The serializer uses it only as the
        ''' switch for indDecJud.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indDecJudSpecified() As Boolean
            Get
                Return Me.indDecJudFieldSpecified
            End Get
            Set
                Me.indDecJudFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this to Nothing is the only way to drop the infoPenMorte element from the
        ''' output, because XmlSerializer omits element members that are null.
        ''' </summary>
        Public Property infoPenMorte() As EvtCdBenInInfoBenInicioDadosBeneficioInfoPenMorte
            Get
                Return Me.infoPenMorteField
            End Get
            Set
                Me.infoPenMorteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenInInfoBenInicioDadosBeneficioInfoPenMorte
        
        Private tpPenMorteField As Short
        
        Private instPenMorteField As EvtCdBenInInfoBenInicioDadosBeneficioInfoPenMorteInstPenMorte
        
        ''' <summary>
        ''' Like the outer constructor, this creates the child up front, so the chain from the
        ''' benefit data down to instPenMorte is non-null after construction. tpPenMorte has no
        ''' Specified flag and is written even when it is left at 0.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.instPenMorteField = New EvtCdBenInInfoBenInicioDadosBeneficioInfoPenMorteInstPenMorte()
        End Sub
        
        Public Property tpPenMorte() As Short
            Get
                Return Me.tpPenMorteField
            End Get
            Set
                Me.tpPenMorteField = value
            End Set
        End Property
        
        Public Property instPenMorte() As EvtCdBenInInfoBenInicioDadosBeneficioInfoPenMorteInstPenMorte
            Get
                Return Me.instPenMorteField
            End Get
            Set
                Me.instPenMorteField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenInInfoBenInicioDadosBeneficioInfoPenMorteInstPenMorte
        
        ''' <summary>
        ''' A String member left as Nothing is omitted from the XML, so cpfInst appears only once it
        ''' has been assigned.
        ''' </summary>
        Private cpfInstField As String
        
        Private dtInstField As Date
        
        Public Property cpfInst() As String
            Get
                Return Me.cpfInstField
            End Get
            Set
                Me.cpfInstField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType date writes only the calendar part, as yyyy-MM-dd, and drops any time of day. A
        ''' Date that is never set still goes out as 0001-01-01, because there is no Specified flag
        ''' to suppress it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtInst() As Date
            Get
                Return Me.dtInstField
            End Get
            Set
                Me.dtInstField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenInInfoBenInicioSucessaoBenef
        
        ''' <summary>
        ''' Every String member of this class is written only when it is not Nothing, while dtTransf
        ''' is always written.
        ''' </summary>
        Private cnpjOrgaoAntField As String
        
        Private nrBeneficioAntField As String
        
        Private dtTransfField As Date
        
        Private observacaoField As String
        
        Public Property cnpjOrgaoAnt() As String
            Get
                Return Me.cnpjOrgaoAntField
            End Get
            Set
                Me.cnpjOrgaoAntField = value
            End Set
        End Property
        
        Public Property nrBeneficioAnt() As String
            Get
                Return Me.nrBeneficioAntField
            End Get
            Set
                Me.nrBeneficioAntField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same date handling as dtInst: only the date part is written, and an unset value
        ''' becomes 0001-01-01.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtTransf() As Date
            Get
                Return Me.dtTransfField
            End Get
            Set
                Me.dtTransfField = value
            End Set
        End Property
        
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenInInfoBenInicioMudancaCPF
        
        ''' <summary>
        ''' This class has the same shape as the succession class but is a separate type, so an
        ''' instance of one can't be stored where the other is expected.
        ''' </summary>
        Private cpfAntField As String
        
        Private nrBeneficioAntField As String
        
        Private dtAltCPFField As Date
        
        Private observacaoField As String
        
        Public Property cpfAnt() As String
            Get
                Return Me.cpfAntField
            End Get
            Set
                Me.cpfAntField = value
            End Set
        End Property
        
        Public Property nrBeneficioAnt() As String
            Get
                Return Me.nrBeneficioAntField
            End Get
            Set
                Me.nrBeneficioAntField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as a calendar date with no time part; if it is left unset, it is written as
        ''' 0001-01-01.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtAltCPF() As Date
            Get
                Return Me.dtAltCPFField
            End Get
            Set
                Me.dtAltCPFField = value
            End Set
        End Property
        
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenInInfoBenInicioInfoBenTermino
        
        Private dtTermBeneficioField As Date
        
        Private mtvTerminoField As Short
        
        ''' <summary>
        ''' Always written, as a date only; this class has no flag that can suppress an unset value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtTermBeneficio() As Date
            Get
                Return Me.dtTermBeneficioField
            End Get
            Set
                Me.dtTermBeneficioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A Short with no Specified flag, so it is always serialized, including when it is left at
        ''' 0.
        ''' </summary>
        Public Property mtvTermino() As Short
            Get
                Return Me.mtvTerminoField
            End Get
            Set
                Me.mtvTerminoField = value
            End Set
        End Property
    End Class
    
End Namespace
