' Shapes the reply to a departure report. It uses the same transport block type as the request and
' pairs it with a list of diergegevensSelResponseType results. These two follow the base-class
' elements, in Order 0 then 1. Every assignment raises PropertyChanged with the property's name
' via the inherited method.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenAfvoerMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportAfvoerGegevensField As transportAfvoerGegevensType
    
    Private diergegevensSelResponseField() As diergegevensSelResponseType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property transportAfvoerGegevens() As transportAfvoerGegevensType
        Get
            Return Me.transportAfvoerGegevensField
        End Get
        Set
            Me.transportAfvoerGegevensField = value
            Me.RaisePropertyChanged("transportAfvoerGegevens")
        End Set
    End Property
    
    ''' <summary>
    ''' Results appear as repeated diergegevensSelResponse elements; an absent list reads back as
    ''' Nothing, not as a zero-length array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensSelResponse", Order:=1)>  _
    Public Property diergegevensSelResponse() As diergegevensSelResponseType()
        Get
            Return Me.diergegevensSelResponseField
        End Get
        Set
            Me.diergegevensSelResponseField = value
            Me.RaisePropertyChanged("diergegevensSelResponse")
        End Set
    End Property
    
End Class
End Namespace
