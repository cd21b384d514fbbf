' Plain data classes that XmlSerializer turns into XML and back, in the evtTSVInicio schema
' namespace, with each property mapped to a child element of the same name and written in
' declaration order. The worker branch (EvtTSVInicioTrabalhador) and the start-information branch
' (EvtTSVInicioInfoTSVInicio, then EvtTSVInicioInfoTSVInicioInfoComplementares, then
' T_infoEstagiario) create their child objects in their constructors. Because of that, a fresh
' graph writes every such group as an element even when it is empty. Callers fill the graph, set
' each xxxSpecified flag for optional numbers and dates that must appear, and set unwanted groups
' to Nothing before serializing.
Option Strict Off
Option Explicit On

Namespace ns_evtTSVInicio
''' <summary>
''' Holds the content of one internship-information element. Serializable and DebuggerStepThrough
''' affect only runtime serialization and debugger stepping. The XmlType namespace binds the type to
''' the schema, and every class in this namespace block uses the same namespace string, so changing
''' it on one class would split a single document across two XML namespaces.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class T_infoEstagiario
    
    ''' <summary>
    ''' String members that are left as Nothing are skipped by XmlSerializer, so no element is
    ''' written for them. An empty string still produces an empty element, so Nothing and "" give
    ''' different XML.
    ''' </summary>
    Private natEstagioField As String
    
    ''' <summary>
    ''' A Short with no matching Specified flag is always written. If the caller never assigns it,
    ''' it goes out as 0 rather than being left out.
    ''' </summary>
    Private nivEstagioField As Short
    
    Private areaAtuacaoField As String
    
    Private nrApolField As String
    
    ''' <summary>
    ''' A Date with no Specified flag is always written. If never assigned, it keeps
    ''' DateTime.MinValue and is written as 0001-01-01.
    ''' </summary>
    Private dtPrevTermField As Date
    
    ''' <summary>
    ''' The three group fields hold references to other objects, and XmlSerializer writes a wrapping
    ''' element for each one that is not Nothing.
    ''' </summary>
    Private instEnsinoField As T_infoEstagiarioInstEnsino
    
    Private ageIntegracaoField As T_infoEstagiarioAgeIntegracao
    
    Private supervisorEstagioField As T_infoEstagiarioSupervisorEstagio
    
    ''' <summary>
    ''' XmlSerializer calls this constructor when reading XML. If the XML has no instEnsino,
    ''' ageIntegracao or supervisorEstagio element, the matching property still holds the empty
    ''' object made here, not Nothing. When writing, all three elements are emitted, even if empty,
    ''' unless the caller sets the property to Nothing first.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.instEnsinoField = New T_infoEstagiarioInstEnsino
        Me.ageIntegracaoField = New T_infoEstagiarioAgeIntegracao
        Me.supervisorEstagioField = New T_infoEstagiarioSupervisorEstagio
    End Sub
    
    Public Property natEstagio() As String
        Get
            Return Me.natEstagioField
        End Get
        Set
            Me.natEstagioField = value
        End Set
    End Property
    
    Public Property nivEstagio() As Short
        Get
            Return Me.nivEstagioField
        End Get
        Set
            Me.nivEstagioField = value
        End Set
    End Property
    
    Public Property areaAtuacao() As String
        Get
            Return Me.areaAtuacaoField
        End Get
        Set
            Me.areaAtuacaoField = value
        End Set
    End Property
    
    Public Property nrApol() As String
        Get
            Return Me.nrApolField
        End Get
        Set
            Me.nrApolField = value
        End Set
    End Property
    
    ''' <summary>
    ''' DataType "date" writes only the yyyy-MM-dd day part. Any time of day on the value is
    ''' dropped, and a value read back from XML is midnight of that day.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtPrevTerm() As Date
        Get
            Return Me.dtPrevTermField
        End Get
        Set
            Me.dtPrevTermField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores the reference it is given without copying it. If one instance is assigned
    ''' to two parents, an edit through either parent shows up in both serialized elements.
    ''' </summary>
    Public Property instEnsino() As T_infoEstagiarioInstEnsino
        Get
            Return Me.instEnsinoField
        End Get
        Set
            Me.instEnsinoField = value
        End Set
    End Property
    
    Public Property ageIntegracao() As T_infoEstagiarioAgeIntegracao
        Get
            Return Me.ageIntegracaoField
        End Get
        Set
            Me.ageIntegracaoField = value
        End Set
    End Property
    
    Public Property supervisorEstagio() As T_infoEstagiarioSupervisorEstagio
        Get
            Return Me.supervisorEstagioField
        End Get
        Set
            Me.supervisorEstagioField = value
        End Set
    End Property
