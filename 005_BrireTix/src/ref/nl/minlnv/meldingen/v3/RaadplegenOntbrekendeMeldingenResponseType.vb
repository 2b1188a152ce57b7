' Extends the lookup query with its outcome: a processing result and zero or more transport
' records. Because it inherits the request type, XmlSerializer writes the inherited query elements
' first and then these two. Their Order numbering starts again at 0 within this class.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class raadplegenOntbrekendeMeldingenResponseType
    Inherits raadplegenOntbrekendeMeldingenRequestType
    
    Private verwerkingsresultaatField As verwerkingsresultaatType
    
    Private transportgegevensField() As ontbrTransportGegevensType
    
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
    ''' Each array item becomes a repeated transportgegevens element with no wrapper. A Nothing
    ''' array writes none, and reading a reply with no such elements leaves the property Nothing
    ''' rather than an empty array.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("transportgegevens", Order:=1)>  _
    Public Property transportgegevens() As ontbrTransportGegevensType()
        Get
            Return Me.transportgegevensField
        End Get
        Set
            Me.transportgegevensField = value
            Me.RaisePropertyChanged("transportgegevens")
        End Set
    End Property
    
End Class
End Namespace
