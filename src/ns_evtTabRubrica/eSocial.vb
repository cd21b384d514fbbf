Imports System.Xml.Serialization

Namespace ns_evtTabRubrica
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtTabRubrica.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabRubrica/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabRubrica/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created with the root, so a new eSocial already serializes an evtTabRubrica child.
        ''' Assigning Nothing removes it.
        ''' </summary>
        Private evtTabRubricaField As New EvtTabRubrica()
        
        Public Property evtTabRubrica() As EvtTabRubrica
            Get
                Return Me.evtTabRubricaField
            End Get
            Set
                Me.evtTabRubricaField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Anonymous type for the evtTabRubrica element. In this namespace it exposes only the Id
    ''' attribute, so the element has no content beyond that attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTabRubrica/v_S_01_00_00")>  _
    Public Class EvtTabRubrica
        
        ''' <summary>
        ''' Nothing by default, and a Nothing string is not written as an attribute. The element
        ''' then carries no Id.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Serialized as an attribute typed xs:ID, not as a child element. The tests show the
        ''' generator names the file from this value in upper case: idA1 on this event gives
        ''' S1010_IDA1.xml.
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