End Class

''' <summary>
''' AnonymousType means the schema gives this type no name of its own. It appears only as the
''' content of the instEnsino element under T_infoEstagiario.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class T_infoEstagiarioInstEnsino
    
    Private cnpjInstEnsinoField As String
    
    Private nmRazaoField As String
    
    Private dscLogradField As String
    
    Private nrLogradField As String
    
    Private bairroField As String
    
    Private cepField As String
    
    ''' <summary>
    ''' codMunicField holds digits as text because its property is marked as schema integer, which
    ''' XmlSerializer maps onto String.
    ''' </summary>
    Private codMunicField As String
    
    Private ufField As String
    
    ''' <summary>
    ''' Backing field for ufSpecified. It starts False, so uf stays out of the output until the
    ''' caller turns it on.
    ''' </summary>
    Private ufFieldSpecified As Boolean
    
    Public Property cnpjInstEnsino() As String
        Get
            Return Me.cnpjInstEnsinoField
        End Get
        Set
            Me.cnpjInstEnsinoField = value
        End Set
    End Property
    
    Public Property nmRazao() As String
        Get
            Return Me.nmRazaoField
        End Get
        Set
            Me.nmRazaoField = value
        End Set
    End Property
    
    Public Property dscLograd() As String
        Get
            Return Me.dscLogradField
        End Get
        Set
            Me.dscLogradField = value
        End Set
    End Property
    
    Public Property nrLograd() As String
        Get
            Return Me.nrLogradField
        End Get
        Set
            Me.nrLogradField = value
        End Set
    End Property
    
    Public Property bairro() As String
        Get
            Return Me.bairroField
        End Get
        Set
            Me.bairroField = value
        End Set
    End Property
    
    Public Property cep() As String
        Get
            Return Me.cepField
        End Get
        Set
            Me.cepField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer accepts DataType "integer" only on a String member. The number is kept as the
    ''' text the caller assigns, so it is not limited to the range of Short or Integer.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codMunic() As String
        Get
            Return Me.codMunicField
        End Get
        Set
            Me.codMunicField = value
        End Set
    End Property
    
    Public Property uf() As String
        Get
            Return Me.ufField
        End Get
        Set
            Me.ufField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer pairs this flag with uf by its name. When the flag is False, uf is left out
    ''' even if it holds text: uf set to some value with ufSpecified False writes no uf element.
    ''' When reading, the flag is set True only if a uf element was present. XmlIgnore keeps the
    ''' flag itself out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property ufSpecified() As Boolean
        Get
            Return Me.ufFieldSpecified
        End Get
        Set
            Me.ufFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' Anonymous wrapper around a single value. A parent that holds a non-Nothing instance still writes
''' the ageIntegracao element, with cnpjAgntInteg inside only when that string is not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class T_infoEstagiarioAgeIntegracao
    
    Private cnpjAgntIntegField As String
    
    Public Property cnpjAgntInteg() As String
        Get
            Return Me.cnpjAgntIntegField
        End Get
        Set
            Me.cnpjAgntIntegField = value
        End Set
    End Property
End Class

''' <summary>
''' Anonymous wrapper around a single value. It behaves like the ageIntegracao wrapper: the element
''' appears whenever its parent holds an instance, and the inner element appears only when
''' cpfSupervisor is not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class T_infoEstagiarioSupervisorEstagio
    
    Private cpfSupervisorField As String
    
    Public Property cpfSupervisor() As String
        Get
            Return Me.cpfSupervisorField
        End Get
        Set
            Me.cpfSupervisorField = value
        End Set
    End Property
End Class

''' <summary>
''' A named schema type, unlike the anonymous ones. It is reached here through the remuneracao
''' property of the complementary-information group.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class T_remuneracao
    
    ''' <summary>
    ''' A Double is written with invariant culture and a dot as the decimal separator, so 1234.5
    ''' becomes 1234.5 on any thread culture. With no Specified flag it is always written, as 0 when
    ''' unset.
    ''' </summary>
    Private vrSalFxField As Double
    
    ''' <summary>
    ''' Always written, even when unset. The default is 0.
    ''' </summary>
    Private undSalFixoField As Short
    
    ''' <summary>
    ''' Left out when Nothing, so only the two numeric elements appear for a new instance.
    ''' </summary>
    Private dscSalVarField As String
    
    Public Property vrSalFx() As Double
        Get
            Return Me.vrSalFxField
        End Get
        Set
            Me.vrSalFxField = value
        End Set
    End Property
    
    Public Property undSalFixo() As Short
        Get
            Return Me.undSalFixoField
        End Get
        Set
            Me.undSalFixoField = value
        End Set
    End Property
    
    Public Property dscSalVar() As String
        Get
            Return Me.dscSalVarField
        End Get
        Set
            Me.dscSalVarField = value
        End Set
    End Property
