Imports System.Xml.Serialization

Namespace ns_evtCdBenIn
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtCdBenIn.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' The root builds its EvtCdBenIn up front, so a new eSocial serializes with an evtCdBenIn
        ''' element straight away. Assigning Nothing removes that element.
        ''' </summary>
        Private evtCdBenInField As New EvtCdBenIn()
        
        Public Property evtCdBenIn() As EvtCdBenIn
            Get
                Return Me.evtCdBenInField
            End Get
            Set
                Me.evtCdBenInField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenIn/v_S_01_00_00")>  _
    Public Class EvtCdBenIn
        
        ''' <summary>
        ''' ideEmpregador, beneficiario and infoBenInicio are each created at construction. Their
        ''' getters never return Nothing unless a caller assigns it, and all three appear in the
        ''' output by default.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador_cnpj()
        
        Private beneficiarioField As New EvtCdBenInBeneficiario()
        
        Private infoBenInicioField As New EvtCdBenInInfoBenInicio()
        
        ''' <summary>
        ''' Nothing until set, which keeps the Id attribute off the element.
        ''' </summary>
        Private idField As String
        
        Public Property ideEmpregador() As T_ideEmpregador_cnpj
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property beneficiario() As EvtCdBenInBeneficiario
            Get
                Return Me.beneficiarioField
            End Get
            Set
                Me.beneficiarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The getter returns the stored instance, so edits made through it change this event
        ''' directly.
        ''' </summary>
        Public Property infoBenInicio() As EvtCdBenInInfoBenInicio
            Get
                Return Me.infoBenInicioField
            End Get
            Set
                Me.infoBenInicioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as the Id attribute of evtCdBenIn, not as a child element. The XML ID type
        ''' requires the value to be unique within the document.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
End Namespace
