' Binds the evtContratAvNP event XML to plain objects for XmlSerializer, in that event's own
' schema namespace. T_ideEvento_folha_mensal and T_ideEmpregador are named schema types holding
' event and employer identifiers. EvtContratAvNPRemunAvNP is an anonymous type holding an
' identifier pair, a codLotacao text and seven amounts. Values live only in backing fields.
' indGuia is the single member made optional through a Specified flag; every other value-typed
' member is always written.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtContratAvNP
    
    ''' <summary>
    ''' indRetif, tpAmb and procEmi are always written, as 0 when unset. nrRecibo, perApur and
    ''' verProc are omitted while Nothing, so leaving nrRecibo unassigned yields no nrRecibo
    ''' element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtContratAvNP/v_S_01_00_00")>  _
    Public Class T_ideEvento_folha_mensal
        
        Private indRetifField As Short
        
        Private nrReciboField As String
        
        Private perApurField As String
        
        Private indGuiaField As Short
        
        ''' <summary>
        ''' Controls whether indGuia is written: while this is False the element is left out even if
        ''' indGuia holds a nonzero value. Reading XML without indGuia leaves both at their
        ''' defaults.
        ''' </summary>
        Private indGuiaFieldSpecified As Boolean
        
        Private tpAmbField As Short
        
        Private procEmiField As Short
        
        Private verProcField As String
        
        Public Property indRetif() As Short
            Get
                Return Me.indRetifField
            End Get
            Set
                Me.indRetifField = value
            End Set
        End Property
        
        Public Property nrRecibo() As String
            Get
                Return Me.nrReciboField
            End Get
            Set
                Me.nrReciboField = value
            End Set
        End Property
        
        Public Property perApur() As String
            Get
                Return Me.perApurField
            End Get
            Set
                Me.perApurField = value
            End Set
        End Property
        
        Public Property indGuia() As Short
            Get
                Return Me.indGuiaField
            End Get
            Set
                Me.indGuiaField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indGuiaSpecified() As Boolean
            Get
                Return Me.indGuiaFieldSpecified
            End Get
            Set
                Me.indGuiaFieldSpecified = value
            End Set
        End Property
        
        Public Property tpAmb() As Short
            Get
                Return Me.tpAmbField
            End Get
            Set
                Me.tpAmbField = value
            End Set
        End Property
        
        Public Property procEmi() As Short
            Get
                Return Me.procEmiField
            End Get
            Set
                Me.procEmiField = value
            End Set
        End Property
        
        Public Property verProc() As String
            Get
                Return Me.verProcField
            End Get
            Set
                Me.verProcField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same members as the ns_evtCS class of this name, but a distinct type tied to this event's
    ''' XML namespace; one cannot be passed where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtContratAvNP/v_S_01_00_00")>  _
    Public Class T_ideEmpregador
        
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
    
    ''' <summary>
    ''' Has no constructor and no nested objects, and its members serialize in declaration order.
    ''' tpInsc and all seven Double amounts are always written; nrInsc and codLotacao only when
    ''' non-Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtContratAvNP/v_S_01_00_00")>  _
    Public Class EvtContratAvNPRemunAvNP
        
        Private tpInscField As Short
        
        Private nrInscField As String
        
        Private codLotacaoField As String
        
        ''' <summary>
        ''' Like the other six amounts, an unassigned value goes out as 0 rather than being left
        ''' out. The serializer writes Doubles in invariant form with a dot separator.
        ''' </summary>
        Private vrBcCp00Field As Double
        
        Private vrBcCp15Field As Double
        
        Private vrBcCp20Field As Double
        
        Private vrBcCp25Field As Double
        
        Private vrBcCp13Field As Double
        
        Private vrBcFgtsField As Double
        
        Private vrDescCPField As Double
        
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
        
        Public Property codLotacao() As String
            Get
                Return Me.codLotacaoField
            End Get
            Set
                Me.codLotacaoField = value
            End Set
        End Property
        
        Public Property vrBcCp00() As Double
            Get
                Return Me.vrBcCp00Field
            End Get
            Set
                Me.vrBcCp00Field = value
            End Set
        End Property
        
        Public Property vrBcCp15() As Double
            Get
                Return Me.vrBcCp15Field
            End Get
            Set
                Me.vrBcCp15Field = value
            End Set
        End Property
        
        Public Property vrBcCp20() As Double
            Get
                Return Me.vrBcCp20Field
            End Get
            Set
                Me.vrBcCp20Field = value
            End Set
        End Property
        
        Public Property vrBcCp25() As Double
            Get
                Return Me.vrBcCp25Field
            End Get
            Set
                Me.vrBcCp25Field = value
            End Set
        End Property
        
        Public Property vrBcCp13() As Double
            Get
                Return Me.vrBcCp13Field
            End Get
            Set
                Me.vrBcCp13Field = value
            End Set
        End Property
        
        Public Property vrBcFgts() As Double
            Get
                Return Me.vrBcFgtsField
            End Get
            Set
                Me.vrBcFgtsField = value
            End Set
        End Property
        
        Public Property vrDescCP() As Double
            Get
                Return Me.vrDescCPField
            End Get
            Set
                Me.vrDescCPField = value
            End Set
        End Property
    End Class
End Namespace
