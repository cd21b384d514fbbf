' Defines XmlSerializer shapes used by the evtCdBenTerm event: a benefit identified by CPF and
' benefit number, an employer identified by inscription type and number, and the termination
' details. The two T_ classes are named schema types, while the termination class is anonymous and
' so belongs only to the element that contains it. Each property only stores its backing field and
' returns it, with no checks or conversions.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtCdBenTerm
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenTerm/v_S_01_00_00")>  _
    Partial Public Class T_ideBeneficio
        
        ''' <summary>
        ''' Both identifiers are strings, so any leading zeros survive the round trip. A value left
        ''' as Nothing is dropped from the XML.
        ''' </summary>
        Private cpfBenefField As String
        
        Private nrBeneficioField As String
        
        Public Property cpfBenef() As String
            Get
                Return Me.cpfBenefField
            End Get
            Set
                Me.cpfBenefField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenTerm/v_S_01_00_00")>  _
    Partial Public Class T_ideEmpregador_cnpj
        
        ''' <summary>
        ''' This is a separate type from the class of the same name in ns_evtCessao. The two have
        ''' the same shape, but an instance of one can't be assigned where the other is expected.
        ''' tpInsc is a Short with no Specified flag, so it is always written.
        ''' </summary>
        Private tpInscField As Short
        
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenTerm/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenTermInfoBenTermino
        
        Private dtTermBeneficioField As Date
        
        Private mtvTerminoField As Short
        
        Private cnpjOrgaoSucField As String
        
        Private novoCPFField As String
        
        ''' <summary>
        ''' Written as a date only; a value that is never set goes out as 0001-01-01.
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
        ''' Always written, even when left at 0, because it has no Specified companion.
        ''' </summary>
        Public Property mtvTermino() As Short
            Get
                Return Me.mtvTerminoField
            End Get
            Set
                Me.mtvTerminoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' cnpjOrgaoSuc and novoCPF are each written only when they are not Nothing. Nothing in
        ''' this class ties either of them to a mtvTermino value, so callers decide which of them to
        ''' fill.
        ''' </summary>
        Public Property cnpjOrgaoSuc() As String
            Get
                Return Me.cnpjOrgaoSucField
            End Get
            Set
                Me.cnpjOrgaoSucField = value
            End Set
        End Property
        
        Public Property novoCPF() As String
            Get
                Return Me.novoCPFField
            End Get
            Set
                Me.novoCPFField = value
            End Set
        End Property
    End Class
    
End Namespace
