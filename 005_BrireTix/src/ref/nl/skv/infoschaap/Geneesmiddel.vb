' Holds one medicine entry inside Dier.Geneesmiddelen, read and written by XmlSerializer in the
' type's XML namespace. The two dates are Nullable and marked IsNullable. A missing date is
' therefore still written, as an element with xsi:nil set, and it reads back as Nothing.
Imports System.Xml.Serialization

Namespace ref.nl.skv.infoschaap
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="service.infoschaap.nl")>
    Public Class Geneesmiddel
        Inherits ResponseClass

#Region "PUBLIC PROPERTIES"
        ''' <summary>
        ''' A plain Integer, not Nullable, so an unset value is 0. It is always written and cannot
        ''' be told apart from an explicit 0.
        ''' </summary>
        Public Property Aspect() As Integer
            Get
                Return Me.aspectField
            End Get
            Set(ByVal value As Integer)
                Me.aspectField = value
            End Set
        End Property

        ''' <summary>
        ''' A Nothing string leaves its element out of the XML entirely, unlike the nullable dates
        ''' below.
        ''' </summary>
        Public Property RegNLMiddel() As String
            Get
                Return Me.regNLMiddelField
            End Get
            Set(ByVal value As String)
                Me.regNLMiddelField = value
            End Set
        End Property

        Public Property Naam() As String
            Get
                Return Me.naamField
            End Get
            Set(ByVal value As String)
                Me.naamField = value
            End Set
        End Property

        ''' <summary>
        ''' With no value, the element is written empty with xsi:nil="true". With a value, it
        ''' carries the date as xs:dateTime text.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property DatumLaatstebehandeling() As Date?
            Get
                Return Me.datumLaatstebehandelingField
            End Get
            Set(ByVal value As Date?)
                Me.datumLaatstebehandelingField = value
            End Set
        End Property

        ''' <summary>
        ''' Same nil handling as DatumLaatstebehandeling. The two dates are stored independently,
        ''' and nothing here compares them.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)>
        Public Property DatumEindeWachttermijn() As Date?
            Get
                Return Me.datumEindeWachttermijnField
            End Get
            Set(ByVal value As Date?)
                Me.datumEindeWachttermijnField = value
            End Set
        End Property

#End Region

#Region "Private variables"
        Private aspectField As Integer
        Private regNLMiddelField As String
        Private naamField As String
        Private datumLaatstebehandelingField As Date?
        Private datumEindeWachttermijnField As Date?
#End Region
    End Class
End Namespace
