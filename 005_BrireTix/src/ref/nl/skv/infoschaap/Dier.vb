' Holds one animal record as a plain data object that XmlSerializer maps to XML in the namespace
' set on the type. Each public property becomes a child element, and the Geneesmiddelen array
' nests Geneesmiddel objects. VKIDier embeds an instance through its Dier property, so this type
' is also written as a child element of that record.
Imports System.Xml.Serialization

Namespace ref.nl.skv.infoschaap
    <System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="service.infoschaap.nl")>
    Public Class Dier
        Inherits ResponseClass

#Region "PUBLIC PROPERTIES"
        ''' <summary>
        ''' Written as a child element holding Levensnummer's own serialized members, and left out
        ''' of the XML when Nothing.
        ''' </summary>
        Public Property Levensnummer() As Levensnummer
            Get
                Return Me.levensnummerField
            End Get
            Set(ByVal value As Levensnummer)
                Me.levensnummerField = value
            End Set
        End Property

        Public Property Werknummer() As String
            Get
                Return Me.werknummerField
            End Get
            Set(ByVal value As String)
                Me.werknummerField = value
            End Set
        End Property

        ''' <summary>
        ''' Serialized as a wrapper element with one Geneesmiddel child per item. A Nothing array is
        ''' left out, while an empty array gives an empty wrapper. The setter keeps the caller's
        ''' array reference, so later edits to that array show here.
        ''' </summary>
        Public Property Geneesmiddelen() As Geneesmiddel()
            Get
                Return Me.geneesmiddelenField
            End Get
            Set(ByVal value As Geneesmiddel())
                Me.geneesmiddelenField = value
            End Set
        End Property

        ''' <summary>
        ''' Each string becomes a child element named string inside the wrapper, because no item
        ''' name is set.
        ''' </summary>
        Public Property DiagnoseBehandelingen() As String()
            Get
                Return Me.diagnoseBehandelingenField
            End Get
            Set(ByVal value As String())
                Me.diagnoseBehandelingenField = value
            End Set
        End Property

        Public Property Informatie() As String()
            Get
                Return Me.informatieField
            End Get
            Set(ByVal value As String())
                Me.informatieField = value
            End Set
        End Property

#End Region


#Region "Private variables"
        ''' <summary>
        ''' These fields are Private, so XmlSerializer ignores them and reads and writes only
        ''' through the properties above.
        ''' </summary>
        Private levensnummerField As Levensnummer
        Private werknummerField As String
        Private geneesmiddelenField() As Geneesmiddel
        Private diagnoseBehandelingenField() As String
        Private informatieField() As String
#End Region
    End Class
End Namespace
