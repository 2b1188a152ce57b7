' Builds the request for an export notification. It holds the shared header from
' vastleggenMeldingType, then one transport block and a list of per-animal request items, in that
' order. The response type reuses transportExportGegevensType, so the same transport data can
' travel both ways.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
'''Bericht voor het vastleggen van een exportmelding. Zie ook de beschrijving bij element 'SERVICE : vastleggenExportMelding'
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenExportMeldingRequestType
    Inherits vastleggenMeldingType
    
    Private transportExportGegevensField As transportExportGegevensType
    
    Private diergegevensExportRequestField() As diergegevensExportRequestType
    
    ''' <summary>
    ''' Order 0 within this class; in the XML it still follows the five inherited header elements.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property transportExportGegevens() As transportExportGegevensType
        Get
            Return Me.transportExportGegevensField
        End Get
        Set
            Me.transportExportGegevensField = value
            Me.RaisePropertyChanged("transportExportGegevens")
        End Set
    End Property
    
    ''' <summary>
    ''' Items are written as repeated diergegevensExportRequest elements with no wrapper; a Nothing
    ''' array emits no animal elements at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensExportRequest", Order:=1)>  _
    Public Property diergegevensExportRequest() As diergegevensExportRequestType()
        Get
            Return Me.diergegevensExportRequestField
        End Get
        Set
            ' Replacing the array raises the event; in-place edits to its items do not.
            Me.diergegevensExportRequestField = value
            Me.RaisePropertyChanged("diergegevensExportRequest")
        End Set
    End Property
End Class

End Namespace
