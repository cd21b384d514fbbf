' Maps a beneficiary registration event to XML for XmlSerializer, with Brazilian and foreign
' address classes, a beneficiary block and a dependant class. The beneficiary constructor creates
' its address object but leaves the dependant array as Nothing. Optional members, including the
' strings sexo and sexoDep, are paired with XmlIgnore *Specified flags that decide whether they
' are written, so a value set without its flag is silently left out. Dates are written as xs:date,
' and the address classes only hold strings, with no format checks.
Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace ns_evtCdBenefIn

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefIn/v_S_01_00_00")> _
    Partial Public Class T_endereco_exterior

        ''' <summary>
        ''' Every member of this class is a string, so each element is written only when its value
        ''' is not Nothing; none has a Specified flag, and nothing checks length or pattern.
        ''' </summary>
        Private paisResidField As String

        Private dscLogradField As String

        Private nrLogradField As String

        Private complementoField As String

        Private bairroField As String

        Private nmCidField As String

        ''' <summary>
        ''' codPostal is free text with no DataType, unlike codMunic in the Brazilian address, so
        ''' any characters pass through unchanged.
        ''' </summary>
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


    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefIn/v_S_01_00_00")> _
    Partial Public Class T_endereco_brasil

        ''' <summary>
        ''' This is declared as a named type in the event namespace rather than an anonymous one, so
        ''' it can serve as the type of more than one element.
        ''' </summary>
        Private tpLogradField As String

        Private dscLogradField As String

        Private nrLogradField As String

        Private complementoField As String

        Private bairroField As String

        ''' <summary>
        ''' cep is a plain string, so leading zeros survive, whereas a numeric type would turn
        ''' 01310100 into 1310100.
        ''' </summary>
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
        ''' DataType integer marks the value as xs:integer while keeping it a String, so it is not
        ''' bound by Int32 or Int64 range; keep the text to an optional sign and digits, such as
        ''' 12345, so the output stays a valid xs:integer.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefIn/v_S_01_00_00")> _
    Partial Public Class EvtCdBenefInBeneficiario

        ''' <summary>
        ''' cpfBenef is held as text, so its digits and any leading zeros pass through unchanged,
        ''' and nothing checks its length.
        ''' </summary>
        Private cpfBenefField As String

        Private nmBeneficField As String

        ''' <summary>
        ''' dtNascto and dtInicio have no Specified flags, so both are always written as xs:date, as
        ''' 0001-01-01 when unset and with any time of day dropped.
        ''' </summary>
        Private dtNasctoField As Date

        Private dtInicioField As Date

        Private sexoField As String

        ''' <summary>
        ''' sexo is a string yet is still gated by sexoSpecified: assigning any text to sexo without
        ''' setting the flag to True writes no sexo element, while reading XML that has one sets the
        ''' flag.
        ''' </summary>
        Private sexoFieldSpecified As Boolean

        ''' <summary>
        ''' racaCor is always written, as 0 when never set, and with Option Strict Off an
        ''' out-of-range Integer assignment compiles and fails only at runtime.
        ''' </summary>
        Private racaCorField As Short

        Private estCivField As Short

        ''' <summary>
        ''' estCiv follows the same flag rule as sexo and is emitted only when estCivSpecified is
        ''' True.
        ''' </summary>
        Private estCivFieldSpecified As Boolean

        Private incFisMenField As String

        Private dtIncFisMenField As Date

        ''' <summary>
        ''' The flag is False on a new object, so setting dtIncFisMen alone writes nothing; both the
        ''' date and the flag must be set.
        ''' </summary>
        Private dtIncFisMenFieldSpecified As Boolean

        Private enderecoField As EvtCdBenefInBeneficiarioEndereco

        ''' <summary>
        ''' The constructor does not create this array, so it is Nothing until assigned, and
        ''' XmlSerializer also leaves it Nothing when the XML has no dependente element; check it
        ''' before looping.
        ''' </summary>
        Private dependenteField() As EvtCdBenefInBeneficiarioDependente

        ''' <summary>
        ''' Only endereco is created here, so an endereco element is always serialized for a new
        ''' beneficiary unless the property is set to Nothing.
        ''' </summary>
        Public Sub New()
            MyBase.New()
            Me.enderecoField = New EvtCdBenefInBeneficiarioEndereco
        End Sub

        Public Property cpfBenef() As String
            Get
                Return Me.cpfBenefField
            End Get
            Set
                Me.cpfBenefField = value
            End Set
        End Property

        Public Property nmBenefic() As String
            Get
                Return Me.nmBeneficField
            End Get
            Set
                Me.nmBeneficField = value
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

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtInicio() As Date
            Get
                Return Me.dtInicioField
            End Get
            Set
                Me.dtInicioField = value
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

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property sexoSpecified() As Boolean
            Get
                Return Me.sexoFieldSpecified
            End Get
            Set
                Me.sexoFieldSpecified = value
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

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtIncFisMen() As Date
            Get
                Return Me.dtIncFisMenField
            End Get
            Set
                Me.dtIncFisMenField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property dtIncFisMenSpecified() As Boolean
            Get
                Return Me.dtIncFisMenFieldSpecified
            End Get
            Set
                Me.dtIncFisMenFieldSpecified = value
            End Set
        End Property

        Public Property endereco() As EvtCdBenefInBeneficiarioEndereco
            Get
                Return Me.enderecoField
            End Get
            Set
                Me.enderecoField = value
            End Set
        End Property

        ''' <summary>
        ''' Each array entry becomes its own dependente element directly under the beneficiary, so
        ''' three entries give three sibling elements and no wrapper.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("dependente")> _
        Public Property dependente() As EvtCdBenefInBeneficiarioDependente()
            Get
                Return Me.dependenteField
            End Get
            Set
                Me.dependenteField = value
            End Set
        End Property


    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefIn/v_S_01_00_00")> _
    Partial Public Class EvtCdBenefInBeneficiarioDependente

        Private tpDepField As String

        Private nmDepField As String

        ''' <summary>
        ''' Because there is no Specified partner, this is always written as an xs:date, as
        ''' 0001-01-01 if unset.
        ''' </summary>
        Private dtNasctoField As Date

        Private cpfDepField As String

        Private sexoDepField As String

        ''' <summary>
        ''' Unlike the dependant class in the change event, this one gates sexoDep with a flag, so
        ''' the value is written only when sexoDepSpecified is True.
        ''' </summary>
        Private sexoDepFieldSpecified As Boolean

        ''' <summary>
        ''' depIRRF and incFisMen are plain strings, written only when not Nothing, and no set of
        ''' allowed values is enforced here.
        ''' </summary>
        Private depIRRFField As String

        Private incFisMenField As String


        ''' <summary>
        ''' tpDep is a string rather than a number, so its text is written exactly as assigned.
        ''' </summary>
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

        <System.Xml.Serialization.XmlIgnoreAttribute()> _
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
