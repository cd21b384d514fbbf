' Maps the evtDeslig event content onto classes that XmlSerializer reads and writes; none of them
' validates or computes anything. EvtDesligInfoDeslig sits at the top of the nesting and owns
' single child holders plus arrays. Its verbasResc holder lists dmDev entries, which reach
' T_ideEstabLot either directly through infoPerApur or through infoPerAnt, ideADC and idePeriodo,
' and each T_ideEstabLot lists T_ideEstabLotDetVerbas lines. Some numeric and date values are
' paired with an XmlIgnore'd ...Specified flag that a caller must set to True, or the serializer
' leaves the element out. Single child holders are created with their parent, while arrays stay
' Nothing until assigned.
Imports System.Xml.Serialization

Namespace ns_evtDeslig
	''' <summary>
	''' The same attribute set heads every class in both namespaces. Serializable allows runtime
	''' serialization, DebuggerStepThrough makes the debugger step over the accessors, and XmlType
	''' puts the type in the event's schema namespace, so XmlSerializer qualifies the type's
	''' elements with that namespace.
	''' </summary>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class T_procJudTrab

		''' <summary>
		''' A Short with no Specified flag, so tpTrib is always written, and an instance that never
		''' set it emits 0.
		''' </summary>
		Private tpTribField As Short

		''' <summary>
		''' A Nothing string is left out of the XML instead of being written as an empty element,
		''' which is how an absent nrProcJud is expressed.
		''' </summary>
		Private nrProcJudField As String

		''' <summary>
		''' Typed xsd:integer in the XML but held as a String, so the digits pass through as text
		''' and no .NET numeric range limits them.
		''' </summary>
		Private codSuspField As String

		'''<remarks/>
		Public Property tpTrib() As Short
			Get
				Return Me.tpTribField
			End Get
			Set(ByVal value As Short)
				Me.tpTribField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property nrProcJud() As String
			Get
				Return Me.nrProcJudField
			End Get
			Set(ByVal value As String)
				Me.nrProcJudField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
		Public Property codSusp() As String
			Get
				Return Me.codSuspField
			End Get
			Set(ByVal value As String)
				Me.codSuspField = Value
			End Set
		End Property
	End Class

	'''<remarks/>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class T_ideEstabLot

		''' <summary>
		''' This tpInsc/nrInsc pair is separate from the one in T_ideEmpregador; nothing in these
		''' classes keeps the two consistent.
		''' </summary>
		Private tpInscField As Short

		Private nrInscField As String

		Private codLotacaoField As String

		''' <summary>
		''' Written as one detVerbas element per item with no wrapper, because of the XmlElement on
		''' detVerbas; Nothing or an empty array writes no detVerbas element at all.
		''' </summary>
		Private detVerbasField() As T_ideEstabLotDetVerbas

		''' <summary>
		''' Created with the instance, so an infoAgNocivo element is written for every
		''' T_ideEstabLot, empty if nothing was filled, unless a caller sets the property to
		''' Nothing.
		''' </summary>
		Private infoAgNocivoField As New T_ideEstabLotInfoAgNocivo

		''' <summary>
		''' Created eagerly like infoAgNocivo; set it to Nothing to keep infoSimples out of the
		''' output.
		''' </summary>
		Private infoSimplesField As New T_infoSimples

		Public Property tpInsc() As Short
			Get
				Return Me.tpInscField
			End Get
			Set(ByVal value As Short)
				Me.tpInscField = Value
			End Set
		End Property

		Public Property nrInsc() As String
			Get
				Return Me.nrInscField
			End Get
			Set(ByVal value As String)
				Me.nrInscField = Value
			End Set
		End Property

		Public Property codLotacao() As String
			Get
				Return Me.codLotacaoField
			End Get
			Set(ByVal value As String)
				Me.codLotacaoField = Value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute("detVerbas")> _
		Public Property detVerbas() As T_ideEstabLotDetVerbas()
			Get
				' Returns the stored array itself, so changing an item through it changes what
				' this instance serializes.
				Return Me.detVerbasField
			End Get
			Set(ByVal value() As T_ideEstabLotDetVerbas)
				Me.detVerbasField = Value
			End Set
		End Property

		Public Property infoAgNocivo() As T_ideEstabLotInfoAgNocivo
			Get
				Return Me.infoAgNocivoField
			End Get
			Set(ByVal value As T_ideEstabLotInfoAgNocivo)
				' Stores the caller's reference, not a copy, so one T_ideEstabLotInfoAgNocivo
				' shared by two parents is serialized under each.
				Me.infoAgNocivoField = Value
			End Set
		End Property

		Public Property infoSimples() As T_infoSimples
			Get
				Return Me.infoSimplesField
			End Get
			Set(ByVal value As T_infoSimples)
				Me.infoSimplesField = Value
			End Set
		End Property
	End Class

	'''<remarks/>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class T_ideEstabLotDetVerbas

		Private codRubrField As String

		Private ideTabRubrField As String

		''' <summary>
		''' qtdRubr only reaches the XML when qtdRubrSpecified is True: setting qtdRubr = 2.5 and
		''' leaving the flag False writes no qtdRubr element.
		''' </summary>
		Private qtdRubrField As Double

		''' <summary>
		''' On deserialization XmlSerializer sets this flag when a qtdRubr element was read, which
		''' is the only way to tell an absent element from an explicit 0.
		''' </summary>
		Private qtdRubrFieldSpecified As Boolean

		''' <summary>
		''' fatorRubr follows the same value-plus-flag rule as qtdRubr.
		''' </summary>
		Private fatorRubrField As Double

		Private fatorRubrFieldSpecified As Boolean

		''' <summary>
		''' Unlike its neighbours, vrRubr has no Specified flag, so it is always written and an
		''' unset line emits 0.
		''' </summary>
		Private vrRubrField As Double

		''' <summary>
		''' indApurIR is optional in the same way; its Short default of 0 is only emitted if
		''' indApurIRSpecified is True.
		''' </summary>
		Private indApurIRField As Short

		Private indApurIRFieldSpecified As Boolean

		'''<remarks/>
		Public Property codRubr() As String
			Get
				Return Me.codRubrField
			End Get
			Set(ByVal value As String)
				Me.codRubrField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property ideTabRubr() As String
			Get
				Return Me.ideTabRubrField
			End Get
			Set(ByVal value As String)
				Me.ideTabRubrField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property qtdRubr() As Double
			Get
				Return Me.qtdRubrField
			End Get
			Set(ByVal value As Double)
				Me.qtdRubrField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> _
		Public Property qtdRubrSpecified() As Boolean
			Get
				Return Me.qtdRubrFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.qtdRubrFieldSpecified = Value
			End Set
		End Property

		'''<remarks/>
		Public Property fatorRubr() As Double
			Get
				Return Me.fatorRubrField
			End Get
			Set(ByVal value As Double)
				Me.fatorRubrField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> _
		Public Property fatorRubrSpecified() As Boolean
			Get
				Return Me.fatorRubrFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.fatorRubrFieldSpecified = Value
			End Set
		End Property

		'''<remarks/>
		Public Property vrRubr() As Double
			Get
				Return Me.vrRubrField
			End Get
			Set(ByVal value As Double)
				Me.vrRubrField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property indApurIR() As Short
			Get
				Return Me.indApurIRField
			End Get
			Set(ByVal value As Short)
				Me.indApurIRField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> _
		Public Property indApurIRSpecified() As Boolean
			Get
				Return Me.indApurIRFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.indApurIRFieldSpecified = Value
			End Set
		End Property
	End Class

	'''<remarks/>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class T_ideVinculo

		''' <summary>
		''' cpfTrab and matricula are plain strings, and each is omitted from the XML while it is
		''' Nothing.
		''' </summary>
		Private cpfTrabField As String

		Private matriculaField As String

		'''<remarks/>
		Public Property cpfTrab() As String
			Get
				Return Me.cpfTrabField
			End Get
			Set(ByVal value As String)
				Me.cpfTrabField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property matricula() As String
			Get
				Return Me.matriculaField
			End Get
			Set(ByVal value As String)
				Me.matriculaField = Value
			End Set
		End Property
	End Class

	'''<remarks/>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class T_ideEmpregador

		''' <summary>
		''' Has the same members as T_ideEmpregador in ns_evtExclusao, but the two are distinct
		''' types bound to different XML namespaces, so an instance of one cannot be assigned where
		''' the other is expected.
		''' </summary>
		Private tpInscField As Short

		Private nrInscField As String

		'''<remarks/>
		Public Property tpInsc() As Short
			Get
				Return Me.tpInscField
			End Get
			Set(ByVal value As Short)
				Me.tpInscField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property nrInsc() As String
			Get
				Return Me.nrInscField
			End Get
			Set(ByVal value As String)
				Me.nrInscField = Value
			End Set
		End Property
	End Class

	'''<remarks/>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class EvtDesligInfoDeslig

		Private mtvDesligField As String

		''' <summary>
		''' dtDeslig has no Specified flag, so it is always written; left unset it emits 0001-01-01,
		''' the DateTime default.
		''' </summary>
		Private dtDesligField As System.DateTime

		''' <summary>
		''' dtAvPrv is written only when dtAvPrvSpecified is True, so assigning the date alone is
		''' not enough.
		''' </summary>
		Private dtAvPrvField As System.DateTime

		Private dtAvPrvFieldSpecified As Boolean

		Private indPagtoAPIField As String

		''' <summary>
		''' dtProjFimAPI and its flag follow the same rule as dtAvPrv.
		''' </summary>
		Private dtProjFimAPIField As System.DateTime

		Private dtProjFimAPIFieldSpecified As Boolean

		''' <summary>
		''' pensAlim, percAliment and vrAlim each have their own flag, so any subset can be written;
		''' nothing here checks that they agree with one another.
		''' </summary>
		Private pensAlimField As Short

		Private pensAlimFieldSpecified As Boolean

		Private percAlimentField As Double

		Private percAlimentFieldSpecified As Boolean

		Private vrAlimField As Double

		Private vrAlimFieldSpecified As Boolean

		Private nrProcTrabField As String

		''' <summary>
		''' Repeated infoInterm elements with no wrapper; the array starts as Nothing, so none are
		''' written until a caller assigns one.
		''' </summary>
		Private infoIntermField() As T_infoInterm

		''' <summary>
		''' Same flat repetition for observacoes.
		''' </summary>
		Private observacoesField() As EvtDesligInfoDesligObservacoes

		''' <summary>
		''' sucessaoVinc, transfTit, mudancaCPF, verbasResc and quarentena are created with the
		''' instance and each is written whenever it is not Nothing. A caller that fills only
		''' verbasResc still emits empty sucessaoVinc, transfTit, mudancaCPF and quarentena elements
		''' unless it sets those properties to Nothing.
		''' </summary>
		Private sucessaoVincField As New EvtDesligInfoDesligSucessaoVinc

		Private transfTitField As New EvtDesligInfoDesligTransfTit

		Private mudancaCPFField As New EvtDesligInfoDesligMudancaCPF

		Private verbasRescField As New EvtDesligInfoDesligVerbasResc

		Private quarentenaField As New EvtDesligInfoDesligQuarentena

		Private consigFGTSField() As EvtDesligInfoDesligConsigFGTS

		'''<remarks/>
		Public Property mtvDeslig() As String
			Get
				Return Me.mtvDesligField
			End Get
			Set(ByVal value As String)
				Me.mtvDesligField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
		Public Property dtDeslig() As Date
			Get
				' Serialized as xsd:date, so only the date part is written and any time of day is
				' dropped; after deserialization the time is midnight.
				Return Me.dtDesligField
			End Get
			Set(ByVal value As Date)
				Me.dtDesligField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
		Public Property dtAvPrv() As Date
			Get
				Return Me.dtAvPrvField
			End Get
			Set(ByVal value As Date)
				Me.dtAvPrvField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> _
		Public Property dtAvPrvSpecified() As Boolean
			Get
				Return Me.dtAvPrvFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.dtAvPrvFieldSpecified = Value
			End Set
		End Property

		'''<remarks/>
		Public Property indPagtoAPI() As String
			Get
				Return Me.indPagtoAPIField
			End Get
			Set(ByVal value As String)
				Me.indPagtoAPIField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
		Public Property dtProjFimAPI() As Date
			Get
				Return Me.dtProjFimAPIField
			End Get
			Set(ByVal value As Date)
				Me.dtProjFimAPIField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> _
		Public Property dtProjFimAPISpecified() As Boolean
			Get
				Return Me.dtProjFimAPIFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.dtProjFimAPIFieldSpecified = Value
			End Set
		End Property

		'''<remarks/>
		Public Property pensAlim() As Short
			Get
				Return Me.pensAlimField
			End Get
			Set(ByVal value As Short)
				Me.pensAlimField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> _
		Public Property pensAlimSpecified() As Boolean
			Get
				Return Me.pensAlimFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.pensAlimFieldSpecified = Value
			End Set
		End Property

		'''<remarks/>
		Public Property percAliment() As Double
			Get
				Return Me.percAlimentField
			End Get
			Set(ByVal value As Double)
				Me.percAlimentField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> _
		Public Property percAlimentSpecified() As Boolean
			Get
				Return Me.percAlimentFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.percAlimentFieldSpecified = Value
			End Set
		End Property

		'''<remarks/>
		Public Property vrAlim() As Double
			Get
				Return Me.vrAlimField
			End Get
			Set(ByVal value As Double)
				Me.vrAlimField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> _
		Public Property vrAlimSpecified() As Boolean
			Get
				Return Me.vrAlimFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.vrAlimFieldSpecified = Value
			End Set
		End Property

		'''<remarks/>
		Public Property nrProcTrab() As String
			Get
				Return Me.nrProcTrabField
			End Get
			Set(ByVal value As String)
				Me.nrProcTrabField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("infoInterm")> _
		Public Property infoInterm() As T_infoInterm()
			Get
				Return Me.infoIntermField
			End Get
			Set(ByVal value() As T_infoInterm)
				Me.infoIntermField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("observacoes")> _
		Public Property observacoes() As EvtDesligInfoDesligObservacoes()
			Get
				Return Me.observacoesField
			End Get
			Set(ByVal value() As EvtDesligInfoDesligObservacoes)
				Me.observacoesField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property sucessaoVinc() As EvtDesligInfoDesligSucessaoVinc
			Get
				Return Me.sucessaoVincField
			End Get
			Set(ByVal value As EvtDesligInfoDesligSucessaoVinc)
				' Assigning Nothing is how to leave sucessaoVinc out; the object created at
				' construction is then dropped.
				Me.sucessaoVincField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property transfTit() As EvtDesligInfoDesligTransfTit
			Get
				Return Me.transfTitField
			End Get
			Set(ByVal value As EvtDesligInfoDesligTransfTit)
				Me.transfTitField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property mudancaCPF() As EvtDesligInfoDesligMudancaCPF
			Get
				Return Me.mudancaCPFField
			End Get
			Set(ByVal value As EvtDesligInfoDesligMudancaCPF)
				Me.mudancaCPFField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property verbasResc() As EvtDesligInfoDesligVerbasResc
			Get
				Return Me.verbasRescField
			End Get
			Set(ByVal value As EvtDesligInfoDesligVerbasResc)
				Me.verbasRescField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property quarentena() As EvtDesligInfoDesligQuarentena
			Get
				Return Me.quarentenaField
			End Get
			Set(ByVal value As EvtDesligInfoDesligQuarentena)
				Me.quarentenaField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("consigFGTS")> _
		Public Property consigFGTS() As EvtDesligInfoDesligConsigFGTS()
			Get
				Return Me.consigFGTSField
			End Get
			Set(ByVal value() As EvtDesligInfoDesligConsigFGTS)
				Me.consigFGTSField = Value
			End Set
		End Property
	End Class


	'''<remarks/>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class EvtDesligInfoDesligTransfTit

		Private cpfSubstitutoField As String

		''' <summary>
		''' dtNascto has no flag, so a written transfTit always carries it, as 0001-01-01 if never
		''' set. Because transfTit is created eagerly, that date appears even when nothing else in
		''' transfTit was filled.
		''' </summary>
		Private dtNasctoField As System.DateTime

		'''<remarks/>
		Public Property cpfSubstituto() As String
			Get
				Return Me.cpfSubstitutoField
			End Get
			Set(ByVal value As String)
				Me.cpfSubstitutoField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
		Public Property dtNascto() As Date
			Get
				Return Me.dtNasctoField
			End Get
			Set(ByVal value As Date)
				Me.dtNasctoField = Value
			End Set
		End Property
	End Class


	'''<remarks/>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class EvtDesligInfoDesligVerbasResc

		''' <summary>
		''' One dmDev element per item with no wrapper; the array is Nothing until assigned.
		''' </summary>
		Private dmDevField() As EvtDesligInfoDesligVerbasRescDmDev

		''' <summary>
		''' procJudTrab items reuse T_procJudTrab, and each of them always writes tpTrib.
		''' </summary>
		Private procJudTrabField() As T_procJudTrab

		''' <summary>
		''' infoMV and procCS are created eagerly and are written, even if empty, unless set to
		''' Nothing.
		''' </summary>
		Private infoMVField As New T_infoMV

		Private procCSField As New EvtDesligInfoDesligVerbasRescProcCS

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("dmDev")> _
		Public Property dmDev() As EvtDesligInfoDesligVerbasRescDmDev()
			Get
				Return Me.dmDevField
			End Get
			Set(ByVal value() As EvtDesligInfoDesligVerbasRescDmDev)
				Me.dmDevField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("procJudTrab")> _
		Public Property procJudTrab() As T_procJudTrab()
			Get
				Return Me.procJudTrabField
			End Get
			Set(ByVal value() As T_procJudTrab)
				Me.procJudTrabField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property infoMV() As T_infoMV
			Get
				Return Me.infoMVField
			End Get
			Set(ByVal value As T_infoMV)
				Me.infoMVField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property procCS() As EvtDesligInfoDesligVerbasRescProcCS
			Get
				Return Me.procCSField
			End Get
			Set(ByVal value As EvtDesligInfoDesligVerbasRescProcCS)
				Me.procCSField = Value
			End Set
		End Property
	End Class


	'''<remarks/>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class EvtDesligInfoDesligVerbasRescDmDev

		Private ideDmDevField As String

		''' <summary>
		''' Because of XmlArrayItem, the items go inside an infoPerApur wrapper as ideEstabLot
		''' children. Nothing writes no wrapper, an empty array writes an empty infoPerApur element,
		''' and two items write one wrapper holding two ideEstabLot elements.
		''' </summary>
		Private infoPerApurField() As T_ideEstabLot

		''' <summary>
		''' Same wrapper layout as infoPerApur, with ideADC children under infoPerAnt.
		''' </summary>
		Private infoPerAntField() As EvtDesligInfoDesligVerbasRescDmDevIdeADC

		'''<remarks/>
		Public Property ideDmDev() As String
			Get
				Return Me.ideDmDevField
			End Get
			Set(ByVal value As String)
				Me.ideDmDevField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlArrayItemAttribute("ideEstabLot", _
			IsNullable:=False)> _
		Public Property infoPerApur() As T_ideEstabLot()
			Get
				' IsNullable False means a Nothing entry is not written as an xsi:nil ideEstabLot
				' element.
				Return Me.infoPerApurField
			End Get
			Set(ByVal value() As T_ideEstabLot)
				Me.infoPerApurField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlArrayItemAttribute("ideADC", _
			IsNullable:=False)> _
		Public Property infoPerAnt() As EvtDesligInfoDesligVerbasRescDmDevIdeADC()
			Get
				Return Me.infoPerAntField
			End Get
			Set(ByVal value() As EvtDesligInfoDesligVerbasRescDmDevIdeADC)
				Me.infoPerAntField = Value
			End Set
		End Property
	End Class


	'''<remarks/>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class EvtDesligInfoDesligVerbasRescDmDevIdeADC

		''' <summary>
		''' dtAcConv is written only when dtAcConvSpecified is True.
		''' </summary>
		Private dtAcConvField As System.DateTime

		Private dtAcConvFieldSpecified As Boolean

		Private tpAcConvField As String

		Private dscField As String

		''' <summary>
		''' One idePeriodo element per item with no wrapper.
		''' </summary>
		Private idePeriodoField() As EvtDesligInfoDesligVerbasRescDmDevIdeADCIdePeriodo

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
		Public Property dtAcConv() As Date
			Get
				Return Me.dtAcConvField
			End Get
			Set(ByVal value As Date)
				Me.dtAcConvField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()> _
		Public Property dtAcConvSpecified() As Boolean
			Get
				Return Me.dtAcConvFieldSpecified
			End Get
			Set(ByVal value As Boolean)
				Me.dtAcConvFieldSpecified = Value
			End Set
		End Property

		'''<remarks/>
		Public Property tpAcConv() As String
			Get
				Return Me.tpAcConvField
			End Get
			Set(ByVal value As String)
				Me.tpAcConvField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property dsc() As String
			Get
				Return Me.dscField
			End Get
			Set(ByVal value As String)
				Me.dscField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("idePeriodo")> _
		Public Property idePeriodo() As EvtDesligInfoDesligVerbasRescDmDevIdeADCIdePeriodo()
			Get
				Return Me.idePeriodoField
			End Get
			Set(ByVal value() As EvtDesligInfoDesligVerbasRescDmDevIdeADCIdePeriodo)
				Me.idePeriodoField = Value
			End Set
		End Property
	End Class


	'''<remarks/>
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")> _
	Public Class EvtDesligInfoDesligVerbasRescDmDevIdeADCIdePeriodo

		''' <summary>
		''' perRef is held as free text; this class enforces no period format.
		''' </summary>
		Private perRefField As String

		''' <summary>
		''' This is the same T_ideEstabLot holder used under infoPerApur, but here it is listed as
		''' flat ideEstabLot elements directly under idePeriodo, with no wrapper.
		''' </summary>
		Private ideEstabLotField() As T_ideEstabLot

		'''<remarks/>
		Public Property perRef() As String
			Get
				Return Me.perRefField
			End Get
			Set(ByVal value As String)
				Me.perRefField = Value
			End Set
		End Property

		'''<remarks/>
		<System.Xml.Serialization.XmlElementAttribute("ideEstabLot")> _
		Public Property ideEstabLot() As T_ideEstabLot()
			Get
				Return Me.ideEstabLotField
			End Get
			Set(ByVal value() As T_ideEstabLot)
				Me.ideEstabLotField = Value
			End Set
		End Property
	End Class
End Namespace
