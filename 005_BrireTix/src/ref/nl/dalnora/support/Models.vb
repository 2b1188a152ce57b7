Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.support

    ''' <summary>
    ''' Each derived response in this file is listed so that XmlSerializer recognises it when a
    ''' member typed as General_Response holds one. The serializer writes and reads it with an
    ''' xsi:type marker. A new response class needs its own entry here. The XmlType namespace must
    ''' match the service's text exactly, or the elements will not bind.
    ''' </summary>
    <XmlIncludeAttribute(GetType(GetFile_Response)),
     XmlIncludeAttribute(GetType(GetPortInfo_Response)),
     XmlIncludeAttribute(GetType(IsAvailable_Response)),
     XmlIncludeAttribute(GetType(GetIPAddress_Response)),
     DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NGeneral.NModels")>
    Public Class General_Response

        Private pMessageField As String

        Private pStateField As EResponseState

        ''' <summary>
        ''' IsNullable sends a message of Nothing as an element marked xsi:nil instead of leaving it
        ''' out, and a nil element reads back as Nothing.
        ''' </summary>
        <XmlElementAttribute(IsNullable:=True)>
        Public Property pMessage() As String
            Get
                Return Me.pMessageField
            End Get
            Set(value As String)
                Me.pMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' If the pState element is absent, the field stays at NOTSET, the enum's zero value. Text
        ''' that names no EResponseState member makes deserialization throw.
        ''' </summary>
        Public Property pState() As EResponseState
            Get
                Return Me.pStateField
            End Get
            Set(value As EResponseState)
                Me.pStateField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Members travel as their names, not their numbers, so the text must match the service's
    ''' spelling exactly. The order here only fixes the underlying values, NOTSET being 0 and FAILED
    ''' 3.
    ''' </summary>
    <XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NGeneral.NEnums")>
    Public Enum EResponseState

        NOTSET

        OK

        WARNING

        FAILED
    End Enum

    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NActions.NGetFile.NModels")>
    Public Class GetFile_Response
        Inherits General_Response

        ''' <summary>
        ''' Stays Nothing when the reply carries no pFile element or a nil one.
        ''' </summary>
        Private pFileField As GetFile_File

        <XmlElementAttribute(IsNullable:=True)>
        Public Property pFile() As GetFile_File
            Get
                Return Me.pFileField
            End Get
            Set(value As GetFile_File)
                Me.pFileField = value
            End Set
        End Property

    End Class

    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NActions.NGetFile.NModels")>
    Public Class GetFile_File

        Private pContentField() As Byte

        Private pSizeField As Integer

        ''' <summary>
        ''' base64Binary makes the byte array travel as base64 text, so three bytes become four
        ''' characters. Nothing is sent as an xsi:nil element.
        ''' </summary>
        <XmlElementAttribute(DataType:="base64Binary", IsNullable:=True)>
        Public Property pContent() As Byte()
            Get
                Return Me.pContentField
            End Get
            Set(value As Byte())
                Me.pContentField = value
            End Set
        End Property

        ''' <summary>
        ''' Set apart from pContent; this class never derives it from the array's length.
        ''' </summary>
        Public Property pSize() As Integer
            Get
                Return Me.pSizeField
            End Get
            Set(value As Integer)
                Me.pSizeField = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' No members of its own; it differs from General_Request only by the XML namespace given here.
    ''' </summary>
    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NActions.NGetIPAddress.NModels")>
    Public Class GetIPAddress_Request
        Inherits General_Request

    End Class

    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NActions.NGetIPAddress.NModels")>
    Public Class GetIPAddress_Response
        Inherits General_Response

        Private pIPAddressField As String

        <XmlElementAttribute(IsNullable:=True)>
        Public Property pIPAddress() As String
            Get
                Return Me.pIPAddressField
            End Get
            Set(value As String)
                Me.pIPAddressField = value
            End Set
        End Property

    End Class

    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NActions.NGetPortInfo.NModels")>
    Public Class GetPortInfo_Request
        Inherits General_Request

        Private pIPAddressField As String

        Private pMessageField As String

        Private pPortNumberField As Integer

        Private pPortNumberFieldSpecified As Boolean

        <XmlElementAttribute(IsNullable:=True)>
        Public Property pIPAddress() As String
            Get
                Return Me.pIPAddressField
            End Get
            Set(value As String)
                Me.pIPAddressField = value
            End Set
        End Property

        <XmlElementAttribute(IsNullable:=True)>
        Public Property pMessage() As String
            Get
                Return Me.pMessageField
            End Get
            Set(value As String)
                Me.pMessageField = value
            End Set
        End Property

        ''' <summary>
        ''' An Integer is never Nothing, so whether the port is sent depends on
        ''' pPortNumberSpecified, not on this value.
        ''' </summary>
        Public Property pPortNumber() As Integer
            Get
                Return Me.pPortNumberField
            End Get
            Set(value As Integer)
                Me.pPortNumberField = value
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer pairs a Boolean named after a member plus Specified with that member. When
        ''' the flag is False the port element is left out, and on reading the flag is set to
        ''' whether the element arrived. For example, pPortNumber = 8080 with this flag still False
        ''' sends no port at all. XmlIgnore keeps the flag itself off the wire.
        ''' </summary>
        <XmlIgnoreAttribute()>
        Public Property pPortNumberSpecified() As Boolean
            Get
                Return Me.pPortNumberFieldSpecified
            End Get
            Set(value As Boolean)
                Me.pPortNumberFieldSpecified = value
            End Set
        End Property

    End Class

    ''' <summary>
    ''' Adds nothing to General_Response, so the reply is read through pMessage and pState alone.
    ''' </summary>
    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NActions.NGetPortInfo.NModels")>
    Public Class GetPortInfo_Response
        Inherits General_Response

    End Class

    ''' <summary>
    ''' Empty, so the request body holds only what General_Request defines.
    ''' </summary>
    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NActions.NIsAvailable.NModels")>
    Public Class IsAvailable_Request
        Inherits General_Request

    End Class

    ''' <summary>
    ''' Also empty, so the availability answer can come only through the inherited pMessage and
    ''' pState.
    ''' </summary>
    <DebuggerStepThroughAttribute(),
     ComponentModel.DesignerCategoryAttribute("code"),
     XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/BRIGHT_Support_Webservice.NActions.NIsAvailable.NModels")>
    Public Class IsAvailable_Response
        Inherits General_Response

    End Class

End Namespace
