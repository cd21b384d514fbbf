' Models parts of the evtCessao event for XmlSerializer: the worker link identified by CPF and
' matricula, the employer identification, and the infoCessao choice between a start record and an
' end record. That choice is one Object-typed property. The runtime type of the stored object
' decides which element is written, and the element name decides which type is created when
' reading. Every other member is a plain backing field with pass-through accessors.
Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ns_evtCessao
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCessao/v_S_01_00_00")>  _
    Partial Public Class T_ideVinculo
        
        ''' <summary>
        ''' Both are strings; a member left as Nothing is omitted from the output.
        ''' </summary>
        Private cpfTrabField As String
        
        Private matriculaField As String
        
        Public Property cpfTrab() As String
            Get
                Return Me.cpfTrabField
            End Get
            Set
                Me.cpfTrabField = value
            End Set
        End Property
        
        Public Property matricula() As String
            Get
                Return Me.matriculaField
            End Get
            Set
                Me.matriculaField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.esocial.gov.br/schema/evt/evtCessao/v_S_01_00_00")>  _
    Partial Public Class T_ideEmpregador_cnpj
        
        ''' <summary>
        ''' Independent of the T_ideEmpregador_cnpj class in ns_evtCdBenTerm even though the members
        ''' match. tpInsc is always serialized, with 0 when it is unset.
        ''' </summary>
        Private tpInscField As Short
        
        Private nrInscField As String
        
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
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCessao/v_S_01_00_00")>  _
    Partial Public Class EvtCessaoInfoCessao
        
        ''' <summary>
        ''' Holds whichever branch of the choice is present, or Nothing when no branch is set.
        ''' </summary>
        Private itemField As Object
        
        ''' <summary>
        ''' On write, an EvtCessaoInfoCessaoIniCessao instance becomes an iniCessao element and an
        ''' EvtCessaoInfoCessaoFimCessao instance becomes a fimCessao element. Any other type makes
        ''' XmlSerializer throw InvalidOperationException, and Nothing writes neither element. On
        ''' read, the element name picks the type, so callers test the object with TypeOf before
        ''' casting it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("fimCessao", GetType(EvtCessaoInfoCessaoFimCessao)),  _
         System.Xml.Serialization.XmlElementAttribute("iniCessao", GetType(EvtCessaoInfoCessaoIniCessao))>  _
        Public Property Item() As Object
            Get
                Return Me.itemField
            End Get
            Set
                Me.itemField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("xsd", "4.8.3928.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://www.esocial.gov.br/schema/evt/evtCessao/v_S_01_00_00")>  _
    Partial Public Class EvtCessaoInfoCessaoIniCessao
        
        Private dtIniCessaoField As Date
        
        Private cnpjCessField As String
        
        Private respRemunField As String
        
        ''' <summary>
        ''' Written as a date with no time part; an unset value is still written, as 0001-01-01.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property dtIniCessao() As Date
            Get
                Return Me.dtIniCessaoField
            End Get
            Set
                Me.dtIniCessaoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when it is not Nothing; no format is checked here.
        ''' </summary>
        Public Property cnpjCess() As String
            Get
                Return Me.cnpjCessField
            End Get
            Set
                Me.cnpjCessField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Held as free text, not as a Boolean or an enum, so whatever string is assigned is
        ''' written unchanged.
        ''' </summary>
        Public Property respRemun() As String
            Get
                Return Me.respRemunField
            End Get
            Set
                Me.respRemunField = value
            End Set
        End Property
    End Class
    
End Namespace
