' Holds the data for the iniAfastamento part of an evtAfastTemp event, with its perAquis and
' infoMandElet children and an infoRetif block, as classes that XmlSerializer reads and writes
' through their public properties. Each property only stores or returns its backing field. There
' is no logic or validation. Optional value-typed elements are paired with an XmlIgnore'd
' Specified flag: the serializer checks the flag before writing the element and sets it when it
' reads one. Child objects created in a constructor are written as elements unless a caller
' replaces them with Nothing. Output element order follows the order in which the properties are
' declared.
Imports System.Xml
Imports System.Xml.Serialization
Imports Microsoft.VisualBasic
Imports System   

Namespace ns_evtAfastTemp

''' <summary>
''' AnonymousType means this class maps only to the element that encloses it, not to a named schema
''' type. The Namespace argument places every child element in the event's schema namespace. If it
''' were changed, elements in existing documents would no longer be matched and would be left at
''' their defaults.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")>  _
Public Class EvtAfastTempInfoAfastamentoIniAfastamento
    
    ''' <summary>
    ''' A Date can never be Nothing, so if dtIniAfast is never set it is written as 0001-01-01
    ''' rather than being left out.
    ''' </summary>
    Private dtIniAfastField As Date
    
    Private codMotAfastField As String
    
    Private infoMesmoMtvField As String
    
    ''' <summary>
    ''' This flag is False by default, so infoMesmoMtv is left out of the XML even when it holds
    ''' text, until the caller sets infoMesmoMtvSpecified to True. Reading a document that contains
    ''' the element sets the flag to True.
    ''' </summary>
    Private infoMesmoMtvFieldSpecified As Boolean
    
    Private tpAcidTransitoField As Short
    
    ''' <summary>
    ''' A Short defaults to 0, so this flag is how an absent tpAcidTransito is told apart from an
    ''' explicit 0. With the flag False, no value is written, whatever tpAcidTransito holds.
    ''' </summary>
    Private tpAcidTransitoFieldSpecified As Boolean
    
    Private observacaoField As String
    
    Private perAquisField As EvtAfastTempInfoAfastamentoIniAfastamentoPerAquis
    
    Private infoCessaoField As EvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao
    
    Private infoMandSindField As EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind
    
    Private infoMandEletField As EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandElet
    
    ''' <summary>
    ''' Builds all four children up front so callers can fill their members without a null check. As
    ''' a result, each child is serialized, possibly as an empty element, unless it is first set to
    ''' Nothing. After deserialization, a child whose element was absent is still this empty default
    ''' object rather than Nothing, so a Nothing test cannot detect absence.
    ''' </summary>
    Public Sub New()
        MyBase.New
        Me.perAquisField = New EvtAfastTempInfoAfastamentoIniAfastamentoPerAquis()
        Me.infoCessaoField = New EvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao()
        Me.infoMandSindField = New EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind()
        Me.infoMandEletField = New EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandElet()
    End Sub
    
    ''' <summary>
    ''' DataType date writes only the year-month-day part. A value carrying a time of day loses that
    ''' time on output and is read back at midnight.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtIniAfast() As Date
        Get
            Return Me.dtIniAfastField
        End Get
        Set
            Me.dtIniAfastField = value
        End Set
    End Property
    
    Public Property codMotAfast() As String
        Get
            Return Me.codMotAfastField
        End Get
        Set
            Me.codMotAfastField = value
        End Set
    End Property
    
    Public Property infoMesmoMtv() As String
        Get
            Return Me.infoMesmoMtvField
        End Get
        Set
            Me.infoMesmoMtvField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property infoMesmoMtvSpecified() As Boolean
        Get
            Return Me.infoMesmoMtvFieldSpecified
        End Get
        Set
            Me.infoMesmoMtvFieldSpecified = value
        End Set
    End Property
    
    Public Property tpAcidTransito() As Short
        Get
            Return Me.tpAcidTransitoField
        End Get
        Set
            Me.tpAcidTransitoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tpAcidTransitoSpecified() As Boolean
        Get
            Return Me.tpAcidTransitoFieldSpecified
        End Get
        Set
            Me.tpAcidTransitoFieldSpecified = value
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
    
    Public Property perAquis() As EvtAfastTempInfoAfastamentoIniAfastamentoPerAquis
        Get
            Return Me.perAquisField
        End Get
        Set
            Me.perAquisField = value
        End Set
    End Property
    
    Public Property infoCessao() As EvtAfastTempInfoAfastamentoIniAfastamentoInfoCessao
        Get
            Return Me.infoCessaoField
        End Get
        Set
            Me.infoCessaoField = value
        End Set
    End Property
    
    Public Property infoMandSind() As EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandSind
        Get
            Return Me.infoMandSindField
        End Get
        Set
            Me.infoMandSindField = value
        End Set
    End Property
    
    Public Property infoMandElet() As EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandElet
        Get
            Return Me.infoMandEletField
        End Get
        Set
            Me.infoMandEletField = value
        End Set
    End Property
End Class

''' <summary>
''' dtInicio has no flag and is always written. dtFim is written only when dtFimSpecified is True.
''' Nothing here checks that dtFim falls on or after dtInicio.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")>  _
Public Class EvtAfastTempInfoAfastamentoIniAfastamentoPerAquis
    
    Private dtInicioField As Date
    
    Private dtFimField As Date
    
    Private dtFimFieldSpecified As Boolean
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtInicio() As Date
        Get
            Return Me.dtInicioField
        End Get
        Set
            Me.dtInicioField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
    Public Property dtFim() As Date
        Get
            Return Me.dtFimField
        End Get
        Set
            Me.dtFimField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property dtFimSpecified() As Boolean
        Get
            Return Me.dtFimFieldSpecified
        End Get
        Set
            Me.dtFimFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' cnpjMandElet is a plain string with no format check, and its element is omitted when the value
