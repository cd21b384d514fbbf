' Maps an evtAltCadastral alteracao element to objects for XmlSerializer. The root holds
' dtAlteracao and a dadosTrabalhador block. That block holds personal fields, an endereco that is
' either a T_endereco_brasil or a T_endereco_exterior, trabImig and infoDeficiencia blocks, a
' repeated dependente list and a T_contato. The two constructors chain, so a new
' EvtAltCadastralAlteracao already contains dadosTrabalhador with endereco, trabImig,
' infoDeficiencia and contato, while dependente and the address Item start as Nothing. The T_
' classes are named schema types; the rest are anonymous types bound to their enclosing element.
' Optional value-typed elements are gated by XmlIgnore'd Specified flags.
Imports System.Xml
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic
Imports System   

Namespace ns_evtAltCadastral
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
Public Class T_contato
    
    ''' <summary>
    ''' Both values are plain strings with no format check. A Nothing value leaves its element out,
    ''' while an empty string writes an empty element.
    ''' </summary>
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

End Namespace

Namespace ns_evtAltCadastral
''' <summary>
''' A named schema type used as the exterior choice of
''' EvtAltCadastralAlteracaoDadosTrabalhadorEndereco.Item. All seven members are strings, each left
''' out of the XML when Nothing, and none is validated here.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
Public Class T_endereco_exterior
    
    Private paisResidField As String
    
    Private dscLogradField As String
    
    Private nrLogradField As String
    
    Private complementoField As String
    
    Private bairroField As String
    
    Private nmCidField As String
    
    Private codPostalField As String
    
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
''' The brasil choice of the address Item. It has dscLograd, nrLograd, complemento and bairro just
''' like T_endereco_exterior, but the two classes share no base type, so code that reads an address
''' must test which of the two classes Item holds before using these members.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
Public Class T_endereco_brasil
    
    Private tpLogradField As String
    
    Private dscLogradField As String
    
    Private nrLogradField As String
    
    Private complementoField As String
    
    Private bairroField As String
    
    Private cepField As String
    
    Private codMunicField As String
    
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
    ''' Held as a String even though the element is typed xs:integer. The property neither parses
    ''' nor range-checks the text, and it is stored exactly as given, without the limits of a
    ''' numeric type.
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
''' tpInsc is a Short with no Specified flag, so it is always written, as 0 when never set. nrInsc
''' is a string omitted when Nothing.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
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
End Namespace

Namespace ns_evtAltCadastral
''' <summary>
''' Content of the alteracao element. dtAlteracao is written first, then dadosTrabalhador, following
''' the declaration order of the properties.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
Public Class EvtAltCadastralAlteracao
    
    ''' <summary>
    ''' A Date cannot be Nothing, so an unset dtAlteracao is written as 0001-01-01. The date
    ''' DataType on the property drops any time of day.
    ''' </summary>
    Private dtAlteracaoField As Date
    
    Private dadosTrabalhadorField As EvtAltCadastralAlteracaoDadosTrabalhador
    
    ''' <summary>
    ''' Pre-creates dadosTrabalhador, whose own constructor builds four more children, so one New
    ''' gives a tree that is ready to fill. When reading XML that lacks dadosTrabalhador, the
    ''' pre-built empty object stays in place, so a Nothing check cannot reveal that the element was
    ''' missing.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.dadosTrabalhadorField = New EvtAltCadastralAlteracaoDadosTrabalhador()
    End Sub
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtAlteracao() As Date
        Get
            Return Me.dtAlteracaoField
        End Get
        Set
            Me.dtAlteracaoField = value
        End Set
    End Property
    
    Public Property dadosTrabalhador() As EvtAltCadastralAlteracaoDadosTrabalhador
        Get
            Return Me.dadosTrabalhadorField
        End Get
        Set
            Me.dadosTrabalhadorField = value
        End Set
    End Property
End Class

