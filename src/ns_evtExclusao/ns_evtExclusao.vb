' Maps the infoExclusao content of the evtExclusao event for XmlSerializer.
' EvtExclusaoInfoExclusao holds two strings and owns two child holders that it creates with
' itself, so both are written as elements, empty if unfilled, until a caller sets them to Nothing.
Imports System.Xml.Serialization

Namespace ns_evtExclusao
	<Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(Namespace:="http://www.esocial.gov.br/schema/evt/evtExclusao/v_S_01_00_00")> _
	Public Class T_ideEmpregador

		''' <summary>
		''' tpInsc is always written and emits 0 when unset, while a Nothing nrInsc is left out.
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
	<System.Serializable(), _
	 System.CodeDom.Compiler.GeneratedCode("xsd", "4.8.3928.0"), _
	 System.Diagnostics.DebuggerStepThrough(), _
	 System.ComponentModel.DesignerCategory("code"), _
	 System.Xml.Serialization.XmlType(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtExclusao/v_S_01_00_00")> _
	Public Class EvtExclusaoInfoExclusao

		''' <summary>
		''' tpEvento and nrRecEvt are plain strings that are omitted while Nothing; no format is
		''' checked here.
		''' </summary>
		Private tpEventoField As String

		Private nrRecEvtField As String

		''' <summary>
		''' ideTrabalhador and ideFolhaPagto are created eagerly, so both appear in the output
		''' unless one is set to Nothing.
		''' </summary>
		Private ideTrabalhadorField As New EvtExclusaoInfoExclusaoIdeTrabalhador

		Private ideFolhaPagtoField As New EvtExclusaoInfoExclusaoIdeFolhaPagto

		'''<remarks/>
		Public Property tpEvento() As String
			Get
				Return Me.tpEventoField
			End Get
			Set(ByVal value As String)
				Me.tpEventoField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property nrRecEvt() As String
			Get
				Return Me.nrRecEvtField
			End Get
			Set(ByVal value As String)
				Me.nrRecEvtField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property ideTrabalhador() As EvtExclusaoInfoExclusaoIdeTrabalhador
			Get
				' Returns the held instance, so its members can be filled in place without calling
				' the setter.
				Return Me.ideTrabalhadorField
			End Get
			Set(ByVal value As EvtExclusaoInfoExclusaoIdeTrabalhador)
				Me.ideTrabalhadorField = Value
			End Set
		End Property

		'''<remarks/>
		Public Property ideFolhaPagto() As EvtExclusaoInfoExclusaoIdeFolhaPagto
			Get
				Return Me.ideFolhaPagtoField
			End Get
			Set(ByVal value As EvtExclusaoInfoExclusaoIdeFolhaPagto)
				Me.ideFolhaPagtoField = Value
			End Set
		End Property
	End Class


End Namespace
