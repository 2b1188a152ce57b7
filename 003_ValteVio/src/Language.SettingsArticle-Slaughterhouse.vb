Partial Public Class Language

    ''' <summary>
    ''' Being Shared and read-only, the text is reached as
    ''' Language.SETTINGS_ARTICLE_ARTICLE_PACKAGINGQUANTITY without an instance. With no setter, the
    ''' only way to change what it returns is to edit the resource entry for the active culture.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_PACKAGINGQUANTITY() As String
        Get
            ' The lookup runs again on every read and nothing is kept in a field, so if
            ' resourceCulture changes between two reads, the second read returns the text for the
            ' new culture.
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_PACKAGINGQUANTITY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key literal and the property name are spelled the same but do not depend on each other.
    ''' Renaming the property only affects callers at compile time, while the resource entry is
    ''' found by the literal alone.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_PACKAGINGUNIT() As String
        Get
            ' A mistyped literal still compiles. The mistake shows only at run time, when
            ' GetString finds no entry under that name and returns Nothing instead of raising an
            ' error.
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_PACKAGINGUNIT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' When resourceCulture holds a specific culture such as de-AT, ResourceManager tries de-AT,
    ''' then de, then the neutral resources, and returns the first match. A key that exists only in
    ''' the neutral resources therefore still yields text.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_PRICEPER100KG() As String
        Get
            ' If resourceCulture is Nothing, GetString uses the calling thread's CurrentUICulture,
            ' so two threads with different UI cultures can read different text from this same
            ' property.
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_PRICEPER100KG", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Name matching is case-sensitive unless the ResourceManager's IgnoreCase is set. Changing
    ''' only the letter case of a key, either here or in the resource file, can turn a hit into a
    ''' miss.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_ARTICLE_ARTICLE_USEARTICLE() As String
        Get
            ' GetString raises InvalidOperationException when the entry under this name exists but
            ' holds a non-string value such as an image. Each property here expects a plain string
            ' entry.
            Return ResourceManager.GetString("SETTINGS_ARTICLE_ARTICLE_USEARTICLE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Because Language is declared Partial, these properties merge at compile time with any other
    ''' Partial declaration of Language. Declaring a property with one of these names in another
    ''' declaration of the class is a duplicate-member compile error.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_CANCEL_CONFIRM() As String
        Get
            ' The text is returned exactly as stored, with no formatting or substitution here. Any
            ' combining of this text with runtime values is left to the caller.
            Return ResourceManager.GetString("SETTINGS_CANCEL_CONFIRM", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' If no resource set can be located even for the neutral culture, ResourceManager raises
    ''' MissingManifestResourceException rather than returning Nothing. That failure is distinct
    ''' from a single missing key.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_CHANGEANIMALDETAIL() As String
        Get
            ' Concatenating the result with the & operator treats Nothing as an empty string, so a
            ' missing key shows as blank text there. Calling a member such as Length on the result
            ' instead raises NullReferenceException.
            Return ResourceManager.GetString("SETTINGS_CHANGEANIMALDETAIL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' VB's = comparison treats a Nothing string and a zero-length string as equal, so checking the
    ''' result with = catches both a missing key and an empty entry. An Is Nothing test catches only
    ''' the missing key.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_ENTERANIMALREMARKAFTERSCAN() As String
        Get
            ' After the first lookup for a culture, ResourceManager keeps the loaded resource set.
            ' Repeated reads of this property then cost a name lookup rather than a fresh load of
            ' resource data.
            Return ResourceManager.GetString("SETTINGS_ENTERANIMALREMARKAFTERSCAN", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Adding a new text takes two matching steps: an entry under the exact key in the neutral
    ''' resources, and a property like this one. If the entry exists only for one culture, every
    ''' other culture gets Nothing.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_ENTEREMPLOYEENAME() As String
        Get
            ' Removing the entry from the resources leaves this property compiling and callers
            ' unaffected at build time, but they receive Nothing at run time. Find the usages of
            ' the property before deleting a key.
            Return ResourceManager.GetString("SETTINGS_ENTEREMPLOYEENAME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ENTERNUMBERANIMALSPRESENT() As String
        Get
            ' Passing resourceCulture to GetString only selects which resources are searched. It
            ' does not change the thread's CurrentUICulture or any other culture setting.
            Return ResourceManager.GetString("SETTINGS_ENTERNUMBERANIMALSPRESENT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The getter has no side effect in this class beyond what ResourceManager does internally, so
    ''' reading it repeatedly, for example while a list is rendered, returns the same text as long
    ''' as the culture stays the same.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_ENTERSERIALNUMBER() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ENTERSERIALNUMBER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Every property in this block follows one fixed shape: the property name equals the key
    ''' literal and the culture argument is always resourceCulture. Keep that shape when adding a
    ''' key so that a search by key finds both the property and its entry.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_FEED_DELIVERIES_OUTSIDE_ACTIVE_PERIOD() As String
        Get
            ' Strings are immutable, so a caller that trims or edits the returned text gets a new
            ' string. The stored resource text and later reads of this property are unaffected.
            Return ResourceManager.GetString("SETTINGS_FEED_DELIVERIES_OUTSIDE_ACTIVE_PERIOD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GENERAL() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GENERAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GROUP() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GROUPDETAIL() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GROUPDETAIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GROUPITEM() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GROUPITEM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GROUPITEMDETAILS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GROUPITEMDETAILS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GROUPITEMOVERVIEW() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GROUPITEMOVERVIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GROUPOVERVIEW() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GROUPOVERVIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GUIDANCE_FEEDINGINLOSS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GUIDANCE_FEEDINGINLOSS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GUIDANCE_MILKPRODUCTSTANDARD() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GUIDANCE_MILKPRODUCTSTANDARD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GUIDANCE_RELATIONHERDHISTORY() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GUIDANCE_RELATIONHERDHISTORY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GUIDANCE_RELATIONHERDHISTORYINDAYS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GUIDANCE_RELATIONHERDHISTORYINDAYS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GUIDANCE_RELATIONSETTINGS_FIRSTDAYOFTHEWEEK() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GUIDANCE_RELATIONSETTINGS_FIRSTDAYOFTHEWEEK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GUIDANCE_WEEKSHEETPART_ISACTION() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GUIDANCE_WEEKSHEETPART_ISACTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_GUIDANCE_WEEKSHEETPART_ISSTEP() As String
        Get
            Return ResourceManager.GetString("SETTINGS_GUIDANCE_WEEKSHEETPART_ISSTEP", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Nothing checks that a property is used on the screen its name suggests. Any caller can read
    ''' any key here, and the compiler accepts it.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_INVALID_VALUES() As String
        Get
            Return ResourceManager.GetString("SETTINGS_INVALID_VALUES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ITEM_NOTFOUND() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ITEM_NOTFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_LANGUAGE_NOUSERFOUND() As String
        Get
            Return ResourceManager.GetString("SETTINGS_LANGUAGE_NOUSERFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_LOGON_PASSWORD_CURRENTPASSWORD() As String
        Get
            Return ResourceManager.GetString("SETTINGS_LOGON_PASSWORD_CURRENTPASSWORD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_LOGON_PASSWORD_FAILED_CURRENTINCORRECT() As String
        Get
            Return ResourceManager.GetString("SETTINGS_LOGON_PASSWORD_FAILED_CURRENTINCORRECT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_LOGON_PASSWORD_FAILED_NOMATCH() As String
        Get
            Return ResourceManager.GetString("SETTINGS_LOGON_PASSWORD_FAILED_NOMATCH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_LOGON_PASSWORD_NEWPASSWORD() As String
        Get
            Return ResourceManager.GetString("SETTINGS_LOGON_PASSWORD_NEWPASSWORD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_LOGON_PASSWORD_REPEATNEWPASSWORD() As String
        Get
            Return ResourceManager.GetString("SETTINGS_LOGON_PASSWORD_REPEATNEWPASSWORD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_LOGON_PASSWORD_REPEATPASSWORD() As String
        Get
            Return ResourceManager.GetString("SETTINGS_LOGON_PASSWORD_REPEATPASSWORD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_MAINGROUP_NOTFOUND() As String
        Get
            Return ResourceManager.GetString("SETTINGS_MAINGROUP_NOTFOUND", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key literal here must match the resource entry name character for character, as it
    ''' stands. Changing the spelling on only one side makes GetString return Nothing.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_NODEFAULT_MAILADRESS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_NODEFAULT_MAILADRESS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_NODEFAULTPOSTMASTERFOUND() As String
        Get
            Return ResourceManager.GetString("SETTINGS_NODEFAULTPOSTMASTERFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ORDERDELIVERYDATE_DATEEXISTS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ORDERDELIVERYDATE_DATEEXISTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_ORDERDELIVERYDATE_DATEPAST() As String
        Get
            Return ResourceManager.GetString("SETTINGS_ORDERDELIVERYDATE_DATEPAST", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_PERSONALSETTINGS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_PERSONALSETTINGS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_PERSONALSETTINGS_MYPROFILE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_PERSONALSETTINGS_MYPROFILE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_PERSONALSETTINGS_REPORT() As String
        Get
            Return ResourceManager.GetString("SETTINGS_PERSONALSETTINGS_REPORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_PRINTLAYOUT() As String
        Get
            Return ResourceManager.GetString("SETTINGS_PRINTLAYOUT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_PROFILE_INFORMATION_FAILED_INCORRECTFILE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_PROFILE_INFORMATION_FAILED_INCORRECTFILE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_PROFILE_INFORMATION_NOTE_VISIBLEBY() As String
        Get
            Return ResourceManager.GetString("SETTINGS_PROFILE_INFORMATION_NOTE_VISIBLEBY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_PROFILE_MAILADRESDEFAULTONCE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_PROFILE_MAILADRESDEFAULTONCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_PROFILE_SETUPCOMPLETE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_PROFILE_SETUPCOMPLETE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_RELATIONHERD_WEEKSHEETSENABLEDYN() As String
        Get
            Return ResourceManager.GetString("SETTINGS_RELATIONHERD_WEEKSHEETSENABLEDYN", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is used exactly as it stands. To locate the entry, search the resources for this
    ''' literal rather than for any reading of the name.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_RELATIONISUBN() As String
        Get
            Return ResourceManager.GetString("SETTINGS_RELATIONISUBN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_RELATIONNUMBERNOTCHANGEABLE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_RELATIONNUMBERNOTCHANGEABLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SERIALNUMBERISSUBSEQUENCE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SERIALNUMBERISSUBSEQUENCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SETUP() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SETUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWANIMALAGEDAYS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWANIMALAGEDAYS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWANIMALGROUP() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWANIMALGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWANIMALPREVIOUSEAGGREGATION() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWANIMALPREVIOUSEAGGREGATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWANIMALSENDCODE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWANIMALSENDCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWANIMALSREMARKCODE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWANIMALSREMARKCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWARRIVALONRELATION() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWARRIVALONRELATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWBIRTHDATE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWBIRTHDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWBIRTHNOTIFICATION() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWBIRTHNOTIFICATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWBLOODTUBE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWBLOODTUBE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWMERGECOUNTRYANDTAGNUMBER() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWMERGECOUNTRYANDTAGNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWRELATIONNUMBER() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWRELATIONNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SHOWSERIALNUMBERFIRSTCOLUMN() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWSERIALNUMBERFIRSTCOLUMN", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The literal repeats the property name exactly. Keep both untouched unless the resource entry
    ''' is renamed at the same time, otherwise the lookup returns Nothing.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_SHOWTAGWORKNUMER() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SHOWTAGWORKNUMER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SLAUGHTERINFO_INVOICESTATE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SLAUGHTERINFO_INVOICESTATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SLAUGHTERINFO_RANGETYPE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SLAUGHTERINFO_RANGETYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SLAUGHTERINFO_RANGEVALUE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SLAUGHTERINFO_RANGEVALUE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_STAD_FEEDSCHEDULE_DAYEXISTSALREADY() As String
        Get
            Return ResourceManager.GetString("SETTINGS_STAD_FEEDSCHEDULE_DAYEXISTSALREADY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_STAD_WEEKSHEETPROFILE_ACTIONREQUIRESSTEP() As String
        Get
            Return ResourceManager.GetString("SETTINGS_STAD_WEEKSHEETPROFILE_ACTIONREQUIRESSTEP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_STAD_WEEKSHEETPROFILE_CONFIRMSTEPREQUIRED() As String
        Get
            Return ResourceManager.GetString("SETTINGS_STAD_WEEKSHEETPROFILE_CONFIRMSTEPREQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_APPLICATION() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_APPLICATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_APPLICATIONINFO() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_APPLICATIONINFO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_AVAILABLEMEMORY() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_AVAILABLEMEMORY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_DATABASE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_DATABASE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_DISKSPACE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_DISKSPACE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_LIBRARIES() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_LIBRARIES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_LIBRARYOVERVIEW() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_LIBRARYOVERVIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_MEMORYINUSE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_MEMORYINUSE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_PROCESSID() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_PROCESSID", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_SYSTEMINFO() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_SYSTEMINFO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_TOTALMEMORY() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_TOTALMEMORY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_ABOUT_VERSIONNUMBERS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ABOUT_VERSIONNUMBERS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A read here loads resources for resourceCulture on the first call for that culture. Later
    ''' reads reuse the resource set that ResourceManager keeps.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_SYSTEM_ICONS_SUPPORTEDTYPES() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_ICONS_SUPPORTEDTYPES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_DARK() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_DARK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_DEFAULT() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_DEFAULT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_FOCUS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_FOCUS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_FROM() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_FROM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_LIGHT() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_LIGHT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_NAVIGATION() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_NAVIGATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_NORMAL() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_NORMAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_UNTIL() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BACKGROUNDCOLOR_UNTIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BODY() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BODY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The BORDERCOLOR base key and its _DEFAULT, _FOCUS and _INVALID forms are four independent
    ''' lookups. The suffixed ones never fall back to the base key's text.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BORDERCOLOR() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BORDERCOLOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BORDERCOLOR_DEFAULT() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BORDERCOLOR_DEFAULT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BORDERCOLOR_FOCUS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BORDERCOLOR_FOCUS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BORDERCOLOR_INVALID() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BORDERCOLOR_INVALID", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_BUTTON() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_BUTTON", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_CHART() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_CHART", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_CHART_INSIDETARGET() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_CHART_INSIDETARGET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_CHART_OUTSIDETARGET() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_CHART_OUTSIDETARGET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_CONTENT_TEXTCOLOR() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_CONTENT_TEXTCOLOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_CONTENTBLOCK() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_CONTENTBLOCK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_CONTENTGROUP() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_CONTENTGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_FIELD() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_FIELD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_GRID() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_GRID", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_GRID_FOOTER() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_GRID_FOOTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_GRID_GROUP() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_GRID_GROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_GRID_HEADER() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_GRID_HEADER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_GRID_RECORD() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_GRID_RECORD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_HEADER() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_HEADER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_LINKONCOLOR() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_LINKONCOLOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_MESSAGE() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_MESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_MESSAGE_CONFIRM() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_MESSAGE_CONFIRM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_MESSAGE_FAILED() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_MESSAGE_FAILED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_MESSAGE_INFORMATION() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_MESSAGE_INFORMATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_MESSAGE_WARNING() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_MESSAGE_WARNING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_RADIUS() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_RADIUS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_RIBBON() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_RIBBON", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_SUBMENU() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_SUBMENU", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_TEXTCOLOR() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_TEXTCOLOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_TEXTCOLOR_DEFAULT() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_TEXTCOLOR_DEFAULT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_TEXTCOLOR_DELETED() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_TEXTCOLOR_DELETED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_TEXTCOLOR_INSIDETARGET() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_TEXTCOLOR_INSIDETARGET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_TEXTCOLOR_OUTSIDETARGET() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_TEXTCOLOR_OUTSIDETARGET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_SYSTEM_LAYOUT_TITLE_TEXTCOLOR() As String
        Get
            Return ResourceManager.GetString("SETTINGS_SYSTEM_LAYOUT_TITLE_TEXTCOLOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_TESTMAIL() As String
        Get
            Return ResourceManager.GetString("SETTINGS_TESTMAIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_TESTMAILFAILED() As String
        Get
            Return ResourceManager.GetString("SETTINGS_TESTMAILFAILED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SETTINGS_TESTMAILOK() As String
        Get
            Return ResourceManager.GetString("SETTINGS_TESTMAILOK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This is the last SETTINGS_ key. Keys added after it in the same shape are resolved by the
    ''' same ResourceManager and resourceCulture.
    ''' </summary>
    Public Shared ReadOnly Property SETTINGS_USED_OUTSIDE_PERIOD() As String
        Get
            Return ResourceManager.GetString("SETTINGS_USED_OUTSIDE_PERIOD", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' SLAUGHTERHOUSE_ keys share the class, the ResourceManager and the culture argument with the
    ''' SETTINGS_ keys above. A culture change therefore affects both groups at the same moment.
    ''' </summary>
    Public Shared ReadOnly Property SLAUGHTERHOUSE_ALREADYPRODUCTSATTACHED() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_ALREADYPRODUCTSATTACHED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_ENTEREDNUMBER_BELOW_ASSIGNEDNUMBER() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_ENTEREDNUMBER_BELOW_ASSIGNEDNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_ANIMAL_MULTIPLE_BIRTHCOUNTRIES() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_ANIMAL_MULTIPLE_BIRTHCOUNTRIES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_ANIMAL_MULTIPLE_FATTINGCOUNTRIES() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_ANIMAL_MULTIPLE_FATTINGCOUNTRIES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_DESTINATION_MULTIPLEDATES() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_DESTINATION_MULTIPLEDATES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_DESTINATION_NOTEQUAL() As String
        Get
            ' As with every property here, a missing
            ' SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_DESTINATION_NOTEQUAL entry yields Nothing.
            ' Code that passes the result on as a message should expect that case.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_DESTINATION_NOTEQUAL", resourceCulture)
        End Get
    End Property

End Class