End Class

''' <summary>
''' Both members are strings. A contato holding two Nothing values still writes an empty contato
''' element, because its parent writes the element whenever the reference is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class T_contato
    
    Private fonePrincField As String
    
    Private emailPrincField As String
    
    Public Property fonePrinc() As String
        Get
            Return Me.fonePrincField
        End Get
        Set
            Me.fonePrincField = value
        End Set
    End Property
    
    Public Property emailPrinc() As String
        Get
            Return Me.emailPrincField
        End Get
        Set
            Me.emailPrincField = value
        End Set
    End Property
End Class

''' <summary>
''' In this file, this type is used only through EvtTSVInicioTrabalhadorEndereco.Item. An instance
''' placed there is written under the element name exterior.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class T_endereco_exterior
    
    Private paisResidField As String
    
    Private dscLogradField As String
    
    Private nrLogradField As String
    
    Private complementoField As String
    
    Private bairroField As String
    
    Private nmCidField As String
    
    Private codPostalField As String
    
    ''' <summary>
    ''' All seven members are strings, so each one is written only when it is not Nothing, and none
    ''' has a Specified flag.
    ''' </summary>
    Public Property paisResid() As String
        Get
            Return Me.paisResidField
        End Get
        Set
            Me.paisResidField = value
        End Set
    End Property
    
    Public Property dscLograd() As String
        Get
            Return Me.dscLogradField
        End Get
        Set
            Me.dscLogradField = value
        End Set
    End Property
    
    Public Property nrLograd() As String
        Get
            Return Me.nrLogradField
        End Get
        Set
            Me.nrLogradField = value
        End Set
    End Property
    
    Public Property complemento() As String
        Get
            Return Me.complementoField
        End Get
        Set
            Me.complementoField = value
        End Set
    End Property
    
    Public Property bairro() As String
        Get
            Return Me.bairroField
        End Get
        Set
            Me.bairroField = value
        End Set
    End Property
    
    Public Property nmCid() As String
        Get
            Return Me.nmCidField
        End Get
        Set
            Me.nmCidField = value
        End Set
    End Property
    
    Public Property codPostal() As String
        Get
            Return Me.codPostalField
        End Get
        Set
            Me.codPostalField = value
        End Set
    End Property
End Class

