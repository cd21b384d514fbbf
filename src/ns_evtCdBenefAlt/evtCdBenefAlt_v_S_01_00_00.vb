' Maps a beneficiary-data change event to XML for XmlSerializer: an employer identification, a
' change block holding a date and a nested data block, and that block's address choice and
' repeated dependants. The change block builds its data block in its constructor, and the data
' block builds its address wrapper the same way, so a new change object already has a path down to
' the address. The address wrapper holds either a Brazilian or a foreign address in one Object
' property and picks the element name by runtime type. Dependants are written as a flat run of
' sibling elements, and estCiv is the only member with a Specified flag.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace ns_evtCdBenefAlt
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefAlt/v_S_01_00_00")>  _
    Partial Public Class T_ideEmpregador_cnpj
        
        ''' <summary>
        ''' tpInsc is always written, as 0 when unset; Option Strict Off lets wider integers be
        ''' assigned and checks the Short range only at runtime.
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefAlt/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenefAltAlteracao
        
        ''' <summary>
        ''' With no Specified flag, this date is always serialized in xs:date form with the time
        ''' dropped, as 0001-01-01 when nobody set it.
        ''' </summary>
        Private dtAlteracaoField As Date
        
        Private dadosBenefField As EvtCdBenefAltAlteracaoDadosBenef
        
        ''' <summary>
        ''' Creating dadosBenef here lets callers write alteracao.dadosBenef.nmBenefic without a
        ''' null check; the nested element is serialized unless dadosBenef is set back to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.dadosBenefField = New EvtCdBenefAltAlteracaoDadosBenef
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
        
        Public Property dadosBenef() As EvtCdBenefAltAlteracaoDadosBenef
            Get
                Return Me.dadosBenefField
            End Get
            Set
                Me.dadosBenefField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefAlt/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenefAltAlteracaoDadosBenef

        Private nmBeneficField As String

        Private sexoField As String

        ''' <summary>
        ''' racaCor has no Specified flag, unlike estCiv below, so it is always emitted, as 0 when
        ''' unset.
        ''' </summary>
        Private racaCorField As Short

        Private estCivField As Short

        ''' <summary>
        ''' estCiv is written only while this flag is True, and reading XML that contains an estCiv
        ''' element sets it True; for example, estCiv = 3 with the flag False yields no estCiv
        ''' element.
        ''' </summary>
        Private estCivFieldSpecified As Boolean

        Private incFisMenField As String

        Private enderecoField As EvtCdBenefAltAlteracaoDadosBenefEndereco

        ''' <summary>
        ''' The constructor leaves this as Nothing, so code that adds dependants must create the
        ''' array first; Nothing and an empty array both produce no dependente elements.
        ''' </summary>
        Private dependenteField() As EvtCdBenefAltAlteracaoDadosBenefDependente

        ''' <summary>
        ''' Only the address wrapper is created here, and its Item stays Nothing until a concrete
        ''' address is assigned, so a fresh object serializes an endereco element with no child.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.enderecoField = New EvtCdBenefAltAlteracaoDadosBenefEndereco
        End Sub

        Public Property nmBenefic() As String
            Get
                Return Me.nmBeneficField
            End Get
            Set
                Me.nmBeneficField = value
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

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property estCivSpecified() As Boolean
            Get
                Return Me.estCivFieldSpecified
            End Get
            Set
                Me.estCivFieldSpecified = value
            End Set
        End Property

        Public Property incFisMen() As String
            Get
                Return Me.incFisMenField
            End Get
            Set
                Me.incFisMenField = value
            End Set
        End Property

        Public Property endereco() As EvtCdBenefAltAlteracaoDadosBenefEndereco
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
            End Set
        End Property


        ''' <summary>
        ''' Giving the array an element name flattens it: an array of two dependants becomes two
        ''' sibling dependente elements with no wrapping element, and reading gathers every such
        ''' sibling back into the array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dependente")> _
        Public Property dependente() As EvtCdBenefAltAlteracaoDadosBenefDependente()
            Get
                Return Me.dependenteField
            End Get
            Set
                Me.dependenteField = value
            End Set
        End Property

    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefAlt/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenefAltAlteracaoDadosBenefEndereco

        ''' <summary>
        ''' Item works as an XML choice: a T_endereco_brasil is written as a brasil element and a
        ''' T_endereco_exterior as exterior, and reading creates whichever type matches the element
        ''' found. Any other runtime type makes serialization throw InvalidOperationException, and
        ''' Nothing writes neither element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("brasil", GetType(T_endereco_brasil)), _
         System.Xml.Serialization.XmlElementAttribute("exterior", GetType(T_endereco_exterior))> _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property

        Private itemField As Object

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefAlt/v_S_01_00_00")>  _
    Partial Public Class EvtCdBenefAltAlteracaoDadosBenefDependente

        Private tpDepField As String

        Private nmDepField As String

        ''' <summary>
        ''' Unlike the strings in this class, dtNascto is a value type with no Specified flag, so
        ''' every dependant is written with it, as 0001-01-01 if unset.
        ''' </summary>
        Private dtNasctoField As Date

        Private cpfDepField As String

        ''' <summary>
        ''' sexoDep has no Specified flag here, so it is left out only when Nothing, and an empty
        ''' string still produces an empty element.
        ''' </summary>
        Private sexoDepField As String

        Private depIRRFField As String

        ''' <summary>
        ''' This has the same name as incFisMen on the data block but holds a separate value for
        ''' each dependant, and the two are never compared.
        ''' </summary>
        Private incFisMenField As String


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

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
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


        Public Property depIRRF() As String
            Get
                Return Me.depIRRFField
            End Get
            Set
                Me.depIRRFField = value
            End Set
        End Property

        Public Property incFisMen() As String
            Get
                Return Me.incFisMenField
            End Get
            Set
                Me.incFisMenField = value
            End Set
        End Property

    End Class

End Namespace
