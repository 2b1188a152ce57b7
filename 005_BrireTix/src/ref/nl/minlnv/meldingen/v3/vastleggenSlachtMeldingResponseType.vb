' Answer to a slaughter notification. It holds the inherited header followed by the per-animal
' answers as a repeated list, mirroring the list in vastleggenSlachtMeldingRequestType.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
'''Antwoord bij het vastleggen van een slachtbericht. Zie ook de beschrijving bij element 'SERVICE : vastleggenSlachtMelding'
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenSlachtMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private diergegevensSlachtResponseField() As diergegevensSlachtResponseType
    
    ''' <summary>
    ''' Each array item is written as its own diergegevensSlachtResponse element directly under the
    ''' message; a Nothing array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensSlachtResponse", Order:=0)>  _
    Public Property diergegevensSlachtResponse() As diergegevensSlachtResponseType()
        Get
            Return Me.diergegevensSlachtResponseField
        End Get
        Set
            ' Assigning a new array raises the event; modifying items inside the current array
            ' runs no setter and sends no notification.
            Me.diergegevensSlachtResponseField = value
            Me.RaisePropertyChanged("diergegevensSlachtResponse")
        End Set
    End Property
End Class

End Namespace
