' Holds the contribution figures of an evtCS event as plain property bags that XmlSerializer reads
' and writes; no member computes, checks or links values on its own. EvtCSInfoCSIdeEstabIdeLotacao
' is the root of the graph here. It owns four child objects created along with it and two arrays
' whose items become repeated elements, and each EvtCSInfoCSIdeEstabIdeLotacaoBasesRemun item in
' turn owns one EvtCSInfoCSIdeEstabIdeLotacaoBasesRemunBasesCp. The last four classes are separate
' leaf records that this graph does not reach. Optional numbers come paired with a Boolean
' ...Specified flag, and that flag must be True or the value is never written.
Imports System.Xml.Serialization

Namespace ns_evtCS
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabIdeLotacao
    
    ''' <summary>
    ''' Left Nothing until a caller sets it, and XmlSerializer omits a Nothing string member, so a
    ''' lotacao built without a code serializes with no codLotacao element at all.
    ''' </summary>
    Private codLotacaoField As String
    
    ''' <summary>
    ''' Kept as String even though the property maps it to the XML Schema integer type, so the
    ''' digits travel as text and this class never parses them into a number; Nothing omits the
    ''' element.
    ''' </summary>
    Private fpasField As String
    
    ''' <summary>
    ''' Unlike fpas, this carries no integer mapping, so whatever text the caller stores is written
    ''' unchanged; codTercsSusp below follows the same rule.
    ''' </summary>
    Private codTercsField As String
    
    Private codTercsSuspField As String
    
    ''' <summary>
    ''' Starts as Nothing. The XmlElement name on its property writes each item as its own
    ''' infoTercSusp element directly under the lotacao, with no wrapping list element. An array of
    ''' three items yields three sibling elements, and Nothing or an empty array yields none.
    ''' </summary>
    Private infoTercSuspField() As EvtCSInfoCSIdeEstabIdeLotacaoInfoTercSusp
    
    ''' <summary>
    ''' Created together with the lotacao, so the infoEmprParcial element is always written even if
    ''' no caller touches it: its two Short codes then appear as 0 and its Nothing strings are left
    ''' out. Setting the property to Nothing is the only way to drop the element.
    ''' </summary>
    Private infoEmprParcialField As EvtCSInfoCSIdeEstabIdeLotacaoInfoEmprParcial = New EvtCSInfoCSIdeEstabIdeLotacaoInfoEmprParcial()
    
    ''' <summary>
    ''' Also created eagerly, so every lotacao emits dadosOpPort with aliqRat, fap and aliqRatAjust
    ''' as 0 unless a caller fills them or replaces the object with Nothing.
    ''' </summary>
    Private dadosOpPortField As EvtCSInfoCSIdeEstabIdeLotacaoDadosOpPort = New EvtCSInfoCSIdeEstabIdeLotacaoDadosOpPort()
    
    ''' <summary>
    ''' Same array handling as infoTercSusp: each EvtCSInfoCSIdeEstabIdeLotacaoBasesRemun becomes a
    ''' repeated basesRemun element in array order, and a Nothing array writes none.
    ''' </summary>
    Private basesRemunField() As EvtCSInfoCSIdeEstabIdeLotacaoBasesRemun
    
    ''' <summary>
    ''' Created eagerly like dadosOpPort, so basesAvNPort is present in every serialized lotacao
    ''' with all six amounts at 0 by default.
    ''' </summary>
    Private basesAvNPortField As EvtCSInfoCSIdeEstabIdeLotacaoBasesAvNPort = New EvtCSInfoCSIdeEstabIdeLotacaoBasesAvNPort()
    
    ''' <summary>
    ''' Created eagerly as well; the element is written whenever this reference is not Nothing,
    ''' whatever the nested object holds.
    ''' </summary>
    Private infoSubstPatrOpPortField As EvtCSInfoCSIdeEstabIdeLotacaoInfoSubstPatrOpPort = New EvtCSInfoCSIdeEstabIdeLotacaoInfoSubstPatrOpPort()
    
    '''<remarks/>
    Public Property codLotacao() As String
        Get
            Return Me.codLotacaoField
        End Get
        Set
            Me.codLotacaoField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property fpas() As String
        Get
            Return Me.fpasField
        End Get
        Set
            ' No integer check happens on assignment; the property stores any string it is given.
            Me.fpasField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property codTercs() As String
        Get
            Return Me.codTercsField
        End Get
        Set
            Me.codTercsField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property codTercsSusp() As String
        Get
            Return Me.codTercsSuspField
        End Get
        Set
            Me.codTercsSuspField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("infoTercSusp")>  _
    Public Property infoTercSusp() As EvtCSInfoCSIdeEstabIdeLotacaoInfoTercSusp()
        Get
            Return Me.infoTercSuspField
        End Get
        Set
            Me.infoTercSuspField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property infoEmprParcial() As EvtCSInfoCSIdeEstabIdeLotacaoInfoEmprParcial
        Get
            Return Me.infoEmprParcialField
        End Get
        Set
            ' The lotacao keeps the very instance the caller passes, so later edits made through
            ' the caller's variable show up in the serialized output.
            Me.infoEmprParcialField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property dadosOpPort() As EvtCSInfoCSIdeEstabIdeLotacaoDadosOpPort
        Get
            Return Me.dadosOpPortField
        End Get
        Set
            Me.dadosOpPortField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("basesRemun")>  _
    Public Property basesRemun() As EvtCSInfoCSIdeEstabIdeLotacaoBasesRemun()
        Get
            Return Me.basesRemunField
        End Get
        Set
            ' Keeps the caller's array reference. On read, the serializer builds the array from
            ' the repeated basesRemun elements in document order.
            Me.basesRemunField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property basesAvNPort() As EvtCSInfoCSIdeEstabIdeLotacaoBasesAvNPort
        Get
            Return Me.basesAvNPortField
        End Get
        Set
            Me.basesAvNPortField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property infoSubstPatrOpPort() As EvtCSInfoCSIdeEstabIdeLotacaoInfoSubstPatrOpPort
        Get
            Return Me.infoSubstPatrOpPortField
        End Get
        Set
            Me.infoSubstPatrOpPortField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabIdeLotacaoInfoEmprParcial
    
    ''' <summary>
    ''' A Short with no Specified companion, so XmlSerializer always writes it and an untouched
    ''' value goes out as 0; the same holds for tpInscProp.
    ''' </summary>
    Private tpInscContratField As Short
    
    ''' <summary>
    ''' A Nothing number is omitted while its paired tpInscContrat is still written, so an unset
    ''' pair serializes as a 0 code with no number beside it.
    ''' </summary>
    Private nrInscContratField As String
    
    Private tpInscPropField As Short
    
    Private nrInscPropField As String
    
    ''' <summary>
    ''' cnoObra is independent of the two registration pairs; nothing here requires or checks it.
    ''' </summary>
    Private cnoObraField As String
    
    '''<remarks/>
    Public Property tpInscContrat() As Short
        Get
            Return Me.tpInscContratField
        End Get
        Set
            Me.tpInscContratField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nrInscContrat() As String
        Get
            Return Me.nrInscContratField
        End Get
        Set
            Me.nrInscContratField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property tpInscProp() As Short
        Get
            Return Me.tpInscPropField
        End Get
        Set
            Me.tpInscPropField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nrInscProp() As String
        Get
            Return Me.nrInscPropField
        End Get
        Set
            Me.nrInscPropField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property cnoObra() As String
        Get
            Return Me.cnoObraField
        End Get
        Set
            Me.cnoObraField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabIdeLotacaoDadosOpPort
    
    ''' <summary>
    ''' A String, so the number is written exactly as stored; Nothing omits the element.
    ''' </summary>
    Private cnpjOpPortuarioField As String
    
    ''' <summary>
    ''' aliqRat is a whole-number Short, whereas fap and aliqRatAjust are Double; none of the three
    ''' has a Specified flag, so all three are always written.
    ''' </summary>
    Private aliqRatField As Short
    
    ''' <summary>
    ''' Doubles are written through XmlConvert, which uses invariant formatting, so 1.5 appears as
    ''' 1.5 whatever the thread culture.
    ''' </summary>
    Private fapField As Double
    
    ''' <summary>
    ''' Stored as given: no member multiplies aliqRat by fap or otherwise derives this value, so
    ''' keeping it consistent with the other two is up to the caller.
    ''' </summary>
    Private aliqRatAjustField As Double
    
    '''<remarks/>
    Public Property cnpjOpPortuario() As String
        Get
            Return Me.cnpjOpPortuarioField
        End Get
        Set
            Me.cnpjOpPortuarioField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property aliqRat() As Short
        Get
            Return Me.aliqRatField
        End Get
        Set
            Me.aliqRatField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property fap() As Double
        Get
            Return Me.fapField
        End Get
        Set
            Me.fapField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property aliqRatAjust() As Double
        Get
            Return Me.aliqRatAjustField
        End Get
        Set
            Me.aliqRatAjustField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabIdeLotacaoBasesRemun
    
    ''' <summary>
    ''' Always written, as 0 when unset, since it is a Short without a Specified flag.
    ''' </summary>
    Private indIncidField As Short
    
    ''' <summary>
    ''' Mapped to the XML Schema integer type but held as String, so the category code passes
    ''' through as text; Nothing omits it.
    ''' </summary>
    Private codCategField As String
    
    ''' <summary>
    ''' Created with each basesRemun item, so every item written carries a basesCp element even when
    ''' the caller set no amounts; that basesCp then holds its always-written amounts at 0.
    ''' </summary>
    Private basesCpField As EvtCSInfoCSIdeEstabIdeLotacaoBasesRemunBasesCp = New EvtCSInfoCSIdeEstabIdeLotacaoBasesRemunBasesCp()
    
    '''<remarks/>
    Public Property indIncid() As Short
        Get
            Return Me.indIncidField
        End Get
        Set
            Me.indIncidField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codCateg() As String
        Get
            Return Me.codCategField
        End Get
        Set
            Me.codCategField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property basesCp() As EvtCSInfoCSIdeEstabIdeLotacaoBasesRemunBasesCp
        Get
            Return Me.basesCpField
        End Get
        Set
            Me.basesCpField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabIdeLotacaoBasesRemunBasesCp
    
    ''' <summary>
    ''' The eight plain base fields, vrBcCp00 through vrSuspBcCp25, have no Specified flags, so each
    ''' is written on every serialization and reads back as 0 when its element is absent.
    ''' </summary>
    Private vrBcCp00Field As Double
    
    Private vrBcCp15Field As Double
    
    Private vrBcCp20Field As Double
    
    Private vrBcCp25Field As Double
    
    Private vrSuspBcCp00Field As Double
    
    Private vrSuspBcCp15Field As Double
    
    Private vrSuspBcCp20Field As Double
    
    Private vrSuspBcCp25Field As Double
    
    ''' <summary>
    ''' Each VA amount from here on is paired with a Boolean flag in the next field; the amount and
    ''' the flag live in separate fields, and nothing keeps them in step.
    ''' </summary>
    Private vrBcCp00VAField As Double
    
    ''' <summary>
    ''' XmlSerializer honours the ...Specified property by convention: on write it emits vrBcCp00VA
    ''' only when this is True, and on read it sets it to True when the element is found. XmlIgnore
    ''' keeps the flag itself out of the XML.
    ''' </summary>
    Private vrBcCp00VAFieldSpecified As Boolean
    
    Private vrBcCp15VAField As Double
    
    Private vrBcCp15VAFieldSpecified As Boolean
    
    Private vrBcCp20VAField As Double
    
    Private vrBcCp20VAFieldSpecified As Boolean
    
    Private vrBcCp25VAField As Double
    
    Private vrBcCp25VAFieldSpecified As Boolean
    
    ''' <summary>
    ''' The suspended VA amounts use the same value-plus-flag pairing as the four VA amounts above,
    ''' and each flag is independent of the others.
    ''' </summary>
    Private vrSuspBcCp00VAField As Double
    
    Private vrSuspBcCp00VAFieldSpecified As Boolean
    
    Private vrSuspBcCp15VAField As Double
    
    Private vrSuspBcCp15VAFieldSpecified As Boolean
    
    Private vrSuspBcCp20VAField As Double
    
    Private vrSuspBcCp20VAFieldSpecified As Boolean
    
    Private vrSuspBcCp25VAField As Double
    
    Private vrSuspBcCp25VAFieldSpecified As Boolean
    
    ''' <summary>
    ''' From here to the end the amounts are plain Doubles again, written every time and defaulting
    ''' to 0.
    ''' </summary>
    Private vrDescSestField As Double
    
    ''' <summary>
    ''' vrCalcSest sits beside vrDescSest but is not computed from it; both hold whatever the caller
    ''' stored, and the same applies to the Senat pair.
    ''' </summary>
    Private vrCalcSestField As Double
    
    Private vrDescSenatField As Double
    
    Private vrCalcSenatField As Double
    
    ''' <summary>
    ''' vrSalFam and vrSalMat close the member list; XmlSerializer writes elements following
    ''' property declaration order, so moving these properties moves their elements.
    ''' </summary>
    Private vrSalFamField As Double
    
    Private vrSalMatField As Double
    
    '''<remarks/>
    Public Property vrBcCp00() As Double
        Get
            Return Me.vrBcCp00Field
        End Get
        Set
            ' Negative or fractional values are stored as given; no setter in this class checks
            ' ranges.
            Me.vrBcCp00Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp15() As Double
        Get
            Return Me.vrBcCp15Field
        End Get
        Set
            Me.vrBcCp15Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp20() As Double
        Get
            Return Me.vrBcCp20Field
        End Get
        Set
            Me.vrBcCp20Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp25() As Double
        Get
            Return Me.vrBcCp25Field
        End Get
        Set
            Me.vrBcCp25Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp00() As Double
        Get
            Return Me.vrSuspBcCp00Field
        End Get
        Set
            Me.vrSuspBcCp00Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp15() As Double
        Get
            Return Me.vrSuspBcCp15Field
        End Get
        Set
            Me.vrSuspBcCp15Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp20() As Double
        Get
            Return Me.vrSuspBcCp20Field
        End Get
        Set
            Me.vrSuspBcCp20Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp25() As Double
        Get
            Return Me.vrSuspBcCp25Field
        End Get
        Set
            Me.vrSuspBcCp25Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp00VA() As Double
        Get
            Return Me.vrBcCp00VAField
        End Get
        Set
            ' Setting the amount does not set the flag: assigning 250.75 here while
            ' vrBcCp00VASpecified stays False still produces no vrBcCp00VA element.
            Me.vrBcCp00VAField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrBcCp00VASpecified() As Boolean
        Get
            Return Me.vrBcCp00VAFieldSpecified
        End Get
        Set
            ' Setting this to True when the amount was never assigned writes vrBcCp00VA as 0.
            Me.vrBcCp00VAFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp15VA() As Double
        Get
            Return Me.vrBcCp15VAField
        End Get
        Set
            Me.vrBcCp15VAField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrBcCp15VASpecified() As Boolean
        Get
            Return Me.vrBcCp15VAFieldSpecified
        End Get
        Set
            Me.vrBcCp15VAFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp20VA() As Double
        Get
            Return Me.vrBcCp20VAField
        End Get
        Set
            Me.vrBcCp20VAField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrBcCp20VASpecified() As Boolean
        Get
            Return Me.vrBcCp20VAFieldSpecified
        End Get
        Set
            Me.vrBcCp20VAFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp25VA() As Double
        Get
            Return Me.vrBcCp25VAField
        End Get
        Set
            Me.vrBcCp25VAField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrBcCp25VASpecified() As Boolean
        Get
            Return Me.vrBcCp25VAFieldSpecified
        End Get
        Set
            Me.vrBcCp25VAFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp00VA() As Double
        Get
            Return Me.vrSuspBcCp00VAField
        End Get
        Set
            Me.vrSuspBcCp00VAField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrSuspBcCp00VASpecified() As Boolean
        Get
            Return Me.vrSuspBcCp00VAFieldSpecified
        End Get
        Set
            Me.vrSuspBcCp00VAFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp15VA() As Double
        Get
            Return Me.vrSuspBcCp15VAField
        End Get
        Set
            Me.vrSuspBcCp15VAField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrSuspBcCp15VASpecified() As Boolean
        Get
            Return Me.vrSuspBcCp15VAFieldSpecified
        End Get
        Set
            Me.vrSuspBcCp15VAFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp20VA() As Double
        Get
            Return Me.vrSuspBcCp20VAField
        End Get
        Set
            Me.vrSuspBcCp20VAField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrSuspBcCp20VASpecified() As Boolean
        Get
            Return Me.vrSuspBcCp20VAFieldSpecified
        End Get
        Set
            Me.vrSuspBcCp20VAFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspBcCp25VA() As Double
        Get
            Return Me.vrSuspBcCp25VAField
        End Get
        Set
            Me.vrSuspBcCp25VAField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrSuspBcCp25VASpecified() As Boolean
        Get
            Return Me.vrSuspBcCp25VAFieldSpecified
        End Get
        Set
            Me.vrSuspBcCp25VAFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrDescSest() As Double
        Get
            Return Me.vrDescSestField
        End Get
        Set
            Me.vrDescSestField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCalcSest() As Double
        Get
            Return Me.vrCalcSestField
        End Get
        Set
            Me.vrCalcSestField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrDescSenat() As Double
        Get
            Return Me.vrDescSenatField
        End Get
        Set
            Me.vrDescSenatField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCalcSenat() As Double
        Get
            Return Me.vrCalcSenatField
        End Get
        Set
            Me.vrCalcSenatField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSalFam() As Double
        Get
            Return Me.vrSalFamField
        End Get
        Set
            Me.vrSalFamField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSalMat() As Double
        Get
            Return Me.vrSalMatField
        End Get
        Set
            Me.vrSalMatField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabIdeLotacaoBasesAvNPort
    
    ''' <summary>
    ''' Shares element names with the first four amounts in basesCp but is a distinct class, so
    ''' values set on one are not visible through the other. None of the six fields here has a
    ''' Specified flag, so all are always written.
    ''' </summary>
    Private vrBcCp00Field As Double
    
    Private vrBcCp15Field As Double
    
    Private vrBcCp20Field As Double
    
    Private vrBcCp25Field As Double
    
    ''' <summary>
    ''' vrBcCp13 exists only in this class; nothing in these types adds it to the other bases.
    ''' </summary>
    Private vrBcCp13Field As Double
    
    ''' <summary>
    ''' vrDescCP is a stored amount, not derived from the bases above.
    ''' </summary>
    Private vrDescCPField As Double
    
    '''<remarks/>
    Public Property vrBcCp00() As Double
        Get
            Return Me.vrBcCp00Field
        End Get
        Set
            Me.vrBcCp00Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp15() As Double
        Get
            Return Me.vrBcCp15Field
        End Get
        Set
            Me.vrBcCp15Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp20() As Double
        Get
            Return Me.vrBcCp20Field
        End Get
        Set
            Me.vrBcCp20Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp25() As Double
        Get
            Return Me.vrBcCp25Field
        End Get
        Set
            Me.vrBcCp25Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcCp13() As Double
        Get
            Return Me.vrBcCp13Field
        End Get
        Set
            Me.vrBcCp13Field = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrDescCP() As Double
        Get
            Return Me.vrDescCPField
        End Get
        Set
            Me.vrDescCPField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabBasesAquis
    
    ''' <summary>
    ''' The whole class is flat: a Short indicator and ten Doubles, none optional, so serialization
    ''' always writes all eleven elements, with unset ones as 0.
    ''' </summary>
    Private indAquisField As Short
    
    Private vlrAquisField As Double
    
    Private vrCPDescPRField As Double
    
    Private vrCPNRetField As Double
    
    Private vrRatNRetField As Double
    
    Private vrSenarNRetField As Double
    
    ''' <summary>
    ''' The ...DescPR and ...CalcPR pairs are separate stored values; no member compares them or
    ''' derives one from the other.
    ''' </summary>
    Private vrCPCalcPRField As Double
    
    Private vrRatDescPRField As Double
    
    Private vrRatCalcPRField As Double
    
    Private vrSenarDescField As Double
    
    Private vrSenarCalcField As Double
    
    '''<remarks/>
    Public Property indAquis() As Short
        Get
            Return Me.indAquisField
        End Get
        Set
            ' indAquis accepts any Short; the setter stores it without checking it against any set
            ' of codes.
            Me.indAquisField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vlrAquis() As Double
        Get
            Return Me.vlrAquisField
        End Get
        Set
            Me.vlrAquisField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCPDescPR() As Double
        Get
            Return Me.vrCPDescPRField
        End Get
        Set
            Me.vrCPDescPRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCPNRet() As Double
        Get
            Return Me.vrCPNRetField
        End Get
        Set
            Me.vrCPNRetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrRatNRet() As Double
        Get
            Return Me.vrRatNRetField
        End Get
        Set
            Me.vrRatNRetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSenarNRet() As Double
        Get
            Return Me.vrSenarNRetField
        End Get
        Set
            Me.vrSenarNRetField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCPCalcPR() As Double
        Get
            Return Me.vrCPCalcPRField
        End Get
        Set
            Me.vrCPCalcPRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrRatDescPR() As Double
        Get
            Return Me.vrRatDescPRField
        End Get
        Set
            Me.vrRatDescPRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrRatCalcPR() As Double
        Get
            Return Me.vrRatCalcPRField
        End Get
        Set
            Me.vrRatCalcPRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSenarDesc() As Double
        Get
            Return Me.vrSenarDescField
        End Get
        Set
            Me.vrSenarDescField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSenarCalc() As Double
        Get
            Return Me.vrSenarCalcField
        End Get
        Set
            Me.vrSenarCalcField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabBasesComerc
    
    ''' <summary>
    ''' indComerc and vrBcComPR are always written; the three suspended amounts after them are
    ''' optional, and each needs its own flag set.
    ''' </summary>
    Private indComercField As Short
    
    Private vrBcComPRField As Double
    
    Private vrCPSuspField As Double
    
    ''' <summary>
    ''' False by default, so vrCPSusp is left out of the XML until a caller sets this to True; after
    ''' deserialization it is True exactly when the element was present.
    ''' </summary>
    Private vrCPSuspFieldSpecified As Boolean
    
    Private vrRatSuspField As Double
    
    ''' <summary>
    ''' Same pairing for vrRatSusp: vrRatSusp = 12.3 with this flag True writes a vrRatSusp element,
    ''' and with the flag False nothing is written for that amount.
    ''' </summary>
    Private vrRatSuspFieldSpecified As Boolean
    
    Private vrSenarSuspField As Double
    
    ''' <summary>
    ''' Same rule for vrSenarSusp; the three flags are independent, so any subset of the suspended
    ''' amounts can be written.
    ''' </summary>
    Private vrSenarSuspFieldSpecified As Boolean
    
    '''<remarks/>
    Public Property indComerc() As Short
        Get
            Return Me.indComercField
        End Get
        Set
            Me.indComercField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrBcComPR() As Double
        Get
            Return Me.vrBcComPRField
        End Get
        Set
            Me.vrBcComPRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCPSusp() As Double
        Get
            Return Me.vrCPSuspField
        End Get
        Set
            ' Assigning vrCPSusp alone leaves vrCPSuspSpecified unchanged.
            Me.vrCPSuspField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrCPSuspSpecified() As Boolean
        Get
            Return Me.vrCPSuspFieldSpecified
        End Get
        Set
            Me.vrCPSuspFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrRatSusp() As Double
        Get
            Return Me.vrRatSuspField
        End Get
        Set
            Me.vrRatSuspField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrRatSuspSpecified() As Boolean
        Get
            Return Me.vrRatSuspFieldSpecified
        End Get
        Set
            Me.vrRatSuspFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSenarSusp() As Double
        Get
            Return Me.vrSenarSuspField
        End Get
        Set
            Me.vrSenarSuspField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrSenarSuspSpecified() As Boolean
        Get
            Return Me.vrSenarSuspFieldSpecified
        End Get
        Set
            Me.vrSenarSuspFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
