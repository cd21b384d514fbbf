' Binds parts of the evtComProd event XML to plain objects for XmlSerializer, all as anonymous
' types in the evtComProd schema namespace. An EvtComProdInfoComProdIdeEstabelTpComercIdeAdquir
' entry carries an identifier pair, an amount and a flat list of nfs entries. Each nfs entry is an
' EvtComProdInfoComProdIdeEstabelTpComercIdeAdquirNfs holding text document fields, a date-only
' issue date and four amounts. EvtComProdInfoComProdIdeEstabelTpComercInfoProcJud stands apart,
' with text identifiers and three amounts that are written only when their Specified flags are
' set. No state is shared between instances; callers fill properties and pass the containing
' object to the serializer.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtComProd
    
    ''' <summary>
    ''' No constructor, so nfs starts as Nothing and every number at 0. tpInsc and vrComerc are
    ''' always written, and nrInsc only once assigned.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v_S_01_00_00")>  _
    Public Class EvtComProdInfoComProdIdeEstabelTpComercIdeAdquir
        
        Private tpInscField As Short
        
        Private nrInscField As String
        
        ''' <summary>
        ''' Always serialized, as 0 when unset, since no Specified companion exists.
        ''' </summary>
        Private vrComercField As Double
        
        Private nfsField() As EvtComProdInfoComProdIdeEstabelTpComercIdeAdquirNfs
        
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
        
        Public Property vrComerc() As Double
            Get
                Return Me.vrComercField
            End Get
            Set
                Me.vrComercField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each item becomes its own nfs sibling after vrComerc: two entries give two nfs elements
        ''' with no wrapper, and zero items or Nothing give none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("nfs")>  _
        Public Property nfs() As EvtComProdInfoComProdIdeEstabelTpComercIdeAdquirNfs()
            Get
                Return Me.nfsField
            End Get
            Set
                Me.nfsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Every value here is mandatory in output. The strings appear when non-Nothing, while the date
    ''' and the four Doubles are always written, defaulting to 0 or to the minimum Date value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v_S_01_00_00")>  _
    Public Class EvtComProdInfoComProdIdeEstabelTpComercIdeAdquirNfs
        
        ''' <summary>
        ''' serie and nrDocto are text, so their characters, including leading zeros, pass through
        ''' unchanged.
        ''' </summary>
        Private serieField As String
        
        Private nrDoctoField As String
        
        Private dtEmisNFField As Date
        
        Private vlrBrutoField As Double
        
        Private vrCPDescPRField As Double
        
        Private vrRatDescPRField As Double
        
        Private vrSenarDescField As Double
        
        Public Property serie() As String
            Get
                Return Me.serieField
            End Get
            Set
                Me.serieField = value
            End Set
        End Property
        
        Public Property nrDocto() As String
            Get
                Return Me.nrDoctoField
            End Get
            Set
                Me.nrDoctoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' DataType date makes the serializer write only the calendar part in yyyy-MM-dd form. A
        ''' value with a 14:30 time of day loses that time on output, and reading it back gives
        ''' midnight of the same day.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtEmisNF() As Date
            Get
                Return Me.dtEmisNFField
            End Get
            Set
                Me.dtEmisNFField = value
            End Set
        End Property
        
        Public Property vlrBruto() As Double
            Get
                Return Me.vlrBrutoField
            End Get
            Set
                Me.vlrBrutoField = value
            End Set
        End Property
        
        Public Property vrCPDescPR() As Double
            Get
                Return Me.vrCPDescPRField
            End Get
            Set
                Me.vrCPDescPRField = value
            End Set
        End Property
        
        Public Property vrRatDescPR() As Double
            Get
                Return Me.vrRatDescPRField
            End Get
            Set
                Me.vrRatDescPRField = value
            End Set
        End Property
        
        Public Property vrSenarDesc() As Double
            Get
                Return Me.vrSenarDescField
            End Get
            Set
                Me.vrSenarDescField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' tpProc is always written, and nrProc and codSusp only when non-Nothing. Each of the three
    ''' amounts is written only when its Specified flag is True.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v_S_01_00_00")>  _
    Public Class EvtComProdInfoComProdIdeEstabelTpComercInfoProcJud
        
        Private tpProcField As Short
        
        Private nrProcField As String
        
        Private codSuspField As String
        
        Private vrCPSuspField As Double
        
        ''' <summary>
        ''' Set to True by the serializer when vrCPSusp is read, and checked before vrCPSusp is
        ''' written. An amount of 0 with this flag True is still emitted, so "zero" and "absent"
        ''' stay distinct.
        ''' </summary>
        Private vrCPSuspFieldSpecified As Boolean
        
        Private vrRatSuspField As Double
        
        Private vrRatSuspFieldSpecified As Boolean
        
        Private vrSenarSuspField As Double
        
        Private vrSenarSuspFieldSpecified As Boolean
        
        Public Property tpProc() As Short
            Get
                Return Me.tpProcField
            End Get
            Set
                Me.tpProcField = value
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
        
        ''' <summary>
        ''' Typed as an XML integer yet stored as text, so the code keeps any leading zeros and is
        ''' never range-checked against a .NET integer type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="integer")>  _
        Public Property codSusp() As String
            Get
                Return Me.codSuspField
            End Get
            Set
                Me.codSuspField = value
            End Set
        End Property
        
        Public Property vrCPSusp() As Double
            Get
                Return Me.vrCPSuspField
            End Get
            Set
                Me.vrCPSuspField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vrCPSuspSpecified() As Boolean
            Get
                Return Me.vrCPSuspFieldSpecified
            End Get
            Set
                Me.vrCPSuspFieldSpecified = value
            End Set
        End Property
        
        Public Property vrRatSusp() As Double
            Get
                Return Me.vrRatSuspField
            End Get
            Set
                Me.vrRatSuspField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vrRatSuspSpecified() As Boolean
            Get
                Return Me.vrRatSuspFieldSpecified
            End Get
            Set
                Me.vrRatSuspFieldSpecified = value
            End Set
        End Property
        
        Public Property vrSenarSusp() As Double
            Get
                Return Me.vrSenarSuspField
            End Get
            Set
                Me.vrSenarSuspField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property vrSenarSuspSpecified() As Boolean
            Get
                Return Me.vrSenarSuspFieldSpecified
            End Get
            Set
                Me.vrSenarSuspFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
