Imports System.Xml.Serialization

Namespace ns_evtCdBenAlt
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtCdBenAlt.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created with New, so a freshly constructed eSocial already holds an EvtCdBenAlt. Its
        ''' evtCdBenAlt element is serialized even before anything is filled in, and setting the
        ''' property to Nothing drops it.
        ''' </summary>
        Private evtCdBenAltField As New EvtCdBenAlt()
        
        ''' <summary>
        ''' Returns the live instance, so callers can fill the event through it without creating
        ''' one.
        ''' </summary>
        Public Property evtCdBenAlt() As EvtCdBenAlt
            Get
                Return Me.evtCdBenAltField
            End Get
            Set
                Me.evtCdBenAltField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Public Class EvtCdBenAlt
        
        ''' <summary>
        ''' All three child fields start as new instances, so ideEmpregador, ideBeneficio and
        ''' infoBenAlteracao are written as elements even when their contents were never set.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador_cnpj()
        
        Private ideBeneficioField As New T_ideBeneficio()
        
        Private infoBenAlteracaoField As New EvtCdBenAltInfoBenAlteracao()
        
        ''' <summary>
        ''' Starts as Nothing, so the Id attribute is left out until a value is assigned.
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
        
        Public Property ideBeneficio() As T_ideBeneficio
            Get
                Return Me.ideBeneficioField
            End Get
            Set
                Me.ideBeneficioField = value
            End Set
        End Property
        
        Public Property infoBenAlteracao() As EvtCdBenAltInfoBenAlteracao
            Get
                Return Me.infoBenAlteracaoField
            End Get
            Set
                Me.infoBenAlteracaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an XML attribute named Id on the evtCdBenAlt element rather than as a child
        ''' element. Because it is typed as an XML ID, each value must be unique within one
        ''' document.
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
    
    ''' <summary>
    ''' Memberless, so an instance serializes as an empty element and carries no data of its own.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Public Class EvtCdBenAltInfoBenAlteracaoDadosBeneficioInfoPenMorte
    End Class
    
    ''' <summary>
    ''' Also memberless, so the presence or absence of its element is all it expresses, depending on
    ''' whether an instance is supplied.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Public Class EvtCdBenAltInfoBenAlteracaoDadosBeneficioSuspensao
    End Class
End Namespace
