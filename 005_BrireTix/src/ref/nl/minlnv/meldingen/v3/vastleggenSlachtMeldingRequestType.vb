' Request for a slaughter notification. It holds the inherited header followed by a repeated list
' of per-animal items, unlike the emergency-slaughter request, which carries a single item.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
'''Bericht voor het vastleggen van een slachtmelding. Zie ook de beschrijving bij element 'SERVICE : vastleggenSlachtMelding'
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenSlachtMeldingRequestType
    Inherits vastleggenMeldingType
    
    Private diergegevensSlachtRequestField() As diergegevensSlachtRequestType
    
    ''' <summary>
    ''' The element name on the array makes each item a separate diergegevensSlachtRequest element
    ''' with no wrapper; a Nothing array writes no items.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensSlachtRequest", Order:=0)>  _
    Public Property diergegevensSlachtRequest() As diergegevensSlachtRequestType()
        Get
            Return Me.diergegevensSlachtRequestField
        End Get
        Set
            ' Only assigning a new array raises PropertyChanged; editing entries in place does
            ' not.
            Me.diergegevensSlachtRequestField = value
            Me.RaisePropertyChanged("diergegevensSlachtRequest")
        End Set
    End Property
End Class

End Namespace