''' <summary>
''' An instance placed in EvtTSVInicioTrabalhadorEndereco.Item is written under the element name
''' brasil.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class T_endereco_brasil
    
    Private tpLogradField As String
    
    Private dscLogradField As String
    
    Private nrLogradField As String
    
    Private complementoField As String
    
    Private bairroField As String
    
    Private cepField As String
    
    Private codMunicField As String
    
    ''' <summary>
    ''' Unlike uf in T_infoEstagiarioInstEnsino, this uf has no Specified flag. It is written
    ''' whenever it is not Nothing.
    ''' </summary>
    Private ufField As String
    
    Public Property tpLograd() As String
        Get
            Return Me.tpLogradField
        End Get
        Set
            Me.tpLogradField = value
        End Set
    End Property
    
    Public Property dscLograd() As String
        Get
            Return Me.dscLogradField
        End Get
        Set
            Me.dscLogradField = value
        End Set
    End Property
    
    Public Property nrLograd() As String
        Get
            Return Me.nrLogradField
        End Get
        Set
            Me.nrLogradField = value
        End Set
    End Property
    
    Public Property complemento() As String
        Get
            Return Me.complementoField
        End Get
        Set
            Me.complementoField = value
        End Set
    End Property
    
    Public Property bairro() As String
        Get
            Return Me.bairroField
        End Get
        Set
            Me.bairroField = value
        End Set
    End Property
    
    Public Property cep() As String
        Get
            Return Me.cepField
        End Get
        Set
            Me.cepField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Schema integer carried as text, the same as codMunic in T_infoEstagiarioInstEnsino.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codMunic() As String
        Get
            Return Me.codMunicField
        End Get
        Set
            Me.codMunicField = value
        End Set
    End Property
    
    Public Property uf() As String
        Get
            Return Me.ufField
        End Get
        Set
            Me.ufField = value
        End Set
    End Property
End Class

''' <summary>
''' Named type reached through the nascimento property of EvtTSVInicioTrabalhador, which creates an
''' instance in its constructor.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class T_nascimento
    
    Private dtNasctoField As Date
    
    Private paisNasctoField As String
    
    Private paisNacField As String
    
    ''' <summary>
    ''' Always written, because there is no Specified flag. A new worker graph therefore carries
    ''' 0001-01-01 here until the caller assigns a real date.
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
    
    Public Property paisNascto() As String
        Get
            Return Me.paisNasctoField
        End Get
        Set
            Me.paisNasctoField = value
        End Set
    End Property
    
    Public Property paisNac() As String
        Get
            Return Me.paisNacField
        End Get
        Set
            Me.paisNacField = value
        End Set
    End Property
End Class

''' <summary>
''' tpInsc is a Short with no Specified flag, so it is always written (0 when unset). nrInsc is
''' written only when it is not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class T_ideEmpregador
    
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
''' Root of the worker branch. Its constructor pre-creates each single child group, while the
''' dependent list starts as Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class EvtTSVInicioTrabalhador
    
    Private cpfTrabField As String
    
    Private nmTrabField As String
    
    Private sexoField As String
    
    ''' <summary>
    ''' Always written. An unset value goes out as 0.
    ''' </summary>
    Private racaCorField As Short
    
    Private estCivField As Short
    
    ''' <summary>
    ''' Backing field for estCivSpecified. While it is False, estCiv is left out whatever number it
    ''' holds.
    ''' </summary>
    Private estCivFieldSpecified As Boolean
    
    Private grauInstrField As String
    
    Private nmSocField As String
    
    Private nascimentoField As T_nascimento
    
    Private enderecoField As EvtTSVInicioTrabalhadorEndereco
    
    Private trabImigField As EvtTSVInicioTrabalhadorTrabImig
    
    Private infoDeficienciaField As EvtTSVInicioTrabalhadorInfoDeficiencia
    
    ''' <summary>
    ''' Not created in the constructor, so it is Nothing until assigned or until XML with at least
    ''' one dependente element is read.
    ''' </summary>
    Private dependenteField() As EvtTSVInicioTrabalhadorDependente
    
    Private contatoField As T_contato
    
    ''' <summary>
    ''' The five children are created here so callers can assign into nested members, for example
    ''' endereco.Item, without null checks. It also means all five are written as elements unless
    ''' replaced with Nothing. dependente is not created here.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.nascimentoField = New T_nascimento
        Me.enderecoField = New EvtTSVInicioTrabalhadorEndereco
        Me.trabImigField = New EvtTSVInicioTrabalhadorTrabImig
        Me.infoDeficienciaField = New EvtTSVInicioTrabalhadorInfoDeficiencia
        Me.contatoField = New T_contato
    End Sub
    
    Public Property cpfTrab() As String
        Get
            Return Me.cpfTrabField
        End Get
        Set
            Me.cpfTrabField = value
        End Set
    End Property
    
    Public Property nmTrab() As String
        Get
            Return Me.nmTrabField
        End Get
        Set
            Me.nmTrabField = value
        End Set
    End Property
    
    Public Property sexo() As String
        Get
            Return Me.sexoField
        End Get
        Set
            Me.sexoField = value
        End Set
    End Property
    
    Public Property racaCor() As Short
        Get
            Return Me.racaCorField
        End Get
        Set
            Me.racaCorField = value
        End Set
    End Property
    
    Public Property estCiv() As Short
        Get
            Return Me.estCivField
        End Get
        Set
            Me.estCivField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Must be set True for estCiv to reach the XML. When reading, it becomes True only when an
    ''' estCiv element is present.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property estCivSpecified() As Boolean
        Get
            Return Me.estCivFieldSpecified
        End Get
        Set
            Me.estCivFieldSpecified = value
        End Set
    End Property
    
    Public Property grauInstr() As String
        Get
            Return Me.grauInstrField
        End Get
        Set
            Me.grauInstrField = value
        End Set
    End Property
    
    Public Property nmSoc() As String
        Get
            Return Me.nmSocField
        End Get
        Set
            Me.nmSocField = value
        End Set
    End Property
    
    Public Property nascimento() As T_nascimento
        Get
            Return Me.nascimentoField
        End Get
        Set
            Me.nascimentoField = value
        End Set
    End Property
    
    Public Property endereco() As EvtTSVInicioTrabalhadorEndereco
        Get
            Return Me.enderecoField
        End Get
        Set
            Me.enderecoField = value
        End Set
    End Property
    
    Public Property trabImig() As EvtTSVInicioTrabalhadorTrabImig
        Get
            Return Me.trabImigField
        End Get
        Set
            Me.trabImigField = value
        End Set
    End Property
    
    Public Property infoDeficiencia() As EvtTSVInicioTrabalhadorInfoDeficiencia
        Get
            Return Me.infoDeficienciaField
        End Get
        Set
            Me.infoDeficienciaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Because XmlElement is on an array, each item becomes its own sibling dependente element,
    ''' with no wrapping list element. Two items give two dependente elements in array order. An
    ''' empty array or Nothing gives none, and reading with no dependente elements leaves the
    ''' property Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("dependente")>  _
    Public Property dependente() As EvtTSVInicioTrabalhadorDependente()
        Get
            Return Me.dependenteField
        End Get
        Set
            Me.dependenteField = value
        End Set
    End Property
    
    Public Property contato() As T_contato
        Get
            Return Me.contatoField
        End Get
        Set
            Me.contatoField = value
        End Set
    End Property
End Class

''' <summary>
''' The endereco element holds exactly one child, chosen through Item.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class EvtTSVInicioTrabalhadorEndereco
    
    ''' <summary>
    ''' Typed as Object so that it can hold either address class. The two attributes on Item decide
    ''' the element name.
    ''' </summary>
    Private itemField As Object
    
    ''' <summary>
    ''' The runtime type of Item chooses the element name: T_endereco_brasil is written as brasil
    ''' and T_endereco_exterior as exterior. Any other type makes Serialize throw
    ''' InvalidOperationException. Nothing writes an empty endereco, which is what a newly
    ''' constructed worker has. Reading maps the element name back to the matching class.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("brasil", GetType(T_endereco_brasil)),  _
     System.Xml.Serialization.XmlElementAttribute("exterior", GetType(T_endereco_exterior))>  _
    Public Property Item() As Object
        Get
            Return Me.itemField
        End Get
        Set
            Me.itemField = value
        End Set
    End Property
