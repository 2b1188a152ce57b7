' Defines the XML shapes of request messages for several export calls, as plain classes that
' XmlSerializer writes and reads; the classes hold values and contain no logic or validation. Each
' request class pairs an array of criteria records, written as repeated child elements, with
' caller attributes such as User, SecurityToken, ResultIndex, OnBehalfRole, OnBehalfEntity and
' UserLanguage. The criteria classes carry string codes, numbers and date bounds. Every date or
' number member has a companion Specified flag that the serializer checks before writing it, so a
' caller must fill values, raise those flags, then serialize.
Option Strict On
Option Explicit On

Imports System


Namespace ref.be.sanitrace.sanitel
	
	''' <summary>
	''' Criteria record for a marking series export, mapped to an anonymous schema type, so it only
	''' appears as the content of an element in its containing message. The Namespace string is
	''' split over two lines with &amp; _, and the two halves join into one URI. A change to either
	''' half changes the namespace the serializer writes and expects, and documents in the old
	''' namespace will no longer match. DebuggerStepThrough makes the debugger step over these
	''' accessors.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/MarkingSeriesOver"& _ 
	    "viewExportRequestSchema")>  _
	Public Class MarkingSeriesOverviewExportRequestMarkingSeries
		Inherits Object
		
		''' <summary>
		''' String criteria left as Nothing are not written at all, so only the codes a caller
		''' assigns reach the XML, each as an element named after its property.
		''' </summary>
		Private fCLT_CDEField As String
		
		Private sNUN_CDEField As String
		
		Private oISN_CDEField As String
		
		Private iNC_SEQField As String
		
		Private mSAL_CDEField As String
		
		Private oITP_CDEField As String
		
		Private oISBT_CDEField As String
		
		Private oRIM_CDEField As String
		
		''' <summary>
		''' Date is a value type and cannot be Nothing, so an unset bound still holds
		''' DateTime.MinValue; the paired Specified field is what tells the serializer whether to
		''' send it.
		''' </summary>
		Private aLC_DTE_FRMField As Date
		
		''' <summary>
		''' Starts False, so the lower allocation bound stays out of the XML until a caller raises
		''' this flag, even after ALC_DTE_FRM is assigned.
		''' </summary>
		Private aLC_DTE_FRMFieldSpecified As Boolean
		
		Private aLC_DTE_TOField As Date
		
		Private aLC_DTE_TOFieldSpecified As Boolean
		
		Private uPD_DTE_FRMField As Date
		
		Private uPD_DTE_FRMFieldSpecified As Boolean
		
		Private uPD_DTE_TOField As Date
		
		Private uPD_DTE_TOFieldSpecified As Boolean
		
		Public Property FCLT_CDE() As String
			Get
				Return Me.fCLT_CDEField
			End Get
			Set
				Me.fCLT_CDEField = value
			End Set
		End Property
		
		Public Property SNUN_CDE() As String
			Get
				Return Me.sNUN_CDEField
			End Get
			Set
				Me.sNUN_CDEField = value
			End Set
		End Property
		
		Public Property OISN_CDE() As String
			Get
				Return Me.oISN_CDEField
			End Get
			Set
				Me.oISN_CDEField = value
			End Set
		End Property
		
		Public Property INC_SEQ() As String
			Get
				Return Me.iNC_SEQField
			End Get
			Set
				Me.iNC_SEQField = value
			End Set
		End Property
		
		Public Property MSAL_CDE() As String
			Get
				Return Me.mSAL_CDEField
			End Get
			Set
				Me.mSAL_CDEField = value
			End Set
		End Property
		
		Public Property OITP_CDE() As String
			Get
				Return Me.oITP_CDEField
			End Get
			Set
				Me.oITP_CDEField = value
			End Set
		End Property
		
		Public Property OISBT_CDE() As String
			Get
				Return Me.oISBT_CDEField
			End Get
			Set
				Me.oISBT_CDEField = value
			End Set
		End Property
		
		Public Property ORIM_CDE() As String
			Get
				Return Me.oRIM_CDEField
			End Get
			Set
				Me.oRIM_CDEField = value
			End Set
		End Property
		
		''' <summary>
		''' With no DataType given, XmlSerializer writes this as an xs:dateTime, so any time of day
		''' on the assigned value is sent as well.
		''' </summary>
		Public Property ALC_DTE_FRM() As Date
			Get
				Return Me.aLC_DTE_FRMField
			End Get
			Set
				Me.aLC_DTE_FRMField = value
			End Set
		End Property
		
		''' <summary>
		''' XmlIgnore keeps the flag itself out of the XML, while XmlSerializer still reads it by
		''' its name pattern (member name plus Specified) to decide whether to write ALC_DTE_FRM. On
		''' reading, the serializer sets it to True when the element is present.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ALC_DTE_FRMSpecified() As Boolean
			Get
				Return Me.aLC_DTE_FRMFieldSpecified
			End Get
			Set
				Me.aLC_DTE_FRMFieldSpecified = value
			End Set
		End Property
		
		''' <summary>
		''' Upper allocation bound, with its own flag independent of the lower one, so a caller may
		''' send just one end of the range.
		''' </summary>
		Public Property ALC_DTE_TO() As Date
			Get
				Return Me.aLC_DTE_TOField
			End Get
			Set
				Me.aLC_DTE_TOField = value
			End Set
		End Property
		
		''' <summary>
		''' Example: ALC_DTE_FRM set with its flag True and ALC_DTE_TO set with this flag left False
		''' writes only the ALC_DTE_FRM element; the ALC_DTE_TO value is silently dropped.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ALC_DTE_TOSpecified() As Boolean
			Get
				Return Me.aLC_DTE_TOFieldSpecified
			End Get
			Set
				Me.aLC_DTE_TOFieldSpecified = value
			End Set
		End Property
		
		''' <summary>
		''' The update range follows the same rule as the allocation range: each bound is sent only
		''' when its own Specified flag is True.
		''' </summary>
		Public Property UPD_DTE_FRM() As Date
			Get
				Return Me.uPD_DTE_FRMField
			End Get
			Set
				Me.uPD_DTE_FRMField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property UPD_DTE_FRMSpecified() As Boolean
			Get
				Return Me.uPD_DTE_FRMFieldSpecified
			End Get
			Set
				Me.uPD_DTE_FRMFieldSpecified = value
			End Set
		End Property
		
		Public Property UPD_DTE_TO() As Date
			Get
				Return Me.uPD_DTE_TOField
			End Get
			Set
				Me.uPD_DTE_TOField = value
			End Set
		End Property
		
		''' <summary>
		''' Renaming the UPD_DTE_TO property without renaming this one breaks the pairing, and the
		''' serializer would then always write UPD_DTE_TO.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property UPD_DTE_TOSpecified() As Boolean
			Get
				Return Me.uPD_DTE_TOFieldSpecified
			End Get
			Set
				Me.uPD_DTE_TOFieldSpecified = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Request wrapper for a liable party overview export, holding repeated LiableParty criteria
	''' plus caller attributes. The namespace halves joined with &amp; _ form one URI; every other
	''' class in the file uses the same split pattern.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/LiablePartyOverviewExportR"& _ 
	    "equestSchema")>  _
	Public Class LiablePartyOverviewExportRequest
		Inherits Object
		
		''' <summary>
		''' Stays Nothing until assigned; a Nothing or empty array writes no LiableParty elements at
		''' all.
		''' </summary>
		Private liablePartyField() As LiablePartyOverviewExportRequestLiableParty
		
		Private userField As String
		
		Private securityTokenField As String
		
		''' <summary>
		''' Integer default is 0, so without the Specified flag a zero index and an unset index look
		''' the same in memory.
		''' </summary>
		Private resultIndexField As Integer
		
		Private resultIndexFieldSpecified As Boolean
		
		Private onBehalfRoleField As String
		
		Private onBehalfEntityField As String
		
		Private userLanguageField As String
		
		''' <summary>
		''' XmlElement on an array writes each item as a sibling LiableParty element directly under
		''' the request, with no wrapping element; three records give three LiableParty elements in
		''' array order.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("LiableParty")>  _
		Public Property LiableParty() As LiablePartyOverviewExportRequestLiableParty()
			Get
				Return Me.liablePartyField
			End Get
			Set
				Me.liablePartyField = value
			End Set
		End Property
		
		''' <summary>
		''' XmlAttribute places this value on the request element itself rather than as a child; a
		''' Nothing string is simply not written.
		''' </summary>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property User() As String
			Get
				Return Me.userField
			End Get
			Set
				Me.userField = value
			End Set
		End Property
		
		''' <summary>
		''' Stored and written as plain attribute text, like the other string attributes; nothing
		''' here checks or transforms it.
		''' </summary>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property SecurityToken() As String
			Get
				Return Me.securityTokenField
			End Get
			Set
				Me.securityTokenField = value
			End Set
		End Property
		
		''' <summary>
		''' Example: ResultIndex = 3 with ResultIndexSpecified = True writes ResultIndex="3" as an
		''' attribute; with the flag False no attribute is written whatever the value.
		''' </summary>
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property ResultIndex() As Integer
			Get
				Return Me.resultIndexField
			End Get
			Set
				Me.resultIndexField = value
			End Set
		End Property
		
		''' <summary>
		''' Ignored as XML itself, but read by the serializer through its name pattern to decide
		''' whether the ResultIndex attribute is emitted.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ResultIndexSpecified() As Boolean
			Get
				Return Me.resultIndexFieldSpecified
			End Get
			Set
				Me.resultIndexFieldSpecified = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property OnBehalfRole() As String
			Get
				Return Me.onBehalfRoleField
			End Get
			Set
				Me.onBehalfRoleField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property OnBehalfEntity() As String
			Get
				Return Me.onBehalfEntityField
			End Get
			Set
				Me.onBehalfEntityField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property UserLanguage() As String
			Get
				Return Me.userLanguageField
			End Get
			Set
				Me.userLanguageField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' One liable party filter record, an anonymous type that only appears inside
	''' LiablePartyOverviewExportRequest as a LiableParty element.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/LiablePartyOv"& _ 
	    "erviewExportRequestSchema")>  _
	Public Class LiablePartyOverviewExportRequestLiableParty
		Inherits Object
		
		''' <summary>
		''' All filter fields down to ORD_NBR are strings, so each one is optional simply by staying
		''' Nothing and carries no Specified flag.
		''' </summary>
		Private pATP_CDEField As String
		
		Private cDEField As String
		
		Private nAMField As String
		
		Private rEF_NBRField As String
		
		Private eXT_REF_NBRField As String
		
		Private sTRField As String
		
		Private zIPField As String
		
		Private cTRY_CDEField As String
		
		Private vAT_NBRField As String
		
		Private tPHField As String
		
		Private rLM_RGS_NBRField As String
		
		Private vEOR_CDEField As String
		
		Private oRD_NBRField As String
		
		''' <summary>
		''' The update bounds are the only value-type members of this record, so they are the only
		''' ones paired with Specified flags.
		''' </summary>
		Private uPD_DTE_FRMField As Date
		
		Private uPD_DTE_FRMFieldSpecified As Boolean
		
		Private uPD_DTE_TOField As Date
		
		Private uPD_DTE_TOFieldSpecified As Boolean
		
		''' <summary>
		''' Element name comes straight from the property name, PATP_CDE, because no XmlElement
		''' override is given; renaming the property renames the XML element.
		''' </summary>
		Public Property PATP_CDE() As String
			Get
				Return Me.pATP_CDEField
			End Get
			Set
				Me.pATP_CDEField = value
			End Set
		End Property
		
		Public Property CDE() As String
			Get
				Return Me.cDEField
			End Get
			Set
				Me.cDEField = value
			End Set
		End Property
		
		Public Property NAM() As String
			Get
				Return Me.nAMField
			End Get
			Set
				Me.nAMField = value
			End Set
		End Property
		
		Public Property REF_NBR() As String
			Get
				Return Me.rEF_NBRField
			End Get
			Set
				Me.rEF_NBRField = value
			End Set
		End Property
		
		Public Property EXT_REF_NBR() As String
			Get
				Return Me.eXT_REF_NBRField
			End Get
			Set
				Me.eXT_REF_NBRField = value
			End Set
		End Property
		
		Public Property STR() As String
			Get
				Return Me.sTRField
			End Get
			Set
				Me.sTRField = value
			End Set
		End Property
		
		Public Property ZIP() As String
			Get
				Return Me.zIPField
			End Get
			Set
				Me.zIPField = value
			End Set
		End Property
		
		Public Property CTRY_CDE() As String
			Get
				Return Me.cTRY_CDEField
			End Get
			Set
				Me.cTRY_CDEField = value
			End Set
		End Property
		
		Public Property VAT_NBR() As String
			Get
				Return Me.vAT_NBRField
			End Get
			Set
				Me.vAT_NBRField = value
			End Set
		End Property
		
		Public Property TPH() As String
			Get
				Return Me.tPHField
			End Get
			Set
				Me.tPHField = value
			End Set
		End Property
		
		Public Property RLM_RGS_NBR() As String
			Get
				Return Me.rLM_RGS_NBRField
			End Get
			Set
				Me.rLM_RGS_NBRField = value
			End Set
		End Property
		
		Public Property VEOR_CDE() As String
			Get
				Return Me.vEOR_CDEField
			End Get
			Set
				Me.vEOR_CDEField = value
			End Set
		End Property
		
		Public Property ORD_NBR() As String
			Get
				Return Me.oRD_NBRField
			End Get
			Set
				Me.oRD_NBRField = value
			End Set
		End Property
		
		Public Property UPD_DTE_FRM() As Date
			Get
				Return Me.uPD_DTE_FRMField
			End Get
			Set
				Me.uPD_DTE_FRMField = value
			End Set
		End Property
		
		''' <summary>
		''' Must be set True for UPD_DTE_FRM to be sent; assigning the date alone leaves the element
		''' out.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property UPD_DTE_FRMSpecified() As Boolean
			Get
				Return Me.uPD_DTE_FRMFieldSpecified
			End Get
			Set
				Me.uPD_DTE_FRMFieldSpecified = value
			End Set
		End Property
		
		Public Property UPD_DTE_TO() As Date
			Get
				Return Me.uPD_DTE_TOField
			End Get
			Set
				Me.uPD_DTE_TOField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property UPD_DTE_TOSpecified() As Boolean
			Get
				Return Me.uPD_DTE_TOFieldSpecified
			End Get
			Set
				Me.uPD_DTE_TOFieldSpecified = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Request wrapper for an agreement export. Its XML namespace is the
	''' AgreementOverviewExportRequestSchema URI in the attribute, not one derived from the class
	''' name, so renaming the class leaves the namespace unchanged.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AgreementOverviewExportReques"& _ 
	    "tSchema")>  _
	Public Class AgreementExportRequest
		Inherits Object
		
		Private agreementField() As AgreementExportRequestAgreement
		
		Private userField As String
		
		Private securityTokenField As String
		
		Private resultIndexField As Integer
		
		Private resultIndexFieldSpecified As Boolean
		
		Private onBehalfRoleField As String
		
		Private onBehalfEntityField As String
		
		Private userLanguageField As String
		
		''' <summary>
		''' Each AgreementExportRequestAgreement in the array becomes a separate Agreement element
		''' directly under the request; Nothing writes none.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("Agreement")>  _
		Public Property Agreement() As AgreementExportRequestAgreement()
			Get
				Return Me.agreementField
			End Get
			Set
				Me.agreementField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property User() As String
			Get
				Return Me.userField
			End Get
			Set
				Me.userField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property SecurityToken() As String
			Get
				Return Me.securityTokenField
			End Get
			Set
				Me.securityTokenField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property ResultIndex() As Integer
			Get
				Return Me.resultIndexField
			End Get
			Set
				Me.resultIndexField = value
			End Set
		End Property
		
		''' <summary>
		''' Same rule as the other request wrappers: the ResultIndex attribute appears only when
		''' this flag is True.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ResultIndexSpecified() As Boolean
			Get
				Return Me.resultIndexFieldSpecified
			End Get
			Set
				Me.resultIndexFieldSpecified = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property OnBehalfRole() As String
			Get
				Return Me.onBehalfRoleField
			End Get
			Set
				Me.onBehalfRoleField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property OnBehalfEntity() As String
			Get
				Return Me.onBehalfEntityField
			End Get
			Set
				Me.onBehalfEntityField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property UserLanguage() As String
			Get
				Return Me.userLanguageField
			End Get
			Set
				Me.userLanguageField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Agreement filter record, an anonymous type written inside each Agreement element. It carries
	''' an identifier, several string codes, a single date and three date ranges (begin, end,
	''' update), each bound with its own flag.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/AgreementOve"& _ 
	    "rviewExportRequestSchema")>  _
	Public Class AgreementExportRequestAgreement
		Inherits Object
		
		''' <summary>
		''' Long maps to an xs:long element; the default 0 is indistinguishable from an unset
		''' identifier without AGRE_IDSpecified.
		''' </summary>
		Private aGRE_IDField As Long
		
		Private aGRE_IDFieldSpecified As Boolean
		
		Private aGRE_CDEField As String
		
		Private rEF_NBRField As String
		
		Private eXT_REF_NBRField As String
		
		Private aGTP_CDEField As String
		
		Private aGSA_CDEField As String
		
		Private aPTP_CDEField As String
		
		Private pATY_CDEField As String
		
		Private fCLT_CDEField As String
		
		Private sNUN_CDEField As String
		
		''' <summary>
		''' A single date value rather than a range; DTESpecified decides whether it is sent.
		''' </summary>
		Private dTEField As Date
		
		Private dTEFieldSpecified As Boolean
		
		''' <summary>
		''' Begin and end each have a lower (FRM) and upper (TO) bound, four independent flags in
		''' all, so any mix of bounds can be sent.
		''' </summary>
		Private bEG_DTE_FRMField As Date
		
		Private bEG_DTE_FRMFieldSpecified As Boolean
		
		Private bEG_DTE_TOField As Date
		
		Private bEG_DTE_TOFieldSpecified As Boolean
		
		Private eND_DTE_FRMField As Date
		
		Private eND_DTE_FRMFieldSpecified As Boolean
		
		Private eND_DTE_TOField As Date
		
		Private eND_DTE_TOFieldSpecified As Boolean
		
		Private uPD_DTE_FRMField As Date
		
		Private uPD_DTE_FRMFieldSpecified As Boolean
		
		Private uPD_DTE_TOField As Date
		
		Private uPD_DTE_TOFieldSpecified As Boolean
		
		Public Property AGRE_ID() As Long
			Get
				Return Me.aGRE_IDField
			End Get
			Set
				Me.aGRE_IDField = value
			End Set
		End Property
		
		''' <summary>
		''' Example: AGRE_ID = 0 with this flag False writes no AGRE_ID element; AGRE_ID = 0 with
		''' the flag True writes an AGRE_ID element holding 0.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property AGRE_IDSpecified() As Boolean
			Get
				Return Me.aGRE_IDFieldSpecified
			End Get
			Set
				Me.aGRE_IDFieldSpecified = value
			End Set
		End Property
		
		Public Property AGRE_CDE() As String
			Get
				Return Me.aGRE_CDEField
			End Get
			Set
				Me.aGRE_CDEField = value
			End Set
		End Property
		
		Public Property REF_NBR() As String
			Get
				Return Me.rEF_NBRField
			End Get
			Set
				Me.rEF_NBRField = value
			End Set
		End Property
		
		Public Property EXT_REF_NBR() As String
			Get
				Return Me.eXT_REF_NBRField
			End Get
			Set
				Me.eXT_REF_NBRField = value
			End Set
		End Property
		
		Public Property AGTP_CDE() As String
			Get
				Return Me.aGTP_CDEField
			End Get
			Set
				Me.aGTP_CDEField = value
			End Set
		End Property
		
		Public Property AGSA_CDE() As String
			Get
				Return Me.aGSA_CDEField
			End Get
			Set
				Me.aGSA_CDEField = value
			End Set
		End Property
		
		Public Property APTP_CDE() As String
			Get
				Return Me.aPTP_CDEField
			End Get
			Set
				Me.aPTP_CDEField = value
			End Set
		End Property
		
		Public Property PATY_CDE() As String
			Get
				Return Me.pATY_CDEField
			End Get
			Set
				Me.pATY_CDEField = value
			End Set
		End Property
		
		Public Property FCLT_CDE() As String
			Get
				Return Me.fCLT_CDEField
			End Get
			Set
				Me.fCLT_CDEField = value
			End Set
		End Property
		
		Public Property SNUN_CDE() As String
			Get
				Return Me.sNUN_CDEField
			End Get
			Set
				Me.sNUN_CDEField = value
			End Set
		End Property
		
		Public Property DTE() As Date
			Get
				Return Me.dTEField
			End Get
			Set
				Me.dTEField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DTESpecified() As Boolean
			Get
				Return Me.dTEFieldSpecified
			End Get
			Set
				Me.dTEFieldSpecified = value
			End Set
		End Property
		
		Public Property BEG_DTE_FRM() As Date
			Get
				Return Me.bEG_DTE_FRMField
			End Get
			Set
				Me.bEG_DTE_FRMField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property BEG_DTE_FRMSpecified() As Boolean
			Get
				Return Me.bEG_DTE_FRMFieldSpecified
			End Get
			Set
				Me.bEG_DTE_FRMFieldSpecified = value
			End Set
		End Property
		
		Public Property BEG_DTE_TO() As Date
			Get
				Return Me.bEG_DTE_TOField
			End Get
			Set
				Me.bEG_DTE_TOField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property BEG_DTE_TOSpecified() As Boolean
			Get
				Return Me.bEG_DTE_TOFieldSpecified
			End Get
			Set
				Me.bEG_DTE_TOFieldSpecified = value
			End Set
		End Property
		
		Public Property END_DTE_FRM() As Date
			Get
				Return Me.eND_DTE_FRMField
			End Get
			Set
				Me.eND_DTE_FRMField = value
			End Set
		End Property
		
		''' <summary>
		''' Leaving this False drops END_DTE_FRM from the XML even after a value is assigned.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property END_DTE_FRMSpecified() As Boolean
			Get
				Return Me.eND_DTE_FRMFieldSpecified
			End Get
			Set
				Me.eND_DTE_FRMFieldSpecified = value
			End Set
		End Property
		
		Public Property END_DTE_TO() As Date
			Get
				Return Me.eND_DTE_TOField
			End Get
			Set
				Me.eND_DTE_TOField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property END_DTE_TOSpecified() As Boolean
			Get
				Return Me.eND_DTE_TOFieldSpecified
			End Get
			Set
				Me.eND_DTE_TOFieldSpecified = value
			End Set
		End Property
		
		Public Property UPD_DTE_FRM() As Date
			Get
				Return Me.uPD_DTE_FRMField
			End Get
			Set
				Me.uPD_DTE_FRMField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property UPD_DTE_FRMSpecified() As Boolean
			Get
				Return Me.uPD_DTE_FRMFieldSpecified
			End Get
			Set
				Me.uPD_DTE_FRMFieldSpecified = value
			End Set
		End Property
		
		Public Property UPD_DTE_TO() As Date
			Get
				Return Me.uPD_DTE_TOField
			End Get
			Set
				Me.uPD_DTE_TOField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property UPD_DTE_TOSpecified() As Boolean
			Get
				Return Me.uPD_DTE_TOFieldSpecified
			End Get
			Set
				Me.uPD_DTE_TOFieldSpecified = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Request wrapper for a sanitary unit export, with the same caller attributes as the other
	''' wrappers and a SanitaryUnit array. The namespace literal ends with an extra joined piece
	''' that adds no characters.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitExportRequestSchema"& _ 
	    "")>  _
	Public Class SanitaryUnitExportRequest
		Inherits Object
		
		Private sanitaryUnitField() As SanitaryUnitExportRequestSanitaryUnit
		
		Private userField As String
		
		Private securityTokenField As String
		
		Private resultIndexField As Integer
		
		Private resultIndexFieldSpecified As Boolean
		
		Private onBehalfRoleField As String
		
		Private onBehalfEntityField As String
		
		Private userLanguageField As String
		
		''' <summary>
		''' Items are written as sibling SanitaryUnit elements under the request; an empty or
		''' Nothing array writes none.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("SanitaryUnit")>  _
		Public Property SanitaryUnit() As SanitaryUnitExportRequestSanitaryUnit()
			Get
				Return Me.sanitaryUnitField
			End Get
			Set
				Me.sanitaryUnitField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property User() As String
			Get
				Return Me.userField
			End Get
			Set
				Me.userField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property SecurityToken() As String
			Get
				Return Me.securityTokenField
			End Get
			Set
				Me.securityTokenField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property ResultIndex() As Integer
			Get
				Return Me.resultIndexField
			End Get
			Set
				Me.resultIndexField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ResultIndexSpecified() As Boolean
			Get
				Return Me.resultIndexFieldSpecified
			End Get
			Set
				Me.resultIndexFieldSpecified = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property OnBehalfRole() As String
			Get
				Return Me.onBehalfRoleField
			End Get
			Set
				Me.onBehalfRoleField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property OnBehalfEntity() As String
			Get
				Return Me.onBehalfEntityField
			End Get
			Set
				Me.onBehalfEntityField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property UserLanguage() As String
			Get
				Return Me.userLanguageField
			End Get
			Set
				Me.userLanguageField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Sanitary unit record for this export that holds only the CDE code; a Nothing CDE leaves the
	''' SanitaryUnit element empty.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitE"& _ 
	    "xportRequestSchema")>  _
	Public Class SanitaryUnitExportRequestSanitaryUnit
		Inherits Object
		
		Private cDEField As String
		
		Public Property CDE() As String
			Get
				Return Me.cDEField
			End Get
			Set
				Me.cDEField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Overview variant of the sanitary unit request. It uses a different namespace and a richer
	''' record type than SanitaryUnitExportRequest, though both write their items under the
	''' SanitaryUnit element name.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitOverviewExportReque"& _ 
	    "stSchema")>  _
	Public Class SanitaryUnitOverviewExportRequest
		Inherits Object
		
		Private sanitaryUnitField() As SanitaryUnitOverviewExportRequestSanitaryUnit
		
		Private userField As String
		
		Private securityTokenField As String
		
		Private resultIndexField As Integer
		
		Private resultIndexFieldSpecified As Boolean
		
		Private onBehalfRoleField As String
		
		Private onBehalfEntityField As String
		
		Private userLanguageField As String
		
		''' <summary>
		''' Same element name as the plain sanitary unit request, but the item type and namespace
		''' differ, so records from one request type cannot be placed in the other's array.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("SanitaryUnit")>  _
		Public Property SanitaryUnit() As SanitaryUnitOverviewExportRequestSanitaryUnit()
			Get
				Return Me.sanitaryUnitField
			End Get
			Set
				Me.sanitaryUnitField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property User() As String
			Get
				Return Me.userField
			End Get
			Set
				Me.userField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property SecurityToken() As String
			Get
				Return Me.securityTokenField
			End Get
			Set
				Me.securityTokenField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property ResultIndex() As Integer
			Get
				Return Me.resultIndexField
			End Get
			Set
				Me.resultIndexField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ResultIndexSpecified() As Boolean
			Get
				Return Me.resultIndexFieldSpecified
			End Get
			Set
				Me.resultIndexFieldSpecified = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property OnBehalfRole() As String
			Get
				Return Me.onBehalfRoleField
			End Get
			Set
				Me.onBehalfRoleField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property OnBehalfEntity() As String
			Get
				Return Me.onBehalfEntityField
			End Get
			Set
				Me.onBehalfEntityField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property UserLanguage() As String
			Get
				Return Me.userLanguageField
			End Get
			Set
				Me.userLanguageField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Sanitary unit overview filter record: string codes, each optional by staying Nothing, plus
	''' an update date range with Specified flags.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitO"& _ 
	    "verviewExportRequestSchema")>  _
	Public Class SanitaryUnitOverviewExportRequestSanitaryUnit
		Inherits Object
		
		Private sUTP_CDEField As String
		
		Private cDEField As String
		
		Private nAMField As String
		
		Private rEF_NBRField As String
		
		Private eXT_REF_NBRField As String
		
		Private zIPField As String
		
		Private fCLT_CDEField As String
		
		Private pRUN_REF_NBRField As String
		
		''' <summary>
		''' Like every string here, written only when not Nothing, as an element named PATY_CDE_RSP.
		''' </summary>
		Private pATY_CDE_RSPField As String
		
		Private aNTP_CDEField As String
		
		Private uPD_DTE_FRMField As Date
		
		Private uPD_DTE_FRMFieldSpecified As Boolean
		
		Private uPD_DTE_TOField As Date
		
		Private uPD_DTE_TOFieldSpecified As Boolean
		
		Public Property SUTP_CDE() As String
			Get
				Return Me.sUTP_CDEField
			End Get
			Set
				Me.sUTP_CDEField = value
			End Set
		End Property
		
		Public Property CDE() As String
			Get
				Return Me.cDEField
			End Get
			Set
				Me.cDEField = value
			End Set
		End Property
		
		Public Property NAM() As String
			Get
				Return Me.nAMField
			End Get
			Set
				Me.nAMField = value
			End Set
		End Property
		
		Public Property REF_NBR() As String
			Get
				Return Me.rEF_NBRField
			End Get
			Set
				Me.rEF_NBRField = value
			End Set
		End Property
		
		Public Property EXT_REF_NBR() As String
			Get
				Return Me.eXT_REF_NBRField
			End Get
			Set
				Me.eXT_REF_NBRField = value
			End Set
		End Property
		
		Public Property ZIP() As String
			Get
				Return Me.zIPField
			End Get
			Set
				Me.zIPField = value
			End Set
		End Property
		
		Public Property FCLT_CDE() As String
			Get
				Return Me.fCLT_CDEField
			End Get
			Set
				Me.fCLT_CDEField = value
			End Set
		End Property
		
		Public Property PRUN_REF_NBR() As String
			Get
				Return Me.pRUN_REF_NBRField
			End Get
			Set
				Me.pRUN_REF_NBRField = value
			End Set
		End Property
		
		Public Property PATY_CDE_RSP() As String
			Get
				Return Me.pATY_CDE_RSPField
			End Get
			Set
				Me.pATY_CDE_RSPField = value
			End Set
		End Property
		
		Public Property ANTP_CDE() As String
			Get
				Return Me.aNTP_CDEField
			End Get
			Set
				Me.aNTP_CDEField = value
			End Set
		End Property
		
		Public Property UPD_DTE_FRM() As Date
			Get
				Return Me.uPD_DTE_FRMField
			End Get
			Set
				Me.uPD_DTE_FRMField = value
			End Set
		End Property
		
		''' <summary>
		''' The serializer writes UPD_DTE_FRM only when this is True and sets it on reading when the
		''' element is present.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property UPD_DTE_FRMSpecified() As Boolean
			Get
				Return Me.uPD_DTE_FRMFieldSpecified
			End Get
			Set
				Me.uPD_DTE_FRMFieldSpecified = value
			End Set
		End Property
		
		Public Property UPD_DTE_TO() As Date
			Get
				Return Me.uPD_DTE_TOField
			End Get
			Set
				Me.uPD_DTE_TOField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property UPD_DTE_TOSpecified() As Boolean
			Get
				Return Me.uPD_DTE_TOFieldSpecified
			End Get
			Set
				Me.uPD_DTE_TOFieldSpecified = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Request wrapper for a production unit export, built the same way as the other wrappers: a
	''' repeated ProductionUnit element plus caller attributes on the request element.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ProductionUnitExportRequestSch"& _ 
	    "ema")>  _
	Public Class ProductionUnitExportRequest
		Inherits Object
		
		Private productionUnitField() As ProductionUnitExportRequestProductionUnit
		
		Private userField As String
		
		Private securityTokenField As String
		
		Private resultIndexField As Integer
		
		Private resultIndexFieldSpecified As Boolean
		
		Private onBehalfRoleField As String
		
		Private onBehalfEntityField As String
		
		Private userLanguageField As String
		
		''' <summary>
		''' Array order is kept in the XML: item 0 becomes the first ProductionUnit element, item 1
		''' the second, and so on.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("ProductionUnit")>  _
		Public Property ProductionUnit() As ProductionUnitExportRequestProductionUnit()
			Get
				Return Me.productionUnitField
			End Get
			Set
				Me.productionUnitField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property User() As String
			Get
				Return Me.userField
			End Get
			Set
				Me.userField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property SecurityToken() As String
			Get
				Return Me.securityTokenField
			End Get
			Set
				Me.securityTokenField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property ResultIndex() As Integer
			Get
				Return Me.resultIndexField
			End Get
			Set
				Me.resultIndexField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property ResultIndexSpecified() As Boolean
			Get
				Return Me.resultIndexFieldSpecified
			End Get
			Set
				Me.resultIndexFieldSpecified = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property OnBehalfRole() As String
			Get
				Return Me.onBehalfRoleField
			End Get
			Set
				Me.onBehalfRoleField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property OnBehalfEntity() As String
			Get
				Return Me.onBehalfEntityField
			End Get
			Set
				Me.onBehalfEntityField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlAttributeAttribute()>  _
		Public Property UserLanguage() As String
			Get
				Return Me.userLanguageField
			End Get
			Set
				Me.userLanguageField = value
			End Set
		End Property
	End Class
	
	''' <summary>
	''' Production unit filter record, an anonymous type inside each ProductionUnit element. Its two
	''' dates and one number each depend on a Specified flag; its strings depend only on being
	''' non-Nothing.
	''' </summary>
	<System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, Namespace:="http://Sanitel.EAI/SanitelRepository/SanitelServices/ProductionUni"& _ 
	    "tExportRequestSchema")>  _
	Public Class ProductionUnitExportRequestProductionUnit
		Inherits Object
		
		Private fCLT_CDEField As String
		
		Private aNTP_CDEField As String
		
		Private pRUN_REF_NBRField As String
		
		''' <summary>
		''' Lower date bound, written as an xs:dateTime only when DTE_FRMSpecified is True.
		''' </summary>
		Private dTE_FRMField As Date
		
		Private dTE_FRMFieldSpecified As Boolean
		
		Private dTE_TOField As Date
		
		Private dTE_TOFieldSpecified As Boolean
		
		''' <summary>
		''' Long default is 0, so PRUN_IDXSpecified is the only way to tell a requested index of 0
		''' from no index at all.
		''' </summary>
		Private pRUN_IDXField As Long
		
		Private pRUN_IDXFieldSpecified As Boolean
		
		Private sNUN_CDEField As String
		
		Public Property FCLT_CDE() As String
			Get
				Return Me.fCLT_CDEField
			End Get
			Set
				Me.fCLT_CDEField = value
			End Set
		End Property
		
		Public Property ANTP_CDE() As String
			Get
				Return Me.aNTP_CDEField
			End Get
			Set
				Me.aNTP_CDEField = value
			End Set
		End Property
		
		Public Property PRUN_REF_NBR() As String
			Get
				Return Me.pRUN_REF_NBRField
			End Get
			Set
				Me.pRUN_REF_NBRField = value
			End Set
		End Property
		
		Public Property DTE_FRM() As Date
			Get
				Return Me.dTE_FRMField
			End Get
			Set
				Me.dTE_FRMField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DTE_FRMSpecified() As Boolean
			Get
				Return Me.dTE_FRMFieldSpecified
			End Get
			Set
				Me.dTE_FRMFieldSpecified = value
			End Set
		End Property
		
		Public Property DTE_TO() As Date
			Get
				Return Me.dTE_TOField
			End Get
			Set
				Me.dTE_TOField = value
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property DTE_TOSpecified() As Boolean
			Get
				Return Me.dTE_TOFieldSpecified
			End Get
			Set
				Me.dTE_TOFieldSpecified = value
			End Set
		End Property
		
		Public Property PRUN_IDX() As Long
			Get
				Return Me.pRUN_IDXField
			End Get
			Set
				Me.pRUN_IDXField = value
			End Set
		End Property
		
		''' <summary>
		''' Example: PRUN_IDX = 5 with this flag True writes a PRUN_IDX element containing 5; with
		''' the flag False nothing is written.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property PRUN_IDXSpecified() As Boolean
			Get
				Return Me.pRUN_IDXFieldSpecified
			End Get
			Set
				Me.pRUN_IDXFieldSpecified = value
			End Set
		End Property
		
		''' <summary>
		''' Written after PRUN_IDX, keeping the order in which the properties are declared; moving
		''' members can change element order, which a sequence in the receiving schema may reject.
		''' </summary>
		Public Property SNUN_CDE() As String
			Get
				Return Me.sNUN_CDEField
			End Get
			Set
				Me.sNUN_CDEField = value
			End Set
		End Property
	End Class
End Namespace
