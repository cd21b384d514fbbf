Imports System.Xml.Serialization

Namespace ns_evtAdmissao
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtAdmissao.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Built together with the root, so a new document always contains evtAdmissao and its Id
        ''' can be assigned without a Nothing check.
        ''' </summary>
        Private evtAdmissaoField As New EvtAdmissao()
        
        ''' <summary>
        ''' Assigning Nothing drops the evtAdmissao element, leaving the root empty.
        ''' </summary>
        Public Property evtAdmissao() As EvtAdmissao
            Get
                Return Me.evtAdmissaoField
            End Get
            Set
                Me.evtAdmissaoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event body whose only member here is the Id attribute, so it is written as an empty
    ''' evtAdmissao element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAdmissao/v_S_01_00_00")>  _
    Public Class EvtAdmissao
        
        Private idField As String
        
        ''' <summary>
        ''' DataType ID ties the attribute to the xs:ID schema type. When Id is Nothing, the
        ''' attribute is not written.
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
