' Defines the object graph XmlSerializer maps to and from the evtBasesTrab XML namespace, with
' EvtBasesTrab at the top. Its constructor pre-creates ideEvento, ideEmpregador and
' ideTrabalhador; ideTrabalhador pre-creates infoCompl, which pre-creates sucessaoVinc. A new
' EvtBasesTrab therefore has that whole chain non-Nothing, and the serializer writes each level
' unless a caller clears it. Per-establishment data sits in infoCp, written inside a wrapper
' element, while the other arrays become repeated sibling elements. Properties only store and
' return backing fields, and optional value members are governed by ...Specified flags.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ns_evtBasesTrab
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Partial Public Class EvtBasesTrab
        
        Private ideEventoField As T_ideEvento_retorno_trab
        
        Private ideEmpregadorField As T_ideEmpregador
        
        Private ideTrabalhadorField As EvtBasesTrabIdeTrabalhador
        
        ''' <summary>
        ''' The constructor does not create infoCpCalc or infoCp, so both stay Nothing, and are not
        ''' written, until a caller assigns them.
        ''' </summary>
        Private infoCpCalcField() As EvtBasesTrabInfoCpCalc
        
        Private infoCpField() As EvtBasesTrabIdeEstabLot
        
        ''' <summary>
        ''' Backing field for the Id attribute, which is omitted while Nothing.
        ''' </summary>
        Private idField As String
        
        ''' <summary>
        ''' Builds the three required header children so they can be filled in place. Reading XML
        ''' that lacks one of these elements leaves the empty pre-created object in place, not
        ''' Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.ideEventoField = New T_ideEvento_retorno_trab()
            Me.ideEmpregadorField = New T_ideEmpregador()
            Me.ideTrabalhadorField = New EvtBasesTrabIdeTrabalhador()
        End Sub
        
        Public Property ideEvento() As T_ideEvento_retorno_trab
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
        
        Public Property ideTrabalhador() As EvtBasesTrabIdeTrabalhador
            Get
                Return Me.ideTrabalhadorField
            End Get
            Set
                Me.ideTrabalhadorField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("infoCpCalc")>  _
        Public Property infoCpCalc() As EvtBasesTrabInfoCpCalc()
            Get
                Return Me.infoCpCalcField
            End Get
            Set
                Me.infoCpCalcField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With XmlArrayItem and no XmlElement, the array is written as one infoCp element wrapping
        ''' an ideEstabLot element per item. A Nothing array writes no infoCp, while an empty array
        ''' writes an empty infoCp element. IsNullable False keeps Nothing items from being written
        ''' as nil elements.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ideEstabLot", IsNullable:=false)>  _
        Public Property infoCp() As EvtBasesTrabIdeEstabLot()
            Get
                Return Me.infoCpField
            End Get
            Set
                Me.infoCpField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute named Id on the event element, not as a child element, and typed
        ''' xs:ID. The value must be a valid XML name, starting with a letter or underscore, and
        ''' unique within the document, so text that starts with a digit fails schema validation.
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Partial Public Class T_ideEvento_retorno_trab
        
        ''' <summary>
        ''' A named XML type, unlike the anonymous event classes. indApuracao has no Specified flag,
        ''' so it is written as 0 when unset. nrRecArqBase and perApur are omitted while Nothing.
        ''' </summary>
        Private nrRecArqBaseField As String
        
        Private indApuracaoField As Short
        
        Private perApurField As String
        
        Public Property nrRecArqBase() As String
            Get
                Return Me.nrRecArqBaseField
            End Get
            Set
                Me.nrRecArqBaseField = value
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Partial Public Class T_sucessaoVinc
        
        ''' <summary>
        ''' Same members as T_sucessaoVinc in the FGTS namespace, but a distinct type bound to this
        ''' XML namespace. An instance of one cannot be assigned where the other is expected, so
        ''' values must be copied member by member.
        ''' </summary>
        Private tpInscField As Short
        
        Private nrInscField As String
        
        Private matricAntField As String
        
        Private dtAdmField As Date
        
        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set
                Me.tpInscField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Omitted while Nothing; tpInsc and dtAdm, having no flags, are written even when unset.
        ''' </summary>
        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set
                Me.nrInscField = value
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
        ''' Only the yyyy-MM-dd part is written, so a time of day on dtAdm is lost.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtAdm() As Date
            Get
                Return Me.dtAdmField
            End Get
            Set
                Me.dtAdmField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Partial Public Class T_ideEmpregador
        
        ''' <summary>
        ''' Distinct from the FGTS T_ideEmpregador despite identical members. tpInsc is written as 0
        ''' when never set.
        ''' </summary>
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
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Partial Public Class EvtBasesTrabIdeTrabalhador
        
        ''' <summary>
        ''' cpfTrab is a plain string. The procJudTrab array stays Nothing, and is not written,
        ''' until assigned.
        ''' </summary>
        Private cpfTrabField As String
        
        Private infoComplField As EvtBasesTrabIdeTrabalhadorInfoCompl
        
        Private procJudTrabField() As EvtBasesTrabIdeTrabalhadorProcJudTrab
        
        ''' <summary>
        ''' Pre-creates infoCompl, so every new worker record is written with an infoCompl element,
        ''' and its inner sucessaoVinc, unless the caller assigns Nothing to infoCompl or to its
        ''' sucessaoVinc.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoComplField = New EvtBasesTrabIdeTrabalhadorInfoCompl()
        End Sub
        
        Public Property cpfTrab() As String
            Get
                Return Me.cpfTrabField
            End Get
            Set
                Me.cpfTrabField = value
            End Set
        End Property
        
        Public Property infoCompl() As EvtBasesTrabIdeTrabalhadorInfoCompl
            Get
                Return Me.infoComplField
            End Get
            Set
                Me.infoComplField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("procJudTrab")>  _
        Public Property procJudTrab() As EvtBasesTrabIdeTrabalhadorProcJudTrab()
            Get
                Return Me.procJudTrabField
            End Get
            Set
                Me.procJudTrabField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")>  _
    Partial Public Class EvtBasesTrabIdeTrabalhadorInfoCompl
        
        ''' <summary>
        ''' sucessaoVinc is pre-created by the constructor below. Both arrays start as Nothing and
        ''' then produce no elements.
        ''' </summary>
        Private sucessaoVincField As T_sucessaoVinc
        
        Private infoIntermField() As EvtBasesTrabIdeTrabalhadorInfoComplInfoInterm
        
        Private infoComplContField() As EvtBasesTrabIdeTrabalhadorInfoComplInfoComplCont
        
        ''' <summary>
        ''' Filling sucessaoVinc here means a default one, with tpInsc 0 and dtAdm 0001-01-01,
        ''' appears in the output unless replaced or set to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.sucessaoVincField = New T_sucessaoVinc()
        End Sub
        
        Public Property sucessaoVinc() As T_sucessaoVinc
            Get
                Return Me.sucessaoVincField
            End Get
            Set
                Me.sucessaoVincField = value
            End Set
        End Property
        
        ''' <summary>
        ''' infoInterm items are written as repeated sibling elements, followed by all infoComplCont
        ''' items, in property order.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoInterm")>  _
        Public Property infoInterm() As EvtBasesTrabIdeTrabalhadorInfoComplInfoInterm()
            Get
                Return Me.infoIntermField
            End Get
            Set
                Me.infoIntermField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("infoComplCont")>  _
        Public Property infoComplCont() As EvtBasesTrabIdeTrabalhadorInfoComplInfoComplCont()
            Get
                Return Me.infoComplContField
            End Get
            Set
                Me.infoComplContField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Declared without Partial, unlike the classes before it, so no other declaration can add
    ''' members to this class. codCBO is a plain string; the two Short members are optional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")> _
    Public Class EvtBasesTrabIdeTrabalhadorInfoComplInfoComplCont

        Private codCBOField As String

        Private natAtividadeField As Short

        ''' <summary>
        ''' natAtividade is written only while this flag is True. Reading XML that contains
        ''' natAtividade sets it.
        ''' </summary>
        Private natAtividadeFieldSpecified As Boolean

        ''' <summary>
        ''' Short caps qtdDiasTrab at 32767. It is written only while qtdDiasTrabSpecified is True.
        ''' </summary>
        Private qtdDiasTrabField As Short

        Private qtdDiasTrabFieldSpecified As Boolean

        Public Property codCBO() As String
            Get
                Return Me.codCBOField
            End Get
            Set(ByVal value As String)
                Me.codCBOField = value
            End Set
        End Property

        Public Property natAtividade() As Short
            Get
                Return Me.natAtividadeField
            End Get
            Set(ByVal value As Short)
                Me.natAtividadeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property natAtividadeSpecified() As Boolean
            Get
                Return Me.natAtividadeFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.natAtividadeFieldSpecified = value
            End Set
        End Property

        Public Property qtdDiasTrab() As Short
            Get
                Return Me.qtdDiasTrabField
            End Get
            Set(ByVal value As Short)
                Me.qtdDiasTrabField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property qtdDiasTrabSpecified() As Boolean
            Get
                Return Me.qtdDiasTrabFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.qtdDiasTrabFieldSpecified = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Item type of the infoCp wrapper array, so each instance becomes an ideEstabLot element, not
    ''' an element named after this class. Here tpInsc has no Specified flag and is written as 0
    ''' when unset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")> _
    Public Class EvtBasesTrabIdeEstabLot

        Private tpInscField As Short

        Private nrInscField As String

        Private codLotacaoField As String

        ''' <summary>
        ''' One infoCategIncid element per item inside this ideEstabLot. Nothing writes none.
        ''' </summary>
        Private infoCategIncidField() As EvtBasesTrabIdeEstabLotInfoCategIncid

        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
            End Set
        End Property

        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set(ByVal value As String)
                Me.nrInscField = value
            End Set
        End Property

        Public Property codLotacao() As String
            Get
                Return Me.codLotacaoField
            End Get
            Set(ByVal value As String)
                Me.codLotacaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("infoCategIncid")> _
        Public Property infoCategIncid() As EvtBasesTrabIdeEstabLotInfoCategIncid()
            Get
                Return Me.infoCategIncidField
            End Get
            Set(ByVal value As EvtBasesTrabIdeEstabLotInfoCategIncid())
                Me.infoCategIncidField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Holds one worker category entry: matricula and codCateg as strings, an optional indSimples,
    ''' and three arrays written as repeated siblings, infoBaseCS first, then calcTerc, then
    ''' infoPerRef.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")> _
    Public Class EvtBasesTrabIdeEstabLotInfoCategIncid

        Private matriculaField As String

        Private codCategField As String

        Private indSimplesField As Short

        ''' <summary>
        ''' indSimples defaults to 0 and is left out unless this flag is True, so assigning
        ''' indSimples alone has no effect on the XML.
        ''' </summary>
        Private indSimplesFieldSpecified As Boolean

        Private infoBaseCSField() As EvtBasesTrabIdeEstabLotInfoCategIncidInfoBaseCS

        Private calcTercField() As EvtBasesTrabIdeEstabLotInfoCategIncidCalcTerc

        Private infoPerRefField() As EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRef

        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set(ByVal value As String)
                Me.matriculaField = value
            End Set
        End Property

        ''' <summary>
        ''' The XML type is xs:integer while the value stays a String, so callers pass whole-number
        ''' text and convert explicitly for arithmetic.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property codCateg() As String
            Get
                Return Me.codCategField
            End Get
            Set(ByVal value As String)
                Me.codCategField = value
            End Set
        End Property

        Public Property indSimples() As Short
            Get
                Return Me.indSimplesField
            End Get
            Set(ByVal value As Short)
                Me.indSimplesField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indSimplesSpecified() As Boolean
            Get
                Return Me.indSimplesFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indSimplesFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("infoBaseCS")> _
        Public Property infoBaseCS() As EvtBasesTrabIdeEstabLotInfoCategIncidInfoBaseCS()
            Get
                Return Me.infoBaseCSField
            End Get
            Set(ByVal value As EvtBasesTrabIdeEstabLotInfoCategIncidInfoBaseCS())
                Me.infoBaseCSField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("calcTerc")> _
        Public Property calcTerc() As EvtBasesTrabIdeEstabLotInfoCategIncidCalcTerc()
            Get
                Return Me.calcTercField
            End Get
            Set(ByVal value As EvtBasesTrabIdeEstabLotInfoCategIncidCalcTerc())
                Me.calcTercField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("infoPerRef")> _
        Public Property infoPerRef() As EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRef()
            Get
                Return Me.infoPerRefField
            End Get
            Set(ByVal value As EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRef())
                Me.infoPerRefField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' Groups data for one perRef. perRef is stored and written as given, with no format check, and
    ''' the ideADC and detInfoPerRef items follow it as repeated sibling elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")> _
    Public Class EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRef

        Private perRefField As String

        Private ideADCField() As EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRefIdeADC

        Private detInfoPerRefField() As EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRefDetInfoPerRef

        Public Property perRef() As String
            Get
                Return Me.perRefField
            End Get
            Set(ByVal value As String)
                Me.perRefField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("ideADC")> _
        Public Property ideADC() As EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRefIdeADC()
            Get
                Return Me.ideADCField
            End Get
            Set(ByVal value As EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRefIdeADC())
                Me.ideADCField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("detInfoPerRef")> _
        Public Property detInfoPerRef() As EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRefDetInfoPerRef()
            Get
                Return Me.detInfoPerRefField
            End Get
            Set(ByVal value As EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRefDetInfoPerRef())
                Me.detInfoPerRefField = value
            End Set
        End Property
    End Class


    ''' <summary>
    ''' One ideADC entry. Only dtAcConv and remunSuc have Specified flags; tpAcConv and dsc are
    ''' written whenever non-Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesTrab/v_S_01_00_00")> _
    Public Class EvtBasesTrabIdeEstabLotInfoCategIncidInfoPerRefIdeADC

        Private dtAcConvField As Date

        ''' <summary>
        ''' dtAcConv is written, date part only, just while this flag is True. An assigned date
        ''' without the flag produces no element.
        ''' </summary>
        Private dtAcConvFieldSpecified As Boolean

        Private tpAcConvField As String

        Private dscField As String

        Private remunSucField As String

        ''' <summary>
        ''' Although remunSuc is a String, it is still gated by this flag, so a non-Nothing value is
        ''' left out of the XML unless remunSucSpecified is True.
        ''' </summary>
        Private remunSucFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtAcConv() As Date
            Get
                Return Me.dtAcConvField
            End Get
            Set(ByVal value As Date)
                Me.dtAcConvField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtAcConvSpecified() As Boolean
            Get
                Return Me.dtAcConvFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtAcConvFieldSpecified = value
            End Set
        End Property

        Public Property tpAcConv() As String
            Get
                Return Me.tpAcConvField
            End Get
            Set(ByVal value As String)
                Me.tpAcConvField = value
            End Set
        End Property

        Public Property dsc() As String
            Get
                Return Me.dscField
            End Get
            Set(ByVal value As String)
                Me.dscField = value
            End Set
        End Property

        Public Property remunSuc() As String
            Get
                Return Me.remunSucField
            End Get
            Set(ByVal value As String)
                Me.remunSucField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property remunSucSpecified() As Boolean
            Get
                Return Me.remunSucFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.remunSucFieldSpecified = value
            End Set
        End Property
    End Class

End Namespace
