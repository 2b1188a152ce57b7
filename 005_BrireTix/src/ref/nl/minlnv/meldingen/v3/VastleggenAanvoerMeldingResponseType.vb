' Shapes the reply to an arrival report. It shares the request's transport block type but holds
' per-animal results of diergroepsgegevensResponseType. The base-class elements are written before
' the transport block, and the results follow it. Each setter stores its value and raises
' PropertyChanged through the method inherited from vastleggenMeldingType.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenAanvoerMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportAanvoerGegevensField As transportAanvoerGegevensType
    
    Private diergegevensResponseField() As diergroepsgegevensResponseType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property transportAanvoerGegevens() As transportAanvoerGegevensType
        Get
            Return Me.transportAanvoerGegevensField
        End Get
        Set
            Me.transportAanvoerGegevensField = value
            Me.RaisePropertyChanged("transportAanvoerGegevens")
        End Set
    End Property
    
    ''' <summary>
    ''' Each result is a separate diergegevensResponse element directly under the response. When
    ''' none are present on reading, the property stays Nothing, so callers should test for Nothing
    ''' before looping.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensResponse", Order:=1)>  _
    Public Property diergegevensResponse() As diergroepsgegevensResponseType()
        Get
            Return Me.diergegevensResponseField
        End Get
        Set
            Me.diergegevensResponseField = value
            Me.RaisePropertyChanged("diergegevensResponse")
        End Set
    End Property
    
End Class
End Namespace
