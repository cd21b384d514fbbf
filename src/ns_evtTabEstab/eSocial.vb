Imports System.Xml.Serialization

Namespace ns_evtTabEstab
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtTabEstab.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Starts as a new EvtTabEstab, so even a freshly built root serializes with an evtTabEstab
        ''' child. Assigning Nothing through the property drops that element.
        ''' </summary>
        Private evtTabEstabField As New EvtTabEstab()
        
        Public Property evtTabEstab() As EvtTabEstab
            Get
                Return Me.evtTabEstabField
            End Get
            Set
                Me.evtTabEstabField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This is the event element. ideEmpregador and infoEstab are written as child elements in the
    ''' order they are declared, and Id is written as an attribute, so moving the property
    ''' declarations changes the output order.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")>  _
    Public Class EvtTabEstab
        
        ''' <summary>
        ''' Created up front, so the employer block is always written. Its tpInsc is a Short with no
        ''' Specified flag, so it appears as 0 when never set, while a Nothing nrInsc is left out.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador()
        
        ''' <summary>
        ''' Starts with Item set to Nothing, which writes an empty infoEstab until an inclusion,
        ''' change or removal object is assigned to its Item.
        ''' </summary>
        Private infoEstabField As New EvtTabEstabInfoEstab()
        
        ''' <summary>
        ''' Stays Nothing until assigned, and while it is Nothing the Id attribute is not written at
        ''' all.
        ''' </summary>
        Private idField As String
        
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property infoEstab() As EvtTabEstabInfoEstab
            Get
                Return Me.infoEstabField
            End Get
            Set
                Me.infoEstabField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as the Id attribute of evtTabEstab rather than as a child element, and mapped to
        ''' xs:ID.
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
    ''' Has no members, so a removal is expressed only by assigning an instance to
    ''' EvtTabEstabInfoEstab.Item, which then writes an empty exclusao element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")>  _
    Public Class EvtTabEstabInfoEstabExclusao
    End Class
    
    ''' <summary>
    ''' Has no members, and T_dadosEstab creates one by default, so an empty infoCaepf element is
    ''' written inside dadosEstab unless that property is set to Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")>  _
    Public Class T_dadosEstabInfoCaepf
    End Class
    
    ''' <summary>
    ''' As with infoCaepf, an empty infoObra element appears by default because T_dadosEstab creates
    ''' an instance.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")>  _
    Public Class T_dadosEstabInfoObra
    End Class
    
    ''' <summary>
    ''' Each entry of the infoEntEduc array writes one empty infoEntEduc element, so an array of
    ''' three instances gives three empty siblings inside infoApr.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")>  _
    Public Class T_dadosEstabInfoTrabInfoAprInfoEntEduc
    End Class
    
    ''' <summary>
    ''' Created by default in T_dadosEstabInfoTrab, so an empty infoPCD element is written unless
    ''' that property is set to Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")>  _
    Public Class T_dadosEstabInfoTrabInfoPCD
    End Class
End Namespace
