' Declares the beneficiary, employer and reactivation-information blocks that XmlSerializer maps
' to the evtReativBen namespace. None of the three classes refers to another; a containing event
' type puts them together. Properties pass straight through to their fields with no checks and no
' Specified flags, so every value-typed member, including both dates, is always written.
Imports System.Xml.Serialization

Namespace ns_evtReativBen

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtReativBen/v_S_01_00_00")> _
    Public Class T_ideBeneficio
        ''' <summary>
        ''' Both identifiers are held as strings, so leading zeros survive. A property left Nothing
        ''' is omitted by XmlSerializer rather than written as an empty element.
        ''' </summary>
        Private cpfBenefField As String

        Private nrBeneficioField As String

        '''<remarks/>
        Public Property cpfBenef() As String
            Get
                Return Me.cpfBenefField
            End Get
            Set(ByVal value As String)
                Me.cpfBenefField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrBeneficio() As String
            Get
                Return Me.nrBeneficioField
            End Get
            Set(ByVal value As String)
                Me.nrBeneficioField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtReativBen/v_S_01_00_00")> _
    Public Class T_ideEmpregador_cnpj
        ''' <summary>
        ''' Identical in shape to T_ideEmpregador in the other event namespaces, yet a separate type
        ''' tied to this namespace. Nothing here checks the format of nrInsc or whether it fits
        ''' tpInsc.
        ''' </summary>
        Private tpInscField As Short

        Private nrInscField As String

        '''<remarks/>
        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
            End Set
        End Property

        '''<remarks/>
        Public Property nrInsc() As String
            Get
                Return Me.nrInscField
            End Get
            Set(ByVal value As String)
                Me.nrInscField = value
            End Set
        End Property
    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtReativBen/v_S_01_00_00")> _
    Public Class EvtReativBenInfoReativ

        ''' <summary>
        ''' AnonymousType makes this class the inline type of its parent element rather than a named
        ''' schema type. Date fields cannot be Nothing, so a date that was never assigned is written
        ''' as the calendar day of Date.MinValue.
        ''' </summary>
        Private dtEfetReativField As Date

        Private dtEfeitoField As Date

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtEfetReativ() As Date
            Get
                ' DataType date writes only the calendar part of the value. A time such as 14:30
                ' on the Date is dropped, and reading the XML back yields midnight. dtEfeito below
                ' behaves the same way.
                Return Me.dtEfetReativField
            End Get
            Set(ByVal value As Date)
                Me.dtEfetReativField = value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")> _
        Public Property dtEfeito() As Date
            Get
                Return Me.dtEfeitoField
            End Get
            Set(ByVal value As Date)
                Me.dtEfeitoField = value
            End Set
        End Property
    End Class

End Namespace
