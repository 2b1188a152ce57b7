Imports System.Xml.Serialization

Namespace ref.nl.minlnv.machtigingenws
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class vastleggenMachtigingenResponseType
        Inherits vastleggenMachtigingenType
        
        ''' <summary>
        ''' Backs machtigingenResponse. Because the property puts XmlElementAttribute on an array,
        ''' each item is written as its own sibling machtigingenResponse element with no enclosing
        ''' parent, and a Nothing array writes no elements at all.
        ''' </summary>
        Private machtigingenResponseField() As machtigingVastleggenResponseType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("machtigingenResponse")>  _
        Public Property machtigingenResponse() As machtigingVastleggenResponseType()
            Get
                ' Hands back the stored array itself, so changes the caller makes to its items
                ' show up in this object.
                Return Me.machtigingenResponseField
            End Get
            Set
                ' Keeps the caller's array reference as given, without copying or checking it.
                Me.machtigingenResponseField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class machtigingVastleggenResponseType
        Inherits machtigingVastleggenType
        
        ''' <summary>
        ''' XmlSerializer writes this after the members inherited from machtigingVastleggenType,
        ''' since base-class members come first.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Because of IsNullable:=true on the property, a Nothing value is written as an element
        ''' marked xsi:nil instead of being left out.
        ''' </summary>
        Private korteOmschrijvingOvereenkomstField As String
        
        '''<remarks/>
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property korteOmschrijvingOvereenkomst() As String
            Get
                Return Me.korteOmschrijvingOvereenkomstField
            End Get
            Set
                Me.korteOmschrijvingOvereenkomstField = value
            End Set
        End Property
    End Class
End Namespace
