' Builds a departure report request. It holds one departure transport block and a list of animal
' selections, after the elements of vastleggenMeldingType. The Order values place the transport
' block first and the selection list second within this class. Setters raise PropertyChanged
' through the inherited RaisePropertyChanged.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenAfvoerMeldingRequestType
    Inherits vastleggenMeldingType
    
    Private transportAfvoerGegevensField As transportAfvoerGegevensType
    
    Private diergegevensSelRequestField() As diergegevensSelRequestType
    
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
    ''' Serialized as repeated diergegevensSelRequest elements without a wrapper. A Nothing array
    ''' writes none, and no items on reading leave it Nothing.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensSelRequest", Order:=1)>  _
    Public Property diergegevensSelRequest() As diergegevensSelRequestType()
        Get
            Return Me.diergegevensSelRequestField
        End Get
        Set
            Me.diergegevensSelRequestField = value
            Me.RaisePropertyChanged("diergegevensSelRequest")
        End Set
    End Property
    
End Class
End Namespace
