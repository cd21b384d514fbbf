' Holds the ideBenef block of evtPgtos: a cpfBenef string and a list of infoPgto children. The
' serializer flattens the list into repeated infoPgto elements that follow cpfBenef.
Imports System.Xml.Serialization

Namespace ns_evtPgtos

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v_S_01_00_00")>  _
Partial Public Class EvtPgtosIdeBenef
    
    Private cpfBenefField As String
    
    Private infoPgtoField() As EvtPgtosIdeBenefInfoPgto
    
    Public Property cpfBenef() As String
        Get
            Return Me.cpfBenefField
        End Get
        Set
            Me.cpfBenefField = value
        End Set
    End Property
    
    ''' <summary>
    ''' There is no wrapper element. A Nothing or empty array emits no infoPgto. On reading, the
    ''' serializer builds a new array from the elements it finds.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("infoPgto")>  _
    Public Property infoPgto() As EvtPgtosIdeBenefInfoPgto()
        Get
            Return Me.infoPgtoField
        End Get
        Set
            Me.infoPgtoField = value
        End Set
    End Property
End Class

End Namespace
