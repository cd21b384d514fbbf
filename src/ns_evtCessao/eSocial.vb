Imports System.Xml.Serialization

Namespace ns_evtCessao
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtCessao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCessao/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCessao/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' The event object exists as soon as the root is constructed, so callers fill it in place.
        ''' Setting it to Nothing removes the evtCessao element from the output.
        ''' </summary>
        Private evtCessaoField As New EvtCessao()
        
        Public Property evtCessao() As EvtCessao
            Get
                Return Me.evtCessaoField
            End Get
            Set
                Me.evtCessaoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Three child elements are written in declaration order: ideEmpregador, ideVinculo, then
    ''' infoCessao. The Id attribute sits on evtCessao itself, so moving a property changes the
    ''' sequence in the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCessao/v_S_01_00_00")>  _
    Public Class EvtCessao
        
        ''' <summary>
        ''' Each of the three children starts as a new instance. As a result, serializing an
        ''' untouched event writes all three as empty elements rather than omitting them.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador_cnpj()
        
        ''' <summary>
        ''' Default instance here too. After deserialization, a missing ideVinculo element is
        ''' indistinguishable from an empty one, because this object stays in place.
        ''' </summary>
        Private ideVinculoField As New T_ideVinculo()
        
        Private infoCessaoField As New EvtCessaoInfoCessao()
        
        Private idField As String
        
        Public Property ideEmpregador() As T_ideEmpregador_cnpj
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property ideVinculo() As T_ideVinculo
            Get
                Return Me.ideVinculoField
            End Get
            Set
                Me.ideVinculoField = value
            End Set
        End Property
        
        Public Property infoCessao() As EvtCessaoInfoCessao
            Get
                Return Me.infoCessaoField
            End Get
            Set
                Me.infoCessaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of type xs:ID, so the text must be a valid NCName. While it is
        ''' Nothing no Id attribute appears.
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
    ''' Has no members, so serializing it writes an empty element. When reading, any content inside
    ''' that element is skipped as unknown nodes, which XmlSerializer reports through its Unknown
    ''' events instead of throwing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCessao/v_S_01_00_00")>  _
    Public Class EvtCessaoInfoCessaoFimCessao
    End Class
End Namespace
