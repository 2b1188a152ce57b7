' Shapes the reply to a death report. It mirrors the request's transport block and replaces the
' per-animal list with diergegevensDoodResponseType results. Both come after the base-class
' elements, with the transport block first. Changes are announced through PropertyChanged, using
' the method inherited from the base type.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0")>  _
<System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class vastleggenDoodMeldingResponseType
    Inherits vastleggenMeldingType
    
    Private transportDoodGegevensField As transportDoodGegevensType
    
    Private diergegevensDoodResponseField() As diergegevensDoodResponseType
    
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
    ''' Results are repeated diergegevensDoodResponse elements without a wrapper; an absent list
    ''' stays Nothing after reading.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute("diergegevensDoodResponse", Order:=1)>  _
    Public Property diergegevensDoodResponse() As diergegevensDoodResponseType()
        Get
            Return Me.diergegevensDoodResponseField
        End Get
        Set
            Me.diergegevensDoodResponseField = value
            Me.RaisePropertyChanged("diergegevensDoodResponse")
        End Set
    End Property
    
End Class
End Namespace
