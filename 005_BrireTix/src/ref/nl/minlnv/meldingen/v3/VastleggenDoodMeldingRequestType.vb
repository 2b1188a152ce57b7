' Builds a death report request. It holds a transport block of transportDoodGegevensType and a
' list of per-animal entries, both after the fields of vastleggenMeldingType. XmlSerializer emits
' the transport block first and then each entry as its own element. Setters notify listeners
' through the inherited RaisePropertyChanged.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenDoodMeldingRequestType
    Inherits vastleggenMeldingType
    
    Private transportDoodGegevensField As transportDoodGegevensType
    
    Private diergegevensDoodRequestField() As diergegevensDoodRequestType
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property transportDoodGegevens() As transportDoodGegevensType
        Get
            Return Me.transportDoodGegevensField
        End Get
        Set
            Me.transportDoodGegevensField = value
            Me.RaisePropertyChanged("transportDoodGegevens")
        End Set
    End Property
    
    ''' <summary>
    ''' Each entry is written as a sibling diergegevensDoodRequest element; setting Nothing sends no
    ''' entries at all.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensDoodRequest", Order:=1)>  _
    Public Property diergegevensDoodRequest() As diergegevensDoodRequestType()
        Get
            Return Me.diergegevensDoodRequestField
        End Get
        Set
            Me.diergegevensDoodRequestField = value
            Me.RaisePropertyChanged("diergegevensDoodRequest")
        End Set
    End Property
    
End Class
End Namespace
