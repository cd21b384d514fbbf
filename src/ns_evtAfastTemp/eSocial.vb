Imports System.Xml.Serialization

Namespace ns_evtAfastTemp
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtAfastTemp.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created with the root, so evtAfastTemp and its nested infoAfastamento exist on a new
        ''' document and can be filled without building them first.
        ''' </summary>
        Private evtAfastTempField As New EvtAfastTemp()
        
        ''' <summary>
        ''' Setting this to Nothing leaves the eSocial root with no child element.
        ''' </summary>
        Public Property evtAfastTemp() As EvtAfastTemp
            Get
                Return Me.evtAfastTempField
            End Get
            Set
                Me.evtAfastTempField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event body. It holds one child element, infoAfastamento, plus the Id attribute on
    ''' evtAfastTemp itself.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")>  _
    Public Class EvtAfastTemp
        
        ''' <summary>
        ''' Created with the event, so infoAfastamento is always written and its children can be
        ''' reached without a Nothing check.
        ''' </summary>
        Private infoAfastamentoField As New EvtAfastTempInfoAfastamento()
        
        Private idField As String
        
        Public Property infoAfastamento() As EvtAfastTempInfoAfastamento
            Get
                Return Me.infoAfastamentoField
            End Get
            Set
                Me.infoAfastamentoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType ID maps this to xs:ID. A Nothing Id writes no attribute, while the
        ''' infoAfastamento element is still written.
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
    ''' Groups iniAfastamento and infoRetif, which both start as objects created with this one.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")>  _
    Public Class EvtAfastTempInfoAfastamento
        
        ''' <summary>
        ''' Created with the object, so iniAfastamento is written unless the property is set to
        ''' Nothing.
        ''' </summary>
        Private iniAfastamentoField As New EvtAfastTempInfoAfastamentoIniAfastamento()
        
        ''' <summary>
        ''' Also created up front, so infoRetif is written even when none of its content was set.
        ''' Set it to Nothing to leave the element out.
        ''' </summary>
        Private infoRetifField As New EvtAfastTempInfoAfastamentoInfoRetif()
        
        Public Property iniAfastamento() As EvtAfastTempInfoAfastamentoIniAfastamento
            Get
                Return Me.iniAfastamentoField
            End Get
            Set
                Me.iniAfastamentoField = value
            End Set
        End Property
        
        Public Property infoRetif() As EvtAfastTempInfoAfastamentoInfoRetif
            Get
                Return Me.infoRetifField
            End Get
            Set
                Me.infoRetifField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has no members, so an instance writes an empty element, and any children in read XML are not
    ''' kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")>  _
    Public Class EvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao
    End Class
    
    ''' <summary>
    ''' Also empty. It serializes to an element with no content, and read content is not kept.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")>  _
    Public Class EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind
    End Class
End Namespace
