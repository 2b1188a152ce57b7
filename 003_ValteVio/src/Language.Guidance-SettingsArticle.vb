Option Strict On
Option Explicit On

Imports System

Partial Public Class Language

    ''' <summary>
    ''' Supplies localized text as shared read-only String properties of Language, one property per
    ''' resource key, covering keys from GUIDANCE_ through SETTINGS_ARTICLE_. Each getter passes a
    ''' string literal as the key, together with resourceCulture, to ResourceManager.GetString and
    ''' returns that result directly. No getter caches, checks, trims or formats anything. Because
    ''' resourceCulture is read on every access, its value at the moment of the call decides which
    ''' language comes back, so a culture change takes effect on the next read. The properties share
    ''' no state beyond ResourceManager and resourceCulture, need no instance, and can be read in
    ''' any order.
    ''' </summary>
    Public Shared ReadOnly Property GUIDANCE_REPORTS_GUIDE_ANIMALLOSS_DATEFROM_BEFORE_DATEUNTIL() As String
        Get
            ' The lookup uses the string literal, not the property name. The two are spelled
            ' identically here, so renaming only one of them makes the getter ask for a key that
            ' differs from the one it was matched to.
            Return ResourceManager.GetString("GUIDANCE_REPORTS_GUIDE_ANIMALLOSS_DATEFROM_BEFORE_DATEUNTIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HEALTHREGISTRATION_DEVICESTATE_RESET_CONFIRM() As String
        Get
            ' HEALTHREGISTRATION_DEVICESTATE_RESET_CONFIRM, _FAILED and _OK are three separate
            ' keys with three separate lookups. Nothing here ties them together, so a caller that
            ' shows them in sequence must read each one itself.
            Return ResourceManager.GetString("HEALTHREGISTRATION_DEVICESTATE_RESET_CONFIRM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HEALTHREGISTRATION_DEVICESTATE_RESET_FAILED() As String
        Get
            ' The value from GetString is handed back as is, with no test for Nothing and no
            ' default text. If the resource set lacks this key, the caller receives exactly what
            ' GetString gives for an absent key.
            Return ResourceManager.GetString("HEALTHREGISTRATION_DEVICESTATE_RESET_FAILED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HEALTHREGISTRATION_DEVICESTATE_RESET_OK() As String
        Get
            Return ResourceManager.GetString("HEALTHREGISTRATION_DEVICESTATE_RESET_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HEALTHREGISTRATION_GROUPTREATMENT() As String
        Get
            ' HEALTHREGISTRATION_GROUPTREATMENT and HEALTHREGISTRATION_INDIVIDUALTREATMENT are
            ' independent entries. The getters take no argument and make no choice, so deciding
            ' which of the two to show belongs to the calling code.
            Return ResourceManager.GetString("HEALTHREGISTRATION_GROUPTREATMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HEALTHREGISTRATION_INDIVIDUALTREATMENT() As String
        Get
            Return ResourceManager.GetString("HEALTHREGISTRATION_INDIVIDUALTREATMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HEALTHREGISTRATION_INSIDEWAITPERIOD() As String
        Get
            Return ResourceManager.GetString("HEALTHREGISTRATION_INSIDEWAITPERIOD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HEALTHREGISTRATION_MEDICINEALREADYEXISTS() As String
        Get
            Return ResourceManager.GetString("HEALTHREGISTRATION_MEDICINEALREADYEXISTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HERE_MEDICINENOTACTIVEAT() As String
        Get
            ' The HERE_ prefix is only part of the key text and has no effect on behaviour. This
            ' getter does the same single lookup as every other getter in the class body shown,
            ' whatever the prefix.
            Return ResourceManager.GetString("HERE_MEDICINENOTACTIVEAT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HERE_NOFIDINPRODUCTSFOUND() As String
        Get
            Return ResourceManager.GetString("HERE_NOFIDINPRODUCTSFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property HOME_MYFARMS_TITLE() As String
        Get
            Return ResourceManager.GetString("HOME_MYFARMS_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property IDRG_ANIMALMOVEMENTGROUP_HERDCHANGED() As String
        Get
            Return ResourceManager.GetString("IDRG_ANIMALMOVEMENTGROUP_HERDCHANGED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property IDRG_RELATIONHERDANIMALARRIVALGROUPDIFFERENT() As String
        Get
            Return ResourceManager.GetString("IDRG_RELATIONHERDANIMALARRIVALGROUPDIFFERENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property INDEX_LOADTIME() As String
        Get
            ' No String.Format or other substitution happens here. If the stored text contains
            ' placeholders, the caller must fill them after reading the property, and it must pass
            ' as many arguments as the text expects for the current culture.
            Return ResourceManager.GetString("INDEX_LOADTIME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property INDEX_LOGOFF_QUESTION() As String
        Get
            Return ResourceManager.GetString("INDEX_LOGOFF_QUESTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property INDEX_SYSTEMISOFFLINEFORMAINTENANCE() As String
        Get
            ' resourceCulture is read at the moment this getter runs. Two reads of the same
            ' property can therefore return different languages if resourceCulture is changed
            ' between them.
            Return ResourceManager.GetString("INDEX_SYSTEMISOFFLINEFORMAINTENANCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property INVALID_RESOURCE() As String
        Get
            Return ResourceManager.GetString("INVALID_RESOURCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGIN_FAILED_INCORRECTPIN() As String
        Get
            Return ResourceManager.GetString("LOGIN_FAILED_INCORRECTPIN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_LOGON_FAILED_INCORRECTEMAILPASSOWRD() As String
        Get
            ' The doubled LOGON_LOGON_ prefix and the letters of INCORRECTEMAILPASSOWRD must stay
            ' exactly as written in both the name and the literal. The lookup matches the literal
            ' character for character, so respelling it in one place only would stop it matching
            ' the stored entry.
            Return ResourceManager.GetString("LOGON_LOGON_FAILED_INCORRECTEMAILPASSOWRD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_LOGON_FAILED_INCORRECTUSERNAMEPASSOWRD() As String
        Get
            ' This key differs from the one above only in USERNAME versus EMAIL. Each getter
            ' returns its own entry, and neither falls back to the other when its text is absent.
            Return ResourceManager.GetString("LOGON_LOGON_FAILED_INCORRECTUSERNAMEPASSOWRD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_LOGON_FAILED_SYSTEMOFFLINE() As String
        Get
            Return ResourceManager.GetString("LOGON_LOGON_FAILED_SYSTEMOFFLINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_LOGON_FORGOTPASSWORD() As String
        Get
            Return ResourceManager.GetString("LOGON_LOGON_FORGOTPASSWORD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PASSWORDLOST_FAILED_GENERATING() As String
        Get
            Return ResourceManager.GetString("LOGON_PASSWORDLOST_FAILED_GENERATING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PASSWORDLOST_FAILED_SENDING() As String
        Get
            Return ResourceManager.GetString("LOGON_PASSWORDLOST_FAILED_SENDING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PASSWORDLOST_MESSAGE() As String
        Get
            Return ResourceManager.GetString("LOGON_PASSWORDLOST_MESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PASSWORDLOST_MESSAGE_V2() As String
        Get
            ' LOGON_PASSWORDLOST_MESSAGE_V2 is a key in its own right. This getter never returns
            ' the text of LOGON_PASSWORDLOST_MESSAGE, and that getter never returns this one, so
            ' callers choose by which property they read.
            Return ResourceManager.GetString("LOGON_PASSWORDLOST_MESSAGE_V2", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PASSWORDLOST_NOUSERFOUND() As String
        Get
            Return ResourceManager.GetString("LOGON_PASSWORDLOST_NOUSERFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PASSWORDLOST_OK() As String
        Get
            Return ResourceManager.GetString("LOGON_PASSWORDLOST_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PASSWORDLOST_TITLE() As String
        Get
            Return ResourceManager.GetString("LOGON_PASSWORDLOST_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PERMISSION_COMMENT() As String
        Get
            Return ResourceManager.GetString("LOGON_PERMISSION_COMMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PERMISSION_COMMENT_DESKTOP() As String
        Get
            ' LOGON_PERMISSION_COMMENT, its _DESKTOP form and its _PHONE form are three distinct
            ' entries with no fallback between them. Selecting the form that fits the device is
            ' done by the caller, not by these getters.
            Return ResourceManager.GetString("LOGON_PERMISSION_COMMENT_DESKTOP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PERMISSION_COMMENT_PHONE() As String
        Get
            Return ResourceManager.GetString("LOGON_PERMISSION_COMMENT_PHONE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PERMISSION_TITLE() As String
        Get
            Return ResourceManager.GetString("LOGON_PERMISSION_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PERMISSION_TITLE_DESKTOP() As String
        Get
            ' The same three-way split applies to LOGON_PERMISSION_TITLE. A caller that pairs a
            ' title with a comment should read matching forms of both, since nothing here keeps
            ' them in step.
            Return ResourceManager.GetString("LOGON_PERMISSION_TITLE_DESKTOP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property LOGON_PERMISSION_TITLE_PHONE() As String
        Get
            Return ResourceManager.GetString("LOGON_PERMISSION_TITLE_PHONE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAIL_FAILED_SENDING_CONFIRM_MESSAGE() As String
        Get
            Return ResourceManager.GetString("MAIL_FAILED_SENDING_CONFIRM_MESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAIL_PARAMATER_COMPANYNAME() As String
        Get
            ' Every MAIL_PARAMATER_ getter that follows uses this same spelling in its literal,
            ' and that spelling must be kept for the lookup to match. The getters return only the
            ' stored text and do no substitution into any mail body.
            Return ResourceManager.GetString("MAIL_PARAMATER_COMPANYNAME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAIL_PARAMATER_MESSAGE() As String
        Get
            Return ResourceManager.GetString("MAIL_PARAMATER_MESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAIL_PARAMATER_ORDERNUMBER() As String
        Get
            Return ResourceManager.GetString("MAIL_PARAMATER_ORDERNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAIL_PARAMATER_ORDEROVERVIEW() As String
        Get
            Return ResourceManager.GetString("MAIL_PARAMATER_ORDEROVERVIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAIL_PARAMATER_RECEIVERNAME() As String
        Get
            Return ResourceManager.GetString("MAIL_PARAMATER_RECEIVERNAME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAIL_PARAMATER_SUBJECT() As String
        Get
            Return ResourceManager.GetString("MAIL_PARAMATER_SUBJECT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAIL_PARAMATER_URLDETAILS() As String
        Get
            ' MAIL_PARAMATER_URLDETAILS and MAIL_PARAMATER_URLOVERVIEW are plain resource strings.
            ' The getter builds no address from them and adds nothing to them.
            Return ResourceManager.GetString("MAIL_PARAMATER_URLDETAILS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAIL_PARAMATER_URLOVERVIEW() As String
        Get
            Return ResourceManager.GetString("MAIL_PARAMATER_URLOVERVIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_DETAILS_MARK_READ() As String
        Get
            ' Because the property is Shared, it is read as Language.MAILBOX_DETAILS_MARK_READ
            ' with no object. Every read repeats the GetString call, so code that needs the same
            ' text many times under one culture can keep it in a local variable.
            Return ResourceManager.GetString("MAILBOX_DETAILS_MARK_READ", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_DETAILS_MARK_UNREAD() As String
        Get
            Return ResourceManager.GetString("MAILBOX_DETAILS_MARK_UNREAD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_DETAILS_MARKEDASREAD() As String
        Get
            Return ResourceManager.GetString("MAILBOX_DETAILS_MARKEDASREAD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_DETAILS_MARKEDASUNREAD() As String
        Get
            ' MARK_UNREAD here and MARKEDASUNREAD are separate keys, as are their READ
            ' counterparts. Each of the four getters is an independent lookup.
            Return ResourceManager.GetString("MAILBOX_DETAILS_MARKEDASUNREAD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_DETAILS_MESSAGEISMOVEDTO() As String
        Get
            Return ResourceManager.GetString("MAILBOX_DETAILS_MESSAGEISMOVEDTO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_DETAILS_NOARCHIVESELECTED() As String
        Get
            Return ResourceManager.GetString("MAILBOX_DETAILS_NOARCHIVESELECTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_MESSAGEDELETED() As String
        Get
            Return ResourceManager.GetString("MAILBOX_MESSAGEDELETED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_MESSAGENOTFOUND() As String
        Get
            ' The result of this getter is independent of any message or mailbox state. It depends
            ' only on the key and the current resourceCulture.
            Return ResourceManager.GetString("MAILBOX_MESSAGENOTFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_NEW_MESSAGESAVED() As String
        Get
            Return ResourceManager.GetString("MAILBOX_NEW_MESSAGESAVED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_NEW_MESSAGESEND() As String
        Get
            Return ResourceManager.GetString("MAILBOX_NEW_MESSAGESEND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_NEW_NOARCHIVESELECTED() As String
        Get
            Return ResourceManager.GetString("MAILBOX_NEW_NOARCHIVESELECTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_NEW_NOTIFY_MESSAGE() As String
        Get
            Return ResourceManager.GetString("MAILBOX_NEW_NOTIFY_MESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property MAILBOX_NEW_NOTIFY_SUBJECT() As String
        Get
            ' MAILBOX_NEW_NOTIFY_SUBJECT and MAILBOX_NEW_NOTIFY_MESSAGE are read separately. Code
            ' that composes a notification from both must call both properties.
            Return ResourceManager.GetString("MAILBOX_NEW_NOTIFY_SUBJECT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_ANIMALMOVEMENT_TITLE() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_ANIMALMOVEMENT_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_BALANCE() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_BALANCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_BALANCE_ANIMALS() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_BALANCE_ANIMALS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_BALANCE_ARTICLES() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_BALANCE_ARTICLES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_BALANCE_ARTICLES_CALCAMOUNT() As String
        Get
            ' The OVERVIEW_BALANCE_ARTICLES_ keys and their _REFERENCE_ counterparts are all
            ' separate entries. For example, OVERVIEW_BALANCE_ARTICLES_CALCAMOUNT and
            ' OVERVIEW_BALANCE_ARTICLES_REFERENCE_CALCAMOUNT do two unrelated lookups, and neither
            ' is derived from the other.
            Return ResourceManager.GetString("OVERVIEW_BALANCE_ARTICLES_CALCAMOUNT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_BALANCE_ARTICLES_CALCDRYMATTER() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_BALANCE_ARTICLES_CALCDRYMATTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_BALANCE_ARTICLES_LASTAMOUNT() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_BALANCE_ARTICLES_LASTAMOUNT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_BALANCE_ARTICLES_LASTDATE() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_BALANCE_ARTICLES_LASTDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_BALANCE_ARTICLES_REFERENCE_CALCAMOUNT() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_BALANCE_ARTICLES_REFERENCE_CALCAMOUNT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_BALANCE_ARTICLES_REFERENCE_CALCDRYMATTER() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_BALANCE_ARTICLES_REFERENCE_CALCDRYMATTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_BALANCE_ARTICLES_REFERENCE_DATE() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_BALANCE_ARTICLES_REFERENCE_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_DELIVERY_DIVIDING() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_DELIVERY_DIVIDING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_DELIVERY_TITLE() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_DELIVERY_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_STOCK_TITLE() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_STOCK_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property OVERVIEW_USAGE_TITLE() As String
        Get
            Return ResourceManager.GetString("OVERVIEW_USAGE_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PAGE_BROWSERNOTSUPPORTED() As String
        Get
            ' Under Option Strict On, this Return compiles only because GetString yields a String.
            ' A lookup that returned Object would need an explicit conversion here, because
            ' implicit narrowing is rejected.
            Return ResourceManager.GetString("PAGE_BROWSERNOTSUPPORTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PAGE_FAILED_COLOR_VALUES() As String
        Get
            Return ResourceManager.GetString("PAGE_FAILED_COLOR_VALUES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PAGE_FAILED_EMPTY_FIELDS() As String
        Get
            Return ResourceManager.GetString("PAGE_FAILED_EMPTY_FIELDS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PAGE_FAILED_LOADING() As String
        Get
            Return ResourceManager.GetString("PAGE_FAILED_LOADING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PAGE_FAILED_NUMERIC_NEGATIVE() As String
        Get
            ' Any validation these texts relate to is done outside this class. The getter returns
            ' text only and performs no numeric check of its own.
            Return ResourceManager.GetString("PAGE_FAILED_NUMERIC_NEGATIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PAGE_FAILED_NUMERIC_VALUES() As String
        Get
            Return ResourceManager.GetString("PAGE_FAILED_NUMERIC_VALUES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PAGE_FAILED_REFRESH() As String
        Get
            Return ResourceManager.GetString("PAGE_FAILED_REFRESH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PAGE_USERREQUIRED() As String
        Get
            Return ResourceManager.GetString("PAGE_USERREQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property PERMISSION_DENIED() As String
        Get
            Return ResourceManager.GetString("PERMISSION_DENIED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REGI_SERIALNOBELOWMINIMUM() As String
        Get
            Return ResourceManager.GetString("REGI_SERIALNOBELOWMINIMUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property RELATION_FAILED_SETTINGNONACTIVE() As String
        Get
            Return ResourceManager.GetString("RELATION_FAILED_SETTINGNONACTIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property RELATIONHERDDETAILS_ANIMALSFOUNDWITHDOUBLE() As String
        Get
            ' RELATIONHERDDETAILS_ANIMALSFOUNDWITHDOUBLE and
            ' RELATIONHERDDETAILS_ANIMALSFOUNDWITHSINGLE are fixed entries. Nothing here counts
            ' items or picks a plural form, so the caller chooses which one applies.
            Return ResourceManager.GetString("RELATIONHERDDETAILS_ANIMALSFOUNDWITHDOUBLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property RELATIONHERDDETAILS_ANIMALSFOUNDWITHSINGLE() As String
        Get
            Return ResourceManager.GetString("RELATIONHERDDETAILS_ANIMALSFOUNDWITHSINGLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property RELATIONHERDDETAILS_ANIMALSTATE_DELIVEREDWITHLOSS() As String
        Get
            ' The three RELATIONHERDDETAILS_ANIMALSTATE_ keys are each looked up separately. The
            ' caller maps its own state to one of these properties, since the getters take no
            ' state argument.
            Return ResourceManager.GetString("RELATIONHERDDETAILS_ANIMALSTATE_DELIVEREDWITHLOSS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property RELATIONHERDDETAILS_ANIMALSTATE_DELIVEREDWITHOUTLOSS() As String
        Get
            Return ResourceManager.GetString("RELATIONHERDDETAILS_ANIMALSTATE_DELIVEREDWITHOUTLOSS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property RELATIONHERDDETAILS_ANIMALSTATE_LOSSONLY() As String
        Get
            Return ResourceManager.GetString("RELATIONHERDDETAILS_ANIMALSTATE_LOSSONLY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_ANIMALLOSS_TITLE() As String
        Get
            Return ResourceManager.GetString("REPORT_ANIMALLOSS_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_ANIMALSLOSSLIST_REASON() As String
        Get
            Return ResourceManager.GetString("REPORT_ANIMALSLOSSLIST_REASON", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_ANIMALSLOSSLIST_WEEKS_SHORT() As String
        Get
            Return ResourceManager.GetString("REPORT_ANIMALSLOSSLIST_WEEKS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTANIMALMOVEMENT_BYIANDR() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTANIMALMOVEMENT_BYIANDR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTANIMALMOVEMENT_BYWEEKSHEET() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTANIMALMOVEMENT_BYWEEKSHEET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTANIMALMOVEMENTS_TITLE() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTANIMALMOVEMENTS_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_AGEWEEK() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_AGEWEEK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_FAILURERATE() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_FAILURERATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_MP_CUM_PER_ANIMAL() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_MP_CUM_PER_ANIMAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_MP_WEEKSHEET() As String
        Get
            ' The MP_ week keys are individual properties, not built from a week number. Reading
            ' another week's text, such as a third week, would need its own property and its own
            ' resource entry, because no key is composed at run time.
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_MP_WEEKSHEET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_MP_WK_PER_ANIMAL() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_MP_WK_PER_ANIMAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_MP_WK1_PER_ANIMAL() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_MP_WK1_PER_ANIMAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_MP_WK2_PER_ANIMAL() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_MP_WK2_PER_ANIMAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_NUMBERPRESENT() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_NUMBERPRESENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_NUMBERUP() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_NUMBERUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_STARTDATE() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_STARTDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTHERDS_TITLE() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTHERDS_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_CHECKLISTWEEKSHEET_TITLE() As String
        Get
            Return ResourceManager.GetString("REPORT_CHECKLISTWEEKSHEET_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMLIST_TITLE() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMLIST_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_ARRIVAL() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_ARRIVAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_ARRIVAL_DATA() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_ARRIVAL_DATA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_AUTHORITY() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_AUTHORITY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_BASIC_DATA() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_BASIC_DATA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_BREED() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_BREED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_CHECKED_BY_COMPETENT_AUTHORITY() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_CHECKED_BY_COMPETENT_AUTHORITY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_COLOR() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_COLOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_DATE_OF_FIRST_CONTROL() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_DATE_OF_FIRST_CONTROL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_DESTINATION() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_DESTINATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_FILL_IN_BY_INSPECTOR() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_FILL_IN_BY_INSPECTOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_FILL_IN_BY_KEEPER() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_FILL_IN_BY_KEEPER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_HAIR() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_HAIR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_ID_CODE() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_ID_CODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_ID_CODE_MOTHER() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_ID_CODE_MOTHER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_KEPT3YEARD() As String
        Get
            ' The key REPORT_FARMREGISTER_KEPT3YEARD must stay spelled exactly like this in the
            ' literal for the lookup to find its entry.
            Return ResourceManager.GetString("REPORT_FARMREGISTER_KEPT3YEARD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_M_F() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_M_F", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_NAME_OF_THE_INSPECTOR() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_NAME_OF_THE_INSPECTOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_ORIGIN() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_ORIGIN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_REMARKS() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_REMARKS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_REMOVAL() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_REMOVAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_REMOVAL_DATA() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_REMOVAL_DATA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_REPORTING_DATE() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_REPORTING_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_REPORTING_DATE_SHORT() As String
        Get
            ' The _SHORT entries are stored separately from their long forms. This getter does not
            ' shorten REPORT_FARMREGISTER_REPORTING_DATE; it reads a different key.
            Return ResourceManager.GetString("REPORT_FARMREGISTER_REPORTING_DATE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_SIGNATURE_INSPECTOR() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_SIGNATURE_INSPECTOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_STABLE_ADDRESS() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_STABLE_ADDRESS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_TITLE() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_TITLE_SHORT() As String
        Get
            ' REPORT_FARMREGISTER_TITLE_SHORT and REPORT_FARMREGISTER_TITLE can differ by culture
            ' independently. If one is missing for a culture, the other is still returned by its
            ' own getter.
            Return ResourceManager.GetString("REPORT_FARMREGISTER_TITLE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMREGISTER_ZIPCODE_CITY_SHORT() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMREGISTER_ZIPCODE_CITY_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REPORT_FARMSCANLIST_TITLE() As String
        Get
            Return ResourceManager.GetString("REPORT_FARMSCANLIST_TITLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REQUEST_FAILED_FARMREQUIRED() As String
        Get
            ' REQUEST_FAILED_FARMREQUIRED is only message text. The getter enforces no requirement
            ' and raises nothing itself.
            Return ResourceManager.GetString("REQUEST_FAILED_FARMREQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property REQUEST_FAILED_NOFARMERLEVELFOUND() As String
        Get
            Return ResourceManager.GetString("REQUEST_FAILED_NOFARMERLEVELFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ADMINISTRATIVESHARED() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ADMINISTRATIVESHARED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ANIMAL_REMARK_LOSSREASON() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ANIMAL_REMARK_LOSSREASON", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ANIMAL_REMARK_PREMATURE_DISCHARGE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ANIMAL_REMARK_PREMATURE_DISCHARGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ANIMAL_REMARK_REMARK() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ANIMAL_REMARK_REMARK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ANIMAL_REMARK_USABLEFOR() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ANIMAL_REMARK_USABLEFOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ARTICLE_ALREADY_LINKED() As String
        Get
            ' SETTINGS_ARTICLE_ALREADY_LINKED is returned as stored. Any item name the caller
            ' wants in the message has to be added after this read.
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ALREADY_LINKED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_DEFAULTDRYMATTER() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_DEFAULTDRYMATTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_DEFAULTVEVI() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_DEFAULTVEVI", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_ENTERDRYMATTER() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_ENTERDRYMATTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_ENTERSTOCK() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_ENTERSTOCK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_MILKSUBSTITUTE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_MILKSUBSTITUTE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_MILKSUBSTITUTE_FAILED() As String
        Get
            ' SETTINGS_ARTICLE_ARTICLE_MILKSUBSTITUTE_FAILED and
            ' SETTINGS_ARTICLE_ARTICLE_MILKSUBSTITUTE are two entries, and reading the _FAILED
            ' form never returns the shorter key's text.
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_MILKSUBSTITUTE_FAILED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_PACKAGINGNAME() As String
        Get
            ' A new key follows the same pattern: a Shared ReadOnly String property, a literal
            ' equal to its name, and resourceCulture passed to GetString, plus a matching entry in
            ' the resource data. Without that entry the property still compiles, but it returns
            ' whatever GetString yields for an absent key.
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_PACKAGINGNAME", resourceCulture)
        End Get
    End Property
End Class
