Imports System.Xml.Serialization

Namespace ns_evtReativBen
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtReativBen.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtReativBen/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtReativBen/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Eager creation means the evtReativBen element is written even when the caller never
        ''' touched the event object.
        ''' </summary>
        Private evtReativBenField As New EvtReativBen()
        
        ''' <summary>
        ''' Swaps the event object by reference; Nothing makes XmlSerializer skip the element.
        ''' </summary>
        Public Property evtReativBen() As EvtReativBen
            Get
                Return Me.evtReativBenField
            End Get
            Set
                Me.evtReativBenField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event body with ideEmpregador, ideBeneficio and infoReativ child elements plus the Id
    ''' attribute; its ideEmpregador is typed T_ideEmpregador_cnpj, not the T_ideEmpregador used by
    ''' the other events in this document.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtReativBen/v_S_01_00_00")>  _
    Public Class EvtReativBen
        
        ''' <summary>
        ''' Because its type differs from the ideEmpregador of the other events, an employer object
        ''' built for those events cannot be assigned here without conversion.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador_cnpj()
        
        ''' <summary>
        ''' Pre-built like the other children, so a new EvtReativBen always has an ideBeneficio to
        ''' populate.
        ''' </summary>
        Private ideBeneficioField As New T_ideBeneficio()
        
        ''' <summary>
        ''' When deserializing, XmlSerializer assigns a new object here only if an infoReativ
        ''' element is present; otherwise this initializer's instance stays.
        ''' </summary>
        Private infoReativField As New EvtReativBenInfoReativ()
        
        ''' <summary>
        ''' Starts as Nothing; the Id attribute is written only once a string is assigned.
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
        ''' Stores the given reference unchanged; Nothing leaves the infoReativ element out.
        ''' </summary>
        Public Property infoReativ() As EvtReativBenInfoReativ
            Get
                Return Me.infoReativField
            End Get
            Set
                Me.infoReativField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as attribute Id with the xs:ID data type on the event element.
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
