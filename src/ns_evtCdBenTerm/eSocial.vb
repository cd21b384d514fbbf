Imports System.Xml.Serialization

Namespace ns_evtCdBenTerm
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtCdBenTerm.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenTerm/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenTerm/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Initialized eagerly, so the evtCdBenTerm element is present in every serialized root
        ''' unless the property is set to Nothing.
        ''' </summary>
        Private evtCdBenTermField As New EvtCdBenTerm()
        
        Public Property evtCdBenTerm() As EvtCdBenTerm
            Get
                Return Me.evtCdBenTermField
            End Get
            Set
                Me.evtCdBenTermField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenTerm/v_S_01_00_00")>  _
    Public Class EvtCdBenTerm
        
        ''' <summary>
        ''' The three children are constructed with the event, so ideEmpregador, ideBeneficio and
        ''' infoBenTermino can be filled through their getters and are written even when left empty.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador_cnpj()
        
        Private ideBeneficioField As New T_ideBeneficio()
        
        Private infoBenTerminoField As New EvtCdBenTermInfoBenTermino()
        
        ''' <summary>
        ''' Has no initializer, so the Id attribute is omitted until assigned.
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
        
        ''' <summary>
        ''' Replacing infoBenTermino swaps out the whole instance, and the event stops referring to
        ''' whatever was filled into the old one.
        ''' </summary>
        Public Property infoBenTermino() As EvtCdBenTermInfoBenTermino
            Get
                Return Me.infoBenTerminoField
            End Get
            Set
                Me.infoBenTerminoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Goes out as the Id attribute of evtCdBenTerm. As an XML ID, its value must not repeat
        ''' within one document.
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
