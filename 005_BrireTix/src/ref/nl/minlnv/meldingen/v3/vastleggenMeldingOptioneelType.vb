' Defines a base type with the shared header fields requestID, relatienummerHouder,
' meldingeenheid, actie and herstelIndicator, plus four subclasses that each add one repeated
' element of per-animal data. XmlSerializer writes the inherited header elements first and the
' subclass's own element after them, so Order 0 in a subclass still comes after herstelIndicator.
' All five classes share the base's PropertyChanged event: subclass setters call the inherited
' protected RaisePropertyChanged instead of declaring their own event. The XmlInclude list on the
' base lets a member typed as the base carry any of the four subclasses, marked with xsi:type in
' the XML.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.meldingen.v3

    ''' <summary>
    ''' Each XmlInclude registers one subclass with XmlSerializer. A new subclass must be added here
    ''' as well, or serializing it through a base-typed member fails with an error about an
    ''' unexpected type.
    ''' </summary>
    <Serializable()> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlInclude(GetType(vastleggenDiervlagMeldingResponseType))> _
    <XmlInclude(GetType(vastleggenDiervlagMeldingRequestType))> _
    <XmlInclude(GetType(vastleggenVervangendMerkResponseType))> _
    <XmlInclude(GetType(vastleggenVervangendMerkRequestType))> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")> _
    Public Class vastleggenMeldingOptioneelHerstelType
        Implements System.ComponentModel.INotifyPropertyChanged

        Private requestIDField As String

        Private relatienummerHouderField As String

        Private meldingeenheidField As String

        Private actieField As String

        ''' <summary>
        ''' Held as a plain String, so XmlSerializer writes and reads any text here without checking
        ''' it against a list of values.
        ''' </summary>
        Private herstelIndicatorField As String

        ''' <summary>
        ''' Order 0 to 4 fixes the header sequence, and subclasses depend on it because their own
        ''' element follows herstelIndicator.
        ''' </summary>
        <XmlElement(Order:=0)> _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set(value As String)
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property

        <XmlElement(Order:=1)> _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set(value As String)
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property

        <XmlElement(Order:=2)> _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set(value As String)
                Me.meldingeenheidField = value
                Me.RaisePropertyChanged("meldingeenheid")
            End Set
        End Property

        <XmlElement(Order:=3)> _
        Public Property actie() As String
            Get
                Return Me.actieField
            End Get
            Set(value As String)
                Me.actieField = value
                Me.RaisePropertyChanged("actie")
            End Set
        End Property

        <XmlElement(Order:=4)> _
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set(value As String)
                Me.herstelIndicatorField = value
                Me.RaisePropertyChanged("herstelIndicator")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' The subclasses below have no event or raise method of their own; this protected method
        ''' is how their setters notify listeners.
        ''' </summary>
        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    ''' <summary>
    ''' Inherits the header fields and adds diergegevensDiervlagMeldingResponse as a flat run of
    ''' elements after them.
    ''' </summary>
    <Serializable()> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")> _
    Public Class vastleggenDiervlagMeldingResponseType
        Inherits vastleggenMeldingOptioneelHerstelType


        ''' <summary>
        ''' An array, so replacing one entry in place does not raise PropertyChanged. Only assigning
        ''' a whole new array through the property does.
        ''' </summary>
        Private diergegevensDiervlagMeldingResponseField() As diergegevensDiervlagMeldingResponseType

        ''' <summary>
        ''' XmlElement on an array writes one diergegevensDiervlagMeldingResponse element per entry,
        ''' with no wrapper element. For example, a three-entry array gives three sibling elements
        ''' after herstelIndicator, and a Nothing array gives none.
        ''' </summary>
        <XmlElement("diergegevensDiervlagMeldingResponse", Order:=0)> _
        Public Property diergegevensDiervlagMeldingResponse() As diergegevensDiervlagMeldingResponseType()
            Get
                Return Me.diergegevensDiervlagMeldingResponseField
            End Get
            Set(value As diergegevensDiervlagMeldingResponseType())
                Me.diergegevensDiervlagMeldingResponseField = value
                Me.RaisePropertyChanged("diergegevensDiervlagMeldingResponse")
            End Set
        End Property
    End Class

    <Serializable()> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")> _
    Public Class vastleggenDiervlagMeldingRequestType
        Inherits vastleggenMeldingOptioneelHerstelType

        Private diergegevensDiervlagMeldingRequestField() As diergegevensDiervlagMeldingRequestType

        ''' <summary>
        ''' Same flat layout as the response: each array entry becomes one
        ''' diergegevensDiervlagMeldingRequest element after the inherited header.
        ''' </summary>
        <XmlElement("diergegevensDiervlagMeldingRequest", Order:=0)> _
        Public Property diergegevensDiervlagMeldingRequest() As diergegevensDiervlagMeldingRequestType()
            Get
                Return Me.diergegevensDiervlagMeldingRequestField
            End Get
            Set(value As diergegevensDiervlagMeldingRequestType())
                Me.diergegevensDiervlagMeldingRequestField = value
                ' Calls the base's protected method, so listeners subscribed through the base
                ' event also receive this subclass's property name.
                Me.RaisePropertyChanged("diergegevensDiervlagMeldingRequest")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Inherits the header fields and adds a repeated diergegevensVervangendMerkResponse element
    ''' after them.
    ''' </summary>
    <Serializable()> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")> _
    Public Class vastleggenVervangendMerkResponseType
        Inherits vastleggenMeldingOptioneelHerstelType


        Private diergegevensVervangendMerkResponseField() As diergegevensVervangendMerkResponseType

        ''' <summary>
        ''' Each array item is written as its own diergegevensVervangendMerkResponse element. Order
        ''' 0 here is counted only among this class's members, after all the base elements.
        ''' </summary>
        <XmlElement("diergegevensVervangendMerkResponse", Order:=0)> _
        Public Property diergegevensVervangendMerkResponse() As diergegevensVervangendMerkResponseType()
            Get
                Return Me.diergegevensVervangendMerkResponseField
            End Get
            Set(value As diergegevensVervangendMerkResponseType())
                Me.diergegevensVervangendMerkResponseField = value
                Me.RaisePropertyChanged("diergegevensVervangendMerkResponse")
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Inherits the header fields and adds a repeated diergegevensVervangendMerkRequest element
    ''' after them.
    ''' </summary>
    <Serializable()> _
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0")> _
    <DebuggerStepThrough()> _
    <DesignerCategory("code")> _
    <XmlType([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")> _
    Public Class vastleggenVervangendMerkRequestType
        Inherits vastleggenMeldingOptioneelHerstelType


        Private diergegevensVervangendMerkRequestField() As diergegevensVervangendMerkRequestType

        ''' <summary>
        ''' Each entry becomes one diergegevensVervangendMerkRequest element following
        ''' herstelIndicator. An empty array produces no elements.
        ''' </summary>
        <XmlElement("diergegevensVervangendMerkRequest", Order:=0)> _
        Public Property diergegevensVervangendMerkRequest() As diergegevensVervangendMerkRequestType()
            Get
                Return Me.diergegevensVervangendMerkRequestField
            End Get
            Set(value As diergegevensVervangendMerkRequestType())
                Me.diergegevensVervangendMerkRequestField = value
                ' The name passed must equal the property name, because the base class forwards it
                ' unchanged in PropertyChangedEventArgs.
                Me.RaisePropertyChanged("diergegevensVervangendMerkRequest")
            End Set
        End Property
    End Class

End Namespace
