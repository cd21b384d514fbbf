Imports System.Xml.Serialization

Namespace ns_evtPgtos
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtPgtos.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Eagerly created, so getting evtPgtos on a new root never yields Nothing and the element
        ''' is always written unless the property is cleared.
        ''' </summary>
        Private evtPgtosField As New EvtPgtos()
        
        Public Property evtPgtos() As EvtPgtos
            Get
                Return Me.evtPgtosField
            End Get
            Set
                Me.evtPgtosField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds ideEvento, ideEmpregador and ideBenef as child elements, all created by their field
    ''' initializers, plus the optional Id attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v_S_01_00_00")>  _
    Public Class EvtPgtos
        
        ''' <summary>
        ''' Typed T_ideEvento_folha_mensal here, whereas the reopening event in ns_evtReabreEvPer
        ''' uses T_ideEvento_folha_sem_retificacao for its ideEvento.
        ''' </summary>
        Private ideEventoField As New T_ideEvento_folha_mensal()
        
        Private ideEmpregadorField As New T_ideEmpregador()
        
        ''' <summary>
        ''' Pre-built, so code can set members on ideBenef right after constructing EvtPgtos without
        ''' creating it first.
        ''' </summary>
        Private ideBenefField As New EvtPgtosIdeBenef()
        
        ''' <summary>
        ''' Left Nothing by default; the Id attribute appears only after a value is assigned.
        ''' </summary>
        Private idField As String
        
        Public Property ideEvento() As T_ideEvento_folha_mensal
            Get
                Return Me.ideEventoField
            End Get
            Set
                Me.ideEventoField = value
            End Set
        End Property
        
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing ideBenef discards the pre-built instance; passing Nothing leaves the ideBenef
        ''' element out of the written event.
        ''' </summary>
        Public Property ideBenef() As EvtPgtosIdeBenef
            Get
                Return Me.ideBenefField
            End Get
            Set
                Me.ideBenefField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType ID makes this an attribute of the event element rather than a child element, so
        ''' it sits alongside the three child elements instead of among them.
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
