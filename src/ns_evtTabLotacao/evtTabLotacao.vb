' Binds the lotação table event's data to XmlSerializer: each class is a plain holder whose public
' properties become child elements in the event schema namespace named in its XmlType attribute.
' T_dadosLotacao owns one instance each of the FPAS, partial-employer and port-operator blocks,
' and the FPAS block holds an array of third-party court-process records. Optional Short values
' are paired with an XmlIgnore'd Specified flag that the serializer reads to decide whether to
' write them, so callers must set both the value and the flag.
Imports System.Xml.Serialization
Imports System.Xml

Namespace ns_evtTabLotacao

#Region "evtTabLotacao"
    ''' <summary>
    ''' Holds the start and end of a validity period as text; each is written as given, and a
    ''' property left Nothing is left out of the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
    System.SerializableAttribute(), _
    System.Diagnostics.DebuggerStepThroughAttribute(), _
    System.ComponentModel.DesignerCategoryAttribute("code"), _
    System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00")> _
    Public Class T_novaValidade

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

    ''' <summary>
    ''' Describes one lotação: its type and registration text plus three nested blocks, each created
    ''' along with the object so a new instance already has them to fill in.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00")> _
    Public Class T_dadosLotacao

        Private tpLotacaoField As String

        ''' <summary>
        ''' A value type, so it starts at 0; whether it reaches the XML is decided by
        ''' tpInscFieldSpecified, not by its value.
        ''' </summary>
        Private tpInscField As Short

        ''' <summary>
        ''' Backs tpInscSpecified; False by default, so tpInsc stays out of the XML until a caller
        ''' sets the flag to True.
        ''' </summary>
        Private tpInscFieldSpecified As Boolean

        Private nrInscField As String

        ''' <summary>
        ''' Created eagerly: XmlSerializer writes an element for any object that is not Nothing, so
        ''' an fpasLotacao element appears, possibly empty, unless the caller assigns Nothing.
        ''' </summary>
        Private fpasLotacaoField As New T_dadosLotacaoFpasLotacao()

        ''' <summary>
        ''' Created eagerly for the same reason as fpasLotacaoField, so infoEmprParcial is written,
        ''' possibly empty, unless set to Nothing.
        ''' </summary>
        Private infoEmprParcialField As New T_dadosLotacaoInfoEmprParcial()

        ''' <summary>
        ''' Also created with the object, so dadosOpPort is written unless the caller assigns
        ''' Nothing.
        ''' </summary>
        Private dadosOpPortField As New T_dadosLotacaoDadosOpPort()

        Public Property tpLotacao() As String
            Get
                Return Me.tpLotacaoField
            End Get
            Set(ByVal value As String)
                Me.tpLotacaoField = value
            End Set
        End Property

        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer pairs this with tpInsc by name: while it is False, tpInsc is skipped. For
        ''' example, setting tpInsc = 1 alone writes no tpInsc element; also setting tpInscSpecified
        ''' = True writes it with the value 1.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpInscSpecified() As Boolean
            Get
                Return Me.tpInscFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpInscFieldSpecified = value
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

        Public Property fpasLotacao() As T_dadosLotacaoFpasLotacao
            Get
                Return Me.fpasLotacaoField
            End Get
            Set(ByVal value As T_dadosLotacaoFpasLotacao)
                Me.fpasLotacaoField = value
            End Set
        End Property

        Public Property infoEmprParcial() As T_dadosLotacaoInfoEmprParcial
            Get
                Return Me.infoEmprParcialField
            End Get
            Set(ByVal value As T_dadosLotacaoInfoEmprParcial)
                Me.infoEmprParcialField = value
            End Set
        End Property

        Public Property dadosOpPort() As T_dadosLotacaoDadosOpPort
            Get
                Return Me.dadosOpPortField
            End Get
            Set(ByVal value As T_dadosLotacaoDadosOpPort)
                Me.dadosOpPortField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Anonymous type: it maps to the content of the fpasLotacao element rather than to a named
    ''' schema type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00")> _
    Public Class T_dadosLotacaoFpasLotacao

        Private fpasField As String

        Private codTercsField As String

        Private codTercsSuspField As String

        ''' <summary>
        ''' Nothing by default, unlike the blocks in T_dadosLotacao, so no infoProcJudTerceiros
        ''' element is written until an array is assigned.
        ''' </summary>
        Private infoProcJudTerceirosField() As T_dadosLotacaoFpasLotacaoProcJudTerceiro

        ''' <summary>
        ''' Kept as a String while the element is typed as the XML Schema integer, so the text
        ''' should be a plain integer such as "123".
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property fpas() As String
            Get
                Return Me.fpasField
            End Get
            Set(ByVal value As String)
                Me.fpasField = value
            End Set
        End Property

        Public Property codTercs() As String
            Get
                Return Me.codTercsField
            End Get
            Set(ByVal value As String)
                Me.codTercsField = value
            End Set
        End Property

        Public Property codTercsSusp() As String
            Get
                Return Me.codTercsSuspField
            End Get
            Set(ByVal value As String)
                Me.codTercsSuspField = value
            End Set
        End Property

        ''' <summary>
        ''' Writes an infoProcJudTerceiros wrapper with one procJudTerceiro child per array item; an
        ''' empty array gives an empty wrapper, and items that are Nothing are skipped rather than
        ''' written as nil.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("procJudTerceiro", IsNullable:=False)> _
        Public Property infoProcJudTerceiros() As T_dadosLotacaoFpasLotacaoProcJudTerceiro()
            Get
                Return Me.infoProcJudTerceirosField
            End Get
            Set(ByVal value As T_dadosLotacaoFpasLotacaoProcJudTerceiro())
                Me.infoProcJudTerceirosField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' One court-process record inside infoProcJudTerceiros; its three values are text, and each is
    ''' omitted when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00")> _
    Public Class T_dadosLotacaoFpasLotacaoProcJudTerceiro

        Private codTercField As String

        Private nrProcJudField As String

        Private codSuspField As String

        Public Property codTerc() As String
            Get
                Return Me.codTercField
            End Get
            Set(ByVal value As String)
                Me.codTercField = value
            End Set
        End Property

        Public Property nrProcJud() As String
            Get
                Return Me.nrProcJudField
            End Get
            Set(ByVal value As String)
                Me.nrProcJudField = value
            End Set
        End Property

        ''' <summary>
        ''' Same integer typing as fpas: text that should hold an integer value.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property codSusp() As String
            Get
                Return Me.codSuspField
            End Get
            Set(ByVal value As String)
                Me.codSuspField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Partial-employer block; it pairs a contractor registration whose type is always written with
    ''' an owner registration whose type is optional.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabLotacao/v_S_01_00_00")> _
    Public Class T_dadosLotacaoInfoEmprParcial

        ''' <summary>
        ''' Has no Specified partner, so it is always serialized, as 0 when never set.
        ''' </summary>
        Private tpInscContratField As Short

        Private nrInscContratField As String

        Private tpInscPropField As Short

        ''' <summary>
        ''' False by default, keeping tpInscProp out of the XML until a caller sets it.
        ''' </summary>
        Private tpInscPropFieldSpecified As Boolean

        Private nrInscPropField As String

        Public Property tpInscContrat() As Short
            Get
                Return Me.tpInscContratField
            End Get
            Set(ByVal value As Short)
                Me.tpInscContratField = value
            End Set
        End Property

        Public Property nrInscContrat() As String
            Get
                Return Me.nrInscContratField
            End Get
            Set(ByVal value As String)
                Me.nrInscContratField = value
            End Set
        End Property

        Public Property tpInscProp() As Short
            Get
                Return Me.tpInscPropField
            End Get
            Set(ByVal value As Short)
                Me.tpInscPropField = value
            End Set
        End Property

        ''' <summary>
        ''' Read by XmlSerializer to decide whether to write tpInscProp; it is never written as an
        ''' element itself.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property tpInscPropSpecified() As Boolean
            Get
                Return Me.tpInscPropFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.tpInscPropFieldSpecified = value
            End Set
        End Property

        Public Property nrInscProp() As String
            Get
                Return Me.nrInscPropField
            End Get
            Set(ByVal value As String)
                Me.nrInscPropField = value
            End Set
        End Property
    End Class


#End Region

End Namespace