Partial Public Class EvtCSInfoCSIdeEstabInfoCREstab
    
    ''' <summary>
    ''' The code is mapped to the XML Schema integer type but stored as String, so it is written as
    ''' the caller's text and not parsed here.
    ''' </summary>
    Private tpCRField As String
    
    ''' <summary>
    ''' vrCR has no flag, so it is always written, as 0 if unset.
    ''' </summary>
    Private vrCRField As Double
    
    Private vrSuspCRField As Double
    
    ''' <summary>
    ''' Controls whether vrSuspCR is written, by the usual Specified convention; the flag and the
    ''' amount are set through separate properties.
    ''' </summary>
    Private vrSuspCRFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property tpCR() As String
        Get
            Return Me.tpCRField
        End Get
        Set
            Me.tpCRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCR() As Double
        Get
            Return Me.vrCRField
        End Get
        Set
            Me.vrCRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrSuspCR() As Double
        Get
            Return Me.vrSuspCRField
        End Get
        Set
            Me.vrSuspCRField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrSuspCRSpecified() As Boolean
        Get
            Return Me.vrSuspCRFieldSpecified
        End Get
        Set
            ' This setter only records the flag and does not clear vrSuspCR when set to False, so
            ' the amount survives and is written again if the flag later goes back to True.
            Me.vrSuspCRFieldSpecified = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCS/v_S_01_00_00")>  _
Partial Public Class EvtCSInfoCSInfoCRContrib
    
    ''' <summary>
    ''' Same shape as EvtCSInfoCSIdeEstabInfoCREstab: an integer-mapped String code, an
    ''' always-written vrCR and one optional amount behind a flag.
    ''' </summary>
    Private tpCRField As String
    
    Private vrCRField As Double
    
    ''' <summary>
    ''' With no explicit element name, the property name is the element name, so this amount is
    ''' written as vrCRSusp, not vrSuspCR as in the estab-level class; renaming the property would
    ''' change the XML.
    ''' </summary>
    Private vrCRSuspField As Double
    
    ''' <summary>
    ''' Defaults to False, so vrCRSusp is omitted unless a caller sets this to True.
    ''' </summary>
    Private vrCRSuspFieldSpecified As Boolean
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property tpCR() As String
        Get
            Return Me.tpCRField
        End Get
        Set
            Me.tpCRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCR() As Double
        Get
            Return Me.vrCRField
        End Get
        Set
            Me.vrCRField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vrCRSusp() As Double
        Get
            Return Me.vrCRSuspField
        End Get
        Set
            Me.vrCRSuspField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property vrCRSuspSpecified() As Boolean
        Get
            Return Me.vrCRSuspFieldSpecified
        End Get
        Set
            Me.vrCRSuspFieldSpecified = value
        End Set
    End Property
End Class
End Namespace
