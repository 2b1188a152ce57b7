Partial Public Class Language

    ''' <summary>
    ''' Shared and ReadOnly, so callers read it as Language.GENERAL_DELIVERYDATE without creating an
    ''' instance, and there is no setter. To change the displayed text, edit the resource entry for
    ''' this key, not the code. Every getter below follows the same pattern with its own key.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_DELIVERYDATE() As String
        Get
            ' The lookup runs again on every read, because nothing here stores the result.
            ' resourceCulture is read at call time too, so if it changes between two reads, the
            ' second read returns the text for the new culture.
            Return ResourceManager.GetString("GENERAL_DELIVERYDATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key literal is typed separately from the property name. Renaming the property leaves the
    ''' key as it is, while editing the literal changes which resource entry is read, so keep the
    ''' two in step by hand.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_DELIVERYMETHOD() As String
        Get
            ' With System.Resources.ResourceManager, GetString returns Nothing for a key that no
            ' resource set defines, instead of throwing. Callers that concatenate or measure the
            ' result should allow for that.
            Return ResourceManager.GetString("GENERAL_DELIVERYMETHOD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DELIVERYMOMENT() As String
        Get
            ' GetString tries the requested culture first, then its parent cultures, then the
            ' neutral resources, and returns the first match. A key missing from one translation
            ' therefore shows the parent or neutral text rather than nothing.
            Return ResourceManager.GetString("GENERAL_DELIVERYMOMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DELIVERYSLIPNUMBER() As String
        Get
            ' When resourceCulture is Nothing, GetString uses the calling thread's current UI
            ' culture, so the text then follows each thread's own UI culture.
            Return ResourceManager.GetString("GENERAL_DELIVERYSLIPNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DESCENDING() As String
        Get
            ' GetString throws InvalidOperationException when the entry under this key is not a
            ' string, so each key used here must hold text in every resource file.
            Return ResourceManager.GetString("GENERAL_DESCENDING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DESCRIPTION() As String
        Get
            ' A missing resource set for the neutral culture raises
            ' MissingManifestResourceException from GetString, not a Nothing result. Only a
            ' missing key inside an existing set returns Nothing.
            Return ResourceManager.GetString("GENERAL_DESCRIPTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DESTINATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_DESTINATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DETAILS() As String
        Get
            Return ResourceManager.GetString("GENERAL_DETAILS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DETAILS_LESS() As String
        Get
            ' GENERAL_DETAILS_LESS and GENERAL_DETAILS_MORE are separate keys. Neither text is
            ' built from GENERAL_DETAILS, so each translation must supply both.
            Return ResourceManager.GetString("GENERAL_DETAILS_LESS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DETAILS_MORE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DETAILS_MORE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DETENTIONRATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DETENTIONRATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DEVIATIONS() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEVIATIONS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DEVICE() As String
        Get
            ' GENERAL_DEVICE and the DESKTOP, MOBILE, NUMBER, PHONE and TABLET keys that follow
            ' are independent lookups. Sharing a prefix does not group them at runtime, and no
            ' member here returns them together.
            Return ResourceManager.GetString("GENERAL_DEVICE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DEVICE_DESKTOP() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEVICE_DESKTOP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DEVICE_MOBILE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEVICE_MOBILE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DEVICE_NUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEVICE_NUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DEVICE_PHONE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEVICE_PHONE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DEVICE_TABLET() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEVICE_TABLET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DEVICES() As String
        Get
            ' The plural key GENERAL_DEVICES is its own entry, not GENERAL_DEVICE with a suffix
            ' added in code. Plural forms are translated per language in the resources.
            Return ResourceManager.GetString("GENERAL_DEVICES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DEVICETYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEVICETYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DIAGNOSE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DIAGNOSE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DIAGNOSEGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_DIAGNOSEGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DIAGNOSEGROUP_SHORT() As String
        Get
            ' Keys ending in _SHORT are stored apart from their full forms. The short text is not
            ' made by cutting the long one, so in this example GENERAL_DIAGNOSEGROUP and
            ' GENERAL_DIAGNOSEGROUP_SHORT can differ freely per culture.
            Return ResourceManager.GetString("GENERAL_DIAGNOSEGROUP_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DIAGNOSTIC() As String
        Get
            Return ResourceManager.GetString("GENERAL_DIAGNOSTIC", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DIAGNOSTICS() As String
        Get
            Return ResourceManager.GetString("GENERAL_DIAGNOSTICS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DIFFERENCE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DIFFERENCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DIRECTORIES() As String
        Get
            Return ResourceManager.GetString("GENERAL_DIRECTORIES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DISCONNECTINGFROMSERVER() As String
        Get
            Return ResourceManager.GetString("GENERAL_DISCONNECTINGFROMSERVER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DISPENSEMETHOD() As String
        Get
            Return ResourceManager.GetString("GENERAL_DISPENSEMETHOD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DISPOSITION() As String
        Get
            Return ResourceManager.GetString("GENERAL_DISPOSITION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DISPOSITION_CODE() As String
        Get
            ' GENERAL_DISPOSITION_CODE reads a label like every other getter. Nothing here ties it
            ' to any code value or turns it into one.
            Return ResourceManager.GetString("GENERAL_DISPOSITION_CODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DISPOSITIONS() As String
        Get
            Return ResourceManager.GetString("GENERAL_DISPOSITIONS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DISTRIBUTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_DISTRIBUTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DIVIDE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DIVIDE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DIVIDING() As String
        Get
            Return ResourceManager.GetString("GENERAL_DIVIDING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DNA_ANALYST() As String
        Get
            Return ResourceManager.GetString("GENERAL_DNA_ANALYST", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DNA_ANALYST_REFERENCE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DNA_ANALYST_REFERENCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DONTSHOW() As String
        Get
            Return ResourceManager.GetString("GENERAL_DONTSHOW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DOSAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DOSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DOWNLOAD() As String
        Get
            Return ResourceManager.GetString("GENERAL_DOWNLOAD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DRIVER() As String
        Get
            Return ResourceManager.GetString("GENERAL_DRIVER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DRYMATTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_DRYMATTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DRYMATTER_CUMULATIVE_SHORT() As String
        Get
            ' The GENERAL_DRYMATTER family (CUMULATIVE_SHORT, DAY_SHORT, FEEDING_SHORT,
            ' PERCENTAGE_REQUIRED, PERCENTAGE_SHORT, SHORT) is six separate entries next to the
            ' base key. Removing one from a resource file affects only its own getter.
            Return ResourceManager.GetString("GENERAL_DRYMATTER_CUMULATIVE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DRYMATTER_DAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_DRYMATTER_DAY_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DRYMATTER_FEEDING_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_DRYMATTER_FEEDING_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DRYMATTER_PERCENTAGE_REQUIRED() As String
        Get
            Return ResourceManager.GetString("GENERAL_DRYMATTER_PERCENTAGE_REQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DRYMATTER_PERCENTAGE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_DRYMATTER_PERCENTAGE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DRYMATTER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_DRYMATTER_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DUPLICATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DUPLICATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_DURABILITY() As String
        Get
            Return ResourceManager.GetString("GENERAL_DURABILITY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EANCODE() As String
        Get
            Return ResourceManager.GetString("GENERAL_EANCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EDIT() As String
        Get
            Return ResourceManager.GetString("GENERAL_EDIT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EGNUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_EGNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EMAIL() As String
        Get
            Return ResourceManager.GetString("GENERAL_EMAIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EMPLOYEENAME() As String
        Get
            Return ResourceManager.GetString("GENERAL_EMPLOYEENAME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EMPTYLINE() As String
        Get
            ' GENERAL_EMPTYLINE goes through the same lookup. Whatever text it yields comes
            ' entirely from the resource entry, not from this getter.
            Return ResourceManager.GetString("GENERAL_EMPTYLINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ENABLED() As String
        Get
            Return ResourceManager.GetString("GENERAL_ENABLED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_END() As String
        Get
            Return ResourceManager.GetString("GENERAL_END", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_END_STATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_END_STATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ENDDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ENDDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ENDSTOCK() As String
        Get
            Return ResourceManager.GetString("GENERAL_ENDSTOCK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ENDTIME() As String
        Get
            Return ResourceManager.GetString("GENERAL_ENDTIME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ENTERDRYMATTER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ENTERDRYMATTER_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ENTERSTOCK_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ENTERSTOCK_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ENTERTOTAB() As String
        Get
            Return ResourceManager.GetString("GENERAL_ENTERTOTAB", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ESTABLISHMENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ESTABLISHMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXCEL() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXCEL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXECUTE() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXECUTE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXECUTE_DATE() As String
        Get
            ' GENERAL_EXECUTE_DATE and GENERAL_EXECUTE_DATETIME are distinct keys. The code does
            ' no date formatting, so any date or time text shown beside these labels is produced
            ' by the caller.
            Return ResourceManager.GetString("GENERAL_EXECUTE_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXECUTE_DATETIME() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXECUTE_DATETIME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXISTING_RELATIONHERD() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXISTING_RELATIONHERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXIT() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXIT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPECTED_SLAUGHTER_AGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPECTED_SLAUGHTER_AGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPECTED_VALUE() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPECTED_VALUE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPECTED_VALUE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPECTED_VALUE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPIRATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPIRATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPIRATIONDATE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPIRATIONDATE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPIRATIONUSAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPIRATIONUSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPIRATIONUSAGE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPIRATIONUSAGE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPORT() As String
        Get
            ' The GENERAL_EXPORT entries that follow (COUNTRY, CSV, DATE, DIGNITY, PDF, PRINT,
            ' WORTH, XLS) are plain captions. None of these getters performs or selects an export;
            ' they only return text.
            Return ResourceManager.GetString("GENERAL_EXPORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPORT_COUNTRY() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPORT_COUNTRY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPORT_CSV() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPORT_CSV", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPORT_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPORT_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPORT_DIGNITY() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPORT_DIGNITY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPORT_PDF() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPORT_PDF", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPORT_PRINT() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPORT_PRINT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPORT_WORTH() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPORT_WORTH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXPORT_XLS() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXPORT_XLS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXTENTION_GROUP_NUMBER() As String
        Get
            ' The key keeps the spelling EXTENTION. Correcting it in the literal without also
            ' changing every resource file would make this getter find no entry.
            Return ResourceManager.GetString("GENERAL_EXTENTION_GROUP_NUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXTENTION_SUBGROUP_NUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXTENTION_SUBGROUP_NUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXTERNAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXTERNAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXTERNALLINKS() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXTERNALLINKS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_EXTRA() As String
        Get
            Return ResourceManager.GetString("GENERAL_EXTRA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FACTOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_FACTOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FAILED() As String
        Get
            Return ResourceManager.GetString("GENERAL_FAILED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FAILED_TO_LOAD_PAGE() As String
        Get
            ' GENERAL_FAILED_TO_LOAD_PAGE is returned exactly as stored. No values are inserted
            ' here, so any wording that needs extra data must be combined by the caller.
            Return ResourceManager.GetString("GENERAL_FAILED_TO_LOAD_PAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FAILEDSENDINGMAILTO() As String
        Get
            ' GENERAL_FAILEDSENDINGMAILTO has no parameters. If the stored text expects a
            ' recipient, the caller has to add it, for example with String.Format, after this
            ' getter returns.
            Return ResourceManager.GetString("GENERAL_FAILEDSENDINGMAILTO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FAILEDSTARTINGSUPPORTTOOL() As String
        Get
            Return ResourceManager.GetString("GENERAL_FAILEDSTARTINGSUPPORTTOOL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FARM() As String
        Get
            Return ResourceManager.GetString("GENERAL_FARM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FARMER() As String
        Get
            Return ResourceManager.GetString("GENERAL_FARMER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FARMERS() As String
        Get
            Return ResourceManager.GetString("GENERAL_FARMERS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FARMS() As String
        Get
            Return ResourceManager.GetString("GENERAL_FARMS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FAT() As String
        Get
            Return ResourceManager.GetString("GENERAL_FAT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FAT_VS_MUSCLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FAT_VS_MUSCLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FATTENED() As String
        Get
            Return ResourceManager.GetString("GENERAL_FATTENED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FATTHICKNESS() As String
        Get
            Return ResourceManager.GetString("GENERAL_FATTHICKNESS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FATTHICKNESS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_FATTHICKNESS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FATTING_DURATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_FATTING_DURATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FATTING_PERIOD() As String
        Get
            Return ResourceManager.GetString("GENERAL_FATTING_PERIOD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FAX() As String
        Get
            Return ResourceManager.GetString("GENERAL_FAX", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEBRUARY() As String
        Get
            ' Month names come from the application's resources rather than from
            ' CultureInfo.DateTimeFormat, so the shown text follows these translations even where
            ' the framework's month names would differ.
            Return ResourceManager.GetString("GENERAL_FEBRUARY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEBRUARY_SHORT() As String
        Get
            ' GENERAL_FEBRUARY_SHORT is a separate entry from GENERAL_FEBRUARY. The abbreviation
            ' is whatever each translation stores, not the first few letters of the full name.
            Return ResourceManager.GetString("GENERAL_FEBRUARY_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEDIS() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEDIS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEED() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDING() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDINGS_CUMULATIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDINGS_CUMULATIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDINGS_PER_DAY() As String
        Get
            ' GENERAL_FEEDINGS_PER_DAY here and GENERAL_FEEDINGSPERDAY further down differ only by
            ' underscores. They are two keys that may hold different texts, and callers choose one
            ' by property name.
            Return ResourceManager.GetString("GENERAL_FEEDINGS_PER_DAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDINGS_PER_FEEDING() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDINGS_PER_FEEDING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDINGSPERDAY() As String
        Get
            ' The underscore-free twin of GENERAL_FEEDINGS_PER_DAY. Editing one entry in the
            ' resources leaves the other unchanged.
            Return ResourceManager.GetString("GENERAL_FEEDINGSPERDAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDORDER() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDORDER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDSCHEDULE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDSCHEDULE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDSCHEDULE_INPUT() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDSCHEDULE_INPUT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDSCHEDULE_LISTINPUT() As String
        Get
            ' GENERAL_FEEDSCHEDULE_LISTINPUT and GENERAL_FEEDSCHEDULE_LISTINPUT_PERCENTAGE are
            ' looked up separately. The percentage variant is not the base text with a symbol
            ' added in code.
            Return ResourceManager.GetString("GENERAL_FEEDSCHEDULE_LISTINPUT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDSCHEDULE_LISTINPUT_PERCENTAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDSCHEDULE_LISTINPUT_PERCENTAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDSCHEDULES() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDSCHEDULES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDSTOCK() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDSTOCK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDUSAGE_BYARTICLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDUSAGE_BYARTICLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDUSAGE_CUMULATIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDUSAGE_CUMULATIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FEEDUSAGE_FEEDING() As String
        Get
            Return ResourceManager.GetString("GENERAL_FEEDUSAGE_FEEDING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIDIN() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIDIN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIELDTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIELDTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIELDTYPES() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIELDTYPES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FILENAME() As String
        Get
            Return ResourceManager.GetString("GENERAL_FILENAME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FILTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_FILTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FINAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_FINAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FINANCIAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_FINANCIAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FINE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FINISH() As String
        Get
            Return ResourceManager.GetString("GENERAL_FINISH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIRST_MILK_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIRST_MILK_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIRST_NURSING_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIRST_NURSING_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIRSTARRIVAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIRSTARRIVAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIRSTARRIVAL_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIRSTARRIVAL_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIRSTDELIVERYDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIRSTDELIVERYDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIRSTNAME() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIRSTNAME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIRSTTREATMENTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIRSTTREATMENTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FIXEDNUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_FIXEDNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FLAG_TYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FLAG_TYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_FOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FORGOT() As String
        Get
            Return ResourceManager.GetString("GENERAL_FORGOT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FORMATVALUE() As String
        Get
            ' GENERAL_FORMATVALUE returns the stored text unchanged. No formatting is applied
            ' here, whatever the key name suggests.
            Return ResourceManager.GetString("GENERAL_FORMATVALUE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FORMULA() As String
        Get
            Return ResourceManager.GetString("GENERAL_FORMULA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FORWARD() As String
        Get
            Return ResourceManager.GetString("GENERAL_FORWARD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FREEZE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FREEZE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FREEZEDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_FREEZEDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FRIDAY() As String
        Get
            ' Weekday names, like month names, come from these resources and not from the
            ' framework's culture data. GENERAL_FRIDAY and GENERAL_FRIDAY_SHORT are two entries.
            Return ResourceManager.GetString("GENERAL_FRIDAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FRIDAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_FRIDAY_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FROM() As String
        Get
            Return ResourceManager.GetString("GENERAL_FROM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FROMPRESENTANIMALS() As String
        Get
            Return ResourceManager.GetString("GENERAL_FROMPRESENTANIMALS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FULLSCREEN() As String
        Get
            Return ResourceManager.GetString("GENERAL_FULLSCREEN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_FUNCTIONS() As String
        Get
            Return ResourceManager.GetString("GENERAL_FUNCTIONS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GENDER() As String
        Get
            Return ResourceManager.GetString("GENERAL_GENDER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GENDER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_GENDER_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GENDERFEMALE() As String
        Get
            ' The gender labels (FEMALE, MALE, MALE_PERC, OTHER) are independent keys.
            ' GENERAL_GENDERMALE_PERC is not computed from GENERAL_GENDERMALE in code.
            Return ResourceManager.GetString("GENERAL_GENDERFEMALE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GENDERMALE() As String
        Get
            Return ResourceManager.GetString("GENERAL_GENDERMALE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GENDERMALE_PERC() As String
        Get
            Return ResourceManager.GetString("GENERAL_GENDERMALE_PERC", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GENDEROTHER() As String
        Get
            Return ResourceManager.GetString("GENERAL_GENDEROTHER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GENERAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_GENERAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GENERATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_GENERATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GOOGLETRACKINGCODE() As String
        Get
            ' GENERAL_GOOGLETRACKINGCODE goes through the same culture lookup as the captions.
            ' Different cultures can therefore return different values for it, and a culture
            ' without its own entry falls back to the parent or neutral one.
            Return ResourceManager.GetString("GENERAL_GOOGLETRACKINGCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GOTO_TOP() As String
        Get
            Return ResourceManager.GetString("GENERAL_GOTO_TOP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GOVERNMENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_GOVERNMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_GROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GROUP_TREATMENTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_GROUP_TREATMENTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GROUPING() As String
        Get
            Return ResourceManager.GetString("GENERAL_GROUPING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GROUPS() As String
        Get
            Return ResourceManager.GetString("GENERAL_GROUPS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GROWTH() As String
        Get
            Return ResourceManager.GetString("GENERAL_GROWTH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GUIDANCE() As String
        Get
            Return ResourceManager.GetString("GENERAL_GUIDANCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GUIDE() As String
        Get
            Return ResourceManager.GetString("GENERAL_GUIDE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_GUIDES() As String
        Get
            Return ResourceManager.GetString("GENERAL_GUIDES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HAIR_COLOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_HAIR_COLOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HAIR_COLOR_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_HAIR_COLOR_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HALFYEAR() As String
        Get
            Return ResourceManager.GetString("GENERAL_HALFYEAR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HANDLING() As String
        Get
            Return ResourceManager.GetString("GENERAL_HANDLING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HEADER() As String
        Get
            Return ResourceManager.GetString("GENERAL_HEADER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HEALTH() As String
        Get
            Return ResourceManager.GetString("GENERAL_HEALTH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HEALTHPROBLEM() As String
        Get
            Return ResourceManager.GetString("GENERAL_HEALTHPROBLEM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HEALTHPROBLEM_SHORT() As String
        Get
            ' GENERAL_HEALTHPROBLEM, its _SHORT form and the plural GENERAL_HEALTHPROBLEMS are
            ' three lookups. A caller needing singular or plural picks the property, because no
            ' count-based choice is made here.
            Return ResourceManager.GetString("GENERAL_HEALTHPROBLEM_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HEALTHPROBLEMS() As String
        Get
            Return ResourceManager.GetString("GENERAL_HEALTHPROBLEMS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HEALTHREGISTRATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_HEALTHREGISTRATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_HEALTHREGISTRATION_MEDIUM() As String
        Get
            ' GENERAL_HEALTHREGISTRATION_MEDIUM sits between the full and short styles of wording,
            ' but as another standalone key. Its length or content is decided only by the resource
            ' files.
            Return ResourceManager.GetString("GENERAL_HEALTHREGISTRATION_MEDIUM", resourceCulture)
        End Get
    End Property

End Class
