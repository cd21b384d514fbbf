' Maps the evtCS event XML to plain objects for System.Xml.Serialization.XmlSerializer. Each class
' becomes one element type in the evtCS schema namespace, and each public read/write property
' becomes a child element, written in declaration order. EvtCSInfoCS sits highest among these
' classes: it owns one EvtCSInfoCSInfoContrib, which owns one EvtCSInfoCSInfoContribInfoPJ, and it
' holds a flat list of EvtCSInfoCSIdeEstab entries, each owning one EvtCSInfoCSIdeEstabInfoEstab.
' The classes keep all state in private backing fields and contain no logic, so callers may fill
' properties in any order. The one exception is that an optional number needs its Specified flag
' set to True before serializing, or it is left out.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtCS
    
    ''' <summary>
    ''' A named, non-anonymous schema type with no constructor, so indApuracao starts at 0 and
    ''' perApur at Nothing. indApuracao is a value type with no Specified companion, so it is always
    ''' written. perApur is written only once it is not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class T_ideEvento_retorno_contrib
        
        ''' <summary>
        ''' A Short, so element text outside -32768..32767, or with a fraction, makes
        ''' deserialization throw instead of being truncated.
        ''' </summary>
        Private indApuracaoField As Short
        
        ''' <summary>
        ''' Kept as text, so whatever form the XML carries, such as leading zeros, round-trips
        ''' unchanged; no parsing or checking happens here.
        ''' </summary>
        Private perApurField As String
        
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
    
    ''' <summary>
    ''' Same two-value shape as the event type above: tpInsc is always emitted, as 0 when unset, and
    ''' nrInsc only when non-Nothing. The class of the same name in ns_evtContratAvNP is a separate
    ''' type bound to a different XML namespace, so instances of one cannot be assigned where the
    ''' other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class T_ideEmpregador
        
        Private tpInscField As Short
        
        ''' <summary>
        ''' Stored as a string, so an identifier such as "0012" keeps all four characters, where a
        ''' numeric field would reduce it to 12.
        ''' </summary>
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
    ''' AnonymousType means the schema declares this type inline inside its parent element, so it
    ''' carries no type name of its own in XML. Children come out as nrRecArqBase, indExistInfo,
    ''' infoCPSeg, infoContrib, then every ideEstab item and every infoCRContrib item.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class EvtCSInfoCS
        
        ''' <summary>
        ''' Left out of the output while Nothing, because the serializer skips null reference-typed
        ''' elements that are not marked nullable.
        ''' </summary>
        Private nrRecArqBaseField As String
        
        ''' <summary>
        ''' No indExistInfoSpecified companion exists, so this element is always written, as 0 when
        ''' never assigned.
        ''' </summary>
        Private indExistInfoField As Short
        
        Private infoCPSegField As EvtCSInfoCSInfoCPSeg
        
        Private infoContribField As EvtCSInfoCSInfoContrib
        
        ''' <summary>
        ''' Starts as Nothing, not as an empty array. With no items, no ideEstab element is written,
        ''' and reading XML with none leaves it Nothing, so callers must check before iterating.
        ''' </summary>
        Private ideEstabField() As EvtCSInfoCSIdeEstab
        
        Private infoCRContribField() As EvtCSInfoCSInfoCRContrib
        
        ''' <summary>
        ''' Pre-creates the two single children so callers can set their members without null
        ''' checks; as a result both elements are written even when every member is default. The
        ''' serializer runs this constructor before reading, so XML lacking infoCPSeg or infoContrib
        ''' still yields an empty instance rather than Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoCPSegField = New EvtCSInfoCSInfoCPSeg()
            Me.infoContribField = New EvtCSInfoCSInfoContrib()
        End Sub
        
        Public Property nrRecArqBase() As String
            Get
                Return Me.nrRecArqBaseField
            End Get
            Set
                Me.nrRecArqBaseField = value
            End Set
        End Property
        
        Public Property indExistInfo() As Short
            Get
                Return Me.indExistInfoField
            End Get
            Set
                Me.indExistInfoField = value
            End Set
        End Property
        
        Public Property infoCPSeg() As EvtCSInfoCSInfoCPSeg
            Get
                Return Me.infoCPSegField
            End Get
            Set
                Me.infoCPSegField = value
            End Set
        End Property
        
        Public Property infoContrib() As EvtCSInfoCSInfoContrib
            Get
                Return Me.infoContribField
            End Get
            Set
                Me.infoContribField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With no wrapper element, each array item becomes a repeated sibling named ideEstab
        ''' directly inside this element; three items give three consecutive ideEstab elements and
        ''' no enclosing list.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ideEstab")>  _
        Public Property ideEstab() As EvtCSInfoCSIdeEstab()
            Get
                Return Me.ideEstabField
            End Get
            Set
                Me.ideEstabField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written the same flat way as ideEstab, one infoCRContrib element per item, all placed
        ''' after the last ideEstab.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoCRContrib")>  _
        Public Property infoCRContrib() As EvtCSInfoCSInfoCRContrib()
            Get
                Return Me.infoCRContribField
            End Get
            Set
                Me.infoCRContribField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Pairs the text classTrib with one nested infoPJ object. The constructor creates infoPJ, so
    ''' its element is present by default, and setting the property to Nothing is the way to omit
    ''' it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class EvtCSInfoCSInfoContrib
        
        ''' <summary>
        ''' Written exactly as assigned; Nothing omits the element.
        ''' </summary>
        Private classTribField As String
        
        Private infoPJField As EvtCSInfoCSInfoContribInfoPJ
        
        Public Sub New()
            MyBase.New
            Me.infoPJField = New EvtCSInfoCSInfoContribInfoPJ()
        End Sub
        
        Public Property classTrib() As String
            Get
                Return Me.classTribField
            End Get
            Set
                Me.classTribField = value
            End Set
        End Property
        
        Public Property infoPJ() As EvtCSInfoCSInfoContribInfoPJ
            Get
                Return Me.infoPJField
            End Get
            Set
                Me.infoPJField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Mixes mandatory and optional numbers. indConstr has no Specified flag and is always written,
    ''' while indCoop, indSubstPatr and percRedContrib appear only when their matching Specified
    ''' property is True. Assigning percRedContrib = 2.5 without also setting
    ''' percRedContribSpecified = True produces no percRedContrib element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class EvtCSInfoCSInfoContribInfoPJ
        
        Private indCoopField As Short
        
        ''' <summary>
        ''' Follows the serializer's Specified convention: it is checked before indCoop is written
        ''' and set to True when indCoop is present on read. After deserialization, False therefore
        ''' means the element was absent, not that its value is 0.
        ''' </summary>
        Private indCoopFieldSpecified As Boolean
        
        ''' <summary>
        ''' Always serialized, so an unset value goes out as 0.
        ''' </summary>
        Private indConstrField As Short
        
        Private indSubstPatrField As Short
        
        Private indSubstPatrFieldSpecified As Boolean
        
        ''' <summary>
        ''' Written with the invariant culture, using a dot decimal separator whatever the thread
        ''' culture is.
        ''' </summary>
        Private percRedContribField As Double
        
        Private percRedContribFieldSpecified As Boolean
        
        Private infoAtConcField As EvtCSInfoCSInfoContribInfoPJInfoAtConc
        
        ''' <summary>
        ''' Pre-creates infoAtConc, so unlike the optional numbers that element is written whenever
        ''' this object is, unless the property is set to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New
            Me.infoAtConcField = New EvtCSInfoCSInfoContribInfoPJInfoAtConc()
        End Sub
        
        Public Property indCoop() As Short
            Get
                Return Me.indCoopField
            End Get
            Set
                Me.indCoopField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag itself out of the XML; the serializer still finds and uses it
        ''' through the indCoop + Specified naming.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indCoopSpecified() As Boolean
            Get
                Return Me.indCoopFieldSpecified
            End Get
            Set
                Me.indCoopFieldSpecified = value
            End Set
        End Property
        
        Public Property indConstr() As Short
            Get
                Return Me.indConstrField
            End Get
            Set
                Me.indConstrField = value
            End Set
        End Property
        
        Public Property indSubstPatr() As Short
            Get
                Return Me.indSubstPatrField
            End Get
            Set
                Me.indSubstPatrField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSubstPatrSpecified() As Boolean
            Get
                Return Me.indSubstPatrFieldSpecified
            End Get
            Set
                Me.indSubstPatrFieldSpecified = value
            End Set
        End Property
        
        Public Property percRedContrib() As Double
            Get
                Return Me.percRedContribField
            End Get
            Set
                Me.percRedContribField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property percRedContribSpecified() As Boolean
            Get
                Return Me.percRedContribFieldSpecified
            End Get
            Set
                Me.percRedContribFieldSpecified = value
            End Set
        End Property
        
        Public Property infoAtConc() As EvtCSInfoCSInfoContribInfoPJInfoAtConc
            Get
                Return Me.infoAtConcField
            End Get
            Set
                Me.infoAtConcField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' One establishment entry. tpInsc and nrInsc identify it, and infoEstab is pre-created by the
    ''' constructor. The four arrays serialize as flat repeated siblings in the order ideLotacao,
    ''' basesAquis, basesComerc, infoCREstab, and any array left Nothing contributes no elements.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class EvtCSInfoCSIdeEstab
        
        Private tpInscField As Short
        
        Private nrInscField As String
        
        Private infoEstabField As EvtCSInfoCSIdeEstabInfoEstab
        
        ''' <summary>
        ''' Arrays are swapped whole through their setters; adding an item means assigning a new,
        ''' longer array, since no add method exists here.
        ''' </summary>
        Private ideLotacaoField() As EvtCSInfoCSIdeEstabIdeLotacao
        
        Private basesAquisField() As EvtCSInfoCSIdeEstabBasesAquis
        
        Private basesComercField() As EvtCSInfoCSIdeEstabBasesComerc
        
        Private infoCREstabField() As EvtCSInfoCSIdeEstabInfoCREstab
        
        Public Sub New()
            MyBase.New
            Me.infoEstabField = New EvtCSInfoCSIdeEstabInfoEstab()
        End Sub
        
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
        
        Public Property infoEstab() As EvtCSInfoCSIdeEstabInfoEstab
            Get
                Return Me.infoEstabField
            End Get
            Set
                Me.infoEstabField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("ideLotacao")>  _
        Public Property ideLotacao() As EvtCSInfoCSIdeEstabIdeLotacao()
            Get
                Return Me.ideLotacaoField
            End Get
            Set
                Me.ideLotacaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("basesAquis")>  _
        Public Property basesAquis() As EvtCSInfoCSIdeEstabBasesAquis()
            Get
                Return Me.basesAquisField
            End Get
            Set
                Me.basesAquisField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("basesComerc")>  _
        Public Property basesComerc() As EvtCSInfoCSIdeEstabBasesComerc()
            Get
                Return Me.basesComercField
            End Get
            Set
                Me.basesComercField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("infoCREstab")>  _
        Public Property infoCREstab() As EvtCSInfoCSIdeEstabInfoCREstab()
            Get
                Return Me.infoCREstabField
            End Get
            Set
                Me.infoCREstabField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Holds a Short and two Doubles that are always written, since none has a Specified flag, plus
    ''' the text cnaePrep and the pre-created infoComplObra child.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
    Public Class EvtCSInfoCSIdeEstabInfoEstab
        
        Private cnaePrepField As String
        
        ''' <summary>
        ''' aliqRat is a Short while fap and aliqRatAjust are Doubles, so only aliqRat rejects
        ''' fractional text on read: "1.5" deserializes into fap but fails for aliqRat.
        ''' </summary>
        Private aliqRatField As Short
        
        Private fapField As Double
        
        Private aliqRatAjustField As Double
        
        Private infoComplObraField As EvtCSInfoCSIdeEstabInfoEstabInfoComplObra
        
        Public Sub New()
            MyBase.New
            Me.infoComplObraField = New EvtCSInfoCSIdeEstabInfoEstabInfoComplObra()
        End Sub
        
        ''' <summary>
        ''' Tagged as the schema integer type but held as a String, so leading zeros and digit
        ''' strings beyond any .NET integer range stay exactly as written.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property cnaePrep() As String
            Get
                Return Me.cnaePrepField
            End Get
            Set
                Me.cnaePrepField = value
            End Set
        End Property
        
        Public Property aliqRat() As Short
            Get
                Return Me.aliqRatField
            End Get
            Set
                Me.aliqRatField = value
            End Set
        End Property
        
        Public Property fap() As Double
            Get
                Return Me.fapField
            End Get
            Set
                Me.fapField = value
            End Set
        End Property
        
        Public Property aliqRatAjust() As Double
            Get
                Return Me.aliqRatAjustField
            End Get
            Set
                Me.aliqRatAjustField = value
            End Set
        End Property
        
        Public Property infoComplObra() As EvtCSInfoCSIdeEstabInfoEstabInfoComplObra
            Get
                Return Me.infoComplObraField
            End Get
            Set
                Me.infoComplObraField = value
            End Set
        End Property
    End Class
End Namespace
