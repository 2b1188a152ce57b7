Partial Public Class Language

    ''' <summary>
    ''' Each property in this class follows one pattern: a shared, read-only getter that asks
    ''' ResourceManager for the string stored under a key, passing resourceCulture so the text comes
    ''' from that culture's resources. Nothing is cached in these properties, so every read performs
    ''' a fresh lookup.
    ''' </summary>
    Public Shared ReadOnly Property USER_OVERVIEW_FEEDORDER_ORDERS() As String
        Get
            ' The quoted literal is the lookup key and is matched as written. Renaming the
            ' property alone leaves lookups working. Editing this literal without also renaming
            ' the resource entry makes the getter return no text instead of the message.
            Return ResourceManager.GetString("USER_OVERVIEW_FEEDORDER_ORDERS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USER_OVERVIEW_MESSAGES() As String
        Get
            Return ResourceManager.GetString("USER_OVERVIEW_MESSAGES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USER_OVERVIEW_NOTES() As String
        Get
            Return ResourceManager.GetString("USER_OVERVIEW_NOTES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USER_OVERVIEW_RELATIONANIMALS() As String
        Get
            Return ResourceManager.GetString("USER_OVERVIEW_RELATIONANIMALS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key always equals the property name here, so a search for either one finds both the
    ''' accessor and its resource entry. Keep new entries in this form, or that one-to-one match is
    ''' lost.
    ''' </summary>
    Public Shared ReadOnly Property USER_OVERVIEW_RELATIONHERDS() As String
        Get
            Return ResourceManager.GetString("USER_OVERVIEW_RELATIONHERDS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USER_OVERVIEW_SLAUGHTERINFO_INVOICES() As String
        Get
            Return ResourceManager.GetString("USER_OVERVIEW_SLAUGHTERINFO_INVOICES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USER_OVERVIEW_STABLEADMINISTRATION_WEEKSHEETS() As String
        Get
            Return ResourceManager.GetString("USER_OVERVIEW_STABLEADMINISTRATION_WEEKSHEETS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USER_OVERVIEW_USERRELATIONS() As String
        Get
            Return ResourceManager.GetString("USER_OVERVIEW_USERRELATIONS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Keys from here on start with USERS_ rather than USER_. They are separate entries from the
    ''' group above, and each property reads only its own key, so changing one group's text never
    ''' affects the other.
    ''' </summary>
    Public Shared ReadOnly Property USERS_OVERVIEW_ADDEDIT_LOGININFO_EMAILALREADYINUSE() As String
        Get
            Return ResourceManager.GetString("USERS_OVERVIEW_ADDEDIT_LOGININFO_EMAILALREADYINUSE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USERS_OVERVIEW_ADDEDIT_LOGININFO_PASSWORD_COMMENT() As String
        Get
            Return ResourceManager.GetString("USERS_OVERVIEW_ADDEDIT_LOGININFO_PASSWORD_COMMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USERS_OVERVIEW_ADDEDIT_LOGININFO_USERNAMEALREADYEXSISTS() As String
        Get
            ' This key stays identical to its resource entry name, letter for letter. It must not
            ' be adjusted on its own to look tidier, because lookup uses the exact string.
            Return ResourceManager.GetString("USERS_OVERVIEW_ADDEDIT_LOGININFO_USERNAMEALREADYEXSISTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USERS_OVERVIEW_PASSWORD_FAILED_CREATING() As String
        Get
            Return ResourceManager.GetString("USERS_OVERVIEW_PASSWORD_FAILED_CREATING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USERS_OVERVIEW_PASSWORD_FAILED_SENDING() As String
        Get
            Return ResourceManager.GetString("USERS_OVERVIEW_PASSWORD_FAILED_SENDING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USERS_OVERVIEW_PASSWORD_FAILED_USERNOTFOUND() As String
        Get
            Return ResourceManager.GetString("USERS_OVERVIEW_PASSWORD_FAILED_USERNOTFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USERS_OVERVIEW_PASSWORD_MESSAGE() As String
        Get
            Return ResourceManager.GetString("USERS_OVERVIEW_PASSWORD_MESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USERS_OVERVIEW_PASSWORD_POLICY() As String
        Get
            Return ResourceManager.GetString("USERS_OVERVIEW_PASSWORD_POLICY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USERS_OVERVIEW_PASSWORD_POLICY_LENGTH() As String
        Get
            Return ResourceManager.GetString("USERS_OVERVIEW_PASSWORD_POLICY_LENGTH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property USERS_OVERVIEW_USERNAME_POLICY_LENGTH() As String
        Get
            Return ResourceManager.GetString("USERS_OVERVIEW_USERNAME_POLICY_LENGTH", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The getter returns the stored text unchanged. Any substitution of values into the message,
    ''' or any trimming or formatting, has to be done by the caller, since this class adds nothing
    ''' to the string.
    ''' </summary>
    Public Shared ReadOnly Property VALIDATION_FIELDREQUIRED() As String
        Get
            Return ResourceManager.GetString("VALIDATION_FIELDREQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property VALIDATION_INPUTDOUBLE() As String
        Get
            Return ResourceManager.GetString("VALIDATION_INPUTDOUBLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property VALIDATION_INVALIDBARCODE() As String
        Get
            Return ResourceManager.GetString("VALIDATION_INVALIDBARCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property VALIDATION_INVALIDCOUNTRY() As String
        Get
            Return ResourceManager.GetString("VALIDATION_INVALIDCOUNTRY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The result depends on resourceCulture at the moment of the read. Two reads of this property
    ''' on either side of a culture change can return different languages. A caller that keeps the
    ''' returned string keeps the language that was active when it read it.
    ''' </summary>
    Public Shared ReadOnly Property WARNING_INVALIDDATABASEVERSION() As String
        Get
            Return ResourceManager.GetString("WARNING_INVALIDDATABASEVERSION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WARNING_WEBSERVICE_DEBUGMODEENABLED() As String
        Get
            Return ResourceManager.GetString("WARNING_WEBSERVICE_DEBUGMODEENABLED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WARNING_WEBSITE_DEBUGMODEENABLED() As String
        Get
            Return ResourceManager.GetString("WARNING_WEBSITE_DEBUGMODEENABLED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEBSERVICE_NOINFORMATIONFOUND() As String
        Get
            Return ResourceManager.GetString("WEBSERVICE_NOINFORMATIONFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEBSERVICE_REQUESTFAILED() As String
        Get
            Return ResourceManager.GetString("WEBSERVICE_REQUESTFAILED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The weeksheet messages that follow use the same lookup as the rest of the class. Their key
    ''' prefix only groups entry names in the resources, and no code here treats WEEKSHEET_ keys
    ''' differently from the others.
    ''' </summary>
    Public Shared ReadOnly Property WEEKSHEET_ANIMALLOSS_ANIMALALREADYREMOVEDAT() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_ANIMALLOSS_ANIMALALREADYREMOVEDAT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_ANIMALLOSS_REMOVALREGISTERD() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_ANIMALLOSS_REMOVALREGISTERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_ANIMALWARRANTY_MOVEMENTREGISTERD() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_ANIMALWARRANTY_MOVEMENTREGISTERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_ANIMALWARRANTY_NOTREPORTED_ANIMALS() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_ANIMALWARRANTY_NOTREPORTED_ANIMALS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_ANIMALWARRANTY_REPORT() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_ANIMALWARRANTY_REPORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_ANIMALWARRANTY_SEND_CONFIRM() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_ANIMALWARRANTY_SEND_CONFIRM", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Two keys that share a stem, such as COMPLETE_... and COMPLETEDWITH..., are distinct entries.
    ''' Exact-match lookup never falls back from one to the other, so each needs its own resource
    ''' text.
    ''' </summary>
    Public Shared ReadOnly Property WEEKSHEET_COMPLETE_WEEKSHEETS_WITH_VACANCY() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_COMPLETE_WEEKSHEETS_WITH_VACANCY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_COMPLETEDWITHOPENPARTS() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_COMPLETEDWITHOPENPARTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_DELETE_FAILED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_DELETE_FAILED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_DELETE_NOTLASTWEEKSHEET() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_DELETE_NOTLASTWEEKSHEET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_DELETE_OK() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_DELETE_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_DELETEALL_FAILED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_DELETEALL_FAILED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_DELETEALL_OK() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_DELETEALL_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FAILED_OPENPARTS() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FAILED_OPENPARTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FAILED_OPENWEEKSHEETS() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FAILED_OPENWEEKSHEETS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDDELIVERY_NEGATIVE_NOT_AT_STOCK() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDDELIVERY_NEGATIVE_NOT_AT_STOCK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDSTOCK_ARTICLEALREADYENTERD() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDSTOCK_ARTICLEALREADYENTERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDSTOCK_MAXIMUMEXCEEDED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDSTOCK_MAXIMUMEXCEEDED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDSTOCK_MISSINGSTOCKS() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDSTOCK_MISSINGSTOCKS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDSTOCK_NOSTOCKAVAILABLE() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDSTOCK_NOSTOCKAVAILABLE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The FEEDUSAGEWEEK keys are independent strings. A message that reads as a follow-up to
    ''' another is still fetched separately, and this class does nothing to combine them.
    ''' </summary>
    Public Shared ReadOnly Property WEEKSHEET_FEEDUSAGEWEEK_AUTOMATICDIVIDED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDUSAGEWEEK_AUTOMATICDIVIDED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDUSAGEWEEK_DIFFERENCEISAUTOMATICLYDIVIDE() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDUSAGEWEEK_DIFFERENCEISAUTOMATICLYDIVIDE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDUSAGEWEEK_DIVIDEAUTOMATIC() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDUSAGEWEEK_DIVIDEAUTOMATIC", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDUSAGEWEEK_ENDSTOCKFIXED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDUSAGEWEEK_ENDSTOCKFIXED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDUSAGEWEEK_ENDSTOCKREQUIRED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDUSAGEWEEK_ENDSTOCKREQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDUSAGEWEEK_INVALIDASSIGNMENTS() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDUSAGEWEEK_INVALIDASSIGNMENTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDUSAGEWEEK_MORETHAN10PDEVICATION() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDUSAGEWEEK_MORETHAN10PDEVICATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDUSAGEWEEK_MORETHANSTOCKDEVICATION() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDUSAGEWEEK_MORETHANSTOCKDEVICATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDUSAGEWEEK_NOFEEDUSED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDUSAGEWEEK_NOFEEDUSED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_FEEDUSAGEWEEK_RELATIONHERD_NOT_PRESENT() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FEEDUSAGEWEEK_RELATIONHERD_NOT_PRESENT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Adding a text means adding a resource entry and a property with this three-line getter,
    ''' using the same name for both. A property whose key has no entry still compiles but yields no
    ''' text at run time.
    ''' </summary>
    Public Shared ReadOnly Property WEEKSHEET_FIRSTENTER() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_FIRSTENTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_GENERATE_FROM_CHANGED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_GENERATE_FROM_CHANGED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_LASTCHANGE() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_LASTCHANGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_MANUAL_GENERATE() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_MANUAL_GENERATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_NO_VACANCY() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_NO_VACANCY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_NOWEEKSHEETS_COMPLETED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_NOWEEKSHEETS_COMPLETED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_NOWEEKSHEETSGENERATED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_NOWEEKSHEETSGENERATED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_OPEN() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_OPEN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_RATE_ALLITEMSREQUIRED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_RATE_ALLITEMSREQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_REMOVEALL() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_REMOVEALL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_STARTPERIODUNKNOWN() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_STARTPERIODUNKNOWN", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The WEEKSHEET_STATE_ properties are independent lookups. The class does not relate them to
    ''' each other, so nothing here enforces that a state label exists for every state.
    ''' </summary>
    Public Shared ReadOnly Property WEEKSHEET_STATE_CLOSED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_STATE_CLOSED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_STATE_EXCEPTIONALWEEKSHEETS() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_STATE_EXCEPTIONALWEEKSHEETS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_STATE_NOEXCEPTIONALWEEKSHEETS() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_STATE_NOEXCEPTIONALWEEKSHEETS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_STATE_OPEN() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_STATE_OPEN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_THEREARENOWEEKSHEETSAVAILABLE() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_THEREARENOWEEKSHEETSAVAILABLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_TURN_AUTOMATICLY_GENERATE_OFF() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_TURN_AUTOMATICLY_GENERATE_OFF", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_TURN_AUTOMATICLY_GENERATE_ON() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_TURN_AUTOMATICLY_GENERATE_ON", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_VACANCY() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_VACANCY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_VALIDATION_ONE_OR_MORE_EXCEPTIONS() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_VALIDATION_ONE_OR_MORE_EXCEPTIONS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_WEEKSHEETS_COMPLETED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_WEEKSHEETS_COMPLETED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property WEEKSHEET_WEEKSHEETSGENERATED() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_WEEKSHEETSGENERATED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This is the last accessor in the part, and it uses the same lookup. Reading it repeatedly
    ''' costs a resource lookup each time, so a caller in a tight loop can read it once into a local
    ''' and reuse that.
    ''' </summary>
    Public Shared ReadOnly Property WEEKSHEET_WIZARD_CURRENTSTEP() As String
        Get
            Return ResourceManager.GetString("WEEKSHEET_WIZARD_CURRENTSTEP", resourceCulture)
        End Get
    End Property
End Class