End Class

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class EvtTSVInicioTrabalhadorTrabImig
    
    Private tmpResidField As Short
    
    ''' <summary>
    ''' Backing field for tmpResidSpecified, which starts False, so tmpResid is left out by default.
    ''' </summary>
    Private tmpResidFieldSpecified As Boolean
    
    ''' <summary>
    ''' No Specified flag, so it is always written, as 0 when unset.
    ''' </summary>
    Private condIngField As Short
    
    Public Property tmpResid() As Short
        Get
            Return Me.tmpResidField
        End Get
        Set
            Me.tmpResidField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls whether tmpResid appears. Setting tmpResid without also setting this True leaves
    ''' the element out of the XML.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tmpResidSpecified() As Boolean
        Get
            Return Me.tmpResidFieldSpecified
        End Get
        Set
            Me.tmpResidFieldSpecified = value
        End Set
    End Property
    
    Public Property condIng() As Short
        Get
            Return Me.condIngField
        End Get
        Set
            Me.condIngField = value
        End Set
    End Property
End Class

''' <summary>
''' Seven string members, each written only when not Nothing. The pre-created instance in
''' EvtTSVInicioTrabalhador therefore writes an empty infoDeficiencia element until the caller fills
''' a member or sets the group to Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class EvtTSVInicioTrabalhadorInfoDeficiencia
    
    Private defFisicaField As String
    
    Private defVisualField As String
    
    Private defAuditivaField As String
    
    Private defMentalField As String
    
    Private defIntelectualField As String
    
    Private reabReadapField As String
    
    Private observacaoField As String
    
    Public Property defFisica() As String
        Get
            Return Me.defFisicaField
        End Get
        Set
            Me.defFisicaField = value
        End Set
    End Property
    
    Public Property defVisual() As String
        Get
            Return Me.defVisualField
        End Get
        Set
            Me.defVisualField = value
        End Set
    End Property
    
    Public Property defAuditiva() As String
        Get
            Return Me.defAuditivaField
        End Get
        Set
            Me.defAuditivaField = value
        End Set
    End Property
    
    Public Property defMental() As String
        Get
            Return Me.defMentalField
        End Get
        Set
            Me.defMentalField = value
        End Set
    End Property
    
    Public Property defIntelectual() As String
        Get
            Return Me.defIntelectualField
        End Get
        Set
            Me.defIntelectualField = value
        End Set
    End Property
    
    Public Property reabReadap() As String
        Get
            Return Me.reabReadapField
        End Get
        Set
            Me.reabReadapField = value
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
''' One item of the dependente array. Several of these serialize as repeated elements in the order
''' they sit in the array.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class EvtTSVInicioTrabalhadorDependente
    
    Private tpDepField As String
    
    Private nmDepField As String
    
    Private dtNasctoField As Date
    
    Private cpfDepField As String
    
    Private depIRRFField As String
    
    Private depSFField As String
    
    Private incTrabField As String
    
    Public Property tpDep() As String
        Get
            Return Me.tpDepField
        End Get
        Set
            Me.tpDepField = value
        End Set
    End Property
    
    Public Property nmDep() As String
        Get
            Return Me.nmDepField
        End Get
        Set
            Me.nmDepField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Always written, as a date only, with no Specified flag. An unset item carries 0001-01-01.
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
    
    Public Property cpfDep() As String
        Get
            Return Me.cpfDepField
        End Get
        Set
            Me.cpfDepField = value
        End Set
    End Property
    
    Public Property depIRRF() As String
        Get
            Return Me.depIRRFField
        End Get
        Set
            Me.depIRRFField = value
        End Set
    End Property
    
    Public Property depSF() As String
        Get
            Return Me.depSFField
        End Get
        Set
            Me.depSFField = value
        End Set
    End Property
    
    Public Property incTrab() As String
        Get
            Return Me.incTrabField
        End Get
        Set
            Me.incTrabField = value
        End Set
    End Property
End Class

''' <summary>
''' Root of the start-information branch. Like the worker root, it pre-creates its four child
''' groups.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class EvtTSVInicioInfoTSVInicio
    
    Private cadIniField As String
    
    Private matriculaField As String
    
    ''' <summary>
    ''' Holds schema integer digits as text, like the other integer-typed String members.
    ''' </summary>
    Private codCategField As String
    
    Private dtInicioField As Date
    
    Private nrProcTrabField As String
    
    Private natAtividadeField As Short
    
    ''' <summary>
    ''' Backing field for natAtividadeSpecified. While it is False, natAtividade is left out.
    ''' </summary>
    Private natAtividadeFieldSpecified As Boolean
    
    Private infoComplementaresField As EvtTSVInicioInfoTSVInicioInfoComplementares
    
    Private mudancaCPFField As EvtTSVInicioInfoTSVInicioMudancaCPF
    
    Private afastamentoField As EvtTSVInicioInfoTSVInicioAfastamento
    
    Private terminoField As EvtTSVInicioInfoTSVInicioTermino
    
    ''' <summary>
    ''' Creates all four groups, so by default the serialized form contains infoComplementares,
    ''' mudancaCPF, afastamento and termino elements. A group that should not appear must be set to
    ''' Nothing before Serialize is called.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.infoComplementaresField = New EvtTSVInicioInfoTSVInicioInfoComplementares
        Me.mudancaCPFField = New EvtTSVInicioInfoTSVInicioMudancaCPF
        Me.afastamentoField = New EvtTSVInicioInfoTSVInicioAfastamento
        Me.terminoField = New EvtTSVInicioInfoTSVInicioTermino
    End Sub
    
    Public Property cadIni() As String
        Get
            Return Me.cadIniField
        End Get
        Set
            Me.cadIniField = value
        End Set
    End Property
    
    Public Property matricula() As String
        Get
            Return Me.matriculaField
        End Get
        Set
            Me.matriculaField = value
        End Set
    End Property
    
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
    ''' Always written, as yyyy-MM-dd with the time dropped. There is no Specified flag, so an unset
    ''' value is written as 0001-01-01.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtInicio() As Date
        Get
            Return Me.dtInicioField
        End Get
        Set
            Me.dtInicioField = value
        End Set
    End Property
    
    Public Property nrProcTrab() As String
        Get
            Return Me.nrProcTrabField
        End Get
        Set
            Me.nrProcTrabField = value
        End Set
    End Property
    
    Public Property natAtividade() As Short
        Get
            Return Me.natAtividadeField
        End Get
        Set
            Me.natAtividadeField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Pairs by name with natAtividade. It must be True for the number to be written, and it is set
    ''' True on reading only when the element exists.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property natAtividadeSpecified() As Boolean
        Get
            Return Me.natAtividadeFieldSpecified
        End Get
        Set
            Me.natAtividadeFieldSpecified = value
        End Set
    End Property
    
    Public Property infoComplementares() As EvtTSVInicioInfoTSVInicioInfoComplementares
        Get
            Return Me.infoComplementaresField
        End Get
        Set
            Me.infoComplementaresField = value
        End Set
    End Property
    
    Public Property mudancaCPF() As EvtTSVInicioInfoTSVInicioMudancaCPF
        Get
            Return Me.mudancaCPFField
        End Get
        Set
            Me.mudancaCPFField = value
        End Set
    End Property
    
    Public Property afastamento() As EvtTSVInicioInfoTSVInicioAfastamento
        Get
            Return Me.afastamentoField
        End Get
        Set
            Me.afastamentoField = value
        End Set
    End Property
    
    Public Property termino() As EvtTSVInicioInfoTSVInicioTermino
        Get
            Return Me.terminoField
        End Get
        Set
            Me.terminoField = value
        End Set
    End Property
End Class

''' <summary>
''' Holds the seven complementary groups under infoComplementares.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class EvtTSVInicioInfoTSVInicioInfoComplementares
    
    Private cargoFuncaoField As EvtTSVInicioInfoTSVInicioInfoComplementaresCargoFuncao
    
    Private remuneracaoField As T_remuneracao
    
    ''' <summary>
    ''' The XML element name comes from the property FGTS, not from this field name. Renaming the
    ''' property would change the element name in the output.
    ''' </summary>
    Private fGTSField As EvtTSVInicioInfoTSVInicioInfoComplementaresFGTS
    
    Private infoDirigenteSindicalField As EvtTSVInicioInfoTSVInicioInfoComplementaresInfoDirigenteSindical
    
    Private infoTrabCedidoField As EvtTSVInicioInfoTSVInicioInfoComplementaresInfoTrabCedido
    
    Private infoMandEletField As EvtTSVInicioInfoTSVInicioInfoComplementaresInfoMandElet
    
    Private infoEstagiarioField As T_infoEstagiario
    
    ''' <summary>
    ''' Because T_infoEstagiario creates its own three children, one New of this class builds a full
    ''' nested tree. Serializing that tree unchanged writes cargoFuncao empty, remuneracao with
    ''' vrSalFx 0 and undSalFixo 0, and FGTS with dtOpcFGTS 0001-01-01. It also writes the empty
    ''' union-leader, ceded-worker and mandate groups, and infoEstagiario with nivEstagio 0 and
    ''' dtPrevTerm 0001-01-01 plus three empty sub-elements.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.cargoFuncaoField = New EvtTSVInicioInfoTSVInicioInfoComplementaresCargoFuncao
        Me.remuneracaoField = New T_remuneracao
        Me.fGTSField = New EvtTSVInicioInfoTSVInicioInfoComplementaresFGTS
        Me.infoDirigenteSindicalField = New EvtTSVInicioInfoTSVInicioInfoComplementaresInfoDirigenteSindical
        Me.infoTrabCedidoField = New EvtTSVInicioInfoTSVInicioInfoComplementaresInfoTrabCedido
        Me.infoMandEletField = New EvtTSVInicioInfoTSVInicioInfoComplementaresInfoMandElet
        Me.infoEstagiarioField = New T_infoEstagiario
    End Sub
    
    Public Property cargoFuncao() As EvtTSVInicioInfoTSVInicioInfoComplementaresCargoFuncao
        Get
            Return Me.cargoFuncaoField
        End Get
        Set
            Me.cargoFuncaoField = value
        End Set
    End Property
    
    Public Property remuneracao() As T_remuneracao
        Get
            Return Me.remuneracaoField
        End Get
        Set
            Me.remuneracaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The property name is upper case, so the element is written as FGTS.
    ''' </summary>
    Public Property FGTS() As EvtTSVInicioInfoTSVInicioInfoComplementaresFGTS
        Get
            Return Me.fGTSField
        End Get
        Set
            Me.fGTSField = value
        End Set
    End Property
    
    Public Property infoDirigenteSindical() As EvtTSVInicioInfoTSVInicioInfoComplementaresInfoDirigenteSindical
        Get
            Return Me.infoDirigenteSindicalField
        End Get
        Set
            Me.infoDirigenteSindicalField = value
        End Set
    End Property
    
    Public Property infoTrabCedido() As EvtTSVInicioInfoTSVInicioInfoComplementaresInfoTrabCedido
        Get
            Return Me.infoTrabCedidoField
        End Get
        Set
            Me.infoTrabCedidoField = value
        End Set
    End Property
    
    Public Property infoMandElet() As EvtTSVInicioInfoTSVInicioInfoComplementaresInfoMandElet
        Get
            Return Me.infoMandEletField
        End Get
        Set
            Me.infoMandEletField = value
        End Set
    End Property
    
    Public Property infoEstagiario() As T_infoEstagiario
        Get
            Return Me.infoEstagiarioField
        End Get
        Set
            Me.infoEstagiarioField = value
        End Set
    End Property
