' Defines the common header of every melding message in the namespace: five string elements in
' Order 0 to 4, followed by the elements of whichever subclass is being serialized. The XmlInclude
' list registers the request and response subclasses. This lets XmlSerializer, given a value
' declared as this base type, write and read the concrete type through an xsi:type attribute. A
' subclass missing from that list cannot be serialized through a base-typed reference. Subclasses
' add only their own elements and reuse the protected RaisePropertyChanged, so every property in
' the hierarchy notifies through the one PropertyChanged event declared here.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3
''' <summary>
'''Het samenstellen van verschillende berichten
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenAanvoerMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenAanvoerMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenAfvoerMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenAfvoerMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenImportMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenImportMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenGeboorteMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenGeboorteMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenDoodMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenDoodMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenExportMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenExportMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenNoodslachtMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenNoodslachtMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenSlachtMeldingRequestType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenSlachtMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenCombiImportSlachtMeldingResponseType)),  _
 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenCombiImportExportMeldingResponseType))>  _
Public Class vastleggenMeldingType
    Inherits Object
    Implements System.ComponentModel.INotifyPropertyChanged
    
    ''' <summary>
    ''' All five header values are plain strings, so nothing checks their format or length on
    ''' assignment; whatever text is set is written as-is.
    ''' </summary>
    Private requestIDField As String
    
    Private relatienummerHouderField As String
    
    Private meldingeenheidField As String
    
    Private actieField As String
    
    Private herstelIndicatorField As String
    
    ''' <summary>
    ''' Order 0 makes requestID the first element of every message, ahead of every subclass element.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
    Public Property requestID() As String
        Get
            Return Me.requestIDField
        End Get
        Set
            Me.requestIDField = value
            Me.RaisePropertyChanged("requestID")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
    Public Property relatienummerHouder() As String
        Get
            Return Me.relatienummerHouderField
        End Get
        Set
            Me.relatienummerHouderField = value
            Me.RaisePropertyChanged("relatienummerHouder")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
    Public Property meldingeenheid() As String
        Get
            Return Me.meldingeenheidField
        End Get
        Set
            Me.meldingeenheidField = value
            Me.RaisePropertyChanged("meldingeenheid")
        End Set
    End Property
    
    <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
    Public Property actie() As String
        Get
            Return Me.actieField
        End Get
        Set
            Me.actieField = value
            Me.RaisePropertyChanged("actie")
        End Set
    End Property
    
    ''' <summary>
    ''' Order 4 makes this the last header element; subclass elements follow it directly.
    ''' </summary>
    <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
    Public Property herstelIndicator() As String
        Get
            Return Me.herstelIndicatorField
        End Get
        Set
            Me.herstelIndicatorField = value
            Me.RaisePropertyChanged("herstelIndicator")
        End Set
    End Property
    
    ''' <summary>
    ''' The single event for the whole hierarchy; subclass properties raise it too, through
    ''' RaisePropertyChanged.
    ''' </summary>
    Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
    
    ''' <summary>
    ''' Protected so that subclasses can raise the event, since Visual Basic allows RaiseEvent only
    ''' inside the class that declares the event.
    ''' </summary>
    Protected Sub RaisePropertyChanged(ByVal propertyName As String)
        ' Each call creates a new PropertyChangedEventArgs and passes Me as the sender, so a
        ' listener on a subclass instance receives that subclass instance.
        RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
    End Sub
End Class

End Namespace
