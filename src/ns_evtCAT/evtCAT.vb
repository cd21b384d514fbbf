Imports System.Xml.Serialization

Namespace ns_evtCAT
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")>  _
    Partial Public Class EvtCATCat

        ''' <summary>
        ''' Date is a value type with no Specified companion, so the serializer writes dtAcid on
        ''' every object. Left unassigned, it goes out as 0001-01-01, which is the Date default cut
        ''' to its calendar part by the date DataType on the property.
        ''' </summary>
        Private dtAcidField As Date

        ''' <summary>
        ''' This field, tpCat and iniciatCAT are all Short with no Specified flag, so each is always
        ''' emitted. An unset one is written as 0 rather than left out.
        ''' </summary>
        Private tpAcidField As Short

        ''' <summary>
        ''' Nothing leaves the hrAcid element out of the output. An empty string still produces an
        ''' element, one with no digits in it.
        ''' </summary>
        Private hrAcidField As String

        ''' <summary>
        ''' Uses the same String-for-integer storage as hrAcid. Nothing here parses it, so any text
        ''' placed in it becomes the element content on write.
        ''' </summary>
        Private hrsTrabAntesAcidField As String

        Private tpCatField As Short

        ''' <summary>
        ''' This is a plain String element. Nothing omits it, and no code in this class compares the
        ''' text against the values the schema allows.
        ''' </summary>
        Private indCatObitoField As String

        ''' <summary>
        ''' The serializer ignores this field unless dtObitoFieldSpecified is True, so storing a
        ''' date here alone does not put dtObito in the output.
        ''' </summary>
        Private dtObitoField As Date

        ''' <summary>
        ''' Starts False. The serializer sets it to True when it reads a dtObito element and checks
        ''' it before writing one, so whoever fills this object must keep it in step with
        ''' dtObitoField.
        ''' </summary>
        Private dtObitoFieldSpecified As Boolean

        Private indComunPoliciaField As String

        ''' <summary>
        ''' Another integer-typed String. The number is never converted to a numeric type in this
        ''' class, so arithmetic or range checks fall to the caller.
        ''' </summary>
        Private codSitGeradoraField As String

        Private iniciatCATField As Short

        Private obsCATField As String

        ''' <summary>
        ''' Created with New, so a fresh EvtCATCat already holds an empty EvtCATCatLocalAcidente. A
        ''' localAcidente element is therefore serialized even when nothing in it was set, and
        ''' assigning Nothing through the property drops it.
        ''' </summary>
        Private localAcidenteField As New EvtCATCatLocalAcidente

        ''' <summary>
        ''' parteAtingida, agenteCausador, atestado and catOrigem are created eagerly in the same
        ''' way. Each getter returns a live instance that can be filled in place without a Nothing
        ''' check.
        ''' </summary>
        Private parteAtingidaField As New EvtCATCatParteAtingida

        Private agenteCausadorField As New EvtCATCatAgenteCausador

        Private atestadoField As New EvtCATCatAtestado

        Private catOrigemField As New EvtCATCatCatOrigem

        ''' <summary>
        ''' The date DataType makes the serializer write only yyyy-MM-dd, so any time of day in the
        ''' assigned Date is lost on a round trip. Reading it back gives midnight.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtAcid() As Date
            Get
                Return Me.dtAcidField
            End Get
            Set(ByVal value As Date)
                Me.dtAcidField = value
            End Set
        End Property

        Public Property tpAcid() As Short
            Get
                Return Me.tpAcidField
            End Get
            Set(ByVal value As Short)
                Me.tpAcidField = value
            End Set
        End Property

        ''' <summary>
        ''' The schema type is integer but the property is a String, so the setter accepts any text,
        ''' including an empty string or non-digits. Nothing in this class converts the value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property hrAcid() As String
            Get
                Return Me.hrAcidField
            End Get
            Set(ByVal value As String)
                Me.hrAcidField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property hrsTrabAntesAcid() As String
            Get
                Return Me.hrsTrabAntesAcidField
            End Get
            Set(ByVal value As String)
                Me.hrsTrabAntesAcidField = value
            End Set
        End Property

        Public Property tpCat() As Short
            Get
                Return Me.tpCatField
            End Get
            Set(ByVal value As Short)
                Me.tpCatField = value
            End Set
        End Property

        Public Property indCatObito() As String
            Get
                Return Me.indCatObitoField
            End Get
            Set(ByVal value As String)
                Me.indCatObitoField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a date only when dtObitoSpecified is True. Otherwise this value is skipped,
        ''' even when it differs from the Date default.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtObito() As Date
            Get
                Return Me.dtObitoField
            End Get
            Set(ByVal value As Date)
                Me.dtObitoField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML. The serializer finds it through the dtObito
        ''' plus Specified naming pattern, so renaming either property breaks the link, and dtObito
        ''' would then be written on every object.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtObitoSpecified() As Boolean
            Get
                Return Me.dtObitoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtObitoFieldSpecified = value
            End Set
        End Property

        Public Property indComunPolicia() As String
            Get
                Return Me.indComunPoliciaField
            End Get
            Set(ByVal value As String)
                Me.indComunPoliciaField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property codSitGeradora() As String
            Get
                Return Me.codSitGeradoraField
            End Get
            Set(ByVal value As String)
                Me.codSitGeradoraField = value
            End Set
        End Property

        Public Property iniciatCAT() As Short
            Get
                Return Me.iniciatCATField
            End Get
            Set(ByVal value As Short)
                Me.iniciatCATField = value
            End Set
        End Property

        Public Property obsCAT() As String
            Get
                Return Me.obsCATField
            End Get
            Set(ByVal value As String)
                Me.obsCATField = value
            End Set
        End Property

        ''' <summary>
        ''' The getter hands back the stored instance itself, so changes made through it alter this
        ''' event. The setter accepts Nothing, which removes localAcidente from the output.
        ''' </summary>
        Public Property localAcidente() As EvtCATCatLocalAcidente
            Get
                Return Me.localAcidenteField
            End Get
            Set(ByVal value As EvtCATCatLocalAcidente)
                Me.localAcidenteField = value
            End Set
        End Property

        Public Property parteAtingida() As EvtCATCatParteAtingida
            Get
                Return Me.parteAtingidaField
            End Get
            Set(ByVal value As EvtCATCatParteAtingida)
                Me.parteAtingidaField = value
            End Set
        End Property

        Public Property agenteCausador() As EvtCATCatAgenteCausador
            Get
                Return Me.agenteCausadorField
            End Get
            Set(ByVal value As EvtCATCatAgenteCausador)
                Me.agenteCausadorField = value
            End Set
        End Property

        ''' <summary>
        ''' Assigning a new EvtCATCatAtestado replaces the eagerly created one, and the event no
        ''' longer refers to anything filled into the previous instance.
        ''' </summary>
        Public Property atestado() As EvtCATCatAtestado
            Get
                Return Me.atestadoField
            End Get
            Set(ByVal value As EvtCATCatAtestado)
                Me.atestadoField = value
            End Set
        End Property

        Public Property catOrigem() As EvtCATCatCatOrigem
            Get
                Return Me.catOrigemField
            End Get
            Set(ByVal value As EvtCATCatCatOrigem)
                Me.catOrigemField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")>  _
    Partial Public Class EvtCATCatLocalAcidente

        ''' <summary>
        ''' Always written, as 0 when unset, since it has no Specified flag.
        ''' </summary>
        Private tpLocalField As Short

        Private dscLocalField As String

        Private tpLogradField As String

        Private dscLogradField As String

        Private nrLogradField As String

        Private complementoField As String

        Private bairroField As String

        Private cepField As String

        Private codMunicField As String

        ''' <summary>
        ''' Unlike the other String fields of this class, uf is also gated by ufFieldSpecified. A
        ''' non-Nothing uf is still skipped unless that flag is True.
        ''' </summary>
        Private ufField As String

        ''' <summary>
        ''' Defaults to False, and the serializer sets it when a uf element is read.
        ''' </summary>
        Private ufFieldSpecified As Boolean

        Private paisField As String

        Private codPostalField As String

        ''' <summary>
        ''' Created eagerly like the children of EvtCATCat, so an ideLocalAcid element appears in
        ''' the output even when left empty.
        ''' </summary>
        Private ideLocalAcidField As New EvtCATCatLocalAcidenteIdeLocalAcid

        Public Property tpLocal() As Short
            Get
                Return Me.tpLocalField
            End Get
            Set(ByVal value As Short)
                Me.tpLocalField = value
            End Set
        End Property

        Public Property dscLocal() As String
            Get
                Return Me.dscLocalField
            End Get
            Set(ByVal value As String)
                Me.dscLocalField = value
            End Set
        End Property

        Public Property tpLograd() As String
            Get
                Return Me.tpLogradField
            End Get
            Set(ByVal value As String)
                Me.tpLogradField = value
            End Set
        End Property

        Public Property dscLograd() As String
            Get
                Return Me.dscLogradField
            End Get
            Set(ByVal value As String)
                Me.dscLogradField = value
            End Set
        End Property

        Public Property nrLograd() As String
            Get
                Return Me.nrLogradField
            End Get
            Set(ByVal value As String)
                Me.nrLogradField = value
            End Set
        End Property

        Public Property complemento() As String
            Get
                Return Me.complementoField
            End Get
            Set(ByVal value As String)
                Me.complementoField = value
            End Set
        End Property

        Public Property bairro() As String
            Get
                Return Me.bairroField
            End Get
            Set(ByVal value As String)
                Me.bairroField = value
            End Set
        End Property

        Public Property cep() As String
            Get
                Return Me.cepField
            End Get
            Set(ByVal value As String)
                Me.cepField = value
            End Set
        End Property

        ''' <summary>
        ''' An integer-typed String like codSitGeradora, so any text assigned is kept without
        ''' conversion.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property codMunic() As String
            Get
                Return Me.codMunicField
            End Get
            Set(ByVal value As String)
                Me.codMunicField = value
            End Set
        End Property

        Public Property uf() As String
            Get
                Return Me.ufField
            End Get
            Set(ByVal value As String)
                Me.ufField = value
            End Set
        End Property

        ''' <summary>
        ''' Must be set True together with uf for the value to be written. XmlIgnore keeps the flag
        ''' itself out of the document.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ufSpecified() As Boolean
            Get
                Return Me.ufFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.ufFieldSpecified = value
            End Set
        End Property

        Public Property pais() As String
            Get
                Return Me.paisField
            End Get
            Set(ByVal value As String)
                Me.paisField = value
            End Set
        End Property

        Public Property codPostal() As String
            Get
                Return Me.codPostalField
            End Get
            Set(ByVal value As String)
                Me.codPostalField = value
            End Set
        End Property

        Public Property ideLocalAcid() As EvtCATCatLocalAcidenteIdeLocalAcid
            Get
                Return Me.ideLocalAcidField
            End Get
            Set(ByVal value As EvtCATCatLocalAcidenteIdeLocalAcid)
                Me.ideLocalAcidField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")>  _
    Partial Public Class EvtCATCatAtestado

        ''' <summary>
        ''' A value-type date with no Specified flag, so it is always written, and as 0001-01-01
        ''' when never assigned.
        ''' </summary>
        Private dtAtendimentoField As Date

        Private hrAtendimentoField As String

        Private indInternacaoField As String

        Private durTratField As String

        Private indAfastField As String

        Private dscLesaoField As String

        Private dscCompLesaoField As String

        Private diagProvavelField As String

        Private codCIDField As String

        Private observacaoField As String

        ''' <summary>
        ''' Created eagerly, so every atestado carries an emitente element unless the property is
        ''' set to Nothing.
        ''' </summary>
        Private emitenteField As New EvtCATCatAtestadoEmitente

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtAtendimento() As Date
            Get
                Return Me.dtAtendimentoField
            End Get
            Set(ByVal value As Date)
                Me.dtAtendimentoField = value
            End Set
        End Property

        ''' <summary>
        ''' Nothing omits hrAtendimento. An empty string writes an empty element instead.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property hrAtendimento() As String
            Get
                Return Me.hrAtendimentoField
            End Get
            Set(ByVal value As String)
                Me.hrAtendimentoField = value
            End Set
        End Property

        Public Property indInternacao() As String
            Get
                Return Me.indInternacaoField
            End Get
            Set(ByVal value As String)
                Me.indInternacaoField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property durTrat() As String
            Get
                Return Me.durTratField
            End Get
            Set(ByVal value As String)
                Me.durTratField = value
            End Set
        End Property

        Public Property indAfast() As String
            Get
                Return Me.indAfastField
            End Get
            Set(ByVal value As String)
                Me.indAfastField = value
            End Set
        End Property

        ''' <summary>
        ''' dscLesao is declared with the integer DataType even though it is a String, so, as with
        ''' the other integer-typed Strings here, the assigned text goes out unconverted.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property dscLesao() As String
            Get
                Return Me.dscLesaoField
            End Get
            Set(ByVal value As String)
                Me.dscLesaoField = value
            End Set
        End Property

        Public Property dscCompLesao() As String
            Get
                Return Me.dscCompLesaoField
            End Get
            Set(ByVal value As String)
                Me.dscCompLesaoField = value
            End Set
        End Property

        Public Property diagProvavel() As String
            Get
                Return Me.diagProvavelField
            End Get
            Set(ByVal value As String)
                Me.diagProvavelField = value
            End Set
        End Property

        Public Property codCID() As String
            Get
                Return Me.codCIDField
            End Get
            Set(ByVal value As String)
                Me.codCIDField = value
            End Set
        End Property

        Public Property observacao() As String
            Get
                Return Me.observacaoField
            End Get
            Set(ByVal value As String)
                Me.observacaoField = value
            End Set
        End Property

        Public Property emitente() As EvtCATCatAtestadoEmitente
            Get
                Return Me.emitenteField
            End Get
            Set(ByVal value As EvtCATCatAtestadoEmitente)
                Me.emitenteField = value
            End Set
        End Property

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")>  _
    Partial Public Class EvtCATCatAtestadoEmitente

        Private nmEmitField As String

        ''' <summary>
        ''' A Short with no Specified flag, so it is always emitted, and as 0 if never set.
        ''' </summary>
        Private ideOCField As Short

        Private nrOCField As String

        Private ufOCField As String

        Public Property nmEmit() As String
            Get
                Return Me.nmEmitField
            End Get
            Set(ByVal value As String)
                Me.nmEmitField = value
            End Set
        End Property

        Public Property ideOC() As Short
            Get
                Return Me.ideOCField
            End Get
            Set(ByVal value As Short)
                Me.ideOCField = value
            End Set
        End Property

        Public Property nrOC() As String
            Get
                Return Me.nrOCField
            End Get
            Set(ByVal value As String)
                Me.nrOCField = value
            End Set
        End Property

        Public Property ufOC() As String
            Get
                Return Me.ufOCField
            End Get
            Set(ByVal value As String)
                Me.ufOCField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Bound to the evtCAT namespace. cpfTrab and matricula are omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Public Class T_ideVinculo_sst

        Private cpfTrabField As String

        Private matriculaField As String

        ''' <summary>
        ''' Nothing leaves codCateg out as well, because the serializer skips null reference
        ''' members; the integer DataType does not change that.
        ''' </summary>
        Private codCategField As String

        Public Property cpfTrab() As String
            Get
                Return Me.cpfTrabField
            End Get
            Set(ByVal value As String)
                Me.cpfTrabField = value
            End Set
        End Property

        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set(ByVal value As String)
                Me.matriculaField = value
            End Set
        End Property

        ''' <summary>
        ''' xs:integer has no size limit, so the value is held as a String. This class does not
        ''' check that it contains only digits.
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
    End Class

    ''' <summary>
    ''' Same shape as T_ideEmpregador_cnpj but a separate type bound to the evtCAT namespace.
    ''' Neither type can be assigned where the other is expected.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtCAT/v_S_01_00_00")> _
    Public Class T_ideEmpregador

        ''' <summary>
        ''' tpInsc is a Short with no Specified flag, so it is always written and appears as 0 if
        ''' never assigned. nrInsc, a String, is omitted when Nothing.
        ''' </summary>
        Private tpInscField As Short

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

End Namespace
