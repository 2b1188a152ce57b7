' Answer to an emergency-slaughter notification. It holds the inherited header followed by exactly
' one slot for the animal's answer data, matching the single-animal shape of the request.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
'''Antwoord bij het vastleggen van een noodslachtbericht. Zie ook de beschrijving bij element 'SERVICE : vastleggenNoodslachtMelding'
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenNoodslachtMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private diergegevensNoodslachtResponseField As diergegevensNoodslachtResponseType
    
    ''' <summary>
    ''' One object, not an array: at most one diergegevensNoodslachtResponse element is written, and
    ''' none when the value is Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property diergegevensNoodslachtResponse() As diergegevensNoodslachtResponseType
        Get
            Return Me.diergegevensNoodslachtResponseField
        End Get
        Set
            ' Replacing the object raises the event; changing its own properties does not raise
            ' this class's event.
            Me.diergegevensNoodslachtResponseField = value
            Me.RaisePropertyChanged("diergegevensNoodslachtResponse")
        End Set
    End Property
End Class

End Namespace
