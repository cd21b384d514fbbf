Imports System.Xml.Serialization

Namespace ns_evtReintegr
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtReintegr.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtReintegr/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtReintegr/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' The root creates its event object immediately, so serializing a new eSocial already
        ''' yields an evtReintegr element.
        ''' </summary>
        Private evtReintegrField As New EvtReintegr()
        
        ''' <summary>
        ''' Plain reference swap; assigning Nothing omits the evtReintegr element on output.
        ''' </summary>
        Public Property evtReintegr() As EvtReintegr
            Get
                Return Me.evtReintegrField
            End Get
            Set
                Me.evtReintegrField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event body with ideEmpregador, ideVinculo and infoReintegr child elements and the Id
    ''' attribute; its ideVinculo is typed T_ideVinculo, while EvtMonit uses T_ideVinculo_sst.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtReintegr/v_S_01_00_00")>  _
    Public Class EvtReintegr
        
        ''' <summary>
        ''' Constructed up front, so callers can set employer members without first creating the
        ''' object.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador()
        
        ''' <summary>
        ''' Typed T_ideVinculo here, whereas EvtMonit's ideVinculo is T_ideVinculo_sst, so the two
        ''' are not interchangeable.
        ''' </summary>
        Private ideVinculoField As New T_ideVinculo()
        
        ''' <summary>
        ''' Pre-built; after reading XML that lacks infoReintegr this default instance remains in
        ''' place.
        ''' </summary>
        Private infoReintegrField As New EvtReintegrInfoReintegr()
        
        Private idField As String
        
        ''' <summary>
        ''' The setter does no validation; any instance, or Nothing, is stored as given.
        ''' </summary>
        Public Property ideEmpregador() As T_ideEmpregador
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
        
        ''' <summary>
        ''' Replacing infoReintegr drops the pre-built object; Nothing suppresses the element.
        ''' </summary>
        Public Property infoReintegr() As EvtReintegrInfoReintegr
            Get
                Return Me.infoReintegrField
            End Get
            Set
                Me.infoReintegrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Mapped to the xs:ID attribute Id; it stays absent from output while the field is
        ''' Nothing.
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
