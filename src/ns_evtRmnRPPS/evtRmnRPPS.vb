' Maps a whole evtRmnRPPS document for XmlSerializer, from the eSocial root down to individual
' itensRemun rows. eSocial wraps one EvtRmnRPPS, which carries the ideEvento, ideEmpregador and
' ideTrabalhador headers, the Id attribute and an array of dmDev entries. Each dmDev splits into
' infoPerApur (wrapped ideEstab items holding remunPerApur) and infoPerAnt (idePeriodo groups
' holding ideEstab and remunPerAnt), and both end in T_remunPer with T_itensRemun_rpps rows.
' Single-object children are created in field initializers, so a fresh eSocial already serializes
' the full header chain down to sucessaoVinc, while arrays start as Nothing and stay out until
' assigned. The T_ types are named schema types; the others are anonymous and exist only inside
' their parent.
Imports System.Xml.Serialization

Namespace ns_evtRmnRPPS
    
    ''' <summary>
    ''' XmlRoot makes this the document element: serializing an instance writes eSocial in the
    ''' evtRmnRPPS namespace, with evtRmnRPPS and Signature as its children.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created up front, so evtRmnRPPS is emitted even before any of its values are set;
        ''' assigning Nothing is the only way to leave it out.
        ''' </summary>
        Private evtRmnRPPSField As New EvtRmnRPPS()
        
        Private signatureField As String
        
        Public Property evtRmnRPPS() As EvtRmnRPPS
            Get
                Return Me.evtRmnRPPSField
            End Get
            Set
                Me.evtRmnRPPSField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Placed in the xmldsig namespace rather than the event's own. Because it is a String, it
        ''' is written as the element's text, so any markup inside the string comes out escaped
        ''' rather than as child elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://www.w3.org/2000/09/xmldsig#")>  _
        Public Property Signature() As String
            Get
                Return Me.signatureField
            End Get
            Set
                Me.signatureField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The event body. The three headers are present unless a caller assigns Nothing, dmDev stays
    ''' Nothing until an array is assigned, and Id is written as an attribute of evtRmnRPPS, not as
    ''' a child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class EvtRmnRPPS
        
        ''' <summary>
        ''' Pre-created, so ideEvento is written with its Short members at 0 and its strings absent
        ''' until the caller fills them.
        ''' </summary>
        Private ideEventoField As New T_ideEvento_folha_opp()
        
        Private ideEmpregadorField As New T_ideEmpregador_cnpj()
        
        Private ideTrabalhadorField As New EvtRmnRPPSIdeTrabalhador()
        
        Private dmDevField() As EvtRmnRPPSDmDev
        
        Private idField As String
        
        Public Property ideEvento() As T_ideEvento_folha_opp
            Get
                Return Me.ideEventoField
            End Get
            Set
                Me.ideEventoField = value
            End Set
        End Property
        
        Public Property ideEmpregador() As T_ideEmpregador_cnpj
            Get
                Return Me.ideEmpregadorField
            End Get
            Set
                Me.ideEmpregadorField = value
            End Set
        End Property
        
        Public Property ideTrabalhador() As EvtRmnRPPSIdeTrabalhador
            Get
                Return Me.ideTrabalhadorField
            End Get
            Set
                Me.ideTrabalhadorField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat: n entries become n sibling dmDev elements inside evtRmnRPPS. Nothing or an empty
        ''' array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dmDev")>  _
        Public Property dmDev() As EvtRmnRPPSDmDev()
            Get
                Return Me.dmDevField
            End Get
            Set
                Me.dmDevField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlAttribute with DataType ID makes this an attribute on evtRmnRPPS; while it is
        ''' Nothing, the attribute is simply absent.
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
    ''' None of the four Short members has a Specified companion, so indRetif, indApuracao, tpAmb
    ''' and procEmi are always written and show 0 when unset. nrRecibo, perApur and verProc are left
    ''' out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class T_ideEvento_folha_opp
        
        Private indRetifField As Short
        
        Private nrReciboField As String
        
        Private indApuracaoField As Short
        
        ''' <summary>
        ''' Held as text, so whatever string the caller assigns is written unchanged; this class
        ''' does not check its format.
        ''' </summary>
        Private perApurField As String
        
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
        
        Public Property indApuracao() As Short
            Get
                Return Me.indApuracaoField
            End Get
            Set
                Me.indApuracaoField = value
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
    ''' One itensRemun row. vrRubr and indApurIR are always written, while qtdRubr and fatorRubr
    ''' need their Specified flags. For example, setting only vrRubr = 1500.5 writes codRubr and
    ''' ideTabRubr if they are non-Nothing, then vrRubr as 1500.5 and indApurIR as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class T_itensRemun_rpps
        
        Private codRubrField As String
        
        Private ideTabRubrField As String
        
        Private qtdRubrField As Double
        
        ''' <summary>
        ''' qtdRubr is written only while this is True, which separates a real zero from an absent
        ''' quantity: qtdRubr = 0 with the flag True writes 0, and with it False writes nothing.
        ''' </summary>
        Private qtdRubrFieldSpecified As Boolean
        
        Private fatorRubrField As Double
        
        ''' <summary>
        ''' Same switch for fatorRubr. It is independent of qtdRubrSpecified, so either, both or
        ''' neither of the two values may appear.
        ''' </summary>
        Private fatorRubrFieldSpecified As Boolean
        
        ''' <summary>
        ''' No Specified flag, so it is always emitted. The serializer formats Double values
        ''' culture-invariantly, so 1234.56 is written with a dot whatever the thread culture, and
        ''' an unset value appears as 0.
        ''' </summary>
        Private vrRubrField As Double
        
        Private indApurIRField As Short
        
        Public Property codRubr() As String
            Get
                Return Me.codRubrField
            End Get
            Set
                Me.codRubrField = value
            End Set
        End Property
        
        Public Property ideTabRubr() As String
            Get
                Return Me.ideTabRubrField
            End Get
            Set
                Me.ideTabRubrField = value
            End Set
        End Property
        
        Public Property qtdRubr() As Double
            Get
                Return Me.qtdRubrField
            End Get
            Set
                Me.qtdRubrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML; on reading, the serializer sets it True when
        ''' qtdRubr is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdRubrSpecified() As Boolean
            Get
                Return Me.qtdRubrFieldSpecified
            End Get
            Set
                Me.qtdRubrFieldSpecified = value
            End Set
        End Property
        
        Public Property fatorRubr() As Double
            Get
                Return Me.fatorRubrField
            End Get
            Set
                Me.fatorRubrField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property fatorRubrSpecified() As Boolean
            Get
                Return Me.fatorRubrFieldSpecified
            End Get
            Set
                Me.fatorRubrFieldSpecified = value
            End Set
        End Property
        
        Public Property vrRubr() As Double
            Get
                Return Me.vrRubrField
            End Get
            Set
                Me.vrRubrField = value
            End Set
        End Property
        
        Public Property indApurIR() As Short
            Get
                Return Me.indApurIRField
            End Get
            Set
                Me.indApurIRField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The row type for both branches: remunPerApur under infoPerApur and remunPerAnt under
    ''' infoPerAnt both use it, so a change here alters the output of both.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class T_remunPer
        
        Private matriculaField As String
        
        Private itensRemunField() As T_itensRemun_rpps
        
        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set
                Me.matriculaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat: each T_itensRemun_rpps becomes its own itensRemun element after matricula. Nothing
        ''' writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("itensRemun")>  _
        Public Property itensRemun() As T_itensRemun_rpps()
            Get
                Return Me.itensRemunField
            End Get
            Set
                Me.itensRemunField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' tpInsc is always written, as 0 when unset; nrInsc is omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class T_ideEmpregador_cnpj
        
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
    ''' infoComplem is created together with this record, so it is always written unless it is set
    ''' to Nothing. A fresh instance therefore writes cpfTrab if set, then an infoComplem element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class EvtRmnRPPSIdeTrabalhador
        
        Private cpfTrabField As String
        
        Private infoComplemField As New EvtRmnRPPSIdeTrabalhadorInfoComplem()
        
        Public Property cpfTrab() As String
            Get
                Return Me.cpfTrabField
            End Get
            Set
                Me.cpfTrabField = value
            End Set
        End Property
        
        Public Property infoComplem() As EvtRmnRPPSIdeTrabalhadorInfoComplem
            Get
                Return Me.infoComplemField
            End Get
            Set
                Me.infoComplemField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' dtNascto has no Specified flag, so an unset value is written as the date of
    ''' DateTime.MinValue. sucessaoVinc is pre-created and therefore written too, with its own
    ''' dtExercicio defaulting the same way; a caller with no sucessaoVinc data must assign Nothing
    ''' to keep it out.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class EvtRmnRPPSIdeTrabalhadorInfoComplem
        
        Private nmTrabField As String
        
        Private dtNasctoField As Date
        
        Private sucessaoVincField As New EvtRmnRPPSIdeTrabalhadorInfoComplemSucessaoVinc()
        
        Public Property nmTrab() As String
            Get
                Return Me.nmTrabField
            End Get
            Set
                Me.nmTrabField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Date-only output: any time of day is dropped when writing and comes back as midnight
        ''' when reading.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtNascto() As Date
            Get
                Return Me.dtNasctoField
            End Get
            Set
                Me.dtNasctoField = value
            End Set
        End Property
        
        Public Property sucessaoVinc() As EvtRmnRPPSIdeTrabalhadorInfoComplemSucessaoVinc
            Get
                Return Me.sucessaoVincField
            End Get
            Set
                Me.sucessaoVincField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The sucessaoVinc content. dtExercicio is its only non-string member and has no Specified
    ''' flag, so it is always emitted; cnpjOrgaoAnt, matricAnt and observacao are dropped when
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class EvtRmnRPPSIdeTrabalhadorInfoComplemSucessaoVinc
        
        Private cnpjOrgaoAntField As String
        
        Private matricAntField As String
        
        Private dtExercicioField As Date
        
        Private observacaoField As String
        
        Public Property cnpjOrgaoAnt() As String
            Get
                Return Me.cnpjOrgaoAntField
            End Get
            Set
                Me.cnpjOrgaoAntField = value
            End Set
        End Property
        
        Public Property matricAnt() As String
            Get
                Return Me.matricAntField
            End Get
            Set
                Me.matricAntField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as year-month-day only, so the time portion of the Date does not survive
        ''' serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtExercicio() As Date
            Get
                Return Me.dtExercicioField
            End Get
            Set
                Me.dtExercicioField = value
            End Set
        End Property
        
        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set
                Me.observacaoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' infoPerApur stays Nothing until assigned, but infoPerAnt is created with each entry. Every
    ''' dmDev therefore writes an infoPerAnt element, empty if nothing is filled, unless a caller
    ''' sets it to Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class EvtRmnRPPSDmDev
        
        Private ideDmDevField As String
        
        Private codCategField As String
        
        Private infoPerApurField() As EvtRmnRPPSDmDevIdeEstab
        
        Private infoPerAntField As New EvtRmnRPPSDmDevInfoPerAnt()
        
        Public Property ideDmDev() As String
            Get
                Return Me.ideDmDevField
            End Get
            Set
                Me.ideDmDevField = value
            End Set
        End Property
        
        ''' <summary>
        ''' As in the evtRemun dmDev, the schema types this as integer but the property keeps the
        ''' text exactly as assigned.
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
        ''' Wrapped array: entries are written as ideEstab children of one infoPerApur element.
        ''' Nothing entries are skipped, and an empty array still writes an empty infoPerApur.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ideEstab", IsNullable:=false)>  _
        Public Property infoPerApur() As EvtRmnRPPSDmDevIdeEstab()
            Get
                Return Me.infoPerApurField
            End Get
            Set
                Me.infoPerApurField = value
            End Set
        End Property
        
        Public Property infoPerAnt() As EvtRmnRPPSDmDevInfoPerAnt
            Get
                Return Me.infoPerAntField
            End Get
            Set
                Me.infoPerAntField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An ideEstab item under infoPerApur. Unlike its evtRemun counterpart it has no codLotacao,
    ''' and its rows are T_remunPer written as remunPerApur.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class EvtRmnRPPSDmDevIdeEstab
        
        Private tpInscField As Short
        
        Private nrInscField As String
        
        ''' <summary>
        ''' Nothing or an empty array writes no remunPerApur children, leaving ideEstab with only
        ''' tpInsc and nrInsc.
        ''' </summary>
        Private remunPerApurField() As T_remunPer
        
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
        
        <System.Xml.Serialization.XmlElementAttribute("remunPerApur")>  _
        Public Property remunPerApur() As T_remunPer()
            Get
                Return Me.remunPerApurField
            End Get
            Set
                Me.remunPerApurField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' remunOrgSuc is text that is left out when Nothing; idePeriodo repeats flat, with one element
    ''' per perRef group.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class EvtRmnRPPSDmDevInfoPerAnt
        
        Private remunOrgSucField As String
        
        Private idePeriodoField() As EvtRmnRPPSDmDevInfoPerAntIdePeriodo
        
        Public Property remunOrgSuc() As String
            Get
                Return Me.remunOrgSucField
            End Get
            Set
                Me.remunOrgSucField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("idePeriodo")>  _
        Public Property idePeriodo() As EvtRmnRPPSDmDevInfoPerAntIdePeriodo()
            Get
                Return Me.idePeriodoField
            End Get
            Set
                Me.idePeriodoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One perRef group inside infoPerAnt. perRef is held as text, and its ideEstab entries repeat
    ''' as siblings with no wrapper.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class EvtRmnRPPSDmDevInfoPerAntIdePeriodo
        
        Private perRefField As String
        
        Private ideEstabField() As EvtRmnRPPSDmDevInfoPerAntIdePeriodoIdeEstab
        
        Public Property perRef() As String
            Get
                Return Me.perRefField
            End Get
            Set
                Me.perRefField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ideEstab")>  _
        Public Property ideEstab() As EvtRmnRPPSDmDevInfoPerAntIdePeriodoIdeEstab()
            Get
                Return Me.ideEstabField
            End Get
            Set
                Me.ideEstabField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Same shape as EvtRmnRPPSDmDevIdeEstab, but its T_remunPer rows are written under the name
    ''' remunPerAnt.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRmnRPPS/v_S_01_00_00")>  _
    Public Class EvtRmnRPPSDmDevInfoPerAntIdePeriodoIdeEstab
        
        Private tpInscField As Short
        
        Private nrInscField As String
        
        Private remunPerAntField() As T_remunPer
        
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
        
        ''' <summary>
        ''' The XmlElement name, not the type, decides the element name: the same T_remunPer written
        ''' here appears as remunPerAnt, and under infoPerApur as remunPerApur.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("remunPerAnt")>  _
        Public Property remunPerAnt() As T_remunPer()
            Get
                Return Me.remunPerAntField
            End Get
            Set
                Me.remunPerAntField = value
            End Set
        End Property
    End Class
    
End Namespace
