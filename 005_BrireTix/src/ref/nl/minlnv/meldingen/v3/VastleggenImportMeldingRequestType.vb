' Builds an import report request. It holds an import transport block and a list of per-animal
' import entries after the fields of vastleggenMeldingType. XmlSerializer writes the transport
' block at Order 0 and the repeated entries at Order 1. Setters raise PropertyChanged through the
' inherited RaisePropertyChanged, which is not declared here.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenImportMeldingRequestType
    Inherits vastleggenMeldingType
    
    Private transportImportGegevensField As transportImportGegevensType
    
    Private diergegevensImportRequestField() As diergegevensImportRequestType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property transportImportGegevens() As transportImportGegevensType
        Get
            Return Me.transportImportGegevensField
        End Get
        Set
            Me.transportImportGegevensField = value
            Me.RaisePropertyChanged("transportImportGegevens")
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry becomes its own diergegevensImportRequest element with no wrapper; a Nothing
    ''' array emits no entries.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensImportRequest", Order:=1)>  _
    Public Property diergegevensImportRequest() As diergegevensImportRequestType()
        Get
            Return Me.diergegevensImportRequestField
        End Get
        Set
            Me.diergegevensImportRequestField = value
            Me.RaisePropertyChanged("diergegevensImportRequest")
        End Set
    End Property
    
End Class
End Namespace
