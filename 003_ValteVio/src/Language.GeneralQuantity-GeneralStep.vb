Option Strict On
Option Explicit On


Imports System.Globalization
Imports System.Resources

Partial Public Class Language

    ''' <summary>
    ''' Every property in this class follows the same rule. The string literal is the resource key
    ''' and must equal the entry name in the resource files, compared case-sensitively unless the
    ''' manager is set to ignore case. The property name and the key are linked only through this
    ''' literal, so renaming the property keeps the lookup working, while editing the literal breaks
    ''' it. When the requested culture lacks the key, the lookup falls back through the parent
    ''' cultures to the neutral resources. For example, under nl-BE a missing entry is looked up in
    ''' nl and then in the neutral set. If no set holds the key, the result is Nothing rather than
    ''' an exception, so callers that concatenate, trim or measure the text must allow for Nothing.
    ''' Only when no usable resources exist at all, not even neutral ones, does the lookup throw a
    ''' MissingManifestResourceException.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_QUANTITY() As String
        Get
            ' The lookup runs on every read, and nothing is cached here. A screen that copies this
            ' text into a field keeps the language that was active at that moment. Reading the
            ' property again after a culture change returns the new language.
            Return ResourceManager.GetString("GENERAL_QUANTITY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The property name and the key literal below are spelled the same in every property of this
    ''' file, so a text search for either one finds both the accessor and the resource entry it
    ''' reads.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_QUANTITY_HAS_TO_BE_ENTERED() As String
        Get
            ' The text comes back exactly as stored and nothing here fills in values. If a
            ' translation contains placeholders such as {0}, the caller must supply them, and
            ' String.Format throws a FormatException when a placeholder has no matching argument.
            Return ResourceManager.GetString("GENERAL_QUANTITY_HAS_TO_BE_ENTERED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The long and short texts are independent entries. A culture can translate one and fall back
    ''' to the neutral resources for the other, so the two can appear in different languages on the
    ''' same screen.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_QUANTITY_SHORT() As String
        Get
            ' ResourceManager.GetString throws an InvalidOperationException if the entry under
            ' this key holds something other than a string, so every entry read by this file must
            ' be stored as a string resource in each resource file.
            Return ResourceManager.GetString("GENERAL_QUANTITY_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_QUARTER() As String
        Get
            ' When resourceCulture is Nothing, GetString uses the current thread's
            ' CurrentUICulture. In that case the language can differ between threads reading the
            ' same property.
            Return ResourceManager.GetString("GENERAL_QUARTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RAISED_IN() As String
        Get
            ' Leading and trailing spaces in the stored text are kept. A caller that glues this
            ' label to a value depends on how each translation is spaced, and the spacing can
            ' differ per language.
            Return ResourceManager.GetString("GENERAL_RAISED_IN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RATES() As String
        Get
            ' An entry that is present but empty stops the fallback search. A culture whose entry
            ' for this key is an empty string shows an empty label, not the neutral text, because
            ' the lookup ends at the first resource set that holds the key.
            Return ResourceManager.GetString("GENERAL_RATES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REACTIVATE() As String
        Get
            ' No setter exists, so code cannot replace this text at run time. A different wording
            ' requires a changed resource entry or a different value in resourceCulture.
            Return ResourceManager.GetString("GENERAL_REACTIVATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REALLY() As String
        Get
            Return ResourceManager.GetString("GENERAL_REALLY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REASON() As String
        Get
            ' This entry and the longer key read next are separate lookups. Neither is built from
            ' the other, so editing one translation leaves the other unchanged.
            Return ResourceManager.GetString("GENERAL_REASON", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REASON_ENDED() As String
        Get
            Return ResourceManager.GetString("GENERAL_REASON_ENDED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RECEIVER() As String
        Get
            Return ResourceManager.GetString("GENERAL_RECEIVER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RECURRENCE_MINUTES() As String
        Get
            ' Any unit word in this label belongs to the translated text. The property holds no
            ' number and converts nothing, so the caller must show a value in the unit the label
            ' names.
            Return ResourceManager.GetString("GENERAL_RECURRENCE_MINUTES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REFERENCEDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_REFERENCEDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REFERENCETYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_REFERENCETYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REFRESH() As String
        Get
            ' This entry and the following one are independent keys. The second is not derived by
            ' appending to the first, and each one may fall back to the neutral set on its own.
            Return ResourceManager.GetString("GENERAL_REFRESH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REFRESH_AFTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_REFRESH_AFTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REGISTRATION() As String
        Get
            ' The properties in this file are ordered alphabetically by key, which makes the
            ' matching entry easy to find in a sorted resource file.
            Return ResourceManager.GetString("GENERAL_REGISTRATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REGISTRATIONGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_REGISTRATIONGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REGISTRATIONNUMBER() As String
        Get
            ' The short variant under the next key is stored as its own entry and is not a
            ' truncation of this one. Nothing here limits its length, so any width limit a screen
            ' relies on must be kept in the resource text of each language.
            Return ResourceManager.GetString("GENERAL_REGISTRATIONNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REGISTRATIONNUMBER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_REGISTRATIONNUMBER_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATED() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONANIMALS_WITHOUT_RELATIONHERD() As String
        Get
            ' A long key is still matched as one exact name. A single character differing between
            ' this literal and the resource entry name gives Nothing for every culture.
            Return ResourceManager.GetString("GENERAL_RELATIONANIMALS_WITHOUT_RELATIONHERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONHERDDETAILS() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONHERDDETAILS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONHERDTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONHERDTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONHERDTYPE_SETTING() As String
        Get
            ' Singular and plural forms of this label sit under separate keys. No code here
            ' chooses between them by count, so the caller decides which property to read, and a
            ' language with more plural forms gets no extra variants from this class.
            Return ResourceManager.GetString("GENERAL_RELATIONHERDTYPE_SETTING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONHERDTYPE_SETTINGS() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONHERDTYPE_SETTINGS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONHERDTYPE_SETTINGTYPE() As String
        Get
            ' The singular and plural keys that follow are independent lookups, just like the
            ' setting pair above them.
            Return ResourceManager.GetString("GENERAL_RELATIONHERDTYPE_SETTINGTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONHERDTYPE_SETTINGTYPES() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONHERDTYPE_SETTINGTYPES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONHERDTYPE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONHERDTYPE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONHERDTYPES() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONHERDTYPES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONMESSAGETYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONMESSAGETYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONNAME() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONNAME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONNUMBER() As String
        Get
            ' The plural under the next key is a separate entry. Reading this property for a list
            ' with several items gives the singular text, because no count is passed in.
            Return ResourceManager.GetString("GENERAL_RELATIONNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONNUMBERS() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONNUMBERS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONNUMBERTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONNUMBERTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONS() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RELATIONTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_RELATIONTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMAINING() As String
        Get
            ' The short text under the next key is looked up separately, so a culture may
            ' translate the long form and fall back for the short one, or the reverse.
            Return ResourceManager.GetString("GENERAL_REMAINING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMAINING_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMAINING_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMARK() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMARK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMARK_PERC() As String
        Get
            ' Only the label is returned. A percentage shown next to it is formatted by whatever
            ' culture the caller uses, which can differ from resourceCulture, so the decimal
            ' separator and the label language may not match.
            Return ResourceManager.GetString("GENERAL_REMARK_PERC", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMARK_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMARK_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMARKS() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMARKS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMEMBERME() As String
        Get
            ' Each read makes a fresh call into ResourceManager. A caller in a tight loop that
            ' needs the same text many times can read it once into a local variable, since it does
            ' not change while resourceCulture stays the same.
            Return ResourceManager.GetString("GENERAL_REMEMBERME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMOVAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVAL_AGE_IN_DAYS() As String
        Get
            ' The unit in this label and in the months variant below is part of the text. A value
            ' shown beside it must already be in days here and in months there, because no
            ' conversion takes place.
            Return ResourceManager.GetString("GENERAL_REMOVAL_AGE_IN_DAYS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVAL_AGE_IN_MONTHS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMOVAL_AGE_IN_MONTHS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVAL_AGE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMOVAL_AGE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVAL_ANIMALS() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMOVAL_ANIMALS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVAL_DATE() As String
        Get
            ' The label follows resourceCulture, but a date value printed beside it is formatted
            ' by the culture the caller passes to ToString. With nl-BE texts and an en-US format,
            ' for example, the label is Dutch and the date order is American.
            Return ResourceManager.GetString("GENERAL_REMOVAL_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVAL_DATE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMOVAL_DATE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVAL_MOVEMENTTYPE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMOVAL_MOVEMENTTYPE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVAL_SHORT() As String
        Get
            ' The short removal text is an independent entry like the other short forms. Its
            ' fallback does not depend on whether the long removal text exists in the same
            ' culture.
            Return ResourceManager.GetString("GENERAL_REMOVAL_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVAL_WEIGHT() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMOVAL_WEIGHT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVALGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMOVALGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVE_AFTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMOVE_AFTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVEFROMGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_REMOVEFROMGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REMOVEFROMGROUP_OK() As String
        Get
            ' A confirmation or result message is returned as a complete sentence. Inserting names
            ' or counts means concatenating around it, which fixes the word order in code rather
            ' than in the translation.
            Return ResourceManager.GetString("GENERAL_REMOVEFROMGROUP_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RENEW() As String
        Get
            Return ResourceManager.GetString("GENERAL_RENEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REOPEN() As String
        Get
            Return ResourceManager.GetString("GENERAL_REOPEN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REPEATS() As String
        Get
            Return ResourceManager.GetString("GENERAL_REPEATS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REPLACEMENT_TAG_NUMBER() As String
        Get
            ' The lookup argument is a literal, not the property name obtained through reflection.
            ' Renaming the property therefore never changes which entry is read.
            Return ResourceManager.GetString("GENERAL_REPLACEMENT_TAG_NUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REPLY() As String
        Get
            Return ResourceManager.GetString("GENERAL_REPLY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REPORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_REPORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REPORT_DATE() As String
        Get
            ' Like the other date labels, this text carries no date format. The order of day,
            ' month and year in the value shown with it is decided outside this class.
            Return ResourceManager.GetString("GENERAL_REPORT_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REPORT_TYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_REPORT_TYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REPORTED() As String
        Get
            Return ResourceManager.GetString("GENERAL_REPORTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REPORTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_REPORTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REQUEST() As String
        Get
            Return ResourceManager.GetString("GENERAL_REQUEST", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_REQUEST_DATETIME() As String
        Get
            ' A label naming both date and time still returns only text. Showing the value in the
            ' matching style is up to the caller's formatting.
            Return ResourceManager.GetString("GENERAL_REQUEST_DATETIME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RESEND() As String
        Get
            Return ResourceManager.GetString("GENERAL_RESEND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RESET() As String
        Get
            Return ResourceManager.GetString("GENERAL_RESET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RESULT() As String
        Get
            Return ResourceManager.GetString("GENERAL_RESULT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RETURN() As String
        Get
            Return ResourceManager.GetString("GENERAL_RETURN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RIDES() As String
        Get
            Return ResourceManager.GetString("GENERAL_RIDES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RISKS() As String
        Get
            Return ResourceManager.GetString("GENERAL_RISKS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ROUGHAGE() As String
        Get
            ' The roughage label and the three short variants after it are four separate keys.
            ' Each one falls back on its own, so a screen showing several of them can mix
            ' translated and neutral text.
            Return ResourceManager.GetString("GENERAL_ROUGHAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ROUGHAGE_CUMULATIVE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ROUGHAGE_CUMULATIVE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ROUGHAGE_DAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ROUGHAGE_DAY_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ROUGHAGE_FEEDING_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ROUGHAGE_FEEDING_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_RUNNINGPROCESSSTOPPED_CONFIRM() As String
        Get
            ' A confirmation text is returned whole. Any yes/no wording the prompt depends on must
            ' be present in each translation, because none is added here.
            Return ResourceManager.GetString("GENERAL_RUNNINGPROCESSSTOPPED_CONFIRM", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Taken from the resources, so a culture without its own entry shows the neutral text, and
    ''' Nothing is possible when no set holds the key.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_RVO_NAME() As String
        Get
            ' The first read for a culture loads that culture's resource set. ResourceManager
            ' keeps the loaded sets, so later reads of any property in this file for the same
            ' culture do not load again.
            Return ResourceManager.GetString("GENERAL_RVO_NAME", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This value can differ per culture like any other text here, and it is Nothing when no
    ''' resource set holds the key. Check it before passing it to code that expects a non-empty,
    ''' well-formed address.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_RVO_URL() As String
        Get
            ' Passing a Nothing result to the Uri constructor throws an ArgumentNullException, and
            ' a malformed stored text makes it throw a UriFormatException.
            Return ResourceManager.GetString("GENERAL_RVO_URL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SANITRACE() As String
        Get
            ' This entry and the one after it are looked up independently. The longer key is not
            ' built by appending to the shorter one.
            Return ResourceManager.GetString("GENERAL_SANITRACE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SANITRACE_BESLAGNUMMER() As String
        Get
            ' The key is used exactly as written. Its spelling must match the resource entry name
            ' in the neutral file and in every culture file that translates it.
            Return ResourceManager.GetString("GENERAL_SANITRACE_BESLAGNUMMER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Weekday and month names here come from the resource entries, not from the DateTimeFormat of
    ''' any CultureInfo. They follow the translations in the resource files and can differ from
    ''' dates formatted with the same culture.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SATURDAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_SATURDAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SATURDAY_SHORT() As String
        Get
            ' Comparing this text with DateTimeFormatInfo.GetAbbreviatedDayName, for example while
            ' parsing typed input, can fail even when both refer to the same culture, because the
            ' two come from different sources.
            Return ResourceManager.GetString("GENERAL_SATURDAY_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SAVE() As String
        Get
            ' The save label and the four outcome messages that follow are separate keys. Code
            ' reporting a save result must read the matching property itself, since nothing here
            ' maps an outcome to a text.
            Return ResourceManager.GetString("GENERAL_SAVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SAVING_FAILED() As String
        Get
            Return ResourceManager.GetString("GENERAL_SAVING_FAILED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SAVING_OK() As String
        Get
            Return ResourceManager.GetString("GENERAL_SAVING_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SAVING_TIMEOUT() As String
        Get
            ' A timeout message is looked up like any other text. The surrounding code decides
            ' when a save counts as timed out, and this property has no part in that decision.
            Return ResourceManager.GetString("GENERAL_SAVING_TIMEOUT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SAVING_UNIQUE() As String
        Get
            ' Only the text is returned. Whatever uniqueness check leads to showing it happens
            ' elsewhere.
            Return ResourceManager.GetString("GENERAL_SAVING_UNIQUE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SCALES() As String
        Get
            Return ResourceManager.GetString("GENERAL_SCALES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SCANLIST() As String
        Get
            Return ResourceManager.GetString("GENERAL_SCANLIST", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SCANNER() As String
        Get
            Return ResourceManager.GetString("GENERAL_SCANNER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SCORE() As String
        Get
            Return ResourceManager.GetString("GENERAL_SCORE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SEARCH() As String
        Get
            Return ResourceManager.GetString("GENERAL_SEARCH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SEARCHBY() As String
        Get
            Return ResourceManager.GetString("GENERAL_SEARCHBY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SEARCHCODE() As String
        Get
            Return ResourceManager.GetString("GENERAL_SEARCHCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SECONDAGGREGATION() As String
        Get
            ' A missing entry under this key gives Nothing without any exception. Binding it to a
            ' column header, for example, shows a blank header rather than an error, which makes a
            ' misspelled key easy to overlook.
            Return ResourceManager.GetString("GENERAL_SECONDAGGREGATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SECTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_SECTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SECTIONRATIO() As String
        Get
            Return ResourceManager.GetString("GENERAL_SECTIONRATIO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SECURITY() As String
        Get
            Return ResourceManager.GetString("GENERAL_SECURITY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SECURITYLEVEL() As String
        Get
            Return ResourceManager.GetString("GENERAL_SECURITYLEVEL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SELECT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SELECT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SELECTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_SELECTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SELECTIONA() As String
        Get
            ' The A and B selection texts are two unrelated entries. Their pairing exists only in
            ' how callers use them, not in the lookup.
            Return ResourceManager.GetString("GENERAL_SELECTIONA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SELECTIONB() As String
        Get
            Return ResourceManager.GetString("GENERAL_SELECTIONB", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SEND_ACTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_SEND_ACTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SEND_ITEMS() As String
        Get
            Return ResourceManager.GetString("GENERAL_SEND_ITEMS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SENDER() As String
        Get
            Return ResourceManager.GetString("GENERAL_SENDER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The literal is matched exactly as written against the resource entry name. Changing its
    ''' spelling here without renaming the entry in every resource file makes this property return
    ''' Nothing.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SEPERATED() As String
        Get
            Return ResourceManager.GetString("GENERAL_SEPERATED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The full and short month names are separate entries. A translation that supplies only one of
    ''' them leaves the other to fall back to the neutral resources on its own.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SEPTEMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_SEPTEMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SEPTEMBER_SHORT() As String
        Get
            ' The short month text has no link to DateTimeFormatInfo.GetAbbreviatedMonthName, so
            ' it may use a different length or spelling than dates formatted with the same
            ' culture.
            Return ResourceManager.GetString("GENERAL_SEPTEMBER_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SEQUENCE() As String
        Get
            Return ResourceManager.GetString("GENERAL_SEQUENCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SERIAL() As String
        Get
            ' One label at three widths lives under three keys. A screen that switches width to
            ' fit the available space reads a different entry, and possibly a different
            ' translation, at each width.
            Return ResourceManager.GetString("GENERAL_SERIAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SERIAL_MEDIUM() As String
        Get
            Return ResourceManager.GetString("GENERAL_SERIAL_MEDIUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SERIAL_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SERIAL_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SERUM() As String
        Get
            Return ResourceManager.GetString("GENERAL_SERUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SERUM_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SERUM_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SERVER() As String
        Get
            Return ResourceManager.GetString("GENERAL_SERVER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SETTINGS() As String
        Get
            Return ResourceManager.GetString("GENERAL_SETTINGS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SEUROP() As String
        Get
            ' This label and its short form below follow the same rule as the other long and short
            ' pairs: separate lookups with separate fallbacks.
            Return ResourceManager.GetString("GENERAL_SEUROP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SEUROP_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SEUROP_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SHOPPING() As String
        Get
            Return ResourceManager.GetString("GENERAL_SHOPPING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SHOPPINGCART() As String
        Get
            Return ResourceManager.GetString("GENERAL_SHOPPINGCART", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SHORTCODE() As String
        Get
            ' The returned string is shared through the resource set ResourceManager keeps.
            ' Strings cannot be changed, so callers may keep and pass the reference freely.
            Return ResourceManager.GetString("GENERAL_SHORTCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SHOW() As String
        Get
            Return ResourceManager.GetString("GENERAL_SHOW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SHOW_EXPIRED() As String
        Get
            Return ResourceManager.GetString("GENERAL_SHOW_EXPIRED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' As with every key here, the literal must keep the exact spelling of the resource entry.
    ''' Adjusting it alone turns the result into Nothing for all cultures.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_SHOW_MARKED_AS_READED() As String
        Get
            Return ResourceManager.GetString("GENERAL_SHOW_MARKED_AS_READED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SHOW_ONLY_REMARKS() As String
        Get
            ' A resource set that holds the key but has no value for it in this culture still
            ' counts as found. Clearing an entry in a culture file blanks the text instead of
            ' restoring the neutral wording.
            Return ResourceManager.GetString("GENERAL_SHOW_ONLY_REMARKS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SIGNATURE() As String
        Get
            Return ResourceManager.GetString("GENERAL_SIGNATURE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SIGNATURE_DATE() As String
        Get
            ' The long and short signature-date labels below are independent lookups. A layout
            ' that needs both must allow for either one being Nothing or falling back separately.
            Return ResourceManager.GetString("GENERAL_SIGNATURE_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SIGNATURE_DATE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SIGNATURE_DATE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SIGNUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_SIGNUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SILO() As String
        Get
            Return ResourceManager.GetString("GENERAL_SILO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTER() As String
        Get
            ' The slaughter texts from here on are each read with their own key. Changing
            ' resourceCulture affects all of them on their next read, but texts that callers have
            ' already copied keep their old language.
            Return ResourceManager.GetString("GENERAL_SLAUGHTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTER_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTER_WEIGHT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTER_WEIGHT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERCOLOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERCOLOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERCOLORGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERCOLORGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERED() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERED_IN() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERED_IN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERFAT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERFAT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERHOUSE() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERHOUSE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERINFO() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERINFO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERSEUROP() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERSEUROP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERTYPE_A_AA_PERC() As String
        Get
            ' This label describes a percentage but returns only words. The number shown beside it
            ' is formatted by the caller's culture, independent of resourceCulture.
            Return ResourceManager.GetString("GENERAL_SLAUGHTERTYPE_A_AA_PERC", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERTYPE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERTYPE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLAUGHTERVALUES() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLAUGHTERVALUES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SLICING() As String
        Get
            Return ResourceManager.GetString("GENERAL_SLICING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_SORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SOUND() As String
        Get
            Return ResourceManager.GetString("GENERAL_SOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SOURCE() As String
        Get
            Return ResourceManager.GetString("GENERAL_SOURCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SQLSERVER() As String
        Get
            ' Product or protocol names held in resources can still be translated or changed per
            ' culture like any other entry. Code that compares this text with a fixed value would
            ' break under another language.
            Return ResourceManager.GetString("GENERAL_SQLSERVER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_SSL() As String
        Get
            Return ResourceManager.GetString("GENERAL_SSL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STABLE() As String
        Get
            ' The long key name that follows differs from this one only by a suffix. The lookup is
            ' exact, so no partial or prefix match between the two keys takes place.
            Return ResourceManager.GetString("GENERAL_STABLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STABLEADMINISTRATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_STABLEADMINISTRATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STAMP() As String
        Get
            Return ResourceManager.GetString("GENERAL_STAMP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STAMPS() As String
        Get
            Return ResourceManager.GetString("GENERAL_STAMPS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_START() As String
        Get
            ' The start-related keys that follow are each looked up on their own. Adding a new one
            ' requires an entry in at least the neutral resource file, or the new property returns
            ' Nothing for every culture.
            Return ResourceManager.GetString("GENERAL_START", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STARTAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_STARTAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STARTDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_STARTDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STARTDAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_STARTDAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STARTNUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_STARTNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STARTNUMBER_SHORT() As String
        Get
            ' The short start-number text is its own entry, so its fallback and its length are
            ' separate from the long form above.
            Return ResourceManager.GetString("GENERAL_STARTNUMBER_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STARTTIME() As String
        Get
            Return ResourceManager.GetString("GENERAL_STARTTIME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATE() As String
        Get
            ' Status and state are separate keys, even though both read through the same shared
            ' ResourceManager and resourceCulture.
            Return ResourceManager.GetString("GENERAL_STATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_BASEMESSAGE() As String
        Get
            ' The statistic labels in this run all share one pattern. If resourceCulture changes
            ' on another thread while a caller reads several of them in sequence, the texts
            ' gathered can come from two languages, because each read checks the shared field
            ' again.
            Return ResourceManager.GetString("GENERAL_STATISTIC_BASEMESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_BASEORDER() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC_BASEORDER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_BASERELATIONANIMAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC_BASERELATIONANIMAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_BASERELATIONMESSAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC_BASERELATIONMESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_BASEUSERHIT() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC_BASEUSERHIT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_BASEUSERLOGON() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC_BASEUSERLOGON", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_BASEWEBSERVICEREQUEST() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC_BASEWEBSERVICEREQUEST", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_BASEWEBSERVICESESSION() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC_BASEWEBSERVICESESSION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_FDORORDER() As String
        Get
            ' The key is taken literally, with its letters as written. It must match the resource
            ' entry character for character, or the result is Nothing.
            Return ResourceManager.GetString("GENERAL_STATISTIC_FDORORDER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_SLININVOICE() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC_SLININVOICE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_SLININVOICELINE() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC_SLININVOICELINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTIC_STADRELATIONWEEKSHEET() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATISTIC_STADRELATIONWEEKSHEET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATISTICS() As String
        Get
            ' The singular statistic label above and this plural one are unrelated lookups.
            ' Translators must supply each one, since neither is derived from the other.
            Return ResourceManager.GetString("GENERAL_STATISTICS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STATUS() As String
        Get
            Return ResourceManager.GetString("GENERAL_STATUS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STDDEVIATION() As String
        Get
            ' The short form under the next key is a separate entry. A culture lacking it shows
            ' the neutral short text even when this long form is translated.
            Return ResourceManager.GetString("GENERAL_STDDEVIATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STDDEVIATION_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_STDDEVIATION_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_STEP() As String
        Get
            ' A new text follows the same shape as this property: a read-only shared getter
            ' passing its exact key and resourceCulture to ResourceManager.GetString, with the
            ' entry added to the neutral resources so the lookup can always fall back.
            Return ResourceManager.GetString("GENERAL_STEP", resourceCulture)
        End Get
    End Property
End Class