End Class

''' <summary>
''' Four strings, each written only when not Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class EvtTSVInicioInfoTSVInicioInfoComplementaresCargoFuncao
    
    Private nmCargoField As String
    
    Private cBOCargoField As String
    
    Private nmFuncaoField As String
    
    Private cBOFuncaoField As String
    
    Public Property nmCargo() As String
        Get
            Return Me.nmCargoField
        End Get
        Set
            Me.nmCargoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The element name follows this property, CBOCargo, not the lower-case backing field.
    ''' </summary>
    Public Property CBOCargo() As String
        Get
            Return Me.cBOCargoField
        End Get
        Set
            Me.cBOCargoField = value
        End Set
    End Property
    
    Public Property nmFuncao() As String
        Get
            Return Me.nmFuncaoField
        End Get
        Set
            Me.nmFuncaoField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Written as CBOFuncao, taking its name from the property, like CBOCargo.
    ''' </summary>
    Public Property CBOFuncao() As String
        Get
            Return Me.cBOFuncaoField
        End Get
        Set
            Me.cBOFuncaoField = value
        End Set
    End Property
End Class

''' <summary>
''' A single-date wrapper. Its one element is always present because the date has no Specified flag.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class EvtTSVInicioInfoTSVInicioInfoComplementaresFGTS
    
    Private dtOpcFGTSField As Date
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtOpcFGTS() As Date
        Get
            Return Me.dtOpcFGTSField
        End Get
        Set
            Me.dtOpcFGTSField = value
        End Set
    End Property
