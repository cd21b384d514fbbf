' Holds XmlSerializer-mapped data classes for one event schema: an employer identification with a
' numeric type and a string number, a beneficiary block of three strings, and a benefit-start
' block that nests four child objects. Each class carries the schema namespace in
' XmlTypeAttribute, so its elements are written and read only in that namespace. Optional numeric
' and date values are paired with an XmlIgnore Boolean *Specified flag that decides whether the
' element is written. The benefit-start constructor creates its children up front, so callers can
' fill nested values at once. No class checks any value; each only stores what it is given.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace ns_evtCdBenIn
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00")>  _
    Partial Public Class T_ideEmpregador_cnpj
        
        ''' <summary>
        ''' tpInsc is a value type with no Specified partner, so an unset instance still serializes
        ''' it as 0. Under Option Strict Off an Integer assignment compiles, and a value such as
        ''' 40000 throws OverflowException at runtime because Short stops at 32767.
        ''' </summary>
        Private tpInscField As Short
        
        ''' <summary>
        ''' XmlSerializer leaves a Nothing string out of the output, while any text, even an empty
        ''' string, is written as it stands with no format check.
        ''' </summary>
        Private nrInscField As String
        
        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set
                Me.tpInscField = value
            End Set
        End Property
        
        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set
                Me.nrInscField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenInBeneficiario
        
        ''' <summary>
        ''' AnonymousType means this class has no named schema type and appears only nested inside
        ''' its parent element; each of its three strings is omitted while it is Nothing.
        ''' </summary>
        Private cpfBenefField As String
        
        Private matriculaField As String
        
        Private cnpjOrigemField As String
        
        Public Property cpfBenef() As String
            Get
                Return Me.cpfBenefField
            End Get
            Set
                Me.cpfBenefField = value
            End Set
        End Property
        
        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set
                Me.matriculaField = value
            End Set
        End Property
        
        Public Property cnpjOrigem() As String
            Get
                Return Me.cnpjOrigemField
            End Get
            Set
                Me.cnpjOrigemField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenInInfoBenInicio
        
        Private cadIniField As String
        
        ''' <summary>
        ''' indSitBenef is written only when indSitBenefSpecified is True, and on reading
        ''' XmlSerializer sets that flag when the element is present, so setting indSitBenef = 2
        ''' alone produces no element.
        ''' </summary>
        Private indSitBenefField As Short
        
        Private indSitBenefFieldSpecified As Boolean
        
        Private nrBeneficioField As String
        
        ''' <summary>
        ''' dtIniBeneficio has no Specified flag, so it is always written, going out as 0001-01-01
        ''' (the Date default) if it was never set.
        ''' </summary>
        Private dtIniBeneficioField As Date
        
        Private dtPublicField As Date

        Private dtPublicFieldSpecified As Boolean
        
        Private dadosBeneficioField As EvtCdBenInInfoBenInicioDadosBeneficio
        
        Private sucessaoBenefField As EvtCdBenInInfoBenInicioSucessaoBenef
        
        Private mudancaCPFField As EvtCdBenInInfoBenInicioMudancaCPF
        
        Private infoBenTerminoField As EvtCdBenInInfoBenInicioInfoBenTermino
        
        ''' <summary>
        ''' Creating all four children here means none is Nothing after construction, so callers can
        ''' set dadosBeneficio members directly. Each child element is then serialized even if left
        ''' untouched, unless its property is set to Nothing. When reading, a child is replaced only
        ''' if its element appears; otherwise the empty one built here stays in place.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.dadosBeneficioField = New EvtCdBenInInfoBenInicioDadosBeneficio
            Me.sucessaoBenefField = New EvtCdBenInInfoBenInicioSucessaoBenef
            Me.mudancaCPFField = New EvtCdBenInInfoBenInicioMudancaCPF
            Me.infoBenTerminoField = New EvtCdBenInInfoBenInicioInfoBenTermino
        End Sub
        
        Public Property cadIni() As String
            Get
                Return Me.cadIniField
            End Get
            Set
                Me.cadIniField = value
            End Set
        End Property
        
        Public Property indSitBenef() As Short
            Get
                Return Me.indSitBenefField
            End Get
            Set
                Me.indSitBenefField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSitBenefSpecified() As Boolean
            Get
                Return Me.indSitBenefFieldSpecified
            End Get
            Set
                Me.indSitBenefFieldSpecified = value
            End Set
        End Property
        
        Public Property nrBeneficio() As String
            Get
                Return Me.nrBeneficioField
            End Get
            Set
                Me.nrBeneficioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType date maps the value to xs:date, so only the calendar day is written: 2021-03-05
        ''' 14:30 goes out as 2021-03-05, and the time is lost on a round trip.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtIniBeneficio() As Date
            Get
                Return Me.dtIniBeneficioField
            End Get
            Set
                Me.dtIniBeneficioField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtPublic() As Date
            Get
                Return Me.dtPublicField
            End Get
            Set
                Me.dtPublicField = value
            End Set
        End Property

        ''' <summary>
        ''' This must be set True together with dtPublic, or dtPublic is dropped from the output
        ''' even when it holds a real date.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtPublicSpecified() As Boolean
            Get
                Return Me.dtPublicFieldSpecified
            End Get
            Set
                Me.dtPublicFieldSpecified = value
            End Set
        End Property
        
        Public Property dadosBeneficio() As EvtCdBenInInfoBenInicioDadosBeneficio
            Get
                Return Me.dadosBeneficioField
            End Get
            Set
                Me.dadosBeneficioField = value
            End Set
        End Property
        
        Public Property sucessaoBenef() As EvtCdBenInInfoBenInicioSucessaoBenef
            Get
                Return Me.sucessaoBenefField
            End Get
            Set
                Me.sucessaoBenefField = value
            End Set
        End Property
        
        Public Property mudancaCPF() As EvtCdBenInInfoBenInicioMudancaCPF
            Get
                Return Me.mudancaCPFField
            End Get
            Set
                Me.mudancaCPFField = value
            End Set
        End Property
        
        Public Property infoBenTermino() As EvtCdBenInInfoBenInicioInfoBenTermino
            Get
                Return Me.infoBenTerminoField
            End Get
            Set
                Me.infoBenTerminoField = value
            End Set
        End Property
    End Class
    
End Namespace
