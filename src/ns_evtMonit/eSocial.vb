Imports System.Xml.Serialization

Namespace ns_evtMonit
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtMonit.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created with the root, so the evtMonit element is present in output even for an
        ''' untouched eSocial; set the property to Nothing to leave it out.
        ''' </summary>
        Private evtMonitField As New EvtMonit()
        
        Public Property evtMonit() As EvtMonit
            Get
                Return Me.evtMonitField
            End Get
            Set
                Me.evtMonitField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Event body with three child elements, each backed by an eagerly created object, plus an Id
    ''' attribute that starts out unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtMonit/v_S_01_00_00")>  _
    Public Class EvtMonit
        
        ''' <summary>
        ''' All three nested objects exist from construction, so a new EvtMonit serializes with
        ''' ideEmpregador, ideVinculo and exMedOcup elements even when they hold no data.
        ''' </summary>
        Private ideEmpregadorField As New T_ideEmpregador()
        
        Private ideVinculoField As New T_ideVinculo_sst()
        
        Private exMedOcupField As New EvtMonitExMedOcup()
        
        Private idField As String
        
        ''' <summary>
        ''' Like the other setters in this class, it stores the reference without validation or
        ''' copying.
        ''' </summary>
        Public Property ideEmpregador() As T_ideEmpregador
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property ideVinculo() As T_ideVinculo_sst
            Get
                Return Me.ideVinculoField
            End Get
            Set
                Me.ideVinculoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' When reading, XmlSerializer replaces this prebuilt object only if an exMedOcup element
        ''' is found; otherwise the default instance from the initializer stays in place.
        ''' </summary>
        Public Property exMedOcup() As EvtMonitExMedOcup
            Get
                Return Me.exMedOcupField
            End Get
            Set
                Me.exMedOcupField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Becomes the xs:ID attribute Id; this class writes the string as given and applies no
        ''' check of its own.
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
