' Shapes the reply to an import report. It reuses the request's import transport block type and
' holds per-animal results of diergegevensImportResponseType. Both follow the base-class elements
' in Order 0 then 1. Assignments raise PropertyChanged through the RaisePropertyChanged inherited
' from vastleggenMeldingType.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenImportMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportImportGegevensField As transportImportGegevensType
    
    Private diergegevensImportResponseField() As diergegevensImportResponseType
    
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
    ''' Each result is a sibling diergegevensImportResponse element; an empty or missing list reads
    ''' back as Nothing, so check for it before iterating.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensImportResponse", Order:=1)>  _
    Public Property diergegevensImportResponse() As diergegevensImportResponseType()
        Get
            Return Me.diergegevensImportResponseField
        End Get
        Set
            Me.diergegevensImportResponseField = value
            Me.RaisePropertyChanged("diergegevensImportResponse")
        End Set
    End Property
    
End Class
End Namespace
