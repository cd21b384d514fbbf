Option Strict Off
Option Explicit On

Imports System.Xml.Serialization
Imports System


Namespace ns_evtCdBenefAlt

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefAlt/v_S_01_00_00")>  _
    Partial Public Class T_endereco_exterior

        ''' <summary>
        ''' Every member of T_endereco_exterior is a String, so each is omitted when Nothing, and an
        ''' instance with nothing assigned serializes as an empty element. It is a named schema type
        ''' rather than an anonymous one, so any element whose property has this type reuses it.
        ''' </summary>
        Private paisResidField As String

        ''' <summary>
        ''' Both address types declare dscLograd, nrLograd, complemento and bairro separately and
        ''' share no base class, so code that handles both must read each type's properties on its
        ''' own.
        ''' </summary>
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
            Set(ByVal value As String)
                Me.paisResidField = value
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

        Public Property nmCid() As String
            Get
                Return Me.nmCidField
            End Get
            Set(ByVal value As String)
                Me.nmCidField = value
            End Set
        End Property

        ''' <summary>
        ''' Kept as a String, so leading zeros and letters survive unchanged.
        ''' </summary>
        Public Property codPostal() As String
            Get
                Return Me.codPostalField
            End Get
            Set(ByVal value As String)
                Me.codPostalField = value
            End Set
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCdBenefAlt/v_S_01_00_00")>  _
    Partial Public Class T_endereco_brasil

        ''' <summary>
        ''' T_endereco_brasil is also all String, including cep and codMunic, so an unset member is
        ''' omitted rather than written as a default value.
        ''' </summary>
        Private tpLogradField As String

        Private dscLogradField As String

        Private nrLogradField As String

        Private complementoField As String

        Private bairroField As String

        ''' <summary>
        ''' Stored as text, so leading zeros are kept exactly as assigned.
        ''' </summary>
        Private cepField As String

        Private codMunicField As String

        ''' <summary>
        ''' There is no ufSpecified companion here, unlike the accident address in ns_evtCAT, so uf
        ''' is written whenever it is not Nothing.
        ''' </summary>
        Private ufField As String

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
        ''' The integer DataType sets the element's schema type, but the value stays a String and is
        ''' neither parsed nor range-checked in this class.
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
    End Class

End Namespace