End Class

''' <summary>
''' Three members here are optional through Specified flags, while tpRegPrev is not, so only
''' tpRegPrev of the numeric and date members is written on a new instance.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")>  _
Public Class EvtTSVInicioInfoTSVInicioInfoComplementaresInfoDirigenteSindical
    
    Private categOrigField As String
    
    Private tpInscField As Short
    
    Private tpInscFieldSpecified As Boolean
    
    Private nrInscField As String
    
    Private dtAdmOrigField As Date
    
    Private dtAdmOrigFieldSpecified As Boolean
    
    Private matricOrigField As String
    
    Private tpRegTrabField As Short
    
    Private tpRegTrabFieldSpecified As Boolean
    
    Private tpRegPrevField As Short
    
    ''' <summary>
    ''' Schema integer carried as text.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property categOrig() As String
        Get
            Return Me.categOrigField
        End Get
        Set
            Me.categOrigField = value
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
    
    ''' <summary>
    ''' Must be True for tpInsc to be written. It is False on a new instance.
    ''' </summary>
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
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtAdmOrig() As Date
        Get
            Return Me.dtAdmOrigField
        End Get
        Set
            Me.dtAdmOrigField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls dtAdmOrig. While False, the date is left out even if it was assigned.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dtAdmOrigSpecified() As Boolean
        Get
            Return Me.dtAdmOrigFieldSpecified
        End Get
        Set
            Me.dtAdmOrigFieldSpecified = value
        End Set
    End Property
    
    Public Property matricOrig() As String
        Get
            Return Me.matricOrigField
        End Get
        Set
            Me.matricOrigField = value
        End Set
    End Property
    
    Public Property tpRegTrab() As Short
        Get
            Return Me.tpRegTrabField
        End Get
        Set
            Me.tpRegTrabField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Controls tpRegTrab in the same way that tpInscSpecified controls tpInsc.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tpRegTrabSpecified() As Boolean
        Get
            Return Me.tpRegTrabFieldSpecified
        End Get
        Set
            Me.tpRegTrabFieldSpecified = value
        End Set
    End Property
    
    ''' <summary>
    ''' No Specified flag, so it is always written, as 0 when unset. This differs from the three
    ''' optional members above it.
    ''' </summary>
    Public Property tpRegPrev() As Short
        Get
            Return Me.tpRegPrevField
        End Get
        Set
            Me.tpRegPrevField = value
        End Set
    End Property
End Class

End Namespace
