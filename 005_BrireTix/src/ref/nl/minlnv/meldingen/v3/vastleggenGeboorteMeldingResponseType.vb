' Shapes the reply to a birth report. Like its request it has no transport block, only a list of
' per-animal birth results. That list sits at Order 0, right after the base-class elements of
' vastleggenMeldingType.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenGeboorteMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private diergegevensGeboorteResponseField() As diergegevensGeboorteResponseType
    
    ''' <summary>
    ''' Results are repeated diergegevensGeboorteResponse elements; if none are present, the
    ''' property remains Nothing after reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensGeboorteResponse", Order:=0)>  _
    Public Property diergegevensGeboorteResponse() As diergegevensGeboorteResponseType()
        Get
            Return Me.diergegevensGeboorteResponseField
        End Get
        Set
            Me.diergegevensGeboorteResponseField = value
            Me.RaisePropertyChanged("diergegevensGeboorteResponse")
        End Set
    End Property
    
End Class
End Namespace
