' Holds one per-animal record of a Levensnummer, a date and nine numbered values for
' XmlSerializer, in the type's XML namespace. Value 01 is free text, while 02 through 09 and the
' date are Nullable, so each can be set or absent. Marking them IsNullable keeps every one of
' those elements in the output, written with xsi:nil when absent. No code in the type links the
' values to each other; callers set and read them one by one.
Imports System.Xml.Serialization

Namespace ref.nl.skv.infoschaap
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="service.infoschaap.nl")>
    Public Class SlachtkeurgegevensDetail
        Inherits ResponseClass
#Region "PUBLIC PROPERTIES"
        ''' <summary>
        ''' Written as a child element holding Levensnummer's own serialized members, and left out
        ''' when Nothing.
        ''' </summary>
        Public Property Levensnummer() As Levensnummer
            Get
                Return Me.levensnummerField
            End Get
            Set(ByVal value As Levensnummer)
                Me.levensnummerField = value
            End Set
        End Property

        ''' <summary>
        ''' Example: setting only Slachtdatum leaves 02 through 09 as Nothing, so the output still
        ''' carries eight nil elements for them, while 01 is absent.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Slachtdatum() As Date?
            Get
                Return Me.slachtdatumField
            End Get
            Set(ByVal value As Date?)
                Me.slachtdatumField = value
            End Set
        End Property

        ''' <summary>
        ''' The only String among the numbered values. Nothing omits this element entirely, unlike
        ''' 02 to 09, which are always present.
        ''' </summary>
        Public Property Slachtkeurgegeven01() As String
            Get
                Return Me.slachtkeurgegeven01Field
            End Get
            Set(ByVal value As String)
                Me.slachtkeurgegeven01Field = value
            End Set
        End Property

        ''' <summary>
        ''' Three states survive a round trip. True and False are written as xs:boolean text, and
        ''' Nothing as an empty element with xsi:nil set, which reads back as Nothing rather than
        ''' False.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Slachtkeurgegeven02() As Boolean?
            Get
                Return Me.slachtkeurgegeven02Field
            End Get
            Set(ByVal value As Boolean?)
                Me.slachtkeurgegeven02Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Slachtkeurgegeven03() As Boolean?
            Get
                Return Me.slachtkeurgegeven03Field
            End Get
            Set(ByVal value As Boolean?)
                Me.slachtkeurgegeven03Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Slachtkeurgegeven04() As Boolean?
            Get
                Return Me.slachtkeurgegeven04Field
            End Get
            Set(ByVal value As Boolean?)
                Me.slachtkeurgegeven04Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Slachtkeurgegeven05() As Boolean?
            Get
                Return Me.slachtkeurgegeven05Field
            End Get
            Set(ByVal value As Boolean?)
                Me.slachtkeurgegeven05Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Slachtkeurgegeven06() As Boolean?
            Get
                Return Me.slachtkeurgegeven06Field
            End Get
            Set(ByVal value As Boolean?)
                Me.slachtkeurgegeven06Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Slachtkeurgegeven07() As Boolean?
            Get
                Return Me.slachtkeurgegeven07Field
            End Get
            Set(ByVal value As Boolean?)
                Me.slachtkeurgegeven07Field = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Slachtkeurgegeven08() As Boolean?
            Get
                Return Me.slachtkeurgegeven08Field
            End Get
            Set(ByVal value As Boolean?)
                Me.slachtkeurgegeven08Field = value
            End Set
        End Property

        ''' <summary>
        ''' Last of the numbered values. Nothing here loops over them, so any further value needs
        ''' its own field, property and IsNullable attribute in the same pattern.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property Slachtkeurgegeven09() As Boolean?
            Get
                Return Me.slachtkeurgegeven09Field
            End Get
            Set(ByVal value As Boolean?)
                Me.slachtkeurgegeven09Field = value
            End Set
        End Property

#End Region

#Region "Private Variables"
        ''' <summary>
        ''' Private backing fields, which XmlSerializer skips. It goes through the properties in
        ''' their declaration order, and that order sets the element order in the XML.
        ''' </summary>
        Private levensnummerField As Levensnummer
        Private slachtdatumField As Date?
        Private slachtkeurgegeven01Field As String
        Private slachtkeurgegeven02Field As Boolean?
        Private slachtkeurgegeven03Field As Boolean?
        Private slachtkeurgegeven04Field As Boolean?
        Private slachtkeurgegeven05Field As Boolean?
        Private slachtkeurgegeven06Field As Boolean?
        Private slachtkeurgegeven07Field As Boolean?
        Private slachtkeurgegeven08Field As Boolean?
        Private slachtkeurgegeven09Field As Boolean?
#End Region

    End Class
End Namespace
