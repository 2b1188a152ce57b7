Partial Public Class Language

    ''' <summary>
    ''' Shared and read-only, so callers read this text without creating an instance and can never
    ''' assign it; each read goes through the lookup below.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HEALTHSTATE() As String
        Get
            ' The culture passed is the class-level resourceCulture, so whatever it holds at the
            ' moment of the call decides which language comes back.
            Return ResourceManager.GetString("GENERAL_HEALTHSTATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Nothing is cached in this class, so two reads of this property make two separate lookups.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HEALTHY() As String
        Get
            ' The looked-up text is returned unchanged, with no trimming or formatting applied
            ' here.
            Return ResourceManager.GetString("GENERAL_HEALTHY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Keyed separately from GENERAL_HEALTHY, so the two texts are stored and fetched
    ''' independently.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HEALTHY_PERC() As String
        Get
            Return ResourceManager.GetString("GENERAL_HEALTHY_PERC", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key literal equals the property name, but only the literal decides which entry is read,
    ''' so renaming the property alone leaves the lookup as it is.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HELP() As String
        Get
            Return ResourceManager.GetString("GENERAL_HELP", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short form is its own resource entry and is not derived from any longer text in this
    ''' code.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HEMOGLOBINE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_HEMOGLOBINE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The singular and the plural (GENERAL_HERDS) are two keys, and each needs its own entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HERD() As String
        Get
            Return ResourceManager.GetString("GENERAL_HERD", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A change to resourceCulture between reads shows up on the next read, because no result is
    ''' kept.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HERDCALCULATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_HERDCALCULATION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Has its own key, separate from GENERAL_HERDCALCULATION; editing one entry does not affect
    ''' the other.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HERDCALCULATION_PART() As String
        Get
            Return ResourceManager.GetString("GENERAL_HERDCALCULATION_PART", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Paired with GENERAL_HERD; callers choose which form to read, because no count-based choice
    ''' happens here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HERDS() As String
        Get
            Return ResourceManager.GetString("GENERAL_HERDS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Every getter in this class follows the same two-argument lookup, so a fix to the lookup
    ''' pattern applies uniformly.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HERDWEEKSHEETDISABLED() As String
        Get
            Return ResourceManager.GetString("GENERAL_HERDWEEKSHEETDISABLED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No setter exists, so the text can only change through the resources or the culture.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HIDE() As String
        Get
            Return ResourceManager.GetString("GENERAL_HIDE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is a plain string, so a typo in it is not caught at compile time and shows only when
    ''' the property is read.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HISTORY() As String
        Get
            Return ResourceManager.GetString("GENERAL_HISTORY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Like its neighbours, this getter has no side effects beyond the lookup.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HITCOMPANY() As String
        Get
            Return ResourceManager.GetString("GENERAL_HITCOMPANY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Read-only and shared, so it is safe to reference from any caller without setup in this
    ''' class.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HITS() As String
        Get
            Return ResourceManager.GetString("GENERAL_HITS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This getter returns exactly what the lookup yields for its key.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HOLDER() As String
        Get
            Return ResourceManager.GetString("GENERAL_HOLDER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The lookup key matches the name, which keeps searches for the key and for the property in
    ''' step.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HOME() As String
        Get
            Return ResourceManager.GetString("GENERAL_HOME", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Each property here maps to exactly one key and reads no other.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HOOK() As String
        Get
            Return ResourceManager.GetString("GENERAL_HOOK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Only the label text comes from here; no address value is read or stored by this code.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HOSTADDRESS() As String
        Get
            Return ResourceManager.GetString("GENERAL_HOSTADDRESS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Like GENERAL_HOSTADDRESS, this supplies a caption only and holds no setting.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HOSTPORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_HOSTPORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The text is fetched fresh on every read, with no default string supplied in this class.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HOTKEY() As String
        Get
            Return ResourceManager.GetString("GENERAL_HOTKEY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is passed together with resourceCulture, so the culture is not taken from the
    ''' caller.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_HOUR() As String
        Get
            Return ResourceManager.GetString("GENERAL_HOUR", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is used exactly as written here; do not expand or alter it without matching the
    ''' resource entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_IANDR() As String
        Get
            Return ResourceManager.GetString("GENERAL_IANDR", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Each lookup is independent, so reading this property does not touch any other key.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ICONS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ICONS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Property and key share one name, which lets a maintainer find the resource entry by the
    ''' property name.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_IDENTIFICATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_IDENTIFICATION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A static property is used instead of a field, so the text reflects the current culture at
    ''' each access.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_IMAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_IMAGE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_IMPORT and its two date variants are three separate entries.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_IMPORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_IMPORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Keyed independently of GENERAL_IMPORT; there is no composition of the two in this code.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_IMPORT_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_IMPORT_DATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Distinct from GENERAL_IMPORT_DATE; each needs its own resource entry for every culture.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_IMPORT_DATE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_IMPORT_DATE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The getter performs the lookup and nothing else, so it adds no extra failure paths of its
    ''' own.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INACTIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INACTIVE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Reading this has no effect on resourceCulture or any other shared state.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INBOX() As String
        Get
            Return ResourceManager.GetString("GENERAL_INBOX", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key literal must match the resource entry exactly, including its letters and
    ''' underscores.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INBULKTRUCK() As String
        Get
            Return ResourceManager.GetString("GENERAL_INBULKTRUCK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Kept apart from GENERAL_INCLUSIVE_INDIVIDUAL_TREATMENTS; each key is looked up on its own.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INCLUSIVE_GROUP_TREATMENTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_INCLUSIVE_GROUP_TREATMENTS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Its text is independent of GENERAL_INDIVIDUAL_TREATMENTS even though the keys share a
    ''' suffix.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INCLUSIVE_INDIVIDUAL_TREATMENTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_INCLUSIVE_INDIVIDUAL_TREATMENTS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No argument validation is needed, because the key is a fixed literal.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INCOMING() As String
        Get
            Return ResourceManager.GetString("GENERAL_INCOMING", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The returned text passes straight to the caller with no case conversion.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INCREASE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INCREASE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_INDEX is one of four keys beginning with this stem, and each is fetched separately.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INDEX() As String
        Get
            Return ResourceManager.GetString("GENERAL_INDEX", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Keyed separately from GENERAL_INDEX; this code never combines the two texts.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INDEX_PER_KG() As String
        Get
            Return ResourceManager.GetString("GENERAL_INDEX_PER_KG", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Has its own key, separate from GENERAL_INDEX_POINTS1 below.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INDEX_POINTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_INDEX_POINTS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The trailing 1 makes this a different key from GENERAL_INDEX_POINTS, so the entries can hold
    ''' different text.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INDEX_POINTS1() As String
        Get
            ' The literal keeps the digit, so this reads its own entry rather than the one without
            ' it.
            Return ResourceManager.GetString("GENERAL_INDEX_POINTS1", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_INDIVIDUAL, GENERAL_INDIVIDUALANIMAL and GENERAL_INDIVIDUAL_TREATMENTS are three
    ''' unrelated lookups in this code.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INDIVIDUAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_INDIVIDUAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Looked up on its own; no shared prefix handling exists here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INDIVIDUAL_TREATMENTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_INDIVIDUAL_TREATMENTS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Without an underscore this key differs from any GENERAL_INDIVIDUAL_ key, so the exact
    ''' literal matters.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INDIVIDUALANIMAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_INDIVIDUALANIMAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Base entry for the GENERAL_INFORMATION family; its variants below read different keys.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INFORMATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_INFORMATION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Has its own key, distinct from both GENERAL_INFORMATION and the short variant.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INFORMATION_AVAILABLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INFORMATION_AVAILABLE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short variant is stored as a separate entry rather than cut down from the longer one.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INFORMATION_AVAILABLE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_INFORMATION_AVAILABLE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns the text for the current resourceCulture at the time of each call.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INITIALPOSITION() As String
        Get
            Return ResourceManager.GetString("GENERAL_INITIALPOSITION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_INJECTION and its EXCLUDE and SHORT variants are three independent lookups.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INJECTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_INJECTION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Has a separate key, so changing this text leaves GENERAL_INJECTION as it is.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INJECTION_EXCLUDE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INJECTION_EXCLUDE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A _SHORT key is a separate entry and has to be present for each culture in which it is read.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INJECTION_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_INJECTION_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Only label text comes from here; no percentage is computed in this class.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INLOSSPERCENTAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INLOSSPERCENTAGE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_INPUT and GENERAL_INPUT_INCORRECT are separate keys.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INPUT() As String
        Get
            Return ResourceManager.GetString("GENERAL_INPUT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Any wording that callers show for bad input comes from this entry, not from code here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INPUT_INCORRECT() As String
        Get
            Return ResourceManager.GetString("GENERAL_INPUT_INCORRECT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The same pattern holds here: one fixed key, one lookup, and a direct return.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INSHOPPINGCART() As String
        Get
            Return ResourceManager.GetString("GENERAL_INSHOPPINGCART", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Static access means no instance state can affect the result, only the resource data and
    ''' resourceCulture.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INSPECTOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_INSPECTOR", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The getter body is a single expression, so it has no branches or fallbacks.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INTERNAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_INTERNAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Provides text only; no interval value is held or checked by this property.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INTERVAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_INTERVAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This and the other GENERAL_INVALID_ properties each read a distinct key; none of them
    ''' validates anything itself.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVALID_BARCODE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVALID_BARCODE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Only message text comes from here; any date checking is done wherever the property is read.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVALID_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVALID_DATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Supplies text only; no length is measured in this code.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVALID_LENGTH() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVALID_LENGTH", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns the message text and does not test any mail address.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVALID_MAILADDRESS() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVALID_MAILADDRESS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Like the other invalid-input texts, this does no checking of its own.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVALID_URL() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVALID_URL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Read through the same lookup as every other property in this class.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVALID_VALUE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVALID_VALUE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Paired with GENERAL_INVALID_WEEKSHEET_NOTFOUND; they are two separate entries.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVALID_WEEKSHEET_FOUND() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVALID_WEEKSHEET_FOUND", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Distinct from the _FOUND key above, though both share the same stem.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVALID_WEEKSHEET_NOTFOUND() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVALID_WEEKSHEET_NOTFOUND", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The GENERAL_INVOICE stem is followed by three related keys, each looked up independently.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVOICE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVOICE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No underscore separates the parts of this key, so the literal must be kept in that form to
    ''' match its entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVOICEDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVOICEDATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns text only; no invoice number is produced here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVOICENUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVOICENUMBER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Keyed separately from the other invoice entries, with no shared lookup.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_INVOICESTATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_INVOICESTATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_IRON has two comparison variants below, each with its own key.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_IRON() As String
        Get
            Return ResourceManager.GetString("GENERAL_IRON", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Stored separately from GENERAL_IRON and from the short comparison text.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_IRON_COMPARE() As String
        Get
            Return ResourceManager.GetString("GENERAL_IRON_COMPARE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A separate short entry; callers choose between this and GENERAL_IRON_COMPARE.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_IRON_COMPARE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_IRON_COMPARE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_ISO2, GENERAL_ISO3 and GENERAL_ISON are three distinct keys read the same way.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ISO2() As String
        Get
            Return ResourceManager.GetString("GENERAL_ISO2", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Has its own entry and is not derived from GENERAL_ISO2.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ISO3() As String
        Get
            Return ResourceManager.GetString("GENERAL_ISO3", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is used as it stands; keep the literal unchanged so the entry is still found.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ISON() As String
        Get
            Return ResourceManager.GetString("GENERAL_ISON", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The singular and the plural (GENERAL_ITEMS) are separate entries.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ITEM() As String
        Get
            Return ResourceManager.GetString("GENERAL_ITEM", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Message text is looked up here; no usage check happens in this getter.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ITEMALREADYINUSE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ITEMALREADYINUSE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Only the text comes from here; this code tracks no change state.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ITEMISCHANGED() As String
        Get
            Return ResourceManager.GetString("GENERAL_ITEMISCHANGED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Separate from GENERAL_ITEM, with no pluralisation logic in this class.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ITEMS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ITEMS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Any count shown alongside this text has to be supplied by the caller, because the getter
    ''' takes no arguments.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_ITEMS_SELECTED() As String
        Get
            Return ResourceManager.GetString("GENERAL_ITEMS_SELECTED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Each month has a full key and a _SHORT key, read independently.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_JANUARY() As String
        Get
            Return ResourceManager.GetString("GENERAL_JANUARY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short month text is its own entry, not a substring of GENERAL_JANUARY taken here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_JANUARY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_JANUARY_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Follows the same full and short pairing as the other month keys.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_JULY() As String
        Get
            Return ResourceManager.GetString("GENERAL_JULY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Looked up separately from GENERAL_JULY.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_JULY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_JULY_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The full month name entry, fetched for the current resourceCulture.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_JUNE() As String
        Get
            Return ResourceManager.GetString("GENERAL_JUNE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short form, with its own key separate from GENERAL_JUNE.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_JUNE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_JUNE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A one-key lookup with no other logic.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_KEEP() As String
        Get
            Return ResourceManager.GetString("GENERAL_KEEP", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_KEYNUMBER and its report variants are distinct keys.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_KEYNUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_KEYNUMBER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The singular report key; GENERAL_KEYNUMBERREPORTS below is a separate entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_KEYNUMBERREPORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_KEYNUMBERREPORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The plural form, looked up independently of the singular.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_KEYNUMBERREPORTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_KEYNUMBERREPORTS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The plural of GENERAL_KEYNUMBER, stored as its own entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_KEYNUMBERS() As String
        Get
            Return ResourceManager.GetString("GENERAL_KEYNUMBERS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' This property has no dependency on the other properties in this class.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_KEYWORDS() As String
        Get
            Return ResourceManager.GetString("GENERAL_KEYWORDS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is passed through as written, and the property name mirrors it exactly.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_KVEVI() As String
        Get
            Return ResourceManager.GetString("GENERAL_KVEVI", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The result is returned as-is to the caller.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LABEL() As String
        Get
            Return ResourceManager.GetString("GENERAL_LABEL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Text for this key follows resourceCulture like every other property, so it too changes with
    ''' the culture.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LANGUAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LANGUAGE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Only the message text is provided; nothing in this getter triggers a language change.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LANGUAGECHANGEREQUIRED() As String
        Get
            Return ResourceManager.GetString("GENERAL_LANGUAGECHANGEREQUIRED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_LAST starts a run of keys with this stem, each fully independent.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LAST() As String
        Get
            Return ResourceManager.GetString("GENERAL_LAST", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A separate key from GENERAL_LAST; no text concatenation happens here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LAST_DELIVERY_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LAST_DELIVERY_DATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The literal must stay as written to match its resource entry; renaming the property would
    ''' not require changing it.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LAST_SYNCHROIZATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_LAST_SYNCHROIZATION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Each call reads the current resource text again, with no memoisation.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTACTIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTACTIVE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Only a caption comes from here; no logon time is read.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTLOGON() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTLOGON", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_LASTMONTH, GENERAL_LASTQUARTER, GENERAL_LASTWEEK and GENERAL_LASTYEAR are separate
    ''' entries.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTMONTH() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTMONTH", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The same single-lookup pattern as the rest of the class.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTNAME() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTNAME", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Kept apart from the other period keys such as GENERAL_LASTMONTH.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTQUARTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTQUARTER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Full form; GENERAL_LASTREMOVAL_SHORT is a separate entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTREMOVAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTREMOVAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short variant, with a key of its own.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTREMOVAL_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTREMOVAL_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Full form, paired with GENERAL_LASTRUNDATE_SHORT.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTRUNDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTRUNDATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short entry, looked up independently of the full one.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTRUNDATE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTRUNDATE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Full form, paired with GENERAL_LASTSTATE_SHORT.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTSTATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTSTATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Separate short text, not cut from GENERAL_LASTSTATE here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTSTATE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTSTATE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The plural key stands alone; there is no singular counterpart in this file.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTTREATMENTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTTREATMENTS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' One of the period keys, read in the same way as the others.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTWEEK() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTWEEK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Separate from GENERAL_LASTMONTH and GENERAL_LASTWEEK, though similar in form.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LASTYEAR() As String
        Get
            Return ResourceManager.GetString("GENERAL_LASTYEAR", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Read-only text that no caller can overwrite.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LAYOUT() As String
        Get
            Return ResourceManager.GetString("GENERAL_LAYOUT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Fetched for resourceCulture on each access.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LEGEND() As String
        Get
            Return ResourceManager.GetString("GENERAL_LEGEND", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returns the label text only and measures nothing.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LENGTH() As String
        Get
            Return ResourceManager.GetString("GENERAL_LENGTH", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A single fixed key with a direct return.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LEVEL() As String
        Get
            Return ResourceManager.GetString("GENERAL_LEVEL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_LICENSE begins a large group of license keys, each mapped to its own entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Success text for activation, separate from the failure key below.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSE_ACTIVATION_OK() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSE_ACTIVATION_OK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key spelling here must match its entry exactly; the _OK counterpart uses a different
    ''' stem, so the two cannot be built from one pattern.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSE_ACTIVIATION_FAILED() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSE_ACTIVIATION_FAILED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Separate from GENERAL_LICENSEMODULE_ keys, which have no underscore after LICENSE.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSE_MODULE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSE_MODULE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Message text only; this getter checks no license.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSE_NOTAVAILABLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSE_NOTAVAILABLE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Has its own key, independent of the other license entries.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSE_UNIQUEKEY() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSE_UNIQUEKEY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Looked up with the same culture rule as the rest.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSE_UNIT() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSE_UNIT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Failure text, keyed apart from GENERAL_LICENSE_UPDATE_OK.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSE_UPDATE_FAILED() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSE_UPDATE_FAILED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Success text for an update, a separate entry from the failure message.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSE_UPDATE_OK() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSE_UPDATE_OK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_LICENSEEXPIRED and GENERAL_LICENSEEXPIRES differ by one letter and are two distinct
    ''' keys.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSEEXPIRED() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSEEXPIRED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A separate entry from GENERAL_LICENSEEXPIRED, so keep the final letter intact.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSEEXPIRES() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSEEXPIRES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The long form, without the name variant that follows.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSEMODULE_NOTINLICENSE_LONG() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSEMODULE_NOTINLICENSE_LONG", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A distinct key from the plain _LONG entry; any name placed into this text is the caller's
    ''' job, because the getter takes no argument.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSEMODULE_NOTINLICENSE_LONG_WITHNAME() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSEMODULE_NOTINLICENSE_LONG_WITHNAME", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short counterpart of the two long keys above.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSEMODULE_NOTINLICENSE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSEMODULE_NOTINLICENSE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Despite the LICENSE prefix, this reads its own unrelated key.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSEPLATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSEPLATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The plural of GENERAL_LICENSE, stored separately.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LICENSES() As String
        Get
            Return ResourceManager.GetString("GENERAL_LICENSES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Caption text only; no average is computed here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LIFE_WEIGHT_AVERAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LIFE_WEIGHT_AVERAGE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Separate from the average key, and no total is calculated in this code.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LIFE_WEIGHT_TOTAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_LIFE_WEIGHT_TOTAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A plain lookup with no extra handling.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LIST() As String
        Get
            Return ResourceManager.GetString("GENERAL_LIST", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key is passed as written, with underscores intact.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LIVESTOCK_EXCHANGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LIVESTOCK_EXCHANGE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_LOCATION and GENERAL_LOCATION_NOT_FOUND are separate entries.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOCATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOCATION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Message text only; no search for a location takes place in this getter.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOCATION_NOT_FOUND() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOCATION_NOT_FOUND", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A single lookup that writes no log.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOGGING() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOGGING", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Text only; no login details are read or stored.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOGIN_INFO() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOGIN_INFO", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Only the caption comes from here; no image is loaded.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOGO() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOGO", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_LOGOFF, GENERAL_LOGON and GENERAL_LOGONS are three keys with three lookups.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOGOFF() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOGOFF", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Separate from GENERAL_LOGONS and from the longer logon message below.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOGON() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOGON", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A long key whose literal must match the entry character for character.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOGONFORMOREFUNCTIONALITY() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOGONFORMOREFUNCTIONALITY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The plural form, stored apart from GENERAL_LOGON.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOGONS() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOGONS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_LOSS is the base of six loss keys, each read independently.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOSS() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOSS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Distinct from GENERAL_LOSS_AGE_SHORT; both are short forms of different texts.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOSS_AGE_IN_MONTHS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOSS_AGE_IN_MONTHS_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Separate from the months variant above.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOSS_AGE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOSS_AGE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Full date caption, paired with the _SHORT key that follows.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOSS_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOSS_DATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short date text, with its own entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOSS_DATE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOSS_DATE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Short counterpart of GENERAL_LOSS.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_LOSS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_LOSS_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_MAIL heads a group of mail keys, all looked up separately.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAIL() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAIL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' One of six GENERAL_MAILACTIVATION_ messages, each with its own key.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAILACTIVATION_ALREADYACTIVATED() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAILACTIVATION_ALREADYACTIVATED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Completion text, separate from the failure and invalid-link keys.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAILACTIVATION_COMPLETED() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAILACTIVATION_COMPLETED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Failure text for mail activation, keyed independently.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAILACTIVATION_FAILED() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAILACTIVATION_FAILED", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Message text only; no link is checked in this getter.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAILACTIVATION_INVALIDLINK() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAILACTIVATION_INVALIDLINK", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Returned untouched, so any content to be inserted is left to the caller.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAILACTIVATION_MESSAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAILACTIVATION_MESSAGE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Separate from the message body key above.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAILACTIVATION_SUBJECT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAILACTIVATION_SUBJECT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Singular address caption, distinct from GENERAL_MAILADDRESSES.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAILADDRESS() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAILADDRESS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The plural form, with its own entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAILADDRESSES() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAILADDRESSES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Has a separate key despite the shared GENERAL_MAILADDRESS prefix.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAILADDRESSTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAILADDRESSTYPE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A standalone lookup with no relation in code to GENERAL_INBOX.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAILBOX() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAILBOX", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A single fixed key with a direct return.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAINGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAINGROUP", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Read for the current resourceCulture on each access.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAINPART() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAINPART", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' No caching, so every read is a fresh lookup.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MANAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MANAGE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Text-only property with no side effects.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MANUAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_MANUAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Full month name, with a _SHORT partner below.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MARCH() As String
        Get
            Return ResourceManager.GetString("GENERAL_MARCH", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short month text, a separate entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MARCH_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MARCH_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Caption text only; no time limit is enforced here.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAX_EXECUTIONTIME() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAX_EXECUTIONTIME", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_MAXIMUM has two variants below with their own keys.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAXIMUM() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAXIMUM", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Separate from GENERAL_MAXIMUM; no date bound is computed in this class.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAXIMUM_DATE_FROM() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAXIMUM_DATE_FROM", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Short form of GENERAL_MAXIMUM, stored independently.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAXIMUM_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAXIMUM_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Full month name, paired with GENERAL_MAY_SHORT.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Short month text with its own key.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MAY_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The FIRST, SECOND and THIRD measure keys are three separate entries.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEASURE_FIRST() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEASURE_FIRST", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Second of the three ordinal measure keys, looked up on its own.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEASURE_SECOND() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEASURE_SECOND", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Third ordinal key, independent of the other two.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEASURE_THIRD() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEASURE_THIRD", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Caption only; no measurement date is read.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEASUREMENT_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEASUREMENT_DATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A plural key with no singular partner in this file.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEASURES() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEASURES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Has its own key, separate from the other GENERAL_MEAT keys.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEAT_PERC_BELLY() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEAT_PERC_BELLY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Text only; no quality value is evaluated.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEAT_QUALITY() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEAT_QUALITY", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_MEATPERCENTAGE has a short form and two comparison variants, all keyed separately.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEATPERCENTAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEATPERCENTAGE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The short entry for GENERAL_MEATPERCENTAGE.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEATPERCENTAGE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEATPERCENTAGE_SHORT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' A distinct key from the weight comparison text below.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEATPERCENTAGE_VS_SLAUGHTERTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEATPERCENTAGE_VS_SLAUGHTERTYPE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Separate from the slaughter-type comparison key above.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEATPERCENTAGE_VS_WEIGHT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEATPERCENTAGE_VS_WEIGHT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_MEDICINE, its OTHER variant, the plural and the usage key are four independent
    ''' lookups.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEDICINE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEDICINE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The key has no underscore before OTHER, so the literal must stay in that form to match its
    ''' entry.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEDICINEOTHER() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEDICINEOTHER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The plural form, stored apart from GENERAL_MEDICINE.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEDICINES() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEDICINES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Last lookup in this part of the class, built on the same single-call pattern as the rest.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEDICINEUSAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MEDICINEUSAGE", resourceCulture)
        End Get
    End Property
End Class
