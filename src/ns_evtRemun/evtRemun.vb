' Maps the nested remuneration records of the evtRemun schema namespace onto plain objects that
' XmlSerializer reads and writes. Each property becomes a child element. Arrays marked XmlElement
' become repeated siblings, while arrays carrying only XmlArrayItem become one wrapper element
' that holds named items. An EvtRemunDmDev roots two independent branches: infoPerApur runs
' through ideEstabLot and remunPerApur to itensRemun, and infoPerAnt runs through ideADC,
' idePeriodo, ideEstabLot and remunPerAnt to itensRemun, with infoComplCont beside them. The
' objects share no state; callers build the tree top-down and must set each matching Specified
' flag to True, or that optional value is left out of the XML.
Imports System.Xml.Serialization

Namespace ns_evtRemun
    
    ''' <summary>
    ''' Holds the sucessaoVinc content. None of its members has a Specified companion, so tpInsc and
    ''' dtAdm are written on every serialization: an unset tpInsc comes out as 0 and an unset dtAdm
    ''' as the date of DateTime.MinValue. The three strings are dropped whenever they are Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class EvtRemunIdeTrabalhadorInfoComplemSucessaoVinc
        
        Private tpInscField As Short
        
        Private nrInscField As String
        
        Private matricAntField As String
        
        Private dtAdmField As Date
        
        Private observacaoField As String
        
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
        
        Public Property matricAnt() As String
            Get
                Return Me.matricAntField
            End Get
            Set
                Me.matricAntField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType date makes the serializer write only the year-month-day part, so any time of
        ''' day held in the Date is lost on a round trip, and reading it back yields midnight of
        ''' that day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtAdm() As Date
            Get
                Return Me.dtAdmField
            End Get
            Set
                Me.dtAdmField = value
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
    ''' One dmDev entry. ideDmDev and codCateg are written only when non-Nothing. The two period
    ''' arrays take different XML shapes, set by their attributes, and this class does not check
    ''' that either of them is filled.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class EvtRemunDmDev
        
        Private ideDmDevField As String
        
        Private codCategField As String
        
        Private infoPerApurField() As EvtRemunDmDevIdeEstabLot
        
        Private infoPerAntField() As EvtRemunDmDevIdeADC
        
        ''' <summary>
        ''' Stays Nothing, so infoComplCont is left out until a caller assigns an instance.
        ''' </summary>
        Private infoComplContField As EvtRemunDmDevInfoComplCont
        
        Public Property ideDmDev() As String
            Get
                Return Me.ideDmDevField
            End Get
            Set
                Me.ideDmDevField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The schema types codCateg as integer while the property holds text, so a value such as
        ''' 101 is stored and written as the exact string given; the class does no numeric check of
        ''' its own.
        ''' </summary>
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
        ''' With no XmlElement attribute the array is wrapped: two entries serialize as one
        ''' infoPerApur element holding two ideEstabLot children. Nothing leaves the wrapper out
        ''' entirely, an empty array still writes an empty infoPerApur, and Nothing entries inside
        ''' the array are skipped because IsNullable is False.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ideEstabLot", IsNullable:=false)>  _
        Public Property infoPerApur() As EvtRemunDmDevIdeEstabLot()
            Get
                Return Me.infoPerApurField
            End Get
            Set
                Me.infoPerApurField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same wrapped shape as infoPerApur, with items named ideADC. Neither branch depends on
        ''' the other, so either, both or neither may be set.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayItemAttribute("ideADC", IsNullable:=false)>  _
        Public Property infoPerAnt() As EvtRemunDmDevIdeADC()
            Get
                Return Me.infoPerAntField
            End Get
            Set
                Me.infoPerAntField = value
            End Set
        End Property
        
        Public Property infoComplCont() As EvtRemunDmDevInfoComplCont
            Get
                Return Me.infoComplContField
            End Get
            Set
                Me.infoComplContField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An ideEstabLot item inside infoPerApur. tpInsc has no Specified flag, so it is always
    ''' emitted and defaults to 0; qtdDiasAv is the only optional number here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class EvtRemunDmDevIdeEstabLot
        
        Private tpInscField As Short
        
        Private nrInscField As String
        
        Private codLotacaoField As String
        
        Private qtdDiasAvField As Short
        
        ''' <summary>
        ''' Paired with qtdDiasAvField by the XmlSerializer naming rule: on writing, qtdDiasAv
        ''' appears only while this is True, and on reading, the serializer sets it True when the
        ''' element is present. For example, qtdDiasAv = 12 with this left False writes no qtdDiasAv
        ''' element at all.
        ''' </summary>
        Private qtdDiasAvFieldSpecified As Boolean
        
        Private remunPerApurField() As EvtRemunDmDevIdeEstabLotRemunPerApur
        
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
        
        Public Property codLotacao() As String
            Get
                Return Me.codLotacaoField
            End Get
            Set
                Me.codLotacaoField = value
            End Set
        End Property
        
        Public Property qtdDiasAv() As Short
            Get
                Return Me.qtdDiasAvField
            End Get
            Set
                Me.qtdDiasAvField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML; without it the flag would be written as a
        ''' qtdDiasAvSpecified element of its own.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiasAvSpecified() As Boolean
            Get
                Return Me.qtdDiasAvFieldSpecified
            End Get
            Set
                Me.qtdDiasAvFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlElement flattens the array: three entries become three sibling remunPerApur elements
        ''' directly inside ideEstabLot, with no wrapper. An empty array or Nothing writes nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("remunPerApur")>  _
        Public Property remunPerApur() As EvtRemunDmDevIdeEstabLotRemunPerApur()
            Get
                Return Me.remunPerApurField
            End Get
            Set
                Me.remunPerApurField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A remunPerApur entry under the infoPerApur branch. It declares the same members with the
    ''' same types as EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAnt, so both write the same
    ''' child elements under different parent names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class EvtRemunDmDevIdeEstabLotRemunPerApur
        
        Private matriculaField As String
        
        Private indSimplesField As Short
        
        ''' <summary>
        ''' indSimples is written only while this is True; if it is left False, a value of 1
        ''' assigned to indSimples is silently dropped from the output.
        ''' </summary>
        Private indSimplesFieldSpecified As Boolean
        
        Private itensRemunField() As T_itensRemun
        
        ''' <summary>
        ''' Stays Nothing, so infoAgNocivo is left out until a caller assigns an instance.
        ''' </summary>
        Private infoAgNocivoField As T_infoAgNocivo
        
        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set
                Me.matriculaField = value
            End Set
        End Property
        
        Public Property indSimples() As Short
            Get
                Return Me.indSimplesField
            End Get
            Set
                Me.indSimplesField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSimplesSpecified() As Boolean
            Get
                Return Me.indSimplesFieldSpecified
            End Get
            Set
                Me.indSimplesFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat repeated itensRemun elements. T_itensRemun is also the row type of the infoPerAnt
        ''' branch, so both branches emit the same item shape.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("itensRemun")>  _
        Public Property itensRemun() As T_itensRemun()
            Get
                Return Me.itensRemunField
            End Get
            Set
                Me.itensRemunField = value
            End Set
        End Property
        
        Public Property infoAgNocivo() As T_infoAgNocivo
            Get
                Return Me.infoAgNocivoField
            End Get
            Set
                Me.infoAgNocivoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' An ideADC item inside infoPerAnt. dtAcConv is optional and controlled by dtAcConvSpecified;
    ''' tpAcConv, dsc and remunSuc are left out when Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class EvtRemunDmDevIdeADC
        
        Private dtAcConvField As Date
        
        Private dtAcConvFieldSpecified As Boolean
        
        Private tpAcConvField As String
        
        Private dscField As String
        
        Private remunSucField As String
        
        Private idePeriodoField() As EvtRemunDmDevIdeADCIdePeriodo
        
        ''' <summary>
        ''' Written as a date only, and only while dtAcConvSpecified is True. Unlike dtAdm, an unset
        ''' value therefore never appears as the date of DateTime.MinValue.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtAcConv() As Date
            Get
                Return Me.dtAcConvField
            End Get
            Set
                Me.dtAcConvField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps this switch out of the XML, and the serializer sets it True on reading
        ''' when dtAcConv is present.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dtAcConvSpecified() As Boolean
            Get
                Return Me.dtAcConvFieldSpecified
            End Get
            Set
                Me.dtAcConvFieldSpecified = value
            End Set
        End Property
        
        Public Property tpAcConv() As String
            Get
                Return Me.tpAcConvField
            End Get
            Set
                Me.tpAcConvField = value
            End Set
        End Property
        
        Public Property dsc() As String
            Get
                Return Me.dscField
            End Get
            Set
                Me.dscField = value
            End Set
        End Property
        
        Public Property remunSuc() As String
            Get
                Return Me.remunSucField
            End Get
            Set
                Me.remunSucField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat: each entry is written as its own idePeriodo element directly inside ideADC.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("idePeriodo")>  _
        Public Property idePeriodo() As EvtRemunDmDevIdeADCIdePeriodo()
            Get
                Return Me.idePeriodoField
            End Get
            Set
                Me.idePeriodoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Groups ideEstabLot entries under one perRef. perRef is held as text, and this class does not
    ''' check its format.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class EvtRemunDmDevIdeADCIdePeriodo
        
        Private perRefField As String
        
        Private ideEstabLotField() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLot
        
        Public Property perRef() As String
            Get
                Return Me.perRefField
            End Get
            Set
                Me.perRefField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Repeated ideEstabLot siblings with no wrapper. Nothing or an empty array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("ideEstabLot")>  _
        Public Property ideEstabLot() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLot()
            Get
                Return Me.ideEstabLotField
            End Get
            Set
                Me.ideEstabLotField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Has the same tpInsc, nrInsc and codLotacao header as EvtRemunDmDevIdeEstabLot but no
    ''' qtdDiasAv, and its entries are written as remunPerAnt rather than remunPerApur.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class EvtRemunDmDevIdeADCIdePeriodoIdeEstabLot
        
        Private tpInscField As Short
        
        Private nrInscField As String
        
        Private codLotacaoField As String
        
        Private remunPerAntField() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAnt
        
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
        
        Public Property codLotacao() As String
            Get
                Return Me.codLotacaoField
            End Get
            Set
                Me.codLotacaoField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("remunPerAnt")>  _
        Public Property remunPerAnt() As EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAnt()
            Get
                Return Me.remunPerAntField
            End Get
            Set
                Me.remunPerAntField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A remunPerAnt entry. It matches EvtRemunDmDevIdeEstabLotRemunPerApur member for member, so
    ''' the two emit the same children under different parent names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class EvtRemunDmDevIdeADCIdePeriodoIdeEstabLotRemunPerAnt
        
        Private matriculaField As String
        
        Private indSimplesField As Short
        
        Private indSimplesFieldSpecified As Boolean
        
        Private itensRemunField() As T_itensRemun
        
        ''' <summary>
        ''' A non-Nothing reference always emits infoAgNocivo; it stays Nothing until assigned.
        ''' </summary>
        Private infoAgNocivoField As T_infoAgNocivo
        
        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set
                Me.matriculaField = value
            End Set
        End Property
        
        Public Property indSimples() As Short
            Get
                Return Me.indSimplesField
            End Get
            Set
                Me.indSimplesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same rule as in the infoPerApur branch: indSimples is emitted only while this is True,
        ''' and XmlIgnore keeps the flag itself out of the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property indSimplesSpecified() As Boolean
            Get
                Return Me.indSimplesFieldSpecified
            End Get
            Set
                Me.indSimplesFieldSpecified = value
            End Set
        End Property
        
        ''' <summary>
        ''' Flat itensRemun rows directly inside remunPerAnt.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("itensRemun")>  _
        Public Property itensRemun() As T_itensRemun()
            Get
                Return Me.itensRemunField
            End Get
            Set
                Me.itensRemunField = value
            End Set
        End Property
        
        Public Property infoAgNocivo() As T_infoAgNocivo
            Get
                Return Me.infoAgNocivoField
            End Get
            Set
                Me.infoAgNocivoField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Both numbers here are optional and have their own Specified flags, while codCBO is dropped
    ''' only when Nothing. An instance with nothing set therefore serializes as an empty
    ''' infoComplCont element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtRemun/v_S_01_00_00")>  _
    Public Class EvtRemunDmDevInfoComplCont
        
        Private codCBOField As String
        
        Private natAtividadeField As Short
        
        Private natAtividadeFieldSpecified As Boolean
        
        Private qtdDiasTrabField As Short
        
        ''' <summary>
        ''' natAtividade and qtdDiasTrab are switched independently: qtdDiasTrab = 20 with only
        ''' qtdDiasTrabSpecified True writes qtdDiasTrab and leaves natAtividade out.
        ''' </summary>
        Private qtdDiasTrabFieldSpecified As Boolean
        
        Public Property codCBO() As String
            Get
                Return Me.codCBOField
            End Get
            Set
                Me.codCBOField = value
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
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property natAtividadeSpecified() As Boolean
            Get
                Return Me.natAtividadeFieldSpecified
            End Get
            Set
                Me.natAtividadeFieldSpecified = value
            End Set
        End Property
        
        Public Property qtdDiasTrab() As Short
            Get
                Return Me.qtdDiasTrabField
            End Get
            Set
                Me.qtdDiasTrabField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property qtdDiasTrabSpecified() As Boolean
            Get
                Return Me.qtdDiasTrabFieldSpecified
            End Get
            Set
                Me.qtdDiasTrabFieldSpecified = value
            End Set
        End Property
    End Class
    
End Namespace
