Imports System.Xml.Serialization

Namespace ns_evtCdBenefIn
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtCdBenefIn.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefIn/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefIn/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created with the root so the event element always exists. Assigning Nothing makes the
        ''' serializer omit evtCdBenefIn entirely.
        ''' </summary>
        Private evtCdBenefInField As New EvtCdBenefIn()
        
        Public Property evtCdBenefIn() As EvtCdBenefIn
            Get
                Return Me.evtCdBenefInField
            End Get
            Set
                Me.evtCdBenefInField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' This event's element holds a single child, beneficiario, followed in the markup by the Id
    ''' attribute; there is no employer identification block here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefIn/v_S_01_00_00")>  _
    Public Class EvtCdBenefIn
        
        ''' <summary>
        ''' Built eagerly, so the getter never returns Nothing unless a caller assigned it. A
        ''' document read without a beneficiario element still leaves this empty default in place.
        ''' </summary>
        Private beneficiarioField As New EvtCdBenefInBeneficiario()
        
        Private idField As String
        
        Public Property beneficiario() As EvtCdBenefInBeneficiario
            Get
                Return Me.beneficiarioField
            End Get
            Set
                Me.beneficiarioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The value must be an NCName to fit xs:ID; when it is Nothing the attribute is left off
        ''' the element.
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
    ''' Holds exactly one of two address shapes, chosen by the object placed in Item rather than by
    ''' a separate flag.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefIn/v_S_01_00_00")>  _
    Public Class EvtCdBenefInBeneficiarioEndereco
        
        ''' <summary>
        ''' Typed Object because either address type may be stored. Nothing means that neither
        ''' address element is written.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' The element name comes from the runtime type. For example, a T_endereco_brasil instance
        ''' is written as brasil and a T_endereco_exterior as exterior, and on reading the element
        ''' name decides which of the two types is created. Storing any other type makes
        ''' serialization throw InvalidOperationException.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("brasil", GetType(T_endereco_brasil)), System.Xml.Serialization.XmlElementAttribute("exterior", GetType(T_endereco_exterior))>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
End Namespace
