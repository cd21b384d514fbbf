' Defines two data holders that XmlSerializer converts to and from elements in the evtReabreEvPer
' namespace: an event-identification block without the rectification fields, and an
' employer-identification block. Each property only reads or writes its backing field, so nothing
' is validated or defaulted here and values reach the XML exactly as assigned. The one optional
' value, indGuia, is written only when its Specified flag is also set to True.
Imports System.Xml.Serialization

Namespace ns_evtReabreEvPer

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtReabreEvPer/v_S_01_00_00")> _
Public Class T_ideEvento_folha_sem_retificacao

    ''' <summary>
    ''' Short members default to 0 and have no Specified flag, so indApuracao, tpAmb and procEmi are
    ''' always serialized and go out as 0 if never assigned. perApur and verProc are left out while
    ''' they are Nothing.
    ''' </summary>
    Private indApuracaoField As Short

    Private perApurField As String

    Private indGuiaField As Short

    ''' <summary>
    ''' XmlSerializer writes indGuia only while this is True, and sets it to True when it reads a
    ''' document that contains indGuia. Assigning indGuia without also setting indGuiaSpecified
    ''' leaves the element out.
    ''' </summary>
    Private indGuiaFieldSpecified As Boolean

    Private tpAmbField As Short

    Private procEmiField As Short

    Private verProcField As String

    '''<remarks/>
    Public Property indApuracao() As Short
        Get
            Return Me.indApuracaoField
        End Get
        Set(ByVal value As Short)
            Me.indApuracaoField = value
        End Set
    End Property

    '''<remarks/>
    Public Property perApur() As String
        Get
            Return Me.perApurField
        End Get
        Set(ByVal value As String)
            Me.perApurField = value
        End Set
    End Property

    '''<remarks/>
    Public Property indGuia() As Short
        Get
            Return Me.indGuiaField
        End Get
        Set(ByVal value As Short)
            Me.indGuiaField = value
        End Set
    End Property

    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()> _
    Public Property indGuiaSpecified() As Boolean
        Get
            ' XmlIgnore keeps this flag out of the XML; its only job is to control whether indGuia
            ' is written.
            Return Me.indGuiaFieldSpecified
        End Get
        Set(ByVal value As Boolean)
            Me.indGuiaFieldSpecified = value
        End Set
    End Property

    '''<remarks/>
    Public Property tpAmb() As Short
        Get
            Return Me.tpAmbField
        End Get
        Set(ByVal value As Short)
            Me.tpAmbField = value
        End Set
    End Property

    '''<remarks/>
    Public Property procEmi() As Short
        Get
            Return Me.procEmiField
        End Get
        Set(ByVal value As Short)
            Me.procEmiField = value
        End Set
    End Property

    '''<remarks/>
    Public Property verProc() As String
        Get
            Return Me.verProcField
        End Get
        Set(ByVal value As String)
            Me.verProcField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"), _
 System.SerializableAttribute(), _
 System.Diagnostics.DebuggerStepThroughAttribute(), _
 System.ComponentModel.DesignerCategoryAttribute("code"), _
 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.esocial.gov.br/schema/evt/evtReabreEvPer/v_S_01_00_00")> _
Public Class T_ideEmpregador
    ''' <summary>
    ''' Has the same shape as the T_ideEmpregador classes in other event namespaces but is bound to
    ''' this namespace, so instances cannot be swapped between events. Nothing here checks nrInsc
    ''' against tpInsc.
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

End Namespace
