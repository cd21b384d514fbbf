' Declares the worker-link, employer and reinstatement-information blocks that XmlSerializer reads
' and writes in the evtReintegr namespace. Each property passes directly to its field, so no rule
' between values is enforced; in particular, nothing ties tpReint to which of nrProcJud or
' nrLeiAnistia gets filled. Strings left Nothing are omitted from the XML, while Short and Date
' members are always written, as 0 or Date.MinValue when never assigned.
Imports System.Xml.Serialization

Namespace ns_evtReintegr

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtReintegr/v_S_01_00_00")> _
Public Class T_ideVinculo

    ''' <summary>
    ''' cpfTrab and matricula are strings, so leading zeros are preserved. Their format and length
    ''' are not checked here.
    ''' </summary>
    Private cpfTrabField As String

    Private matriculaField As String

    '''<remarks/>
    Public Property cpfTrab() As String
        Get
            Return Me.cpfTrabField
        End Get
        Set(ByVal value As String)
            Me.cpfTrabField = value
        End Set
    End Property

    '''<remarks/>
    Public Property matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set(ByVal value As String)
            Me.matriculaField = value
        End Set
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtReintegr/v_S_01_00_00")> _
Public Class T_ideEmpregador

    ''' <summary>
    ''' Has the same two members as the T_ideEmpregador classes of the other event namespaces, but
    ''' its XML namespace differs, so XmlSerializer treats each one as a separate type.
    ''' </summary>
    Private tpInscField As Short

    Private nrInscField As String

    '''<remarks/>
    Public Property tpInsc() As Short
        Get
            Return Me.tpInscField
        End Get
        Set(ByVal value As Short)
            Me.tpInscField = value
        End Set
    End Property

    '''<remarks/>
    Public Property nrInsc() As String
        Get
            Return Me.nrInscField
        End Get
        Set(ByVal value As String)
            Me.nrInscField = value
        End Set
    End Property
End Class
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtReintegr/v_S_01_00_00")> _
Public Class EvtReintegrInfoReintegr

    ''' <summary>
    ''' tpReint is always emitted. Of the two reference strings, whichever is left Nothing is simply
    ''' absent from the output, so the caller decides which one to fill.
    ''' </summary>
    Private tpReintField As Short

    Private nrProcJudField As String

    Private nrLeiAnistiaField As String

    Private dtEfetRetornoField As Date

    Private dtEfeitoField As Date

    '''<remarks/>
    Public Property tpReint() As Short
        Get
            Return Me.tpReintField
        End Get
        Set(ByVal value As Short)
            Me.tpReintField = value
        End Set
    End Property

    '''<remarks/>
    Public Property nrProcJud() As String
        Get
            Return Me.nrProcJudField
        End Get
        Set(ByVal value As String)
            Me.nrProcJudField = value
        End Set
    End Property

    '''<remarks/>
    Public Property nrLeiAnistia() As String
        Get
            Return Me.nrLeiAnistiaField
        End Get
        Set(ByVal value As String)
            Me.nrLeiAnistiaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property dtEfetRetorno() As Date
        Get
            ' DataType date makes XmlSerializer write only yyyy-MM-dd and discard the time of day,
            ' which comes back as midnight when read. Without it, a full dateTime would be
            ' written. dtEfeito follows the same rule.
            Return Me.dtEfetRetornoField
        End Get
        Set(ByVal value As Date)
            Me.dtEfetRetornoField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
    Public Property dtEfeito() As Date
        Get
            Return Me.dtEfeitoField
        End Get
        Set(ByVal value As Date)
            Me.dtEfeitoField = value
        End Set
    End Property
End Class
End Namespace
