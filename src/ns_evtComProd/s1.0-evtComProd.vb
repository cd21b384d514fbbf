' Supplies XmlSerializer classes for parts of the evtComProd event. They are the event
' identification header, and the establishment block with its repeated tpComerc entries, each of
' which in turn carries repeated ideAdquir and infoProcJud entries. The repeated parts are plain
' arrays. Reading builds new arrays in document order, and to add an entry a caller must replace
' the whole array, because arrays can't be appended to. The header's Short members always appear
' in the output, while its String members appear only when they are set.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtComProd
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v_S_01_00_00")>  _
    Partial Public Class T_ideEvento_folha_mensal_PF
        
        ''' <summary>
        ''' indRetif, tpAmb and procEmi are Shorts with no Specified flag, so each is written even
        ''' when it is left at 0.
        ''' </summary>
        Private indRetifField As Short
        
        ''' <summary>
        ''' Omitted from the XML while it is Nothing, so a header that never sets it has no nrRecibo
        ''' element.
        ''' </summary>
        Private nrReciboField As String
        
        ''' <summary>
        ''' Plain String with no DataType, so the text goes out exactly as stored; nothing here
        ''' enforces a period format.
        ''' </summary>
        Private perApurField As String
        
        Private indGuiaField As Short
        
        ''' <summary>
        ''' Gate for indGuia. If indGuia is set to 1 but this flag stays False, no indGuia element
        ''' is written at all. When a document containing indGuia is read, XmlSerializer sets this
        ''' flag to True.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v_S_01_00_00")>  _
    Partial Public Class EvtComProdInfoComProdIdeEstabel
        
        Private nrInscEstabRuralField As String
        
        ''' <summary>
        ''' Nothing and an empty array both produce no tpComerc elements, and the two can't be told
        ''' apart after a round trip.
        ''' </summary>
        Private tpComercField() As EvtComProdInfoComProdIdeEstabelTpComerc
        
        Public Property nrInscEstabRural() As String
            Get
                Return Me.nrInscEstabRuralField
            End Get
            Set
                Me.nrInscEstabRuralField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement with no wrapper name writes each array item as its own tpComerc element,
        ''' placed directly under the establishment element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("tpComerc")>  _
        Public Property tpComerc() As EvtComProdInfoComProdIdeEstabelTpComerc()
            Get
                Return Me.tpComercField
            End Get
            Set
                Me.tpComercField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v_S_01_00_00")>  _
    Partial Public Class EvtComProdInfoComProdIdeEstabelTpComerc
        
        Private indComercField As Short
        
        ''' <summary>
        ''' XmlSerializer formats Double with the invariant culture, so 1234.5 is written as 1234.5
        ''' whatever the machine's decimal separator is. Being binary floating point, values such as
        ''' 0.1 are not held exactly.
        ''' </summary>
        Private vrTotComField As Double
        
        Private ideAdquirField() As EvtComProdInfoComProdIdeEstabelTpComercIdeAdquir
        
        Private infoProcJudField() As EvtComProdInfoComProdIdeEstabelTpComercInfoProcJud
        
        Public Property indComerc() As Short
            Get
                Return Me.indComercField
            End Get
            Set
                Me.indComercField = value
            End Set
        End Property
        
        Public Property vrTotCom() As Double
            Get
                Return Me.vrTotComField
            End Get
            Set
                Me.vrTotComField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as repeated ideAdquir siblings with no wrapper element; Nothing or an empty
        ''' array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ideAdquir")>  _
        Public Property ideAdquir() As EvtComProdInfoComProdIdeEstabelTpComercIdeAdquir()
            Get
                Return Me.ideAdquirField
            End Get
            Set
                Me.ideAdquirField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Uses the same unwrapped repeated-element mapping as ideAdquir, and keeps the array order
        ''' on both write and read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoProcJud")>  _
        Public Property infoProcJud() As EvtComProdInfoComProdIdeEstabelTpComercInfoProcJud()
            Get
                Return Me.infoProcJudField
            End Get
            Set
                Me.infoProcJudField = value
            End Set
        End Property
    End Class
    
End Namespace