''' <summary>
''' Elements are written in the order the properties are declared, from nmTrab through contato.
''' Moving a property moves its element in the output, which a schema sequence check may then
''' reject.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
Public Class EvtAltCadastralAlteracaoDadosTrabalhador
    
    Private nmTrabField As String
    
    Private sexoField As String
    
    ''' <summary>
    ''' racaCor has no Specified flag and is always written, as 0 if never set. estCiv, by contrast,
    ''' depends on estCivSpecified: for example, estCiv = 1 with the flag left False produces no
    ''' estCiv element at all.
    ''' </summary>
    Private racaCorField As Short
    
    Private estCivField As Short
    
    Private estCivFieldSpecified As Boolean
    
    Private grauInstrField As String
    
    Private nmSocField As String
    
    Private paisNacField As String
    
    Private enderecoField As EvtAltCadastralAlteracaoDadosTrabalhadorEndereco
    
    Private trabImigField As EvtAltCadastralAlteracaoDadosTrabalhadorTrabImig
    
    Private infoDeficienciaField As EvtAltCadastralAlteracaoDadosTrabalhadorInfoDeficiencia
    
    ''' <summary>
    ''' The array is not created by the constructor, so it starts as Nothing and no dependente
    ''' element appears until an array is assigned.
    ''' </summary>
    Private dependenteField() As EvtAltCadastralAlteracaoDadosTrabalhadorDependente
    
    Private contatoField As T_contato
    
    ''' <summary>
    ''' Only endereco, trabImig, infoDeficiencia and contato are pre-created. Each of them is
    ''' therefore serialized, possibly as an empty element, unless the caller sets it to Nothing.
    ''' endereco is created without an Item, so it needs a brasil or exterior value before it
    ''' carries any address.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.enderecoField = New EvtAltCadastralAlteracaoDadosTrabalhadorEndereco()
        Me.trabImigField = New EvtAltCadastralAlteracaoDadosTrabalhadorTrabImig()
        Me.infoDeficienciaField = New EvtAltCadastralAlteracaoDadosTrabalhadorInfoDeficiencia()
        Me.contatoField = New T_contato()
    End Sub
    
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
    ''' Setting estCiv alone has no visible effect on the output. This flag must also be True, and
    ''' it is set to True automatically when a document containing estCiv is read.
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
    
    Public Property paisNac() As String
        Get
            Return Me.paisNacField
        End Get
        Set
            Me.paisNacField = value
        End Set
    End Property
    
    Public Property endereco() As EvtAltCadastralAlteracaoDadosTrabalhadorEndereco
        Get
            Return Me.enderecoField
        End Get
        Set
            Me.enderecoField = value
        End Set
    End Property
    
    Public Property trabImig() As EvtAltCadastralAlteracaoDadosTrabalhadorTrabImig
        Get
            Return Me.trabImigField
        End Get
        Set
            Me.trabImigField = value
        End Set
    End Property
    
    Public Property infoDeficiencia() As EvtAltCadastralAlteracaoDadosTrabalhadorInfoDeficiencia
        Get
            Return Me.infoDeficienciaField
        End Get
        Set
            Me.infoDeficienciaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Putting XmlElement on an array flattens it: each entry becomes its own dependente element
    ''' directly inside dadosTrabalhador, with no wrapper. For example, an array of two entries
    ''' yields two sibling dependente elements, and Nothing or an empty array yields none. Reading
    ''' builds a new array sized to the number of elements found.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("dependente")>  _
    Public Property dependente() As EvtAltCadastralAlteracaoDadosTrabalhadorDependente()
        Get
            Return Me.dependenteField
        End Get
        Set
            Me.dependenteField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The setter stores the given reference. Because T_contato is a class, assigning one instance
    ''' to two workers means an edit through either one shows in both.
    ''' </summary>
    Public Property contato() As T_contato
        Get
            Return Me.contatoField
        End Get
        Set
            Me.contatoField = value
        End Set
    End Property
End Class
End Namespace


Namespace ns_evtAltCadastral
''' <summary>
''' Wraps the address choice in a single Object-typed Item. The class holds no other data.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
Public Class EvtAltCadastralAlteracaoDadosTrabalhadorEndereco
    
    Private itemField As Object
    
    ''' <summary>
    ''' The runtime type of Item decides the element name: a T_endereco_brasil is written as brasil
    ''' and a T_endereco_exterior as exterior, and reading picks the class from the element name the
    ''' same way. Assigning any other type makes serialization throw an InvalidOperationException.
    ''' Nothing writes an endereco with no address child, which is its state after construction.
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
End Namespace

