' Builds an arrival report request. It carries a transport block and a list of animal-group
' entries on top of whatever vastleggenMeldingType defines. XmlSerializer writes the base-class
' elements first, then transportAanvoerGegevens, then the repeated diergegevensRequest items. The
' setters use the inherited RaisePropertyChanged to notify listeners.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenAanvoerMeldingRequestType
    Inherits vastleggenMeldingType
    
    Private transportAanvoerGegevensField As transportAanvoerGegevensType
    
    Private diergegevensRequestField() As diergroepsgegevensRequestType
    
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
    ''' Items are written as sibling diergegevensRequest elements with no wrapper. A Nothing array
    ''' emits none, and an empty input list reads back as Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensRequest", Order:=1)>  _
    Public Property diergegevensRequest() As diergroepsgegevensRequestType()
        Get
            Return Me.diergegevensRequestField
        End Get
        Set
            Me.diergegevensRequestField = value
            Me.RaisePropertyChanged("diergegevensRequest")
        End Set
    End Property
    
End Class
End Namespace
