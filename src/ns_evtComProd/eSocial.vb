Imports System.Xml.Serialization

Namespace ns_evtComProd
    
    ''' <summary>
    ''' Document root: XmlRoot names the root element eSocial in the event namespace. Its
    ''' only child is evtComProd.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v_S_01_00_00"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v_S_01_00_00", IsNullable:=false)>  _
    Public Class eSocial
        
        ''' <summary>
        ''' Created along with the root so the single evtComProd child always exists. Only assigning
        ''' Nothing keeps it out of the serialized document.
        ''' </summary>
        Private evtComProdField As New EvtComProd()
        
        Public Property evtComProd() As EvtComProd
            Get
                Return Me.evtComProdField
            End Get
            Set
                Me.evtComProdField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' The children are emitted in declaration order, ideEvento before infoComProd. The Id property
    ''' becomes an attribute of evtComProd rather than a child element.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v_S_01_00_00")>  _
    Public Class EvtComProd
        
        ''' <summary>
        ''' The event identification uses the T_ideEvento_folha_mensal_PF type, not
        ''' T_ideEvento_folha_mensal. Because of that, values built for one event's ideEvento cannot
        ''' be assigned to the other's without conversion.
        ''' </summary>
        Private ideEventoField As New T_ideEvento_folha_mensal_PF()
        
        ''' <summary>
        ''' Eager instance, so nested data can be written through infoComProd.ideEstabel without
        ''' creating intermediate objects first.
        ''' </summary>
        Private infoComProdField As New EvtComProdInfoComProd()
        
        Private idField As String
        
        Public Property ideEvento() As T_ideEvento_folha_mensal_PF
            Get
                Return Me.ideEventoField
            End Get
            Set
                Me.ideEventoField = value
            End Set
        End Property
        
        Public Property infoComProd() As EvtComProdInfoComProd
            Get
                Return Me.infoComProdField
            End Get
            Set
                Me.infoComProdField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Must hold a valid NCName because the attribute is typed xs:ID; a Nothing value leaves
        ''' the attribute out.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="ID")>  _
        Public Property Id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' A single-child wrapper: infoComProd contains only ideEstabel, qualified with the same event
    ''' namespace as its parent.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtComProd/v_S_01_00_00")>  _
    Public Class EvtComProdInfoComProd
        
        ''' <summary>
        ''' Created with the wrapper, so an untouched instance still serializes an empty ideEstabel
        ''' element. On reading, an absent ideEstabel leaves this default in place.
        ''' </summary>
        Private ideEstabelField As New EvtComProdInfoComProdIdeEstabel()
        
        Public Property ideEstabel() As EvtComProdInfoComProdIdeEstabel
            Get
                Return Me.ideEstabelField
            End Get
            Set
                Me.ideEstabelField = value
            End Set
        End Property
    End Class
End Namespace