''' is Nothing. indRemunCargo is also gated by indRemunCargoSpecified, so it is written only when
''' that flag is True, even if the string is set.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")>  _
Public Class EvtAfastTempInfoAfastamentoIniAfastamentoInfoMandElet
    
    Private cnpjMandEletField As String
    
    Private indRemunCargoField As String
    
    Private indRemunCargoFieldSpecified As Boolean
    
    Public Property cnpjMandElet() As String
        Get
            Return Me.cnpjMandEletField
        End Get
        Set
            Me.cnpjMandEletField = value
        End Set
    End Property
    
    Public Property indRemunCargo() As String
        Get
            Return Me.indRemunCargoField
        End Get
        Set
            Me.indRemunCargoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indRemunCargoSpecified() As Boolean
        Get
            Return Me.indRemunCargoFieldSpecified
        End Get
        Set
            Me.indRemunCargoFieldSpecified = value
        End Set
    End Property
End Class

''' <summary>
''' origRetif has no Specified flag, so it is always written, as 0 if never set. tpProc is written
''' only when tpProcSpecified is True. nrProc is omitted when Nothing. Nothing in this class ties
''' nrProc to tpProc.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtAfastTemp/v_S_01_00_00")>  _
Public Class EvtAfastTempInfoAfastamentoInfoRetif
    
    Private origRetifField As Short
    
    Private tpProcField As Short
    
    Private tpProcFieldSpecified As Boolean
    
    Private nrProcField As String
    
    Public Property origRetif() As Short
        Get
            Return Me.origRetifField
        End Get
        Set
            Me.origRetifField = value
        End Set
    End Property
    
    Public Property tpProc() As Short
        Get
            Return Me.tpProcField
        End Get
        Set
            Me.tpProcField = value
        End Set
    End Property
    
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property tpProcSpecified() As Boolean
        Get
            Return Me.tpProcFieldSpecified
        End Get
        Set
            Me.tpProcFieldSpecified = value
        End Set
    End Property
    
    Public Property nrProc() As String
        Get
            Return Me.nrProcField
        End Get
        Set
            Me.nrProcField = value
        End Set
    End Property
End Class

End Namespace
