' Exposes localized text as shared read-only string properties of the partial Language class. Each
' getter does one lookup through the class's ResourceManager, using the resourceCulture value.
' Every property passes a key identical to its own name, so callers write Language.GENERAL_ADD
' instead of a string literal, and a mistyped name fails at compile time rather than at run time.
' The getters cache nothing: each read performs a fresh lookup, so the text returned depends on
' resourceCulture at the moment of the call. They share no state of their own and need no call
' order, except that resourceCulture must be set before text is read if a specific culture is
' wanted.
Partial Public Class Language

#Region "Resource Manager"

#End Region

    ''' <summary>
    ''' The string literal is the only link between this property and its resource entry. If the
    ''' literal and the entry name drift apart, GetString finds no entry and returns Nothing. The
    ''' compiler cannot catch this, because the key is an ordinary string.
    ''' </summary>
    Public Shared ReadOnly Property COMMUNICATION_OK_NETWORK() As String
        Get
            ' Suppose resourceCulture is a specific culture such as nl-NL. The lookup tries the
            ' nl-NL resources first, then nl, then the neutral resources, and returns the first
            ' entry found under this key. If resourceCulture is Nothing, the current UI culture of
            ' the calling thread is used instead.
            Return ResourceManager.GetString("COMMUNICATION_OK_NETWORK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The getter is Shared and ReadOnly, so it can be read without a Language instance and has no
    ''' setter. The text can only be changed by editing the resource entries, not from code at run
    ''' time.
    ''' </summary>
    Public Shared ReadOnly Property COMMUNICATION_OK_SERVER() As String
        Get
            ' In Visual Basic, the & operator joins a Nothing string as empty text, so "x" &
            ' Nothing gives "x". A missing entry can therefore appear as blank text in the
            ' interface rather than as an error.
            Return ResourceManager.GetString("COMMUNICATION_OK_SERVER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Several properties share the COMMUNICATION_OK_ prefix, but each is a separate key. Nothing
    ''' here builds one entry from another, so each needs its own resource entry in every culture
    ''' that should translate it.
    ''' </summary>
    Public Shared ReadOnly Property COMMUNICATION_OK_SERVICE() As String
        Get
            ' resourceCulture must be a shared member, because a Shared getter cannot reach
            ' instance members. One setting therefore applies to every caller in the process.
            Return ResourceManager.GetString("COMMUNICATION_OK_SERVICE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property COMMUNICATION_OK_WIFI() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_OK_WIFI", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A control that copies this text once, for example when a form loads, keeps the old language
    ''' after resourceCulture changes. Only a fresh read of the property picks up the new culture.
    ''' </summary>
    Public Shared ReadOnly Property COMMUNICATION_PRESSSTART() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_PRESSSTART", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Suppose this value is passed to String.Format as the format string. When the lookup returns
    ''' Nothing, String.Format throws ArgumentNullException, so a missing entry fails loudly there,
    ''' unlike with plain concatenation.
    ''' </summary>
    Public Shared ReadOnly Property COMMUNICATION_PROCESSDATA() As String
        Get
            Return ResourceManager.GetString("COMMUNICATION_PROCESSDATA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property COMMUNICATION_RECEIVEDATA() As String
        Get
            ' GetString raises InvalidOperationException when an entry with this key exists but
            ' holds an object that is not a string. Every key read through these properties must
            ' therefore be stored as text.
            Return ResourceManager.GetString("COMMUNICATION_RECEIVEDATA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property COMMUNICATION_SENDDATA() As String
        Get
            ' GetString throws MissingManifestResourceException when it finds no resource set for
            ' the culture or any fallback, including the neutral one. It returns Nothing only when
            ' a resource set is found but the key is missing from it.
            Return ResourceManager.GetString("COMMUNICATION_SENDDATA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property COMMUNICATION_SERVERPORT() As String
        Get
            ' Under the default ResourceManager settings, key matching is case-sensitive. The
            ' upper-case key here must match an upper-case entry name exactly.
            Return ResourceManager.GetString("COMMUNICATION_SERVERPORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property COMMUNICATION_TOCLIENT() As String
        Get
            ' COMMUNICATION_TOCLIENT and COMMUNICATION_TOSERVER are two distinct keys. Swapping
            ' the literals between the two getters would still compile and would silently exchange
            ' the texts, because nothing checks that a key matches its property name.
            Return ResourceManager.GetString("COMMUNICATION_TOCLIENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property COMMUNICATION_TOSERVER() As String
        Get
            ' This getter asks the resource manager again on every call. The resource set for a
            ' culture is loaded the first time that culture is used, and later calls reuse it, so
            ' repeated reads cost only the key lookup.
            Return ResourceManager.GetString("COMMUNICATION_TOSERVER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property COMMUNICATION_WAITFORSERVER() As String
        Get
            ' As with every getter in this part, the returned text goes to the caller exactly as
            ' stored: no trimming, escaping or conversion. Leading or trailing spaces in the entry
            ' reach the caller unchanged.
            Return ResourceManager.GetString("COMMUNICATION_WAITFORSERVER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property CONFIRM_ARE_YOU_SURE() As String
        Get
            ' Members of all parts of a partial class merge into one type. A property with this
            ' same name in any other part of Language is a duplicate-definition compile error, so
            ' each new key needs a name that is unique across all parts.
            Return ResourceManager.GetString("CONFIRM_ARE_YOU_SURE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property CONFIRM_CURRENTDATAWILLBELOST() As String
        Get
            Return ResourceManager.GetString("CONFIRM_CURRENTDATAWILLBELOST", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property CONTROL_CHOICELIST_ENTERACODE() As String
        Get
            ' The getter does not know which control uses the text. If the stored string contains
            ' placeholders, filling them in is the caller's job.
            Return ResourceManager.GetString("CONTROL_CHOICELIST_ENTERACODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property CONTROL_CHOICELIST_INVALIDCODE() As String
        Get
            Return ResourceManager.GetString("CONTROL_CHOICELIST_INVALIDCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property CONTROL_MULTIPLESELECT_CHOICES() As String
        Get
            ' The CHOICES and SELECTED entries are looked up independently, each with its own
            ' culture fallback. If only one of them is translated for a culture, a caller showing
            ' both can get one translated text and one neutral text.
            Return ResourceManager.GetString("CONTROL_MULTIPLESELECT_CHOICES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property CONTROL_MULTIPLESELECT_SELECTED() As String
        Get
            Return ResourceManager.GetString("CONTROL_MULTIPLESELECT_SELECTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ERROR_MESSAGE() As String
        Get
            ' The getter has no Try/Catch, so any exception from the lookup reaches the caller
            ' directly. Code that reads ERROR_MESSAGE or ERROR_TITLE while handling a resource
            ' failure can therefore raise a second exception.
            Return ResourceManager.GetString("ERROR_MESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property ERROR_TITLE() As String
        Get
            Return ResourceManager.GetString("ERROR_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property EXCH_AUTODELETERECEIVERMESSAGE() As String
        Get
            ' The EXCH_ entries follow the same single-lookup pattern. Searching the project for
            ' the key text finds both this getter and the matching resource entry, which helps
            ' when renaming.
            Return ResourceManager.GetString("EXCH_AUTODELETERECEIVERMESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property EXCH_DONTSAVERECEIVERMESSAGE() As String
        Get
            Return ResourceManager.GetString("EXCH_DONTSAVERECEIVERMESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property EXCH_NODEFAULTMAILADDRESSSET() As String
        Get
            Return ResourceManager.GetString("EXCH_NODEFAULTMAILADDRESSSET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property EXCH_UNKNOWNRECEIVERS_MESSAGE() As String
        Get
            ' The _MESSAGE and _SUBJECT pair are read with two separate calls, and each call reads
            ' resourceCulture. If another thread changes resourceCulture between the two reads,
            ' the subject and message can come from different cultures.
            Return ResourceManager.GetString("EXCH_UNKNOWNRECEIVERS_MESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property EXCH_UNKNOWNRECEIVERS_SUBJECT() As String
        Get
            Return ResourceManager.GetString("EXCH_UNKNOWNRECEIVERS_SUBJECT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_CODEALREADYINUSE() As String
        Get
            ' The FAILED_ properties only return stored text. Reading one does not raise or signal
            ' any failure; the caller decides whether and how to report it.
            Return ResourceManager.GetString("FAILED_CODEALREADYINUSE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_COMBINATIONALREADYEXISTS() As String
        Get
            Return ResourceManager.GetString("FAILED_COMBINATIONALREADYEXISTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_COMBINATIONNOTSUPPORTED() As String
        Get
            Return ResourceManager.GetString("FAILED_COMBINATIONNOTSUPPORTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_DATEFROM_BEFORE_DATEUNTIL() As String
        Get
            Return ResourceManager.GetString("FAILED_DATEFROM_BEFORE_DATEUNTIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_DETIRMINE_DRYMATTER_BY_ARTICLE() As String
        Get
            ' The key keeps exactly the spelling of the property name,
            ' FAILED_DETIRMINE_DRYMATTER_BY_ARTICLE. Changing the spelling in only one of the
            ' property, the literal or the resource entry breaks the match, and the lookup returns
            ' Nothing.
            Return ResourceManager.GetString("FAILED_DETIRMINE_DRYMATTER_BY_ARTICLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_INVALIDSUMFOR() As String
        Get
            Return ResourceManager.GetString("FAILED_INVALIDSUMFOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_PRINT_FAILEDSENDING() As String
        Get
            Return ResourceManager.GetString("FAILED_PRINT_FAILEDSENDING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_PRINT_INVALIDCONFIGURATION() As String
        Get
            Return ResourceManager.GetString("FAILED_PRINT_INVALIDCONFIGURATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_PRINT_INVALIDDATA() As String
        Get
            Return ResourceManager.GetString("FAILED_PRINT_INVALIDDATA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_RECORDALREADYINUSE() As String
        Get
            Return ResourceManager.GetString("FAILED_RECORDALREADYINUSE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_SAVINGFILE() As String
        Get
            Return ResourceManager.GetString("FAILED_SAVINGFILE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_UNIQUE_CODE() As String
        Get
            Return ResourceManager.GetString("FAILED_UNIQUE_CODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_UNIQUE_PACKAGINGGROUP_OTHER() As String
        Get
            Return ResourceManager.GetString("FAILED_UNIQUE_PACKAGINGGROUP_OTHER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_UNIQUE_TEMPLATE_ON_MESSAGETYPE() As String
        Get
            Return ResourceManager.GetString("FAILED_UNIQUE_TEMPLATE_ON_MESSAGETYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FAILED_UNKOWNEXCEPTION() As String
        Get
            Return ResourceManager.GetString("FAILED_UNKOWNEXCEPTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FARMLIST_AGEINDAYS_INVALID() As String
        Get
            Return ResourceManager.GetString("FARMLIST_AGEINDAYS_INVALID", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FDOR_ORDER_CONFIRMATION() As String
        Get
            ' FDOR_ORDER_CONFIRMATION, the _WITH_MAIL variant and the _WITHOUT_MAIL variant are
            ' three independent keys. None of these getters looks at any order or mail setting, so
            ' choosing among them is left entirely to the caller.
            Return ResourceManager.GetString("FDOR_ORDER_CONFIRMATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FDOR_ORDER_CONFIRMATION_WITH_MAIL() As String
        Get
            Return ResourceManager.GetString("FDOR_ORDER_CONFIRMATION_WITH_MAIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FDOR_ORDER_CONFIRMATION_WITHOUT_MAIL() As String
        Get
            Return ResourceManager.GetString("FDOR_ORDER_CONFIRMATION_WITHOUT_MAIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FDOR_ORDER_FAILED_DELIVERYDATE2_MUSTBEAFTER_DELIVERYDATE1() As String
        Get
            Return ResourceManager.GetString("FDOR_ORDER_FAILED_DELIVERYDATE2_MUSTBEAFTER_DELIVERYDATE1", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FEEDORDER_FAILED_REMARKORAMOUNTREQUIRED() As String
        Get
            Return ResourceManager.GetString("FEEDORDER_FAILED_REMARKORAMOUNTREQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FILESYSTEM_FAILED_CREATING() As String
        Get
            Return ResourceManager.GetString("FILESYSTEM_FAILED_CREATING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_COLOR_VALUE() As String
        Get
            ' The getters in the FORM_INVALID_ group perform no checks on any input. They only
            ' return stored text, and any validation that leads to showing them is done by whoever
            ' calls them.
            Return ResourceManager.GetString("FORM_INVALID_COLOR_VALUE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_DATE_AFTERMAXIMUM() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_DATE_AFTERMAXIMUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_DATE_BEFOREMINIMUM() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_DATE_BEFOREMINIMUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_DATE_VALUE() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_DATE_VALUE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_FILE_EMPTY() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_FILE_EMPTY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_FILE_EXTENSIONNOTPERMITTED() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_FILE_EXTENSIONNOTPERMITTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_FILE_EXTENSIONUNKNOWN() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_FILE_EXTENSIONUNKNOWN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_FILE_SIZEABOVEMAXIMUM() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_FILE_SIZEABOVEMAXIMUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_FILE_SIZEBELOWMINIMUM() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_FILE_SIZEBELOWMINIMUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_NUMBER_ABOVEMAXIMUM() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_NUMBER_ABOVEMAXIMUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_NUMBER_BELOWMINIMUM() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_NUMBER_BELOWMINIMUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_NUMBER_FAILEDCONVERTING() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_NUMBER_FAILEDCONVERTING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_NUMBER_NEGATIVEVALUEPERMITTED() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_NUMBER_NEGATIVEVALUEPERMITTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property FORM_INVALID_NUMBER_VALUENOTNUMERIC() As String
        Get
            Return ResourceManager.GetString("FORM_INVALID_NUMBER_VALUENOTNUMERIC", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ABOUT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ABOUT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACCEPT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACCEPT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACCORD() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACCORD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACCOUNT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACCOUNT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' An entry may hold a whole sentence or a single word. The getter treats both alike and
    ''' applies no formatting to the stored value.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ACCOUNTCREATEDSUCCESSFULLY() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACCOUNTCREATEDSUCCESSFULLY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACTIONS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACTIONS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACTIVATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACTIVATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACTIVATED() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACTIVATED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACTIVATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACTIVATION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_ACTIVE, GENERAL_ACTIVE_FROM and GENERAL_ACTIVE_UNTIL are unrelated in this code. A
    ''' shared prefix creates no grouping, inheritance or fallback from one entry to another.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ACTIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACTIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACTIVE_FROM() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACTIVE_FROM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACTIVE_UNTIL() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACTIVE_UNTIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ACTIVITY() As String
        Get
            Return ResourceManager.GetString("GENERAL_ACTIVITY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A caller that reads the same text in a loop, such as once per row of a list, repeats the
    ''' lookup each time. Storing the result in a local variable first gives the same text, as long
    ''' as resourceCulture does not change meanwhile.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ADD() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADDITION() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADDITION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADDITIONTO() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADDITIONTO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADDRESS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADDRESS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADDRESSES() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADDRESSES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADDRESSTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADDRESSTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADDTOGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADDTOGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADDTOGROUP_OK() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADDTOGROUP_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADMINISTRATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADMINISTRATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADMINISTRATIVE_COMPANIES() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADMINISTRATIVE_COMPANIES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A _SHORT key is looked up on its own and is never made by shortening the longer entry. If
    ''' its entry is missing, the result is Nothing, not the long text.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ADMINISTRATIVE_COMPANIES_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADMINISTRATIVE_COMPANIES_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADMINISTRATIVE_COMPANY() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADMINISTRATIVE_COMPANY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADMINISTRATIVE_COMPANY_CONFIRM_CHANGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADMINISTRATIVE_COMPANY_CONFIRM_CHANGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADMINISTRATOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADMINISTRATOR", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Singular and plural forms, such as GENERAL_ADMINISTRATOR and GENERAL_ADMINISTRATORS, are
    ''' separate entries. This code has no pluralization logic, so any choice that depends on a
    ''' count is made by the caller.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ADMINISTRATORS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADMINISTRATORS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ADVANCED() As String
        Get
            Return ResourceManager.GetString("GENERAL_ADVANCED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_AGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGE_IN_DAYS() As String
        Get
            Return ResourceManager.GetString("GENERAL_AGE_IN_DAYS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGE_IN_DAYS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_AGE_IN_DAYS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGE_IN_MONTHS() As String
        Get
            Return ResourceManager.GetString("GENERAL_AGE_IN_MONTHS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGE_IN_MONTHS_DAYS_SHORT() As String
        Get
            ' Combined keys such as GENERAL_AGE_IN_MONTHS_DAYS_SHORT are single entries; they are
            ' not built by joining other entries. Each combination therefore needs its own
            ' translation.
            Return ResourceManager.GetString("GENERAL_AGE_IN_MONTHS_DAYS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGE_IN_WEEKS() As String
        Get
            Return ResourceManager.GetString("GENERAL_AGE_IN_WEEKS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGE_IN_WEEKS_DAYS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_AGE_IN_WEEKS_DAYS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGE_IN_WEEKS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_AGE_IN_WEEKS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_AGE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGEINDAYS_ATSLAUGHTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_AGEINDAYS_ATSLAUGHTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AGENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_AGENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ALERTMANAGEMENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ALERTMANAGEMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ALERTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ALERTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ALERTTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ALERTTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ALL() As String
        Get
            Return ResourceManager.GetString("GENERAL_ALL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ALLARTICLES() As String
        Get
            Return ResourceManager.GetString("GENERAL_ALLARTICLES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ALLMESSAGES() As String
        Get
            Return ResourceManager.GetString("GENERAL_ALLMESSAGES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AMOUNT() As String
        Get
            Return ResourceManager.GetString("GENERAL_AMOUNT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The lookup cannot tell how the text will be used; the same entry is returned to every
    ''' caller. Changing its wording changes it everywhere this property is read.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_AMOUNT_HAS_TO_BE_ENTERED() As String
        Get
            Return ResourceManager.GetString("GENERAL_AMOUNT_HAS_TO_BE_ENTERED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AMOUNT_INCOMING() As String
        Get
            Return ResourceManager.GetString("GENERAL_AMOUNT_INCOMING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AMOUNT_KNOWN() As String
        Get
            Return ResourceManager.GetString("GENERAL_AMOUNT_KNOWN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AMOUNT_OUTGOING() As String
        Get
            Return ResourceManager.GetString("GENERAL_AMOUNT_OUTGOING", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The digits in GENERAL_AMOUNT_PER_100KG are just characters of the key. The getter does no
    ''' arithmetic or unit handling with them.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_AMOUNT_PER_100KG() As String
        Get
            Return ResourceManager.GetString("GENERAL_AMOUNT_PER_100KG", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AMOUNT_PER_ANIMAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_AMOUNT_PER_ANIMAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AMOUNT_RESULT() As String
        Get
            Return ResourceManager.GetString("GENERAL_AMOUNT_RESULT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AMOUNT_TOTAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_AMOUNT_TOTAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AMOUNT_UNKNOWN() As String
        Get
            Return ResourceManager.GetString("GENERAL_AMOUNT_UNKNOWN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANALYSE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANALYSE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_AND() As String
        Get
            Return ResourceManager.GetString("GENERAL_AND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL_AGE_DAYS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL_AGE_DAYS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL_AGE_DAYS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL_AGE_DAYS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL_CATEGORY() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL_CATEGORY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL_LIST() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL_LIST", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL_PLANNING() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL_PLANNING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL_RACE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL_RACE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL_RACE_TYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL_RACE_TYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL_STATUS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL_STATUS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL_SURVIVAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL_SURVIVAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMAL_WARRANTY() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMAL_WARRANTY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALALREADYENTERED() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALALREADYENTERED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALDETAILS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALDETAILS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALLOSS_BYREASON() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALLOSS_BYREASON", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALLOSS_CUMULATIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALLOSS_CUMULATIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALMOVEMENTTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALMOVEMENTTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALMOVEMENTTYPE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALMOVEMENTTYPE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALMOVEMENTTYPES() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALMOVEMENTTYPES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALNOTPRESENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALNOTPRESENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALNOTPRESENTATDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALNOTPRESENTATDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALSPRESENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALSPRESENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALSTATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALSTATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALSTATE_ALIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALSTATE_ALIVE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_ANIMALSTATE_ALL and GENERAL_ALL are independent keys. Neither reuses the other's
    ''' text, so the two may be translated differently.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ANIMALSTATE_ALL() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALSTATE_ALL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALSTATE_LOSS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALSTATE_LOSS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALTAG_WORKNUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALTAG_WORKNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANIMALTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANIMALTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANTIBIOTICS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANTIBIOTICS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ANTIBIOTICS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ANTIBIOTICS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_APPLICATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_APPLICATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_APPLICATIONALREADYRUNNING() As String
        Get
            Return ResourceManager.GetString("GENERAL_APPLICATIONALREADYRUNNING", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Month names here come only from the resource entries, never from the culture's own date
    ''' formatting data. Suppose resourceCulture is fr-BE and GENERAL_APRIL exists only in the
    ''' neutral resources: the lookup misses fr-BE and fr and returns the neutral text. The
    ''' displayed month name can then differ from the month name in a date formatted for that
    ''' culture.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_APRIL() As String
        Get
            Return ResourceManager.GetString("GENERAL_APRIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_APRIL_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_APRIL_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARCHIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARCHIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVAL_AGE_IN_DAYS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVAL_AGE_IN_DAYS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVAL_AGE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVAL_AGE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVAL_ANIMALS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVAL_ANIMALS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVAL_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVAL_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVAL_DATE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVAL_DATE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVAL_MOVEMENTTYPE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVAL_MOVEMENTTYPE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVAL_NUMBEROF() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVAL_NUMBEROF", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVAL_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVAL_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVAL_WEIGHT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVAL_WEIGHT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARRIVALGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARRIVALGROUP", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Adding a new text means adding a property of this same shape plus a resource entry with the
    ''' identical key. Placing that entry in the neutral resources gives every culture at least the
    ''' neutral text to fall back to.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ARTICLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARTICLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARTICLE_NOT_AVAILABLE() As String
        Get
            ' If this getter returns Nothing, that means only that the key
            ' GENERAL_ARTICLE_NOT_AVAILABLE is missing from the resources. It says nothing about
            ' the state of any article.
            Return ResourceManager.GetString("GENERAL_ARTICLE_NOT_AVAILABLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARTICLE_OVERVIEW() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARTICLE_OVERVIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARTICLE_PACKAGING() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARTICLE_PACKAGING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ARTICLE_PRODUCTION() As String
        Get
            ' The order in which these properties are declared has no effect on lookups. Each
            ' getter reads only its own key, so entries can be added or reordered without changing
            ' any returned text.
            Return ResourceManager.GetString("GENERAL_ARTICLE_PRODUCTION", resourceCulture)
        End Get
    End Property

End Class
