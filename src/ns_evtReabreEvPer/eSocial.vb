Imports System.Xml.Serialization

Namespace ns_evtReabreEvPer
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtReabreEvPer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtReabreEvPer/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtReabreEvPer/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' The initializer builds the event object with the root, so a freshly constructed eSocial
        ''' serializes with an evtReabreEvPer element already inside it.
        ''' </summary>
        Private evtReabreEvPerField As New EvtReabreEvPer()
        
        ''' <summary>
        ''' Reference assignment with no copy; Nothing removes the child element on output.
        ''' </summary>
        Public Property evtReabreEvPer() As EvtReabreEvPer
            Get
                Return Me.evtReabreEvPerField
            End Get
            Set
                Me.evtReabreEvPerField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event body with ideEvento and ideEmpregador child elements and the Id attribute; unlike the
    ''' payment event in ns_evtPgtos it has no beneficiary part.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtReabreEvPer/v_S_01_00_00")>  _
    Public Class EvtReabreEvPer
        
        ''' <summary>
        ''' Uses T_ideEvento_folha_sem_retificacao, a different identification type from the one
        ''' EvtPgtos uses for its ideEvento.
        ''' </summary>
        Private ideEventoField As New T_ideEvento_folha_sem_retificacao()
        
        ''' <summary>
        ''' Created at construction; if the read XML has no ideEmpregador element, this default
        ''' instance is what remains after deserialization.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador()
        
        ''' <summary>
        ''' No initializer, so Id is Nothing until assigned and the attribute is not emitted before
        ''' then.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' The setter keeps whatever reference it is given, including Nothing, which drops the
        ''' ideEvento element.
        ''' </summary>
        Public Property ideEvento() As T_ideEvento_folha_sem_retificacao
            Get
                Return Me.ideEventoField
            End Get
            Set
                Me.ideEventoField = value
            End Set
        End Property
        
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as the Id attribute with the xs:ID data type, not as an element.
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
