' Defines the payload for an animal external labs export request as plain classes shaped for
' System.Xml.Serialization. AnimalExternalLabsExportRequest carries the caller context as XML
' attributes and holds an array of AnimalExternalLabsExportRequestAnimal items; each item is
' serialized as a repeated Animal child element holding one ANML_REF_NBR value. There is no logic:
' XmlSerializer reads and writes the properties through reflection. The names, the attributes and
' the concatenated namespace strings together fix the XML shape the service receives.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExternalLabsExportReq" &
                                                            "uestSchema")> _
    Public Class AnimalExternalLabsExportRequest

        ''' <summary>
        ''' With XmlElement on an array there is no wrapper element: each item becomes its own
        ''' Animal element under the request, and Nothing or an empty array writes no Animal
        ''' elements at all.
        ''' </summary>
        Private animalField() As AnimalExternalLabsExportRequestAnimal

        ''' <summary>
        ''' This field and the four string fields after it map to attributes of the request element;
        ''' a field left Nothing is omitted from the XML rather than written as an empty attribute.
        ''' </summary>
        Private userField As String

        Private securityTokenField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Animal")>
        Public Property Animal() As AnimalExternalLabsExportRequestAnimal()
            Get
                ' Returns the stored array itself, not a copy, so changes made to its items after
                ' assignment are what XmlSerializer writes.
                Return Me.animalField
            End Get
            Set
                Me.animalField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfRole() As String
            Get
                Return Me.onBehalfRoleField
            End Get
            Set
                Me.onBehalfRoleField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property OnBehalfEntity() As String
            Get
                Return Me.onBehalfEntityField
            End Get
            Set
                Me.onBehalfEntityField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlAttributeAttribute()>
        Public Property UserLanguage() As String
            Get
                Return Me.userLanguageField
            End Get
            Set
                Me.userLanguageField = Value
            End Set
        End Property

    End Class

    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AnimalExternalLabsExportReq" &
                                                                  "uestSchema")> _
    Public Class AnimalExternalLabsExportRequestAnimal

        ''' <summary>
        ''' Written as an ANML_REF_NBR element in the same namespace as the request, because
        ''' AnonymousType gives this class no schema type of its own; a Nothing value drops the
        ''' element and leaves an empty Animal.
        ''' </summary>
        Private aNML_REF_NBRField As String

        '''<remarks/>
        Public Property ANML_REF_NBR() As String
            Get
                Return Me.aNML_REF_NBRField
            End Get
            Set
                Me.aNML_REF_NBRField = Value
            End Set
        End Property

    End Class


End Namespace
