' Defines the classes that XmlSerializer maps to and from the XML of an establishment-table event,
' all in the evtTabEstab schema namespace. EvtTabEstabInfoEstab is the entry point for the
' operation: its Item holds an inclusion, alteration or exclusion object, and the serializer picks
' the element name from that object's runtime type. Inclusion and alteration both carry a
' T_ideEstab key and a T_dadosEstab body, and alteration adds a T_novaValidade. The classes hold
' no logic, so the shape of the XML depends only on which members are non-Nothing and on the
' Specified flags.
Imports System.Xml.Serialization
Imports System.Xml

Namespace ns_evtTabEstab


#Region "evtTabEstab"
    ''' <summary>
    ''' Validity window that an alteration moves the establishment record to. Both bounds are plain
    ''' strings passed through unchanged, so no date format is checked here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class T_novaValidade

        ''' <summary>
        ''' Start of the new validity period; if left Nothing, XmlSerializer writes no iniValid
        ''' element.
        ''' </summary>
        Private iniValidField As String

        ''' <summary>
        ''' End of the new validity period; Nothing omits the element, which leaves the period
        ''' open-ended in the output.
        ''' </summary>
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
    ''' Establishment data shared by inclusion and alteration. Its four child objects are created
    ''' with the instance, so a new T_dadosEstab already serializes empty aliqGilrat, infoCaepf,
    ''' infoObra and infoTrab elements. Assign Nothing to any of them to keep that element out of
    ''' the XML.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class T_dadosEstab

        ''' <summary>
        ''' Kept as a String so the serializer writes the text exactly as it was assigned; Nothing
        ''' omits the element.
        ''' </summary>
        Private cnaePrepField As String

        ''' <summary>
        ''' Created eagerly like its siblings, so a reference-type child is never Nothing by
        ''' default. Callers can fill it in place without allocating it first.
        ''' </summary>
        Private aliqGilratField As New T_dadosEstabAliqGilrat()

        Private infoCaepfField As New T_dadosEstabInfoCaepf()

        Private infoObraField As New T_dadosEstabInfoObra()

        Private infoTrabField As New T_dadosEstabInfoTrab()

        ''' <summary>
        ''' DataType integer maps this string to xs:integer in the serializer's schema mapping,
        ''' while code still reads and writes it as text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")> _
        Public Property cnaePrep() As String
            Get
                Return Me.cnaePrepField
            End Get
            Set(ByVal value As String)
                Me.cnaePrepField = value
            End Set
        End Property

        Public Property aliqGilrat() As T_dadosEstabAliqGilrat
            Get
                Return Me.aliqGilratField
            End Get
            Set(ByVal value As T_dadosEstabAliqGilrat)
                Me.aliqGilratField = value
            End Set
        End Property

        Public Property infoCaepf() As T_dadosEstabInfoCaepf
            Get
                Return Me.infoCaepfField
            End Get
            Set(ByVal value As T_dadosEstabInfoCaepf)
                Me.infoCaepfField = value
            End Set
        End Property

        Public Property infoObra() As T_dadosEstabInfoObra
            Get
                Return Me.infoObraField
            End Get
            Set(ByVal value As T_dadosEstabInfoObra)
                Me.infoObraField = value
            End Set
        End Property

        Public Property infoTrab() As T_dadosEstabInfoTrab
            Get
                Return Me.infoTrabField
            End Get
            Set(ByVal value As T_dadosEstabInfoTrab)
                Me.infoTrabField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' AnonymousType means this type has no named schema type of its own; it is the inline content
    ''' of the aliqGilrat element under dadosEstab. Its two numeric values are optional through the
    ''' Specified pattern, and its two process blocks start out allocated.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class T_dadosEstabAliqGilrat

        ''' <summary>
        ''' A Short value type cannot be Nothing, so whether it appears in the XML is controlled by
        ''' aliqRatSpecified rather than by its value.
        ''' </summary>
        Private aliqRatField As Short

        ''' <summary>
        ''' Backing flag for aliqRatSpecified. Its default is False, so aliqRat stays out of the XML
        ''' until this is set to True.
        ''' </summary>
        Private aliqRatFieldSpecified As Boolean

        ''' <summary>
        ''' Its presence depends on fapSpecified in the same way; a value assigned while the flag is
        ''' False is not written.
        ''' </summary>
        Private fapField As Double

        Private fapFieldSpecified As Boolean

        ''' <summary>
        ''' Both process blocks are allocated up front, so they serialize as empty elements unless
        ''' replaced with Nothing. Their Short tpProc is then written as 0.
        ''' </summary>
        Private procAdmJudRatField As New T_dadosEstabAliqGilratProcAdmJudRat()

        Private procAdmJudFapField As New T_dadosEstabAliqGilratProcAdmJudFap()

        Public Property aliqRat() As Short
            Get
                Return Me.aliqRatField
            End Get
            Set(ByVal value As Short)
                Me.aliqRatField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML. XmlSerializer reads a Boolean named
        ''' member+Specified to decide whether to emit aliqRat, and sets it to True when it reads
        ''' that element during deserialization.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property aliqRatSpecified() As Boolean
            Get
                Return Me.aliqRatFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.aliqRatFieldSpecified = value
            End Set
        End Property

        Public Property fap() As Double
            Get
                Return Me.fapField
            End Get
            Set(ByVal value As Double)
                Me.fapField = value
            End Set
        End Property

        ''' <summary>
        ''' Works like aliqRatSpecified, but controls fap. If fap is changed, this must also be set
        ''' to True, or the new value is silently dropped on serialization.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()> _
        Public Property fapSpecified() As Boolean
            Get
                Return Me.fapFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.fapFieldSpecified = value
            End Set
        End Property

        Public Property procAdmJudRat() As T_dadosEstabAliqGilratProcAdmJudRat
            Get
                Return Me.procAdmJudRatField
            End Get
            Set(ByVal value As T_dadosEstabAliqGilratProcAdmJudRat)
                Me.procAdmJudRatField = value
            End Set
        End Property

        Public Property procAdmJudFap() As T_dadosEstabAliqGilratProcAdmJudFap
            Get
                Return Me.procAdmJudFapField
            End Get
            Set(ByVal value As T_dadosEstabAliqGilratProcAdmJudFap)
                Me.procAdmJudFapField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Administrative or judicial process tied to the RAT rate. Its members are the same as those
    ''' of the FAP process class, but the two are separate anonymous types because each is nested
    ''' under a different parent element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class T_dadosEstabAliqGilratProcAdmJudRat

        ''' <summary>
        ''' Has no Specified companion, so it is always written when the block is present, and an
        ''' unset value appears as 0.
        ''' </summary>
        Private tpProcField As Short

        Private nrProcField As String

        Private codSuspField As String

        Public Property tpProc() As Short
            Get
                Return Me.tpProcField
            End Get
            Set(ByVal value As Short)
                Me.tpProcField = value
            End Set
        End Property

        Public Property nrProc() As String
            Get
                Return Me.nrProcField
            End Get
            Set(ByVal value As String)
                Me.nrProcField = value
            End Set
        End Property

        ''' <summary>
        ''' Suspension code held as text but declared as xs:integer to the serializer; Nothing
        ''' leaves the element out.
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
    ''' Process tied to the FAP factor. Its layout and serialization rules are identical to those of
    ''' T_dadosEstabAliqGilratProcAdmJudRat.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class T_dadosEstabAliqGilratProcAdmJudFap

        Private tpProcField As Short

        Private nrProcField As String

        Private codSuspField As String

        Public Property tpProc() As Short
            Get
                Return Me.tpProcField
            End Get
            Set(ByVal value As Short)
                Me.tpProcField = value
            End Set
        End Property

        Public Property nrProc() As String
            Get
                Return Me.nrProcField
            End Get
            Set(ByVal value As String)
                Me.nrProcField = value
            End Set
        End Property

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
    ''' Groups the apprentice and PCD sub-blocks. Both are pre-allocated, so both appear as empty
    ''' elements unless set to Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class T_dadosEstabInfoTrab

        ''' <summary>
        ''' Content of infoApr; nrProcJud and the infoEntEduc list can be filled directly on this
        ''' default instance.
        ''' </summary>
        Private infoAprField As New T_dadosEstabInfoTrabInfoApr()

        Private infoPCDField As New T_dadosEstabInfoTrabInfoPCD()

        Public Property infoApr() As T_dadosEstabInfoTrabInfoApr
            Get
                Return Me.infoAprField
            End Get
            Set(ByVal value As T_dadosEstabInfoTrabInfoApr)
                Me.infoAprField = value
            End Set
        End Property

        Public Property infoPCD() As T_dadosEstabInfoTrabInfoPCD
            Get
                Return Me.infoPCDField
            End Get
            Set(ByVal value As T_dadosEstabInfoTrabInfoPCD)
                Me.infoPCDField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Apprentice-related data: an optional process number plus a list of education-entity entries.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class T_dadosEstabInfoTrabInfoApr

        Private nrProcJudField As String

        ''' <summary>
        ''' Nothing by default, so no infoEntEduc elements are written until an array is assigned.
        ''' An empty array also produces no elements.
        ''' </summary>
        Private infoEntEducField() As T_dadosEstabInfoTrabInfoAprInfoEntEduc

        Public Property nrProcJud() As String
            Get
                Return Me.nrProcJudField
            End Get
            Set(ByVal value As String)
                Me.nrProcJudField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array makes each item its own infoEntEduc sibling element with no
        ''' wrapping container. For example, a three-item array yields three consecutive infoEntEduc
        ''' elements directly under infoApr.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("infoEntEduc")> _
        Public Property infoEntEduc() As T_dadosEstabInfoTrabInfoAprInfoEntEduc()
            Get
                Return Me.infoEntEducField
            End Get
            Set(ByVal value As T_dadosEstabInfoTrabInfoAprInfoEntEduc())
                Me.infoEntEducField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Key that identifies which establishment record and validity period an inclusion or
    ''' alteration targets. Unlike the other types, it has a named schema type, so other parts of
    ''' the schema can reference it by name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class T_ideEstab

        ''' <summary>
        ''' Registration type stored as a Short, so it is always emitted; 0 is written if it is
        ''' never set.
        ''' </summary>
        Private tpInscField As Short

        Private nrInscField As String
        ''' <summary>
        ''' Validity bounds of the record being targeted, as opposed to T_novaValidade, which
        ''' carries the new bounds during an alteration.
        ''' </summary>
        Private iniValidField As String
        Private fimValidField As String

        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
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
    ''' Employer identification pair of a registration type and number. Nothing in this namespace
    ''' references it, so it is serialized only where some other code places it.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class T_ideEmpregador

        Private tpInscField As Short
        Private nrInscField As String

        Public Property tpInsc() As Short
            Get
                Return Me.tpInscField
            End Get
            Set(ByVal value As Short)
                Me.tpInscField = value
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
    End Class


    ''' <summary>
    ''' Holds exactly one operation. The XmlElement attributes on Item list the allowed runtime
    ''' types and the element name used for each, which makes Item an xs:choice.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class EvtTabEstabInfoEstab

        ''' <summary>
        ''' Typed as Object because it can hold any one of the three operation classes; Nothing
        ''' emits no operation element.
        ''' </summary>
        Private itemField As Object

        ''' <summary>
        ''' On serialization, an EvtTabEstabInfoEstabAlteracao instance is written as alteracao, and
        ''' likewise for exclusao and inclusao. An object of any other type makes XmlSerializer
        ''' throw. On deserialization, the element name decides which class Item receives, so
        ''' callers must test its type with TypeOf before casting.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("alteracao", GetType(EvtTabEstabInfoEstabAlteracao)), System.Xml.Serialization.XmlElementAttribute("exclusao", GetType(EvtTabEstabInfoEstabExclusao)), System.Xml.Serialization.XmlElementAttribute("inclusao", GetType(EvtTabEstabInfoEstabInclusao))> _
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
    ''' Alteration payload: the record key, the replacement data, and the new validity window.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class EvtTabEstabInfoEstabAlteracao

        ''' <summary>
        ''' Allocated up front like the other two members, so a fresh instance is ready to fill
        ''' without any Nothing checks.
        ''' </summary>
        Private ideEstabField As New T_ideEstab()

        Private dadosEstabField As New T_dadosEstab()

        ''' <summary>
        ''' Always present by default, so an alteration writes an empty novaValidade element unless
        ''' this is set to Nothing. Set it to Nothing when the validity window does not change.
        ''' </summary>
        Private novaValidadeField As New T_novaValidade()

        Public Property ideEstab() As T_ideEstab
            Get
                Return Me.ideEstabField
            End Get
            Set(ByVal value As T_ideEstab)
                Me.ideEstabField = value
            End Set
        End Property

        Public Property dadosEstab() As T_dadosEstab
            Get
                Return Me.dadosEstabField
            End Get
            Set(ByVal value As T_dadosEstab)
                Me.dadosEstabField = value
            End Set
        End Property

        Public Property novaValidade() As T_novaValidade
            Get
                Return Me.novaValidadeField
            End Get
            Set(ByVal value As T_novaValidade)
                Me.novaValidadeField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Inclusion payload: the key for the new record and its data. Unlike an alteration, it has no
    ''' novaValidade member.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, Namespace:="http://www.esocial.gov.br/schema/evt/evtTabEstab/v_S_01_00_00")> _
    Public Class EvtTabEstabInfoEstabInclusao

        ''' <summary>
        ''' Both members start as new instances, so serializing an untouched inclusion still yields
        ''' ideEstab and dadosEstab elements with their default contents, including tpInsc written
        ''' as 0.
        ''' </summary>
        Private ideEstabField As New T_ideEstab()

        Private dadosEstabField As New T_dadosEstab()

        Public Property ideEstab() As T_ideEstab
            Get
                Return Me.ideEstabField
            End Get
            Set(ByVal value As T_ideEstab)
                Me.ideEstabField = value
            End Set
        End Property

        Public Property dadosEstab() As T_dadosEstab
            Get
                Return Me.dadosEstabField
            End Get
            Set(ByVal value As T_dadosEstab)
                Me.dadosEstabField = value
            End Set
        End Property
    End Class

#End Region

End Namespace
