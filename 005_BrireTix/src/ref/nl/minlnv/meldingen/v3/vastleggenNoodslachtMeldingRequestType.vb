' Request for an emergency-slaughter notification. It holds the inherited header plus one
' diergegevensNoodslachtRequest element, not a repeated list.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenNoodslachtMeldingRequestType
    Inherits vastleggenMeldingType
    
    Private diergegevensNoodslachtRequestField As diergegevensNoodslachtRequestType
    
    ''' <summary>
    ''' A single object rather than an array, so it serializes as at most one element; if left
    ''' Nothing, the element is omitted.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property diergegevensNoodslachtRequest() As diergegevensNoodslachtRequestType
        Get
            Return Me.diergegevensNoodslachtRequestField
        End Get
        Set
            ' Notifies through the base class's protected RaisePropertyChanged.
            Me.diergegevensNoodslachtRequestField = value
            Me.RaisePropertyChanged("diergegevensNoodslachtRequest")
        End Set
    End Property
End Class

End Namespace
