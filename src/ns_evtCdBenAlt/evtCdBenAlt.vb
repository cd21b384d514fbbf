Option Strict Off
Option Explicit On

Imports ZalteNix.ns_evtRemun

Namespace ns_evtCdBenAlt
    ''' <summary>
    ''' This local declaration shadows the imported ns_evtRemun TS_sim_nao, and its values serialize
    ''' by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Public Enum TS_sim_nao
		
		'''<remarks/>
		S
		
		'''<remarks/>
		N
	End Enum
	
	
    ''' <summary>
    ''' Only codes 01 and 99 are accepted. Item99 has integer value 1, so convert by the XML text,
    ''' never by the number.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Public Enum EvtCdBenAltInfoBenAlteracaoDadosBeneficioSuspensaoMtvSuspensao
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("01")>  Item01
		
		'''<remarks/>
		<System.Xml.Serialization.XmlEnumAttribute("99")>  Item99
	End Enum

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Partial Public Class T_ideBeneficio

        ''' <summary>
        ''' Backing field for cpfBenef, holding the number as text so any leading zeros the caller
        ''' supplies are kept; it starts as Nothing, and XmlSerializer writes no element for a
        ''' Nothing string.
        ''' </summary>
        Private cpfBenefField As String

        Private nrBeneficioField As String

        Public Property cpfBenef() As String
            Get
                Return Me.cpfBenefField
            End Get
            Set(ByVal value As String)
                ' The setter stores the value as given, with no length or digit check, so any
                ' format rules must be enforced before assignment.
                Me.cpfBenefField = value
            End Set
        End Property

        Public Property nrBeneficio() As String
            Get
                Return Me.nrBeneficioField
            End Get
            Set(ByVal value As String)
                Me.nrBeneficioField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Partial Public Class T_ideEmpregador_cnpj

        ''' <summary>
        ''' Short is a value type with no matching Specified property here, so XmlSerializer always
        ''' writes tpInsc, and an instance never assigned serializes it as 0.
        ''' </summary>
        Private tpInscField As Short

        ''' <summary>
        ''' Kept as a string rather than a number so the registration number's exact text, including
        ''' leading zeros, survives serialization.
        ''' </summary>
        Private nrInscField As String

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
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenAltInfoBenAlteracao

        ''' <summary>
        ''' Defaults to Date.MinValue; since the property is always written, an unset date goes out
        ''' as 0001-01-01 rather than being left out.
        ''' </summary>
        Private dtAltBeneficioField As Date

        ''' <summary>
        ''' Created eagerly, so a new EvtCdBenAltInfoBenAlteracao already carries an empty
        ''' dadosBeneficio, which serializes as an element even if never filled; assigning Nothing
        ''' is the only way to leave it out.
        ''' </summary>
        Private dadosBeneficioField As New EvtCdBenAltInfoBenAlteracaoDadosBeneficio

        ''' <summary>
        ''' DataType "date" makes XmlSerializer write only the calendar part, e.g. a value of
        ''' 2024-03-05 14:30 is written as 2024-03-05, and any time of day is dropped.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtAltBeneficio() As Date
            Get
                Return Me.dtAltBeneficioField
            End Get
            Set(ByVal value As Date)
                Me.dtAltBeneficioField = value
            End Set
        End Property

        Public Property dadosBeneficio() As EvtCdBenAltInfoBenAlteracaoDadosBeneficio
            Get
                Return Me.dadosBeneficioField
            End Get
            Set(ByVal value As EvtCdBenAltInfoBenAlteracaoDadosBeneficio)
                Me.dadosBeneficioField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenAlt/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenAltInfoBenAlteracaoDadosBeneficio

        ''' <summary>
        ''' Held as a string under DataType "integer", so the digits go through as text without the
        ''' range limits a Short or Integer field would impose.
        ''' </summary>
        Private tpBeneficioField As String

        ''' <summary>
        ''' Like tpInsc, a Short with no Specified companion, so tpPlanRP is always serialized and
        ''' reads 0 when never assigned.
        ''' </summary>
        Private tpPlanRPField As Short

        Private dscField As String

        ''' <summary>
        ''' Typed as String rather than the TS_sim_nao enum declared above, so whatever text is
        ''' assigned is written unchanged instead of being limited to S or N.
        ''' </summary>
        Private indSuspensaoField As String

        ''' <summary>
        ''' Built at construction like dadosBeneficioField, so infoPenMorte appears in the output on
        ''' every serialization unless the caller sets it to Nothing.
        ''' </summary>
        Private infoPenMorteField As New EvtCdBenAltInfoBenAlteracaoDadosBeneficioInfoPenMorte

        ''' <summary>
        ''' Also built eagerly, so a suspensao element is emitted by default; callers that do not
        ''' want the block must assign Nothing to it.
        ''' </summary>
        Private suspensaoField As New EvtCdBenAltInfoBenAlteracaoDadosBeneficioSuspensao

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property tpBeneficio() As String
            Get
                Return Me.tpBeneficioField
            End Get
            Set(ByVal value As String)
                Me.tpBeneficioField = value
            End Set
        End Property

        Public Property tpPlanRP() As Short
            Get
                Return Me.tpPlanRPField
            End Get
            Set(ByVal value As Short)
                Me.tpPlanRPField = value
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

        Public Property indSuspensao() As String
            Get
                Return Me.indSuspensaoField
            End Get
            Set(ByVal value As String)
                Me.indSuspensaoField = value
            End Set
        End Property

        Public Property infoPenMorte() As EvtCdBenAltInfoBenAlteracaoDadosBeneficioInfoPenMorte
            Get
                Return Me.infoPenMorteField
            End Get
            Set(ByVal value As EvtCdBenAltInfoBenAlteracaoDadosBeneficioInfoPenMorte)
                Me.infoPenMorteField = value
            End Set
        End Property

        ''' <summary>
        ''' Its value type carries the mtvSuspensao code, which XmlSerializer writes by its XmlEnum
        ''' text, 01 or 99, never by the enum's integer value.
        ''' </summary>
        Public Property suspensao() As EvtCdBenAltInfoBenAlteracaoDadosBeneficioSuspensao
            Get
                Return Me.suspensaoField
            End Get
            Set(ByVal value As EvtCdBenAltInfoBenAlteracaoDadosBeneficioSuspensao)
                ' Replaces the eagerly built instance outright, so any data set on the previous
                ' suspensao object is no longer reachable from this one.
                Me.suspensaoField = value
            End Set
        End Property

    End Class

End Namespace
