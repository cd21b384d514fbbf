' Identifies a vinculo in evtMonit by cpfTrab, matricula and codCateg, all stored as strings and
' serialized in their declared order. Unlike the anonymous classes here, it is a named schema
' type, so other elements of the event can reuse it.
Imports System.Xml.Serialization

Namespace ns_evtMonit

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v_S_01_00_00")> _
Partial Public Class T_ideVinculo_sst
    
    Private cpfTrabField As String
    
    Private matriculaField As String
    
    Private codCategField As String
    
    Public Property cpfTrab() As String
        Get
            Return Me.cpfTrabField
        End Get
        Set
            Me.cpfTrabField = value
        End Set
    End Property
    
    Public Property matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set
            Me.matriculaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' codCateg has an integer DataType but String storage. The value is never converted, and the
    ''' text goes out as assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codCateg() As String
        Get
            Return Me.codCategField
        End Get
        Set
            Me.codCategField = value
        End Set
    End Property
End Class

End Namespace
