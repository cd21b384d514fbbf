' Defines the object graph that XmlSerializer maps to and from the evtBasesFGTS XML namespace.
' EvtBasesFGTSInfoFGTS sits at the top and holds ideEstab entries. Each of those holds ideLotacao
' entries, which hold per-worker infoTrabFGTS records, whose infoBaseFGTS blocks carry basePerApur
' and infoBasePerAntE values and, below them, detRubrSusp items. Every property getter and setter
' reads or writes its private backing field and nothing else, so no validation or calculation
' happens in these classes; the serialization attributes decide the XML shape. Optional value
' members are paired with an XmlIgnore'd ...Specified flag, repeated members are arrays, and the
' infoTrabFGTS constructor pre-creates its three child objects.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ns_evtBasesFGTS
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class T_detRubrSusp
        
        ''' <summary>
        ''' One detRubrSusp entry. The same type is used for the detRubrSusp arrays of both
        ''' basePerApur and basePerAntE, so any member added or changed here alters both places in
        ''' the XML.
        ''' </summary>
        Private codRubrField As String
        
        Private ideTabRubrField As String
        
        ''' <summary>
        ''' Double with no Specified flag, so nothing here lets vrRubr be left out: an unset value
        ''' is written as 0. XmlSerializer formats doubles through XmlConvert with round-trip
        ''' precision, so 1500.5 is written as "1500.5", not as fixed two-decimal text.
        ''' </summary>
        Private vrRubrField As Double
        
        ''' <summary>
        ''' Nothing, or an empty array, writes no ideProcessoFGTS elements. When reading, the array
        ''' is built from however many such elements appear.
        ''' </summary>
        Private ideProcessoFGTSField() As T_detRubrSuspIdeProcessoFGTS
        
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
        
        Public Property vrRubr() As Double
            Get
                Return Me.vrRubrField
            End Get
            Set
                Me.vrRubrField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement on an array writes each item as its own ideProcessoFGTS element directly
        ''' inside detRubrSusp, with no wrapper element around the group.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ideProcessoFGTS")>  _
        Public Property ideProcessoFGTS() As T_detRubrSuspIdeProcessoFGTS()
            Get
                Return Me.ideProcessoFGTSField
            End Get
            Set
                Me.ideProcessoFGTSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class T_sucessaoVinc
        
        ''' <summary>
        ''' None of the four members has a Specified flag. Whenever an instance is attached, tpInsc
        ''' and dtAdm are therefore written even at their defaults, 0 and 0001-01-01. The two
        ''' strings are left out while Nothing.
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
        ''' DataType date writes only the yyyy-MM-dd part of dtAdm, so any time of day set on the
        ''' Date is dropped and does not survive a write-then-read round trip.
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
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class T_ideEmpregador
        
        ''' <summary>
        ''' tpInsc is a value member with no Specified flag, so it is written as 0 when never set.
        ''' nrInsc is omitted while Nothing.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTS
        
        ''' <summary>
        ''' Top of the FGTS graph. Its ideEstab array leads down through ideLotacao and infoTrabFGTS
        ''' to the base values.
        ''' </summary>
        Private dtVencField As Date
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with dtVenc by name. dtVenc is written only while the flag
        ''' is True, and reading XML that contains dtVenc sets the flag to True. Assigning dtVenc
        ''' without also setting dtVencSpecified leaves the element out.
        ''' </summary>
        Private dtVencFieldSpecified As Boolean
        
        Private ideEstabField() As EvtBasesFGTSInfoFGTSIdeEstab
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtVenc() As Date
            Get
                Return Me.dtVencField
            End Get
            Set
                Me.dtVencField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML. Renaming either dtVenc or this property
        ''' breaks the name-based pairing, and dtVenc would then be written on every call, as
        ''' 0001-01-01 when unset.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtVencSpecified() As Boolean
            Get
                Return Me.dtVencFieldSpecified
            End Get
            Set
                Me.dtVencFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each establishment becomes a separate ideEstab element with no wrapper. Nothing, or an
        ''' empty array, writes no ideEstab at all.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ideEstab")>  _
        Public Property ideEstab() As EvtBasesFGTSInfoFGTSIdeEstab()
            Get
                Return Me.ideEstabField
            End Get
            Set
                Me.ideEstabField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSIdeEstab
        
        Private tpInscField As Short
        
        ''' <summary>
        ''' Unlike tpInsc in T_ideEmpregador, this tpInsc is optional. It appears only while
        ''' tpInscSpecified is True, so code that fills an establishment must set both properties.
        ''' </summary>
        Private tpInscFieldSpecified As Boolean
        
        Private nrInscField As String
        
        ''' <summary>
        ''' Repeated ideLotacao children of this establishment, written as siblings in array order.
        ''' </summary>
        Private ideLotacaoField() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacao
        
        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set
                Me.tpInscField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpInscSpecified() As Boolean
            Get
                Return Me.tpInscFieldSpecified
            End Get
            Set
                Me.tpInscFieldSpecified = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("ideLotacao")>  _
        Public Property ideLotacao() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacao()
            Get
                Return Me.ideLotacaoField
            End Get
            Set
                Me.ideLotacaoField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSIdeEstabIdeLotacao
        
        ''' <summary>
        ''' codLotacao and tpLotacao are plain strings, written whenever non-Nothing. The
        ''' tpInsc/nrInsc pair here follows the same optional-flag rule as the one in ideEstab.
        ''' </summary>
        Private codLotacaoField As String
        
        Private tpLotacaoField As String
        
        Private tpInscField As Short
        
        ''' <summary>
        ''' Governs whether tpInsc of this lotacao is written. It defaults to False, so a tpInsc
        ''' that is set but not flagged is silently omitted.
        ''' </summary>
        Private tpInscFieldSpecified As Boolean
        
        Private nrInscField As String
        
        ''' <summary>
        ''' Per-worker records under this lotacao, one infoTrabFGTS element per array item.
        ''' </summary>
        Private infoTrabFGTSField() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTS
        
        Public Property codLotacao() As String
            Get
                Return Me.codLotacaoField
            End Get
            Set
                Me.codLotacaoField = value
            End Set
        End Property
        
        Public Property tpLotacao() As String
            Get
                Return Me.tpLotacaoField
            End Get
            Set
                Me.tpLotacaoField = value
            End Set
        End Property
        
        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set
                Me.tpInscField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpInscSpecified() As Boolean
            Get
                Return Me.tpInscFieldSpecified
            End Get
            Set
                Me.tpInscFieldSpecified = value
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
        
        <System.Xml.Serialization.XmlElementAttribute("infoTrabFGTS")>  _
        Public Property infoTrabFGTS() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTS()
            Get
                Return Me.infoTrabFGTSField
            End Get
            Set
                Me.infoTrabFGTSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTS
        
        Private matriculaField As String
        
        ''' <summary>
        ''' codCateg and categOrig are Strings even though their XML type is xs:integer, so callers
        ''' supply whole-number text such as "101". The text form has no numeric range limit.
        ''' </summary>
        Private codCategField As String
        
        Private categOrigField As String
        
        Private tpRegTrabField As Short
        
        Private tpRegTrabFieldSpecified As Boolean
        
        ''' <summary>
        ''' remunSuc is a String yet still has a Specified flag. Unlike the other strings in this
        ''' class, a non-Nothing value stays out of the XML unless remunSucSpecified is also True.
        ''' </summary>
        Private remunSucField As String
        
        Private remunSucFieldSpecified As Boolean
        
        Private dtDesligField As Date
        
        ''' <summary>
        ''' Each date in this class has its own flag: dtDeslig needs dtDesligSpecified and dtTerm
        ''' needs dtTermSpecified. Setting only the date writes nothing.
        ''' </summary>
        Private dtDesligFieldSpecified As Boolean
        
        Private mtvDesligField As String
        
        Private dtTermField As Date
        
        Private dtTermFieldSpecified As Boolean
        
        Private mtvDesligTSVField As String
        
        ''' <summary>
        ''' These three children are filled by the constructor, so on a fresh instance they are
        ''' never Nothing until a caller assigns Nothing.
        ''' </summary>
        Private sucessaoVincField As T_sucessaoVinc
        
        Private infoBaseFGTSField As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTS
        
        Private procCSField As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSProcCS
        
        ''' <summary>
        ''' Pre-creates sucessaoVinc, infoBaseFGTS and procCS so callers can write into them without
        ''' null checks. Because the serializer writes any non-Nothing child, a fresh record emits a
        ''' sucessaoVinc element holding tpInsc 0 and dtAdm 0001-01-01 unless sucessaoVinc is set to
        ''' Nothing first. On reading, a child missing from the XML keeps its pre-created empty
        ''' object, so a Nothing test cannot tell whether the element was present.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.sucessaoVincField = New T_sucessaoVinc()
            Me.infoBaseFGTSField = New EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTS()
            Me.procCSField = New EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSProcCS()
        End Sub
        
        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set
                Me.matriculaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType integer only sets the XML schema type. The value stays a String in code, so
        ''' arithmetic needs an explicit conversion.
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
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property categOrig() As String
            Get
                Return Me.categOrigField
            End Get
            Set
                Me.categOrigField = value
            End Set
        End Property
        
        ''' <summary>
        ''' tpRegTrab is optional: it is written only when tpRegTrabSpecified is True, and reading
        ''' XML that contains it sets that flag.
        ''' </summary>
        Public Property tpRegTrab() As Short
            Get
                Return Me.tpRegTrabField
            End Get
            Set
                Me.tpRegTrabField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property tpRegTrabSpecified() As Boolean
            Get
                Return Me.tpRegTrabFieldSpecified
            End Get
            Set
                Me.tpRegTrabFieldSpecified = value
            End Set
        End Property
        
        Public Property remunSuc() As String
            Get
                Return Me.remunSucField
            End Get
            Set
                Me.remunSucField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property remunSucSpecified() As Boolean
            Get
                Return Me.remunSucFieldSpecified
            End Get
            Set
                Me.remunSucFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Like dtAdm, only the date part of dtDeslig is written. The same applies to dtTerm below.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtDeslig() As Date
            Get
                Return Me.dtDesligField
            End Get
            Set
                Me.dtDesligField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtDesligSpecified() As Boolean
            Get
                Return Me.dtDesligFieldSpecified
            End Get
            Set
                Me.dtDesligFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' mtvDeslig and mtvDesligTSV carry no Specified flag. Being strings, they are written
        ''' whenever non-Nothing and omitted when Nothing.
        ''' </summary>
        Public Property mtvDeslig() As String
            Get
                Return Me.mtvDesligField
            End Get
            Set
                Me.mtvDesligField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtTerm() As Date
            Get
                Return Me.dtTermField
            End Get
            Set
                Me.dtTermField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtTermSpecified() As Boolean
            Get
                Return Me.dtTermFieldSpecified
            End Get
            Set
                Me.dtTermFieldSpecified = value
            End Set
        End Property
        
        Public Property mtvDesligTSV() As String
            Get
                Return Me.mtvDesligTSVField
            End Get
            Set
                Me.mtvDesligTSVField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Assigning Nothing here is how a caller keeps sucessaoVinc out of the output, because the
        ''' constructor fills it.
        ''' </summary>
        Public Property sucessaoVinc() As T_sucessaoVinc
            Get
                Return Me.sucessaoVincField
            End Get
            Set
                Me.sucessaoVincField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Pre-created by the constructor. Its two arrays start as Nothing, so an untouched
        ''' infoBaseFGTS is written as an empty element.
        ''' </summary>
        Public Property infoBaseFGTS() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTS
            Get
                Return Me.infoBaseFGTSField
            End Get
            Set
                Me.infoBaseFGTSField = value
            End Set
        End Property
        
        Public Property procCS() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSProcCS
            Get
                Return Me.procCSField
            End Get
            Set
                Me.procCSField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTS
        
        ''' <summary>
        ''' Both arrays are written as repeated sibling elements: all basePerApur items come first,
        ''' then all infoBasePerAntE items, following the property order below.
        ''' </summary>
        Private basePerApurField() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTSBasePerApur
        
        Private infoBasePerAntEField() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTSInfoBasePerAntE
        
        <System.Xml.Serialization.XmlElementAttribute("basePerApur")>  _
        Public Property basePerApur() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTSBasePerApur()
            Get
                Return Me.basePerApurField
            End Get
            Set
                Me.basePerApurField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("infoBasePerAntE")>  _
        Public Property infoBasePerAntE() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTSInfoBasePerAntE()
            Get
                Return Me.infoBasePerAntEField
            End Get
            Set
                Me.infoBasePerAntEField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTSBasePerApur
        
        ''' <summary>
        ''' tpValor, indIncid and remFGTS have no flags and are written on every serialization, as 0
        ''' when unset. dpsFGTS alone is optional.
        ''' </summary>
        Private tpValorField As Short
        
        Private indIncidField As Short
        
        Private remFGTSField As Double
        
        Private dpsFGTSField As Double
        
        ''' <summary>
        ''' Controls whether dpsFGTS is written. A dpsFGTS of 0 with this flag True is written as 0,
        ''' while any value with the flag False is omitted.
        ''' </summary>
        Private dpsFGTSFieldSpecified As Boolean
        
        Private detRubrSuspField() As T_detRubrSusp
        
        Public Property tpValor() As Short
            Get
                Return Me.tpValorField
            End Get
            Set
                Me.tpValorField = value
            End Set
        End Property
        
        Public Property indIncid() As Short
            Get
                Return Me.indIncidField
            End Get
            Set
                Me.indIncidField = value
            End Set
        End Property
        
        Public Property remFGTS() As Double
            Get
                Return Me.remFGTSField
            End Get
            Set
                Me.remFGTSField = value
            End Set
        End Property
        
        Public Property dpsFGTS() As Double
            Get
                Return Me.dpsFGTSField
            End Get
            Set
                Me.dpsFGTSField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dpsFGTSSpecified() As Boolean
            Get
                Return Me.dpsFGTSFieldSpecified
            End Get
            Set
                Me.dpsFGTSFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each T_detRubrSusp item becomes a detRubrSusp element inside this basePerApur. Nothing
        ''' writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("detRubrSusp")>  _
        Public Property detRubrSusp() As T_detRubrSusp()
            Get
                Return Me.detRubrSuspField
            End Get
            Set
                Me.detRubrSuspField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTSInfoBasePerAntE
        
        ''' <summary>
        ''' perRef and tpAcConv are plain strings with no format check in this class. Whatever text
        ''' is assigned is written as-is.
        ''' </summary>
        Private perRefField As String
        
        Private tpAcConvField As String
        
        Private basePerAntEField() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTSInfoBasePerAntEBasePerAntE
        
        Public Property perRef() As String
            Get
                Return Me.perRefField
            End Get
            Set
                Me.perRefField = value
            End Set
        End Property
        
        Public Property tpAcConv() As String
            Get
                Return Me.tpAcConvField
            End Get
            Set
                Me.tpAcConvField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated basePerAntE children of one infoBasePerAntE, written in array order without a
        ''' wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("basePerAntE")>  _
        Public Property basePerAntE() As EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTSInfoBasePerAntEBasePerAntE()
            Get
                Return Me.basePerAntEField
            End Get
            Set
                Me.basePerAntEField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtBasesFGTS/v_S_01_00_00")>  _
    Partial Public Class EvtBasesFGTSInfoFGTSIdeEstabIdeLotacaoInfoTrabFGTSInfoBaseFGTSInfoBasePerAntEBasePerAntE
        
        ''' <summary>
        ''' Same layout as basePerApur, but every member name ends in E. The XML element names
        ''' therefore differ, and values cannot be copied between the two types by assignment.
        ''' </summary>
        Private tpValorEField As Short
        
        Private indIncidEField As Short
        
        Private remFGTSEField As Double
        
        Private dpsFGTSEField As Double
        
        ''' <summary>
        ''' Governs dpsFGTSE the same way dpsFGTSSpecified governs dpsFGTS. The other three value
        ''' members are written unconditionally.
        ''' </summary>
        Private dpsFGTSEFieldSpecified As Boolean
        
        Private detRubrSuspField() As T_detRubrSusp
        
        Public Property tpValorE() As Short
            Get
                Return Me.tpValorEField
            End Get
            Set
                Me.tpValorEField = value
            End Set
        End Property
        
        Public Property indIncidE() As Short
            Get
                Return Me.indIncidEField
            End Get
            Set
                Me.indIncidEField = value
            End Set
        End Property
        
        Public Property remFGTSE() As Double
            Get
                Return Me.remFGTSEField
            End Get
            Set
                Me.remFGTSEField = value
            End Set
        End Property
        
        Public Property dpsFGTSE() As Double
            Get
                Return Me.dpsFGTSEField
            End Get
            Set
                Me.dpsFGTSEField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dpsFGTSESpecified() As Boolean
            Get
                Return Me.dpsFGTSEFieldSpecified
            End Get
            Set
                Me.dpsFGTSEFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Shares T_detRubrSusp with basePerApur, so an array built for one block can be assigned
        ''' to the other.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("detRubrSusp")>  _
        Public Property detRubrSusp() As T_detRubrSusp()
            Get
                Return Me.detRubrSuspField
            End Get
            Set
                Me.detRubrSuspField = value
            End Set
        End Property
    End Class
    
End Namespace