Namespace ns_evtAltCadastral
''' <summary>
''' tmpResid is written only when tmpResidSpecified is True, but condIng has no flag and is always
''' written. So a pre-created trabImig that no one filled in still produces a condIng element
''' holding 0.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
Public Class EvtAltCadastralAlteracaoDadosTrabalhadorTrabImig
    
    Private tmpResidField As Short
    
    Private tmpResidFieldSpecified As Boolean
    
    Private condIngField As Short
    
    ''' <summary>
    ''' A Short defaults to 0, so the tmpResidSpecified flag, not the value, decides whether a
    ''' tmpResid element exists.
    ''' </summary>
    Public Property tmpResid() As Short
        Get
            Return Me.tmpResidField
        End Get
        Set
            Me.tmpResidField = value
        End Set
    End Property
    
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
End Namespace

Namespace ns_evtAltCadastral
''' <summary>
''' Each def string, reabReadap and observacao is written only when not Nothing. infoCota also needs
''' infoCotaSpecified set to True. Because the parent constructor always creates this object, an
''' untouched instance still serializes as an empty infoDeficiencia element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
Public Class EvtAltCadastralAlteracaoDadosTrabalhadorInfoDeficiencia
    
    Private defFisicaField As String
    
    Private defVisualField As String
    
    Private defAuditivaField As String
    
    Private defMentalField As String
    
    Private defIntelectualField As String
    
    Private reabReadapField As String
    
    Private infoCotaField As String
    
    Private infoCotaFieldSpecified As Boolean
    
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
    
    Public Property infoCota() As String
        Get
            Return Me.infoCotaField
        End Get
        Set
            Me.infoCotaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' infoCota is a string, yet it is still gated by this flag: a non-Nothing infoCota with the
    ''' flag False is not written.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property infoCotaSpecified() As Boolean
        Get
            Return Me.infoCotaFieldSpecified
        End Get
        Set
            Me.infoCotaFieldSpecified = value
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
End Namespace

Namespace ns_evtAltCadastral
''' <summary>
''' One entry of the flattened dependente list. Each instance becomes a separate dependente element.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAltCadastral/v_S_01_00_00")>  _
Public Class EvtAltCadastralAlteracaoDadosTrabalhadorDependente
    
    Private tpDepField As String
    
    Private nmDepField As String
    
    ''' <summary>
    ''' dtNascto is a non-nullable Date with no Specified flag, so an entry whose birth date was
    ''' never set is written as 0001-01-01 rather than being omitted.
    ''' </summary>
    Private dtNasctoField As Date
    
    Private cpfDepField As String
    
    Private sexoDepField As String
    
    ''' <summary>
    ''' sexoDep is written only when this flag is True. tpDep, nmDep, cpfDep, depIRRF, depSF and
    ''' incTrab have no flag and are left out only when Nothing.
    ''' </summary>
    Private sexoDepFieldSpecified As Boolean
    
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
    ''' Only the date part is serialized. Any time of day in dtNascto is dropped on output and comes
    ''' back as midnight when read.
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
    
    Public Property sexoDep() As String
        Get
            Return Me.sexoDepField
        End Get
        Set
            Me.sexoDepField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property sexoDepSpecified() As Boolean
        Get
            Return Me.sexoDepFieldSpecified
        End Get
        Set
            Me.sexoDepFieldSpecified = value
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
End Namespace
