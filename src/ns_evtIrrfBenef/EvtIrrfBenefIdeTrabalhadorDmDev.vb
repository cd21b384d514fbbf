' Holds one dmDev entry of the evtIrrfBenef event in the shape XmlSerializer reads and writes:
' perRef, ideDmDev, a payment type, a payment date, codCateg and a list of infoIR children. Each
' property only stores and returns its backing field, with no checks. Any validation of these
' values is left to the schema or to callers.
Imports System.Xml.Serialization

Namespace ns_evtIrrfBenef

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtIrrfBenef/v_S_01_00_00")>  _
Partial Public Class EvtIrrfBenefIdeTrabalhadorDmDev
    
    Private perRefField As String
    
    Private ideDmDevField As String
    
    ''' <summary>
    ''' tpPgto is a value type with no Specified companion, so its element is always written, as 0
    ''' when never set.
    ''' </summary>
    Private tpPgtoField As Short
    
    Private dtPgtoField As Date
    
    Private codCategField As String
    
    Private infoIRField() As EvtIrrfBenefIdeTrabalhadorDmDevInfoIR
    
    Public Property perRef() As String
        Get
            Return Me.perRefField
        End Get
        Set
            Me.perRefField = value
        End Set
    End Property
    
    Public Property ideDmDev() As String
        Get
            Return Me.ideDmDevField
        End Get
        Set
            Me.ideDmDevField = value
        End Set
    End Property
    
    Public Property tpPgto() As Short
        Get
            Return Me.tpPgtoField
        End Get
        Set
            Me.tpPgtoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType date makes the serializer write only the calendar part, as yyyy-MM-dd. The element
    ''' is always written, so an unset value goes out as 0001-01-01.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtPgto() As Date
        Get
            Return Me.dtPgtoField
        End Get
        Set
            Me.dtPgtoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Stored as a String although the schema type is integer, so this class does no numeric
    ''' parsing and the text goes to the serializer as given.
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
    
    ''' <summary>
    ''' Each array item becomes its own infoIR element directly under this one, with no wrapper. A
    ''' Nothing or empty array writes no infoIR elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("infoIR")>  _
    Public Property infoIR() As EvtIrrfBenefIdeTrabalhadorDmDevInfoIR()
        Get
            Return Me.infoIRField
        End Get
        Set
            Me.infoIRField = value
        End Set
    End Property
End Class

End Namespace
