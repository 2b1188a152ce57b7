' Defines the XmlSerializer-shaped payload for importing slaughter files. SlaughterFileImport
' carries caller context attributes and repeated SlaughterFile elements, and each
' SlaughterFileImportSlaughterFile holds header values plus repeated Party, SlaughterLot and
' Document child elements. Optional dates here use Nullable(Of Date) with IsNullable rather than
' Specified flags, so Nothing is sent as an explicit nil element instead of being omitted.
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
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterFileToBeImport" &
                                                            "ed")> _
    Public Class SlaughterFileImport

        ''' <summary>
        ''' Each item becomes its own SlaughterFile element under the request, with no wrapper; a
        ''' Nothing array writes none.
        ''' </summary>
        Private slaughterFileField() As SlaughterFileImportSlaughterFile

        ''' <summary>
        ''' User through UserLanguage are written as attributes of the request element; any left
        ''' Nothing is omitted.
        ''' </summary>
        Private userField As String

        Private securityTokenField As String

        Private onBehalfRoleField As String

        Private onBehalfEntityField As String

        Private userLanguageField As String

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SlaughterFile")>
        Public Property SlaughterFile() As SlaughterFileImportSlaughterFile()
            Get
                ' Returns the array itself, not a copy, so changes made to its items after
                ' assignment are what gets serialized.
                Return Me.slaughterFileField
            End Get
            Set
                Me.slaughterFileField = Value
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
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=True, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterFileToBeImport" &
                                                                  "ed")> _
    Public Class SlaughterFileImportSlaughterFile

        ''' <summary>
        ''' Strings in this class become child elements in declaration order, so SLGT_CDE is written
        ''' first in each SlaughterFile and is omitted when Nothing.
        ''' </summary>
        Private sLGT_CDEField As String

        Private rEF_NBRField As String

        ''' <summary>
        ''' Nullable with IsNullable:=True: when it holds no value, the element is still written,
        ''' marked xsi:nil="true", so the receiver sees an explicitly empty DEC_DTE rather than a
        ''' missing one. On reading, either a nil element or no element leaves it Nothing.
        ''' </summary>
        Private dEC_DTEField As System.Nullable(Of Date)

        ''' <summary>
        ''' Uses the same nil handling as DEC_DTE; assigning a Date makes it a normal element in
        ''' xs:dateTime form.
        ''' </summary>
        Private fCI_RCV_DTEField As System.Nullable(Of Date)

        ''' <summary>
        ''' Unlike the two dates above, SLG_DTE is a plain Date with no nil or Specified option, so
        ''' it is always written, and an unassigned instance sends DateTime.MinValue.
        ''' </summary>
        Private sLG_DTEField As Date

        ''' <summary>
        ''' ANTP_CDE through SLST_CDE are optional strings: Nothing omits the element, and an empty
        ''' string writes an empty one.
        ''' </summary>
        Private aNTP_CDEField As String

        Private aNSB_CDEField As String

        Private oRIG_CDEField As String

        Private cTRY_CDE_ORIField As String

        Private aNWF_CDE_BAGField As String

        Private sLST_CDEField As String

        ''' <summary>
        ''' Party, SlaughterLot and Document are each written as repeated unwrapped elements after
        ''' the scalar members, in that order; a Nothing array contributes no elements.
        ''' </summary>
        Private partyField() As SlaughterFileImportSlaughterFileParty

        Private slaughterLotField() As SlaughterFileImportSlaughterFileSlaughterLot

        Private documentField() As SlaughterFileImportSlaughterFileDocument

        '''<remarks/>
        Public Property SLGT_CDE() As String
            Get
                ' Returned as stored. No trimming or validation happens anywhere in these classes,
                ' so the caller's value reaches the XML unchanged.
                Return Me.sLGT_CDEField
            End Get
            Set
                Me.sLGT_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property DEC_DTE() As System.Nullable(Of Date)
            Get
                Return Me.dEC_DTEField
            End Get
            Set
                ' Assigning Nothing here does not remove DEC_DTE from the XML; it turns it into a
                ' nil element.
                Me.dEC_DTEField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property FCI_RCV_DTE() As System.Nullable(Of Date)
            Get
                Return Me.fCI_RCV_DTEField
            End Get
            Set
                ' Setting a value switches FCI_RCV_DTE from a nil element to a dated one; setting
                ' Nothing switches it back.
                Me.fCI_RCV_DTEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property SLG_DTE() As Date
            Get
                Return Me.sLG_DTEField
            End Get
            Set
                ' Accepts any Date, including the default; nothing here checks that SLG_DTE has
                ' been set before serialization.
                Me.sLG_DTEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ANTP_CDE() As String
            Get
                Return Me.aNTP_CDEField
            End Get
            Set
                Me.aNTP_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ANSB_CDE() As String
            Get
                Return Me.aNSB_CDEField
            End Get
            Set
                Me.aNSB_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ORIG_CDE() As String
            Get
                Return Me.oRIG_CDEField
            End Get
            Set
                Me.oRIG_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property CTRY_CDE_ORI() As String
            Get
                Return Me.cTRY_CDE_ORIField
            End Get
            Set
                Me.cTRY_CDE_ORIField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property ANWF_CDE_BAG() As String
            Get
                Return Me.aNWF_CDE_BAGField
            End Get
            Set
                Me.aNWF_CDE_BAGField = Value
            End Set
        End Property

        '''<remarks/>
        Public Property SLST_CDE() As String
            Get
                Return Me.sLST_CDEField
            End Get
            Set
                Me.sLST_CDEField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Party")> _
        Public Property Party() As SlaughterFileImportSlaughterFileParty()
            Get
                Return Me.partyField
            End Get
            Set
                Me.partyField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("SlaughterLot")>
        Public Property SlaughterLot() As SlaughterFileImportSlaughterFileSlaughterLot()
            Get
                Return Me.slaughterLotField
            End Get
            Set
                ' Replacing the array replaces all lots of this file at once; arrays cannot grow
                ' in place, so adding a lot means assigning a new, longer array.
                Me.slaughterLotField = Value
            End Set
        End Property

        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("Document")>
        Public Property Document() As SlaughterFileImportSlaughterFileDocument()
            Get
                Return Me.documentField
            End Get
            Set
                Me.documentField = Value
            End Set
        End Property

    End Class


End Namespace
