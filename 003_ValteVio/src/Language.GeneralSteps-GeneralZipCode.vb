Option Strict On
Option Explicit On


Partial Public Class Language

    ''' <summary>
    ''' Reads the resource entry named "GENERAL_STEPS" through the class's Shared ResourceManager,
    ''' for the culture in the Shared resourceCulture field. A Shared property can only reach Shared
    ''' members by bare name, so both of those are class-wide state. Every caller therefore sees one
    ''' culture setting, and no Language instance is needed to get the text.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_STEPS() As String
        Get
            ' The lookup runs again on each access and nothing is cached here. If resourceCulture
            ' changes between two reads, the second read returns the text for the new culture.
            Return ResourceManager.GetString("GENERAL_STEPS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Follows the same pattern as GENERAL_STEPS. The key literal repeats the property name
    ''' character for character, so the name a caller types maps one-to-one to the resource entry
    ''' that is read.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_STOCK() As String
        Get
            ' Changing only this literal changes which entry is read while the property name stays
            ' the same, which breaks the name-to-key match the whole class keeps. Renaming only
            ' the property leaves the lookup as it was.
            Return ResourceManager.GetString("GENERAL_STOCK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_STOCKARTICLE_NO and GENERAL_STOCKARTICLE_YES below read two separate keys, and
    ''' neither is built from the other. Each culture's resources must hold both entries for both to
    ''' come back translated.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_STOCKARTICLE_NO() As String
        Get
            ' The key ends in "_NO" to match the property name. It is a different entry from
            ' GENERAL_STOCKARTICLE_YES even though the two names share the same stem.
            Return ResourceManager.GetString("GENERAL_STOCKARTICLE_NO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STOCKARTICLE_YES() As String
        Get
            Return ResourceManager.GetString("GENERAL_STOCKARTICLE_YES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns the stored text exactly as it is kept. No trimming, casing or formatting happens
    ''' here, so callers get the entry unchanged.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SUBJECT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SUBJECT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_SUNDAY and GENERAL_SUNDAY_SHORT read two independent keys. The short form is not cut
    ''' from the long one, so each culture supplies its own abbreviation, and the two can differ in
    ''' length from language to language.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SUNDAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_SUNDAY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Only the "_SHORT" suffix separates this key from GENERAL_SUNDAY. The lookup matches on the
    ''' whole key text, so "GENERAL_SUNDAY" never returns this entry, and this entry never comes
    ''' back for "GENERAL_SUNDAY".
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SUNDAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SUNDAY_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The result type is String, and Option Strict On is set for the file, so callers can use the
    ''' value directly without a cast.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SUPERUSER() As String
        Get
            Return ResourceManager.GetString("GENERAL_SUPERUSER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SUPPLIER() As String
        Get
            Return ResourceManager.GetString("GENERAL_SUPPLIER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Each property in the class reads exactly one key, so adding a new text means adding a new
    ''' property of this same shape with a literal equal to its name.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SUPPORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SUPPORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key literal here is spelled exactly like the property name, letter for letter. It must
    ''' stay that way, because the entry is found only by this exact text. GENERAL_SYNCHRONISATION
    ''' below uses a differently spelled key and reads a separate entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SYNCHORNISATION_DEFAULT_VALUES() As String
        Get
            ' If this literal were respelled to match the neighbouring keys, it would point at a
            ' different resource name. The text stored under the current spelling would then no
            ' longer be read.
            Return ResourceManager.GetString("GENERAL_SYNCHORNISATION_DEFAULT_VALUES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This key is the common prefix of the six GENERAL_SYNCHRONISATION_ keys that follow. The
    ''' lookup does not work by prefix, though, so this property returns only its own entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SYNCHRONISATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_SYNCHRONISATION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This and GENERAL_SYNCHRONISATION_REMOVAL_GROUP are separate entries that share the "_GROUP"
    ''' ending. They are listed in alphabetical order, not in any pairing the code depends on.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SYNCHRONISATION_ARRIVAL_GROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_SYNCHRONISATION_ARRIVAL_GROUP", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Reads one entry only. Nothing here combines it with GENERAL_SYNCHRONISATION or any other key
    ''' to build a longer phrase.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SYNCHRONISATION_CREATE_GROUPS() As String
        Get
            Return ResourceManager.GetString("GENERAL_SYNCHRONISATION_CREATE_GROUPS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SYNCHRONISATION_OVERVIEW() As String
        Get
            Return ResourceManager.GetString("GENERAL_SYNCHRONISATION_OVERVIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SYNCHRONISATION_REMOVAL_GROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_SYNCHRONISATION_REMOVAL_GROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SYNCHRONISATION_TYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_SYNCHRONISATION_TYPE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The stem here is "SYNCHRONIZE", spelled with a z, which differs from the "SYNCHRONISATION"
    ''' keys above. Each spelling names its own entries, so these two properties stand apart from
    ''' that group.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SYNCHRONIZE_ATTENTIONS() As String
        Get
            Return ResourceManager.GetString("GENERAL_SYNCHRONIZE_ATTENTIONS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Like GENERAL_SYNCHRONIZE_ATTENTIONS, this property uses the z spelling in both its name and
    ''' its key, and the two stay identical.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SYNCHRONIZE_HISTORY() As String
        Get
            Return ResourceManager.GetString("GENERAL_SYNCHRONIZE_HISTORY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_SYSTEM and GENERAL_SYSTEMKEY are whole, distinct keys. A lookup for "GENERAL_SYSTEM"
    ''' does not reach "GENERAL_SYSTEMKEY", and neither falls back to the other.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SYSTEM() As String
        Get
            Return ResourceManager.GetString("GENERAL_SYSTEM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SYSTEMKEY() As String
        Get
            Return ResourceManager.GetString("GENERAL_SYSTEMKEY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Starts a run of six GENERAL_TAG_ keys, each read on its own. The _MEDIUM and _SHORT forms
    ''' below are not worked out from GENERAL_TAG_NUMBER, so every length variant must exist in the
    ''' resources.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TAG_COUNTRY() As String
        Get
            Return ResourceManager.GetString("GENERAL_TAG_COUNTRY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TAG_NUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_TAG_NUMBER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A third length variant of the GENERAL_TAG_NUMBER text. Its value comes only from its own
    ''' key; nothing here shortens or pads the long form.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TAG_NUMBER_MEDIUM() As String
        Get
            Return ResourceManager.GetString("GENERAL_TAG_NUMBER_MEDIUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TAG_NUMBER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TAG_NUMBER_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_TAG_WORK_NUMBER and its _SHORT partner follow the same rule as the day names: two
    ''' keys, two separately stored texts.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TAG_WORK_NUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_TAG_WORK_NUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TAG_WORK_NUMBER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TAG_WORK_NUMBER_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is "TAGNUMBER" written as one word, unlike the "TAG_NUMBER" keys above. The lookup
    ''' matches whole keys, so this entry is not reached through those names.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TAGNUMBER_INCORRECT_LENGTH() As String
        Get
            ' The property only fetches the message text. It checks no tag number length itself,
            ' so any length rule is applied wherever this text is shown.
            Return ResourceManager.GetString("GENERAL_TAGNUMBER_INCORRECT_LENGTH", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_TARE and GENERAL_WEIGHT_TARE further down are two separate keys. They can hold
    ''' different texts, and changing one entry does not change the other.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TARE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TARE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Opens a group of seven GENERAL_TASKSCHEDULE keys. Every member does its own lookup, so the
    ''' group shares no state beyond the class-wide ResourceManager and resourceCulture.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TASKSCHEDULE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TASKSCHEDULE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TASKSCHEDULE_INACTIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TASKSCHEDULE_INACTIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TASKSCHEDULE_LOG() As String
        Get
            Return ResourceManager.GetString("GENERAL_TASKSCHEDULE_LOG", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TASKSCHEDULE_OVERVIEW() As String
        Get
            Return ResourceManager.GetString("GENERAL_TASKSCHEDULE_OVERVIEW", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns only the text of the confirmation. Asking the user and saving anything are not done
    ''' in this property.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TASKSCHEDULE_SAVE_CONFIRM() As String
        Get
            Return ResourceManager.GetString("GENERAL_TASKSCHEDULE_SAVE_CONFIRM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TASKSCHEDULE_STATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TASKSCHEDULE_STATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TASKSCHEDULE_TYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TASKSCHEDULE_TYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TECHNICAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_TECHNICAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Each read calls GetString afresh with the current resourceCulture, so this property carries
    ''' no per-call state of its own.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TEMPERATURE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TEMPERATURE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_TEMPLATE and GENERAL_TEMPLATES differ by a single trailing letter. Each is a full
    ''' key of its own; there is no pluralising logic that turns one into the other.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TEMPLATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TEMPLATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TEMPLATES() As String
        Get
            Return ResourceManager.GetString("GENERAL_TEMPLATES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TEMPORARY_NOT_AVAILABLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TEMPORARY_NOT_AVAILABLE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This key runs on from "GENERAL_TEMPORARY_" with "TAG_NUMBER". It is a separate entry from
    ''' GENERAL_TAG_NUMBER and from GENERAL_TEMPORARY_NOT_AVAILABLE.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TEMPORARY_TAG_NUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_TEMPORARY_TAG_NUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TEST() As String
        Get
            Return ResourceManager.GetString("GENERAL_TEST", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Thursday again comes as a long key and a "_SHORT" key. The other day pairs in this class
    ''' (Sunday, Tuesday, Wednesday) follow the same two-key layout.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_THURSDAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_THURSDAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_THURSDAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_THURSDAY_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' "GENERAL_TIME" and "GENERAL_TIMEOUT" are compared as whole keys, so the shorter one is never
    ''' taken as a match for the longer one.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TIME() As String
        Get
            Return ResourceManager.GetString("GENERAL_TIME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TIMEOUT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TIMEOUT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TITLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TITLE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_TO, GENERAL_TOCUSTOMER and GENERAL_TOSTOCK are three separate entries. The longer
    ''' texts are not built by adding a word to GENERAL_TO.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TO() As String
        Get
            Return ResourceManager.GetString("GENERAL_TO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TOCUSTOMER() As String
        Get
            Return ResourceManager.GetString("GENERAL_TOCUSTOMER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TOMORROW() As String
        Get
            Return ResourceManager.GetString("GENERAL_TOMORROW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TOOLS() As String
        Get
            Return ResourceManager.GetString("GENERAL_TOOLS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TOSTOCK() As String
        Get
            Return ResourceManager.GetString("GENERAL_TOSTOCK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_TOTAL, GENERAL_TOTAL_DRYMATTER and GENERAL_TOTALPRESENT differ in where the
    ''' underscore falls. Each literal must match its property name exactly for the right entry to
    ''' be read.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TOTAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_TOTAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TOTAL_DRYMATTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_TOTAL_DRYMATTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TOTALPRESENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TOTALPRESENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TRACKANDTRACE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TRACKANDTRACE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_TRADER and GENERAL_TRADERS hold singular and plural as two stored texts. There is no
    ''' count-based choice between them here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TRADER() As String
        Get
            Return ResourceManager.GetString("GENERAL_TRADER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TRADERS() As String
        Get
            Return ResourceManager.GetString("GENERAL_TRADERS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TRANSPORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TRANSPORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Starts the GENERAL_TREATMENT keys. The singular GENERAL_TREATMENT, GENERAL_TREATMENT_GROUP
    ''' and the GENERAL_TREATMENTS_ family that follows are all separate lookups.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TREATMENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREATMENT_GROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENT_GROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREATMENTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The DISTRIBUTION entries come in four keys: plain, _SHORT, _INDIVIDUAL and
    ''' _INDIVIDUAL_SHORT. Each one is read on its own, so a culture missing one of them affects
    ''' only that property.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TREATMENTS_DISTRIBUTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_DISTRIBUTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREATMENTS_DISTRIBUTION_INDIVIDUAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_DISTRIBUTION_INDIVIDUAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The longest key in this group. Its literal has to repeat all three suffixes in the same
    ''' order as the property name to reach the entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TREATMENTS_DISTRIBUTION_INDIVIDUAL_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_DISTRIBUTION_INDIVIDUAL_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREATMENTS_DISTRIBUTION_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_DISTRIBUTION_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREATMENTS_EXTENSIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_EXTENSIVE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_TREATMENTS_HERD and GENERAL_TREATMENTS_INDIVIDUAL below each have a "_SHORT"
    ''' partner. The four texts are kept independently, so one can be edited without touching the
    ''' others.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TREATMENTS_HERD() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_HERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREATMENTS_HERD_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_HERD_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREATMENTS_INDIVIDUAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_INDIVIDUAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREATMENTS_INDIVIDUAL_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_INDIVIDUAL_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREATMENTS_ONLY() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_ONLY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short form of GENERAL_TREATMENTS. It is stored apart from the long form and not derived
    ''' from it.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TREATMENTS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREATMENTS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREEVIEW() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREEVIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TREND() As String
        Get
            Return ResourceManager.GetString("GENERAL_TREND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TRIAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_TRIAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns only a label text. No trigger value is read or compared in this property.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TRIGGERVALUE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TRIGGERVALUE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Tuesday's long and short names are two keys, laid out like the other weekday pairs in the
    ''' class.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TUESDAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_TUESDAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_TUESDAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_TUESDAY_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns the text stored under "GENERAL_TYPE". Other keys that end in "_TYPE", such as
    ''' GENERAL_USERTYPE, are separate entries and are not reached through this one.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_TYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_TYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_UDDERINJECTOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_UDDERINJECTOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_UNAVAILABLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_UNAVAILABLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_UNIT() As String
        Get
            Return ResourceManager.GetString("GENERAL_UNIT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_UNITGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_UNITGROUP", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_UNKNOWN and GENERAL_UNKNOWNEXCPETION share a prefix, but the lookup matches on the
    ''' whole key, so each returns only its own entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_UNKNOWN() As String
        Get
            Return ResourceManager.GetString("GENERAL_UNKNOWN", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key literal here copies the property name letter for letter. A caller gets this entry
    ''' only under this exact spelling, and respelling either side alone would separate the name
    ''' from its entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_UNKNOWNEXCPETION() As String
        Get
            Return ResourceManager.GetString("GENERAL_UNKNOWNEXCPETION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_UNREAD() As String
        Get
            Return ResourceManager.GetString("GENERAL_UNREAD", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The entry is read by this exact key. Nothing in this property decides when the information
    ''' counts as insufficient.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_UNSUFFICIENT_INFORMATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_UNSUFFICIENT_INFORMATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_UNTIL() As String
        Get
            Return ResourceManager.GetString("GENERAL_UNTIL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Gives back only display text. No update is started by reading it.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_UPDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_UPDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_URGENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_URGENT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns the stored text as it is, and this property does not parse or check it as an
    ''' address.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_URL() As String
        Get
            Return ResourceManager.GetString("GENERAL_URL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The four GENERAL_USAGE keys are looked up separately. GENERAL_USAGE_ANIMALDAY, _CUMULATIVE
    ''' and _MILKDAY do not reuse the base entry's text.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_USAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_USAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_USAGE_ANIMALDAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_USAGE_ANIMALDAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_USAGE_CUMULATIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_USAGE_CUMULATIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_USAGE_MILKDAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_USAGE_MILKDAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_USED() As String
        Get
            Return ResourceManager.GetString("GENERAL_USED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_USER starts a run of user-related keys. GENERAL_USERELATION, GENERAL_USERNAME,
    ''' GENERAL_USERS, GENERAL_USERTYPE and GENERAL_USERTYPES each name a distinct resource entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_USER() As String
        Get
            Return ResourceManager.GetString("GENERAL_USER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_USERELATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_USERELATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_USERNAME() As String
        Get
            Return ResourceManager.GetString("GENERAL_USERNAME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_USERS() As String
        Get
            Return ResourceManager.GetString("GENERAL_USERS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_USERTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_USERTYPE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The plural of GENERAL_USERTYPE, stored as its own key rather than formed from the singular.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_USERTYPES() As String
        Get
            Return ResourceManager.GetString("GENERAL_USERTYPES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Only the text is returned. No week sheets are validated by this property.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_VALIDATE_WEEKSHEETS() As String
        Get
            Return ResourceManager.GetString("GENERAL_VALIDATE_WEEKSHEETS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_VALUE, _ENTER, _REQUIRED and GENERAL_VALUES are four separate keys, and each culture
    ''' needs all four for every one of them to appear translated.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_VALUE() As String
        Get
            Return ResourceManager.GetString("GENERAL_VALUE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VALUE_ENTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_VALUE_ENTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VALUE_REQUIRED() As String
        Get
            Return ResourceManager.GetString("GENERAL_VALUE_REQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VALUES() As String
        Get
            Return ResourceManager.GetString("GENERAL_VALUES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns a translated label looked up by key. It reports nothing about the program itself.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_VERSION() As String
        Get
            Return ResourceManager.GetString("GENERAL_VERSION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_VERSUS and GENERAL_VERSUS_SHORT hold long and short forms that are stored
    ''' separately.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_VERSUS() As String
        Get
            Return ResourceManager.GetString("GENERAL_VERSUS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VERSUS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_VERSUS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VETERINARIAN() As String
        Get
            Return ResourceManager.GetString("GENERAL_VETERINARIAN", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is used exactly as the property is named. GENERAL_VEVI_DAY_SHORT below is a separate
    ''' key that starts with the same stem.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_VEVI() As String
        Get
            Return ResourceManager.GetString("GENERAL_VEVI", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VEVI_DAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_VEVI_DAY_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_VIEW, its _GROUP and _INDIVIDUAL forms, and GENERAL_VIEWS each name their own entry.
    ''' No text is put together from the others.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_VIEW() As String
        Get
            Return ResourceManager.GetString("GENERAL_VIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VIEW_GROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_VIEW_GROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VIEW_INDIVIDUAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_VIEW_INDIVIDUAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VIEWS() As String
        Get
            Return ResourceManager.GetString("GENERAL_VIEWS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VIGNET() As String
        Get
            Return ResourceManager.GetString("GENERAL_VIGNET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VISIBLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_VISIBLE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Like every property here, this reads the entry whose key equals its own name. Nothing else
    ''' in the class refers to it.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_VKI() As String
        Get
            Return ResourceManager.GetString("GENERAL_VKI", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Starts the five GENERAL_VRV keys. The base key and the _IDENTIFICATION_CARD, _NAME,
    ''' _NAME_TYPE and _SPECIFICATION keys are separate lookups.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_VRV() As String
        Get
            Return ResourceManager.GetString("GENERAL_VRV", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VRV_IDENTIFICATION_CARD() As String
        Get
            Return ResourceManager.GetString("GENERAL_VRV_IDENTIFICATION_CARD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VRV_NAME() As String
        Get
            Return ResourceManager.GetString("GENERAL_VRV_NAME", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key adds "_TYPE" after "_NAME". It is a different entry from GENERAL_VRV_NAME above,
    ''' even though the two names overlap.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_VRV_NAME_TYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_VRV_NAME_TYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_VRV_SPECIFICATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_VRV_SPECIFICATION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_WAITING_DAYS, GENERAL_WAITING_TIME, GENERAL_WAITING_TIME_END and GENERAL_WAITPERIOD
    ''' are four keys. The last one is written without the "ING_" part, so it is matched only by its
    ''' own literal.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WAITING_DAYS() As String
        Get
            Return ResourceManager.GetString("GENERAL_WAITING_DAYS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WAITING_TIME() As String
        Get
            Return ResourceManager.GetString("GENERAL_WAITING_TIME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WAITING_TIME_END() As String
        Get
            Return ResourceManager.GetString("GENERAL_WAITING_TIME_END", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WAITPERIOD() As String
        Get
            Return ResourceManager.GetString("GENERAL_WAITPERIOD", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_WARNING and GENERAL_WARRANTY are separate entries that begin alike; the full key
    ''' decides which one is returned.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WARNING() As String
        Get
            Return ResourceManager.GetString("GENERAL_WARNING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WARRANTY() As String
        Get
            Return ResourceManager.GetString("GENERAL_WARRANTY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_WEBSERVICE and GENERAL_WEBSITE only return stored text. Neither one contacts
    ''' anything.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEBSERVICE() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEBSERVICE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEBSITE() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEBSITE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Wednesday's long and short names are two keys. Together with the other day pairs here, each
    ''' weekday shown needs both entries in every culture.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEDNESDAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEDNESDAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEDNESDAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEDNESDAY_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_WEEK and GENERAL_WEEK_SHORT are stored separately, just like GENERAL_WEEKS and
    ''' GENERAL_WEEKS_SHORT further on.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEEK() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEK_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEK_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Only the text of this message is returned. No week values are compared in this property.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEEKFROM_BEFORE_WEEKUNTIL() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKFROM_BEFORE_WEEKUNTIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKNUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKNUMBER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_WEEKOFLIFE and GENERAL_WEEKSOFLIFE below are singular and plural stored under two
    ''' keys. No count picks between them in this class.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEEKOFLIFE() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKOFLIFE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKS() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKS_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Starts the GENERAL_WEEKSHEET keys. The base key, its ten suffixed forms and the plural
    ''' GENERAL_WEEKSHEETS all read distinct entries.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEEKSHEET() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKSHEET_CURRENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET_CURRENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKSHEET_EXCEPTION_TYPES() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET_EXCEPTION_TYPES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKSHEET_PART() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET_PART", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' _PART_SETTING and _PART_SETTINGS differ only by a final letter. Each literal has to match
    ''' its property name exactly.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEEKSHEET_PART_SETTING() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET_PART_SETTING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKSHEET_PART_SETTINGS() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET_PART_SETTINGS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKSHEET_PREVIOUS() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET_PREVIOUS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKSHEET_PROFILE() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET_PROFILE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_WEEKSHEET_RATE and GENERAL_WEEKSHEET_SCORE are separate labels. This property
    ''' computes no rate; it only fetches text.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEEKSHEET_RATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET_RATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKSHEET_SCORE() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET_SCORE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKSHEET_SETTINGS() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEET_SETTINGS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKSHEETS() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSHEETS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEEKSOFLIFE() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEEKSOFLIFE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Opens the GENERAL_WEIGHT keys. The body-part, gross, net, tare and "_VS_" forms are separate
    ''' lookups, and none is built from this base text.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEIGHT() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEIGHT_BACK() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHT_BACK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEIGHT_BELLY() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHT_BELLY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_WEIGHT_GROSS, GENERAL_WEIGHT_NET and GENERAL_WEIGHT_TARE only return labels. No
    ''' weight arithmetic happens here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEIGHT_GROSS() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHT_GROSS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEIGHT_HAM() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHT_HAM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEIGHT_NET() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHT_NET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEIGHT_SHOULDER() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHT_SHOULDER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEIGHT_TARE() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHT_TARE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The "_VS_" keys, this one and GENERAL_WEIGHT_VS_MUSCLE, are stored whole. They are not put
    ''' together from GENERAL_WEIGHT and GENERAL_VERSUS.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEIGHT_VS_FAT() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHT_VS_FAT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEIGHT_VS_MUSCLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHT_VS_MUSCLE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_WEIGHTRATIO and GENERAL_WEIGHTSCHEDULE write "WEIGHT" with no underscore after it,
    ''' so they sit apart from the GENERAL_WEIGHT_ keys above.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEIGHTRATIO() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHTRATIO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEIGHTSCHEDULE() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHTSCHEDULE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Starts six unit keys: gram, kilogram and ton, each with a long form and a "_SHORT" form.
    ''' These are text labels only and do no unit conversion.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEIGHTUNIT_GRAM() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHTUNIT_GRAM", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short gram label comes from its own entry and is not cut from GENERAL_WEIGHTUNIT_GRAM.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEIGHTUNIT_GRAM_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHTUNIT_GRAM_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The kilogram long and short forms follow the same two-key layout as gram and ton.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEIGHTUNIT_KILOGRAM() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHTUNIT_KILOGRAM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEIGHTUNIT_KILOGRAM_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHTUNIT_KILOGRAM_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The ton keys complete the set of unit labels. A culture has to supply all six unit entries
    ''' for every unit to come back translated.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WEIGHTUNIT_TON() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHTUNIT_TON", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WEIGHTUNIT_TON_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_WEIGHTUNIT_TON_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns the welcome text exactly as stored, without adding a user name or any other value.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WELCOME() As String
        Get
            Return ResourceManager.GetString("GENERAL_WELCOME", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key literal is the property name as it stands. GENERAL_WITHOUTLABEL below is a separate
    ''' key.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_WITHALBEL() As String
        Get
            Return ResourceManager.GetString("GENERAL_WITHALBEL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WITHOUTLABEL() As String
        Get
            Return ResourceManager.GetString("GENERAL_WITHOUTLABEL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_WORKSTATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_WORKSTATION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The text comes back exactly as stored and nothing is formatted here. Any placeholders it
    ''' holds must be filled by the caller.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_X_VS_Y() As String
        Get
            Return ResourceManager.GetString("GENERAL_X_VS_Y", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_YEAR and GENERAL_YEARWEEK are whole keys, so a lookup for one never returns the
    ''' other.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_YEAR() As String
        Get
            Return ResourceManager.GetString("GENERAL_YEAR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_YEARWEEK() As String
        Get
            Return ResourceManager.GetString("GENERAL_YEARWEEK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_YES is a different key from GENERAL_STOCKARTICLE_YES. The two entries can be
    ''' translated differently without affecting each other.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_YES() As String
        Get
            Return ResourceManager.GetString("GENERAL_YES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_ZIPCODE and GENERAL_ZIPCODE_CITY are read separately. The longer label is not built
    ''' by joining this one with another entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ZIPCODE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ZIPCODE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Like every property in the class, this reads through the Shared resourceCulture. Its result
    ''' depends on the culture set at the moment of the read, not at the time Language was first
    ''' used.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ZIPCODE_CITY() As String
        Get
            Return ResourceManager.GetString("GENERAL_ZIPCODE_CITY", resourceCulture)
        End Get
    End Property
End Class
