' Builds a birth report request. Unlike the other report types it has no transport block, only a
' list of per-animal birth entries. That list sits at Order 0, so it directly follows the
' base-class elements in the XML.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenGeboorteMeldingRequestType
    Inherits vastleggenMeldingType
    
    Private diergegevensGeboorteRequestField() As diergegevensGeboorteRequestType
    
    ''' <summary>
    ''' Items are written as repeated diergegevensGeboorteRequest elements; a Nothing array sends
    ''' none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensGeboorteRequest", Order:=0)>  _
    Public Property diergegevensGeboorteRequest() As diergegevensGeboorteRequestType()
        Get
            Return Me.diergegevensGeboorteRequestField
        End Get
        Set
            Me.diergegevensGeboorteRequestField = value
            Me.RaisePropertyChanged("diergegevensGeboorteRequest")
        End Set
    End Property
    
End Class
End Namespace
