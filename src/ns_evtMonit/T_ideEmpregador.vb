' Carries the tpInsc and nrInsc pair for evtMonit, bound to that event's XML namespace. It matches
' the same-named classes in ns_evtIrrfBenef and ns_evtPgtos in shape only, because they are
' distinct types.
Imports System.Xml.Serialization

Namespace ns_evtMonit

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v_S_01_00_00")>  _
Partial Public Class T_ideEmpregador
    
    ''' <summary>
    ''' There is no Specified flag, so tpInsc is always written, as 0 if unset.
    ''' </summary>
    Private tpInscField As Short
    
    Private nrInscField As String
    
    Public Property tpInsc() As Short
        Get
            Return Me.tpInscField
        End Get
        Set
            Me.tpInscField = value
        End Set
    End Property
    
    Public Property nrInsc() As String
        Get
            Return Me.nrInscField
        End Get
        Set
            Me.nrInscField = value
        End Set
    End Property
End Class

End Namespace
