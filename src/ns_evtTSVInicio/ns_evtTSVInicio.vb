' Holds four leaf records of the evtTSVInicio event (InfoTrabCedido, InfoMandElet, MudancaCPF and
' Afastamento) as plain property bags that XmlSerializer maps to anonymous schema types in the
' event's namespace. Each property only reads or writes its backing field, so there is no
' validation, no shared state and no required call order. The attributes alone decide element
' names, date formatting and which optional values reach the XML. Option Strict Off applies to the
' whole file, which allows implicit narrowing conversions in it.
Option Strict Off
Option Explicit On

Namespace ns_evtTSVInicio

    ''' <summary>
    ''' Maps to an anonymous schema type, so the class has no type name of its own in the XML and is
    ''' written only as the content of the element its parent declares. Serializable also lets
    ''' runtime serialization copy its private fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")> _
    Public Class EvtTSVInicioInfoTSVInicioInfoComplementaresInfoTrabCedido

        Private categOrigField As String

        Private cnpjCedntField As String

        Private matricCedField As String

        Private dtAdmCedField As Date

        Private tpRegTrabField As Short

        Private tpRegPrevField As Short

        ''' <summary>
        ''' The schema type is integer, but the value is held as a String and passed through
        ''' untouched. Callers must supply a digit string themselves, because nothing here parses it
        ''' or applies a .NET integer range.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property categOrig() As String
            Get
                Return Me.categOrigField
            End Get
            Set(ByVal value As String)
                Me.categOrigField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer skips null strings, so leaving cnpjCednt or matricCed as Nothing writes no
        ''' element for it.
        ''' </summary>
        Public Property cnpjCednt() As String
            Get
                Return Me.cnpjCedntField
            End Get
            Set(ByVal value As String)
                Me.cnpjCedntField = value
            End Set
        End Property

        Public Property matricCed() As String
            Get
                Return Me.matricCedField
            End Get
            Set(ByVal value As String)
                Me.matricCedField = value
            End Set
        End Property

        ''' <summary>
        ''' Written as a date only, so any time-of-day part is dropped on output. Date cannot be
        ''' Nothing, so an unset field goes out as the date of DateTime.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtAdmCed() As Date
            Get
                Return Me.dtAdmCedField
            End Get
            Set(ByVal value As Date)
                Me.dtAdmCedField = value
            End Set
        End Property

        ''' <summary>
        ''' tpRegTrab and tpRegPrev have no Specified flag, so both are always written and appear as
        ''' 0 if never set.
        ''' </summary>
        Public Property tpRegTrab() As Short
            Get
                Return Me.tpRegTrabField
            End Get
            Set(ByVal value As Short)
                Me.tpRegTrabField = value
            End Set
        End Property

        Public Property tpRegPrev() As Short
            Get
                Return Me.tpRegPrevField
            End Get
            Set(ByVal value As Short)
                Me.tpRegPrevField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Only indRemunCargo is optional here; the two Short fields are written every time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")> _
    Public Class EvtTSVInicioInfoTSVInicioInfoComplementaresInfoMandElet

        Private indRemunCargoField As String

        Private indRemunCargoFieldSpecified As Boolean

        Private tpRegTrabField As Short

        Private tpRegPrevField As Short

        Public Property indRemunCargo() As String
            Get
                Return Me.indRemunCargoField
            End Get
            Set(ByVal value As String)
                Me.indRemunCargoField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps this flag out of the XML, while XmlSerializer pairs it with
        ''' indRemunCargo by name. Even a non-null indRemunCargo is omitted unless this is True, and
        ''' reading a document that contains the element sets it to True.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property indRemunCargoSpecified() As Boolean
            Get
                Return Me.indRemunCargoFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.indRemunCargoFieldSpecified = value
            End Set
        End Property

        Public Property tpRegTrab() As Short
            Get
                Return Me.tpRegTrabField
            End Get
            Set(ByVal value As Short)
                Me.tpRegTrabField = value
            End Set
        End Property

        Public Property tpRegPrev() As Short
            Get
                Return Me.tpRegPrevField
            End Get
            Set(ByVal value As Short)
                Me.tpRegPrevField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' cpfAnt, matricAnt and observacao are omitted when Nothing. dtAltCPF is a Date, so it is
    ''' always written, date part only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")> _
    Public Class EvtTSVInicioInfoTSVInicioMudancaCPF

        Private cpfAntField As String

        Private matricAntField As String

        Private dtAltCPFField As Date

        Private observacaoField As String

        Public Property cpfAnt() As String
            Get
                Return Me.cpfAntField
            End Get
            Set(ByVal value As String)
                Me.cpfAntField = value
            End Set
        End Property

        Public Property matricAnt() As String
            Get
                Return Me.matricAntField
            End Get
            Set(ByVal value As String)
                Me.matricAntField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtAltCPF() As Date
            Get
                Return Me.dtAltCPFField
            End Get
            Set(ByVal value As Date)
                Me.dtAltCPFField = value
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

    End Class

    ''' <summary>
    ''' dtIniAfast is always written as a date-only value, while codMotAfast appears only when it is
    ''' not Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtTSVInicio/v_S_01_00_00")> _
    Public Class EvtTSVInicioInfoTSVInicioAfastamento

        Private dtIniAfastField As Date

        Private codMotAfastField As String

        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtIniAfast() As Date
            Get
                Return Me.dtIniAfastField
            End Get
            Set(ByVal value As Date)
                Me.dtIniAfastField = value
            End Set
        End Property

        Public Property codMotAfast() As String
            Get
                Return Me.codMotAfastField
            End Get
            Set(ByVal value As String)
                Me.codMotAfastField = value
            End Set
        End Property

    End Class


End Namespace
