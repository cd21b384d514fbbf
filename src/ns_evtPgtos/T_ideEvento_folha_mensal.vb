' Carries the ideEvento header used by evtPgtos: indRetif with nrRecibo, perApur, an optional
' indGuia, and tpAmb, procEmi and verProc. Every Short member except indGuia is always serialized,
' so each one needs a real value before writing, because an unset one goes out as 0. indGuia is
' emitted only when indGuiaSpecified is True.
Imports System.Xml.Serialization

Namespace ns_evtPgtos

<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtPgtos/v_S_01_00_00")>  _
Partial Public Class T_ideEvento_folha_mensal
    
    Private indRetifField As Short
    
    ''' <summary>
    ''' A Nothing receipt number omits the nrRecibo element.
    ''' </summary>
    Private nrReciboField As String
    
    ''' <summary>
    ''' perApur is free text here, and this class does not check its format.
    ''' </summary>
    Private perApurField As String
    
    Private indGuiaField As Short
    
    ''' <summary>
    ''' The serializer writes indGuia only when this flag is True, and it sets the flag on reading
    ''' when indGuia was present.
    ''' </summary>
    Private indGuiaFieldSpecified As Boolean
    
    Private tpAmbField As Short
    
    Private procEmiField As Short
    
    Private verProcField As String
    
    Public Property indRetif() As Short
        Get
            Return Me.indRetifField
        End Get
        Set
            Me.indRetifField = value
        End Set
    End Property
    
    Public Property nrRecibo() As String
        Get
            Return Me.nrReciboField
        End Get
        Set
            Me.nrReciboField = value
        End Set
    End Property
    
    Public Property perApur() As String
        Get
            Return Me.perApurField
        End Get
        Set
            Me.perApurField = value
        End Set
    End Property
    
    Public Property indGuia() As Short
        Get
            Return Me.indGuiaField
        End Get
        Set
            Me.indGuiaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' XmlIgnore keeps this flag out of the XML. Set it True whenever indGuia is assigned, or the
    ''' value is silently dropped.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indGuiaSpecified() As Boolean
        Get
            Return Me.indGuiaFieldSpecified
        End Get
        Set
            Me.indGuiaFieldSpecified = value
        End Set
    End Property
    
    Public Property tpAmb() As Short
        Get
            Return Me.tpAmbField
        End Get
        Set
            Me.tpAmbField = value
        End Set
    End Property
    
    Public Property procEmi() As Short
        Get
            Return Me.procEmiField
        End Get
        Set
            Me.procEmiField = value
        End Set
    End Property
    
    Public Property verProc() As String
        Get
            Return Me.verProcField
        End Get
        Set
            Me.verProcField = value
        End Set
    End Property
End Class

End Namespace
