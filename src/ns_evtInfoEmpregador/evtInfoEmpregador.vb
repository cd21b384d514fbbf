' Models part of the evtInfoEmpregador event as classes for XmlSerializer.
' EvtInfoEmpregadorInfoEmpregador holds at most one of alteracao, exclusao or inclusao in an
' Object-typed Item, and the runtime type of the assigned object picks the element name. An
' alteracao owns two T_idePeriodo values, idePeriodo and novaValidade, plus a T_infoCadastro, all
' created in its constructor. T_infoCadastro likewise pre-creates its dadosIsencao and
' infoOrgInternacional children. Optional value-type members are paired with XmlIgnore Specified
' flags that gate whether they are written, and Date members use the xsd date type.
Imports System.Xml.Serialization

Namespace ns_evtInfoEmpregador

    ''' <summary>
    ''' indDesFolha and indOptRegEletron are the Shorts without Specified flags here, so they are
    ''' always written, as 0 when unset. indCoop, indConstr and indOpcCP appear only with their
    ''' flags set.
    ''' </summary>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00")> _
    Public Class T_infoCadastro

        ''' <summary>
        ''' classTrib and cnpjEFR are plain strings, written unchanged and omitted when Nothing.
        ''' </summary>
        Private classTribField As String

        Private indCoopField As Short

        ''' <summary>
        ''' Each FieldSpecified Boolean backs the matching Specified property. All start False, so
        ''' the paired value is not written until the caller sets its flag to True, and reading the
        ''' element sets it True.
        ''' </summary>
        Private indCoopFieldSpecified As Boolean

        Private indConstrField As Short

        Private indConstrFieldSpecified As Boolean

        Private indDesFolhaField As Short

        Private indOpcCPField As Short

        Private indOpcCPFieldSpecified As Boolean

        Private indPorteField As String

        ''' <summary>
        ''' indPorte is a String yet still gated: with this False the value is dropped even when
        ''' set, and with it True a Nothing indPorte is still omitted.
        ''' </summary>
        Private indPorteFieldSpecified As Boolean

        Private indOptRegEletronField As Short

        Private cnpjEFRField As String

        Private dadosIsencaoField As T_infoCadastroDadosIsencao

        Private infoOrgInternacionalField As T_infoCadastroInfoOrgInternacional

        ''' <summary>
        ''' Because both children exist from construction, a new T_infoCadastro always writes
        ''' dadosIsencao and infoOrgInternacional elements; assign Nothing to either to omit it.
        ''' Deserialization runs this first, so an absent element leaves the default child in place.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            ' The pre-created dadosIsencao has unset dates, so unless replaced or filled it writes
            ' dtEmisCertif and dtVencCertif with Date's minimum value.
            Me.dadosIsencaoField = New T_infoCadastroDadosIsencao()
            Me.infoOrgInternacionalField = New T_infoCadastroInfoOrgInternacional()
        End Sub

        Public Property classTrib() As String
            Get
                Return Me.classTribField
            End Get
            Set(ByVal value As String)
                Me.classTribField = value
            End Set
        End Property

        Public Property indCoop() As Short
            Get
                Return Me.indCoopField
            End Get
            Set(ByVal value As Short)
                Me.indCoopField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps each Specified flag out of the XML. The serializer finds it by the
        ''' member name plus the suffix Specified, so renaming one without the other breaks the
        ''' pairing.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indCoopSpecified() As Boolean
            Get
                Return Me.indCoopFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indCoopFieldSpecified = value
            End Set
        End Property

        Public Property indConstr() As Short
            Get
                Return Me.indConstrField
            End Get
            Set(ByVal value As Short)
                Me.indConstrField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indConstrSpecified() As Boolean
            Get
                Return Me.indConstrFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indConstrFieldSpecified = value
            End Set
        End Property

        Public Property indDesFolha() As Short
            Get
                Return Me.indDesFolhaField
            End Get
            Set(ByVal value As Short)
                Me.indDesFolhaField = value
            End Set
        End Property

        Public Property indOpcCP() As Short
            Get
                Return Me.indOpcCPField
            End Get
            Set(ByVal value As Short)
                Me.indOpcCPField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indOpcCPSpecified() As Boolean
            Get
                Return Me.indOpcCPFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indOpcCPFieldSpecified = value
            End Set
        End Property

        Public Property indPorte() As String
            Get
                Return Me.indPorteField
            End Get
            Set(ByVal value As String)
                Me.indPorteField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indPorteSpecified() As Boolean
            Get
                Return Me.indPorteFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indPorteFieldSpecified = value
            End Set
        End Property

        Public Property indOptRegEletron() As Short
            Get
                Return Me.indOptRegEletronField
            End Get
            Set(ByVal value As Short)
                Me.indOptRegEletronField = value
            End Set
        End Property

        Public Property cnpjEFR() As String
            Get
                Return Me.cnpjEFRField
            End Get
            Set(ByVal value As String)
                Me.cnpjEFRField = value
            End Set
        End Property

        ''' <summary>
        ''' Replacing dadosIsencao or infoOrgInternacional swaps the whole child object. The setter
        ''' keeps the reference given, so later changes to that object show up in the output.
        ''' </summary>
        Public Property dadosIsencao() As T_infoCadastroDadosIsencao
            Get
                Return Me.dadosIsencaoField
            End Get
            Set(ByVal value As T_infoCadastroDadosIsencao)
                Me.dadosIsencaoField = value
            End Set
        End Property

        Public Property infoOrgInternacional() As T_infoCadastroInfoOrgInternacional
            Get
                Return Me.infoOrgInternacionalField
            End Get
            Set(ByVal value As T_infoCadastroInfoOrgInternacional)
                Me.infoOrgInternacionalField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00")> _
    Public Class T_infoCadastroDadosIsencao

        Private ideMinLeiField As String

        Private nrCertifField As String

        ''' <summary>
        ''' dtEmisCertif and dtVencCertif have no Specified flags and are always written; left unset
        ''' they hold Date.MinValue.
        ''' </summary>
        Private dtEmisCertifField As Date

        Private dtVencCertifField As Date

        Private nrProtRenovField As String

        ''' <summary>
        ''' dtProtRenov and dtDou are optional: each is written only while its Specified flag is
        ''' True, and reading the element sets that flag.
        ''' </summary>
        Private dtProtRenovField As Date

        Private dtProtRenovFieldSpecified As Boolean

        Private dtDouField As Date

        Private dtDouFieldSpecified As Boolean

        Private pagDouField As String

        Public Property ideMinLei() As String
            Get
                Return Me.ideMinLeiField
            End Get
            Set(ByVal value As String)
                Me.ideMinLeiField = value
            End Set
        End Property

        Public Property nrCertif() As String
            Get
                Return Me.nrCertifField
            End Get
            Set(ByVal value As String)
                Me.nrCertifField = value
            End Set
        End Property

        ''' <summary>
        ''' DataType date writes only the calendar day; any time of day on the Date value is dropped
        ''' when written and comes back as midnight when read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtEmisCertif() As Date
            Get
                Return Me.dtEmisCertifField
            End Get
            Set(ByVal value As Date)
                Me.dtEmisCertifField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtVencCertif() As Date
            Get
                Return Me.dtVencCertifField
            End Get
            Set(ByVal value As Date)
                Me.dtVencCertifField = value
            End Set
        End Property

        Public Property nrProtRenov() As String
            Get
                Return Me.nrProtRenovField
            End Get
            Set(ByVal value As String)
                Me.nrProtRenovField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtProtRenov() As Date
            Get
                Return Me.dtProtRenovField
            End Get
            Set(ByVal value As Date)
                Me.dtProtRenovField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtProtRenovSpecified() As Boolean
            Get
                Return Me.dtProtRenovFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtProtRenovFieldSpecified = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtDou() As Date
            Get
                Return Me.dtDouField
            End Get
            Set(ByVal value As Date)
                Me.dtDouField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtDouSpecified() As Boolean
            Get
                Return Me.dtDouFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dtDouFieldSpecified = value
            End Set
        End Property

        ''' <summary>
        ''' Held as a String but typed xsd:integer, so the text is not converted to a number by this
        ''' class; for the XML to match the schema it has to be a valid integer literal.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property pagDou() As String
            Get
                Return Me.pagDouField
            End Get
            Set(ByVal value As String)
                Me.pagDouField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' iniValid and fimValid are kept as text and written as given; either element is left out when
    ''' its value is Nothing. Alteracao uses this type for both idePeriodo and novaValidade.
    ''' </summary>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00")> _
    Public Class T_idePeriodo

        Private iniValidField As String

        Private fimValidField As String

        Public Property iniValid() As String
            Get
                Return Me.iniValidField
            End Get
            Set(ByVal value As String)
                Me.iniValidField = value
            End Set
        End Property

        Public Property fimValid() As String
            Get
                Return Me.fimValidField
            End Get
            Set(ByVal value As String)
                Me.fimValidField = value
            End Set
        End Property
    End Class

    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00")> _
    Public Class EvtInfoEmpregadorInfoEmpregador

        ''' <summary>
        ''' Holds the single chosen child; Nothing writes none of the three elements.
        ''' </summary>
        Private itemField As Object

        ''' <summary>
        ''' These attributes map types to element names: assigning an
        ''' EvtInfoEmpregadorInfoEmpregadorAlteracao writes alteracao, and the exclusao and inclusao
        ''' types map the same way. An object of any other type makes serialization throw
        ''' InvalidOperationException. Reading creates whichever type matches the element found, so
        ''' code reading Item must check its type with TypeOf before casting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("alteracao", GetType(EvtInfoEmpregadorInfoEmpregadorAlteracao)), _
         System.Xml.Serialization.XmlElementAttribute("exclusao", GetType(EvtInfoEmpregadorInfoEmpregadorExclusao)), _
         System.Xml.Serialization.XmlElementAttribute("inclusao", GetType(EvtInfoEmpregadorInfoEmpregadorInclusao))> _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set(ByVal value As Object)
                Me.itemField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Holds three child elements: idePeriodo and novaValidade share the T_idePeriodo type, and
    ''' infoCadastro carries a T_infoCadastro.
    ''' </summary>
    <System.SerializableAttribute(), _
    System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtInfoEmpregador/v_S_01_00_00")> _
    Public Class EvtInfoEmpregadorInfoEmpregadorAlteracao

        Private idePeriodoField As T_idePeriodo

        Private infoCadastroField As T_infoCadastro

        Private novaValidadeField As T_idePeriodo

        ''' <summary>
        ''' Pre-creates all three children, so a new alteracao serializes idePeriodo, infoCadastro
        ''' and novaValidade immediately, and infoCadastro in turn brings its own two pre-created
        ''' children. Set novaValidade to Nothing to leave it out.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.idePeriodoField = New T_idePeriodo()
            Me.infoCadastroField = New T_infoCadastro()
            ' novaValidade gets its own T_idePeriodo instead of sharing idePeriodo's, so setting
            ' values on one period leaves the other untouched.
            Me.novaValidadeField = New T_idePeriodo()
        End Sub

        Public Property idePeriodo() As T_idePeriodo
            Get
                Return Me.idePeriodoField
            End Get
            Set(ByVal value As T_idePeriodo)
                Me.idePeriodoField = value
            End Set
        End Property

        Public Property infoCadastro() As T_infoCadastro
            Get
                Return Me.infoCadastroField
            End Get
            Set(ByVal value As T_infoCadastro)
                Me.infoCadastroField = value
            End Set
        End Property

        Public Property novaValidade() As T_idePeriodo
            Get
                Return Me.novaValidadeField
            End Get
            Set(ByVal value As T_idePeriodo)
                Me.novaValidadeField = value
            End Set
        End Property
    End Class

End Namespace
