' Pairs a numeric diersoort with a text typeBedrijfsvestiging for XML exchange. A companion flag
' decides whether the number is written at all, and each setter raises PropertyChanged with its
' property's name.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Namespace ref.nl.minlnv.meldingen.v3
<GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 SerializableAttribute(),  _
 DebuggerStepThroughAttribute(),  _
 DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
Public Class dierSoortenType
    Inherits System.Object
    Implements INotifyPropertyChanged
    
    ''' <summary>
    ''' Its default of 0 cannot be told apart from a received 0 except through
    ''' diersoortFieldSpecified.
    ''' </summary>
    Private diersoortField As Integer
    
    Private diersoortFieldSpecified As Boolean
    
    Private typeBedrijfsvestigingField As String
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property diersoort() As Integer
        Get
            Return Me.diersoortField
        End Get
        Set
            Me.diersoortField = value
            Me.RaisePropertyChanged("diersoort")
        End Set
    End Property
    
    ''' <summary>
    ''' XmlSerializer writes the diersoort element only while this is True, and sets it to True when
    ''' it reads that element. Setting diersoort alone is therefore not enough: diersoort = 3 with
    ''' this left False produces no diersoort element, and an absent element leaves diersoort at 0.
    ''' </summary>
    <System.Xml.Serialization.XmlIgnoreAttribute()>  _
    Public Property diersoortSpecified() As Boolean
        Get
            Return Me.diersoortFieldSpecified
        End Get
        Set
            Me.diersoortFieldSpecified = value
            Me.RaisePropertyChanged("diersoortSpecified")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property typeBedrijfsvestiging() As String
        Get
            Return Me.typeBedrijfsvestigingField
        End Get
        Set
            Me.typeBedrijfsvestigingField = value
            Me.RaisePropertyChanged("typeBedrijfsvestiging")
        End Set
    End Property
    
    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
    End Sub
End Class
End Namespace
