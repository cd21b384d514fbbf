Imports System.Xml.Serialization

Namespace ns_evtPgtos

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v_S_01_00_00")>  _
Partial Public Class EvtPgtosIdeBenefInfoPgto
    
    ''' <summary>
    ''' Backing store for dtPgto; XmlSerializer reads and writes it through the public property, not
    ''' directly.
    ''' </summary>
    Private dtPgtoField As Date
    
    ''' <summary>
    ''' As a Short, tpPgto holds only -32768 to 32767, so XML text outside that range makes
    ''' deserialization fail.
    ''' </summary>
    Private tpPgtoField As Short
    
    Private perRefField As String
    
    Private ideDmDevField As String
    
    ''' <summary>
    ''' A Double is written in round-trip form, not with fixed decimals. For example, 1234.5 becomes
    ''' "1234.5", and 0.1 + 0.2 becomes "0.30000000000000004".
    ''' </summary>
    Private vrLiqField As Double
    
    ''' <summary>
    ''' Only the date part is written. A never-set value gives 0001-01-01.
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
    ''' Written as an element named tpPgto, after dtPgto in declaration order; a never-set value
    ''' gives 0.
    ''' </summary>
    Public Property tpPgto() As Short
        Get
            Return Me.tpPgtoField
        End Get
        Set
            Me.tpPgtoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' With no IsNullable set, XmlSerializer writes no perRef element when the value is Nothing,
    ''' while an empty string gives an empty element.
    ''' </summary>
    Public Property perRef() As String
        Get
            Return Me.perRefField
        End Get
        Set
            Me.perRefField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Same rule as perRef: Nothing leaves out the ideDmDev element, and the setter keeps text as
    ''' given with no trimming or check.
    ''' </summary>
    Public Property ideDmDev() As String
        Get
            Return Me.ideDmDevField
        End Get
        Set
            Me.ideDmDevField = value
        End Set
    End Property
    
    ''' <summary>
    ''' No rounding happens here, so any rounding to cents must be done before the value is set.
    ''' </summary>
    Public Property vrLiq() As Double
        Get
            Return Me.vrLiqField
        End Get
        Set
            Me.vrLiqField = value
        End Set
    End Property
End Class

End Namespace
