' Extends the request type with a processing result and a list of meldingen, so one object carries
' the request's fields followed by the results. Its setters raise the inherited PropertyChanged
' through the base class's protected RaisePropertyChanged.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Namespace ref.nl.minlnv.meldingen.v3
<GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 SerializableAttribute(),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class raadplegenMeldingAlgResponseType
    Inherits raadplegenMeldingAlgRequestType
    
    Private verwerkingsresultaatField As verwerkingsresultaatType
    
    Private meldinggegevensField() As meldinggegevensType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property verwerkingsresultaat() As verwerkingsresultaatType
        Get
            Return Me.verwerkingsresultaatField
        End Get
        Set
            Me.verwerkingsresultaatField = value
            Me.RaisePropertyChanged("verwerkingsresultaat")
        End Set
    End Property
    
    ''' <summary>
    ''' Each array item is written as its own meldinggegevens element, with no enclosing element.
    ''' Replacing an item inside the array raises no notice; only assigning a new array does.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("meldinggegevens", Order:=1)>  _
    Public Property meldinggegevens() As meldinggegevensType()
        Get
            Return Me.meldinggegevensField
        End Get
        Set
            Me.meldinggegevensField = value
            Me.RaisePropertyChanged("meldinggegevens")
        End Set
    End Property
End Class
End Namespace
