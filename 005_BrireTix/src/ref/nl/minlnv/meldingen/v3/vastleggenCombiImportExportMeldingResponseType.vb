' Carries the service's answer to a combined import/export notification. It holds the header
' inherited from vastleggenMeldingType, then one transport block and any number of per-animal
' answer elements. XmlSerializer writes the base class's elements first, so Order 0 and 1 here
' place these two after herstelIndicator. Both setters notify through the base class's protected
' RaisePropertyChanged.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
'''Antwoord bij het vastleggen van een combibericht im-/export. Zie ook de beschrijving bij element 'SERVICE : vastleggenCombiImportExportMelding'
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenCombiImportExportMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportCombiImportExportGegevensField As transportCombiImportExportGegevensType
    
    Private diergegevensCombiImportExportResponseField() As diergegevensCombiImportExportResponseType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property transportCombiImportExportGegevens() As transportCombiImportExportGegevensType
        Get
            Return Me.transportCombiImportExportGegevensField
        End Get
        Set
            Me.transportCombiImportExportGegevensField = value
            Me.RaisePropertyChanged("transportCombiImportExportGegevens")
        End Set
    End Property
    
    ''' <summary>
    ''' Naming the element on an array property makes XmlSerializer write each item as its own
    ''' diergegevensCombiImportExportResponse element with no wrapper; a Nothing array writes none.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensCombiImportExportResponse", Order:=1)>  _
    Public Property diergegevensCombiImportExportResponse() As diergegevensCombiImportExportResponseType()
        Get
            Return Me.diergegevensCombiImportExportResponseField
        End Get
        Set
            ' Only replacing the whole array raises PropertyChanged; changing an item inside the
            ' current array runs no setter and sends no notification.
            Me.diergegevensCombiImportExportResponseField = value
            Me.RaisePropertyChanged("diergegevensCombiImportExportResponse")
        End Set
    End Property
End Class

End Namespace
