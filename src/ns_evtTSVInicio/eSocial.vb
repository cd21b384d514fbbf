Imports System.Xml.Serialization

Namespace ns_evtTSVInicio
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtTSVInicio.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' The event object is created with the root, so the evtTSVInicio element is written even
        ''' before any data is filled in.
        ''' </summary>
        Private evtTSVInicioField As New EvtTSVInicio()
        
        ''' <summary>
        ''' Swaps the whole event object; assigning Nothing makes XmlSerializer skip the element.
        ''' </summary>
        Public Property evtTSVInicio() As EvtTSVInicio
            Get
                Return Me.evtTSVInicioField
            End Get
            Set
                Me.evtTSVInicioField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event body with ideEmpregador, trabalhador and infoTSVInicio child elements, each created by
    ''' a field initializer, plus the Id attribute.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
    Public Class EvtTSVInicio
        
        ''' <summary>
        ''' Pre-built, so a new EvtTSVInicio serializes with an ideEmpregador element even when it
        ''' holds no values.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador()
        
        ''' <summary>
        ''' Constructed at once so callers can set members on trabalhador directly after creating
        ''' the event.
        ''' </summary>
        Private trabalhadorField As New EvtTSVInicioTrabalhador()
        
        ''' <summary>
        ''' When reading, a new object replaces this one only if an infoTSVInicio element is
        ''' present.
        ''' </summary>
        Private infoTSVInicioField As New EvtTSVInicioInfoTSVInicio()
        
        ''' <summary>
        ''' Left Nothing; the Id attribute is omitted until a value is assigned.
        ''' </summary>
        Private idField As String
        
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter stores any reference, including Nothing, which drops the trabalhador element.
        ''' </summary>
        Public Property trabalhador() As EvtTSVInicioTrabalhador
            Get
                Return Me.trabalhadorField
            End Get
            Set
                Me.trabalhadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reference assignment only; changes made through an earlier reference do not reach the
        ''' event once it is replaced.
        ''' </summary>
        Public Property infoTSVInicio() As EvtTSVInicioInfoTSVInicio
            Get
                Return Me.infoTSVInicioField
            End Get
            Set
                Me.infoTSVInicioField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as the xs:ID attribute Id of the event element.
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
    ''' Has no members, so XmlSerializer writes it as an empty element and keeps nothing from its
    ''' content on read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
    Public Class EvtTSVInicioInfoTSVInicioTermino
    End Class
End Namespace
