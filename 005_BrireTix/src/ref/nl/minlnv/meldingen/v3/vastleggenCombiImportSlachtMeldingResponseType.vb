' Carries the service's answer to a combined import/slaughter notification. It holds the inherited
' header, followed by one transport block and a repeated list of per-animal answers. The two
' elements here come after the base class's five, in Order 0 then 1. Assignments notify through
' the base class's protected RaisePropertyChanged.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
'''Antwoord bij het vastleggen van een combibericht import/slacht. Zie ook de beschrijving bij element 'SERVICE : vastleggenCombiImportSlachtMelding'
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenCombiImportSlachtMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportCombiImportSlachtGegevensField As transportCombiImportSlachtGegevensType
    
    Private diergegevensCombiImportSlachtResponseField() As diergegevensCombiImportSlachtResponseType
    
    ''' <summary>
    ''' A single object, so it appears as at most one element; if left Nothing, the element is
    ''' omitted on writing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property transportCombiImportSlachtGegevens() As transportCombiImportSlachtGegevensType
        Get
            Return Me.transportCombiImportSlachtGegevensField
        End Get
        Set
            Me.transportCombiImportSlachtGegevensField = value
            Me.RaisePropertyChanged("transportCombiImportSlachtGegevens")
        End Set
    End Property
    
    ''' <summary>
    ''' Each array item becomes a separate diergegevensCombiImportSlachtResponse element directly
    ''' under the message, without an enclosing list element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensCombiImportSlachtResponse", Order:=1)>  _
    Public Property diergegevensCombiImportSlachtResponse() As diergegevensCombiImportSlachtResponseType()
        Get
            Return Me.diergegevensCombiImportSlachtResponseField
        End Get
        Set
            ' Swapping the array raises the event, but editing entries of the array already held
            ' does not.
            Me.diergegevensCombiImportSlachtResponseField = value
            Me.RaisePropertyChanged("diergegevensCombiImportSlachtResponse")
        End Set
    End Property
End Class

End Namespace
