' Holds the event-identification block and the multiple-employment block of an evtDeslig event as
' property bags for XmlSerializer, with no logic beyond storing values. T_infoMV owns an array of
' T_infoMVRemunOutrEmpr items, each written as a repeated remunOutrEmpr element, while
' T_ideEvento_trab_indGuia stands alone. Both T_ classes are named XML types, unlike the anonymous
' T_infoMVRemunOutrEmpr, and indGuia is the only optional number, guarded by its Specified flag.
Imports System.Xml.Serialization

Namespace ns_evtDeslig
'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
Partial Public Class T_ideEvento_trab_indGuia
    
    ''' <summary>
    ''' indRetif, tpAmb and procEmi are Shorts without flags, so all three are always written, as 0
    ''' when unset.
    ''' </summary>
    Private indRetifField As Short
    
    ''' <summary>
    ''' nrRecibo and verProc are strings and are omitted while Nothing; nothing here ties nrRecibo
    ''' to indRetif.
    ''' </summary>
    Private nrReciboField As String
    
    Private indGuiaField As Short
    
    ''' <summary>
    ''' indGuia is written only while this is True, so with indGuia = 1 and this left False the
    ''' output has no indGuia element; the serializer sets it to True on read when the element is
    ''' present.
    ''' </summary>
    Private indGuiaFieldSpecified As Boolean
    
    Private tpAmbField As Short
    
    Private procEmiField As Short
    
    Private verProcField As String
    
    '''<remarks/>
    Public Property indRetif() As Short
        Get
            Return Me.indRetifField
        End Get
        Set
            Me.indRetifField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nrRecibo() As String
        Get
            Return Me.nrReciboField
        End Get
        Set
            Me.nrReciboField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property indGuia() As Short
        Get
            Return Me.indGuiaField
        End Get
        Set
            Me.indGuiaField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property indGuiaSpecified() As Boolean
        Get
            Return Me.indGuiaFieldSpecified
        End Get
        Set
            Me.indGuiaFieldSpecified = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property tpAmb() As Short
        Get
            Return Me.tpAmbField
        End Get
        Set
            Me.tpAmbField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property procEmi() As Short
        Get
            Return Me.procEmiField
        End Get
        Set
            Me.procEmiField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property verProc() As String
        Get
            Return Me.verProcField
        End Get
        Set
            Me.verProcField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
Partial Public Class T_infoMV
    
    ''' <summary>
    ''' A Short with no flag, so indMV is always written, as 0 when the caller never sets it.
    ''' </summary>
    Private indMVField As Short
    
    ''' <summary>
    ''' Nothing by default; each item becomes a remunOutrEmpr element beside indMV, so two items
    ''' give two elements and Nothing gives none.
    ''' </summary>
    Private remunOutrEmprField() As T_infoMVRemunOutrEmpr
    
    '''<remarks/>
    Public Property indMV() As Short
        Get
            Return Me.indMVField
        End Get
        Set
            Me.indMVField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute("remunOutrEmpr")>  _
    Public Property remunOutrEmpr() As T_infoMVRemunOutrEmpr()
        Get
            Return Me.remunOutrEmprField
        End Get
        Set
            Me.remunOutrEmprField = value
        End Set
    End Property
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtDeslig/v_S_01_00_00")>  _
Partial Public Class T_infoMVRemunOutrEmpr
    
    Private tpInscField As Short
    
    Private nrInscField As String
    
    ''' <summary>
    ''' Mapped to the XML Schema integer type but held as String, so the category passes through as
    ''' text; Nothing omits it.
    ''' </summary>
    Private codCategField As String
    
    ''' <summary>
    ''' Always written through XmlConvert's invariant formatting, so 3500.5 stays 3500.5 in any
    ''' culture; tpInsc is likewise always written, and nrInsc is omitted when Nothing.
    ''' </summary>
    Private vlrRemunOEField As Double
    
    '''<remarks/>
    Public Property tpInsc() As Short
        Get
            Return Me.tpInscField
        End Get
        Set
            Me.tpInscField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property nrInsc() As String
        Get
            Return Me.nrInscField
        End Get
        Set
            Me.nrInscField = value
        End Set
    End Property
    
    '''<remarks/>
    <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
    Public Property codCateg() As String
        Get
            Return Me.codCategField
        End Get
        Set
            Me.codCategField = value
        End Set
    End Property
    
    '''<remarks/>
    Public Property vlrRemunOE() As Double
        Get
            Return Me.vlrRemunOEField
        End Get
        Set
            Me.vlrRemunOEField = value
        End Set
    End Property
End Class
End Namespace
