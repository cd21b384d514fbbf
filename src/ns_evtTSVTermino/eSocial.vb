Imports System.Xml.Serialization

Namespace ns_evtTSVTermino
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtTSVTermino.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Eagerly created, so a new eSocial already contains an evtTSVTermino element when
        ''' serialized.
        ''' </summary>
        Private evtTSVTerminoField As New EvtTSVTermino()
        
        ''' <summary>
        ''' Stores the reference as given; Nothing removes the element from output.
        ''' </summary>
        Public Property evtTSVTermino() As EvtTSVTermino
            Get
                Return Me.evtTSVTerminoField
            End Get
            Set
                Me.evtTSVTerminoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event body with four child elements, ideEvento, ideEmpregador, ideTrabSemVinculo and
    ''' infoTSVTermino, all pre-built by field initializers, plus the Id attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")>  _
    Public Class EvtTSVTermino
        
        ''' <summary>
        ''' Typed T_ideEvento_trab_indGuia, which is not the identification type used by the payroll
        ''' events in ns_evtPgtos or ns_evtReabreEvPer.
        ''' </summary>
        Private ideEventoField As New T_ideEvento_trab_indGuia()
        
        ''' <summary>
        ''' Created at construction; after reading XML without ideEmpregador, this default instance
        ''' remains.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador()
        
        ''' <summary>
        ''' Pre-built so the worker identification can be filled straight after constructing the
        ''' event.
        ''' </summary>
        Private ideTrabSemVinculoField As New T_ideTrabSemVinculo()
        
        ''' <summary>
        ''' Always present from construction; set it to Nothing to leave the infoTSVTermino element
        ''' out.
        ''' </summary>
        Private infoTSVTerminoField As New EvtTSVTerminoInfoTSVTermino()
        
        ''' <summary>
        ''' No initializer: Nothing by default, so the Id attribute is absent until assigned.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' The setters in this class store references without copying or validating them.
        ''' </summary>
        Public Property ideEvento() As T_ideEvento_trab_indGuia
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
        
        Public Property ideTrabSemVinculo() As T_ideTrabSemVinculo
            Get
                Return Me.ideTrabSemVinculoField
            End Get
            Set
                Me.ideTrabSemVinculoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Replacing infoTSVTermino discards the pre-built instance and its contents.
        ''' </summary>
        Public Property infoTSVTermino() As EvtTSVTerminoInfoTSVTermino
            Get
                Return Me.infoTSVTerminoField
            End Get
            Set
                Me.infoTSVTerminoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as the Id attribute with the xs:ID data type, not as a child element.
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
    ''' No members; serializes as an empty element and keeps nothing from its content when read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")>  _
    Public Class EvtTSVTerminoInfoTSVTerminoMudancaCPF
    End Class
    
    ''' <summary>
    ''' Memberless too, so only an empty element survives a round trip through XmlSerializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")>  _
    Public Class EvtTSVTerminoInfoTSVTerminoQuarentena
    End Class
    
    ''' <summary>
    ''' Holds only the repeated ideEstabLot list; unlike the event classes above, its field is not
    ''' created by an initializer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")>  _
    Public Class EvtTSVTerminoInfoTSVTerminoVerbasRescDmDev
        
        ''' <summary>
        ''' Array field with no initializer, so it is Nothing on a new object until assigned or
        ''' filled by deserialization.
        ''' </summary>
        Private ideEstabLotField() As EvtTSVTerminoInfoTSVTerminoVerbasRescDmDevIdeEstabLot
        
        ''' <summary>
        ''' XmlElement with no wrapper puts each array item directly under the parent as its own
        ''' ideEstabLot element: an array of two items yields two sibling ideEstabLot elements, a
        ''' Nothing or empty array yields none, and on reading all such elements are gathered into
        ''' one array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ideEstabLot")>  _
        Public Property ideEstabLot() As EvtTSVTerminoInfoTSVTerminoVerbasRescDmDevIdeEstabLot()
            Get
                Return Me.ideEstabLotField
            End Get
            Set
                Me.ideEstabLotField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' XmlType without AnonymousType makes this a named schema type whose name defaults to
    ''' T_infoSimples; with no members it serializes as an empty element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVTermino/v_S_01_00_00")>  _
    Public Class T_infoSimples
    End Class
End Namespace
