'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
Partial Public Class Language

    ''' <summary>
    ''' Each read goes to the resource lookup again, and this class keeps no copy of the text. So if
    ''' the culture used for lookups changes between two reads, the second read already returns text
    ''' for the new culture. The property is Shared and ReadOnly, so it is read through the class
    ''' name without an instance and cannot be assigned.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MEDICINEUSAGE_PER_TREATMENT() As String
        Get
            ' The key literal has to match the resource entry name exactly. ResourceManager
            ' compares names case-sensitively unless its IgnoreCase flag is set. If no entry
            ' matches in the requested culture or in any of its fallback cultures, GetString
            ' returns Nothing rather than throwing, so a caller that concatenates or measures the
            ' result should allow for Nothing.
            Return ResourceManager.GetString("GENERAL_MEDICINEUSAGE_PER_TREATMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MENU() As String
        Get
            ' When resourceCulture is Nothing, GetString uses the calling thread's
            ' CurrentUICulture. When resourceCulture is set, that culture is used for every
            ' caller, whatever culture their own thread has.
            Return ResourceManager.GetString("GENERAL_MENU", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MESSAGE() As String
        Get
            ' Lookup walks the culture's parent chain. For example, with culture nl-BE the manager
            ' tries nl-BE resources first, then nl, then the neutral resources. The first set that
            ' has GENERAL_MESSAGE wins, so a partial translation silently shows neutral text for
            ' the keys it lacks.
            Return ResourceManager.GetString("GENERAL_MESSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MESSAGELEVEL() As String
        Get
            Return ResourceManager.GetString("GENERAL_MESSAGELEVEL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MESSAGERULE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MESSAGERULE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MESSAGETYPE() As String
        Get
            ' The string comes back exactly as stored. This class does no formatting, trimming or
            ' substitution, so any shaping of the text for display happens in the caller.
            Return ResourceManager.GetString("GENERAL_MESSAGETYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_METHOD() As String
        Get
            Return ResourceManager.GetString("GENERAL_METHOD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MIDDLENAME() As String
        Get
            Return ResourceManager.GetString("GENERAL_MIDDLENAME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MILKPRODUCT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MILKPRODUCT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MILKPRODUCT_CUMULATIVE_SHORT() As String
        Get
            ' A _SHORT key is a separate resource entry, not derived from its long form. Editing
            ' the GENERAL_MILKPRODUCT text therefore leaves GENERAL_MILKPRODUCT_CUMULATIVE_SHORT
            ' unchanged, and a translation has to supply both.
            Return ResourceManager.GetString("GENERAL_MILKPRODUCT_CUMULATIVE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MILKPRODUCT_DAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MILKPRODUCT_DAY_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MILKPRODUCT_FEEDING_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MILKPRODUCT_FEEDING_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MILKSUBSTITUTE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MILKSUBSTITUTE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MINLNV() As String
        Get
            ' The name is used as it stands. The property name and the key literal are identical
            ' here and in every other property of this file, which keeps a search for either one
            ' pointing at the same entry.
            Return ResourceManager.GetString("GENERAL_MINLNV", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MINLNV_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MINLNV_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MINLNVUBN() As String
        Get
            ' GENERAL_MINLNVUBN is its own entry and is not built by joining GENERAL_MINLNV with
            ' other text. A missing GENERAL_MINLNVUBN entry yields Nothing, even when
            ' GENERAL_MINLNV exists.
            Return ResourceManager.GetString("GENERAL_MINLNVUBN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MINUTES() As String
        Get
            Return ResourceManager.GetString("GENERAL_MINUTES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOBILE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOBILE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MODULE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MODULE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MODULES() As String
        Get
            Return ResourceManager.GetString("GENERAL_MODULES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MONDAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_MONDAY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MONDAY_SHORT() As String
        Get
            ' Day and month names come from resource entries, not from the .NET culture's
            ' DateTimeFormat. Their text is whatever the resource files hold for the resolved
            ' culture, and it can differ from what date formatting in the same culture produces.
            Return ResourceManager.GetString("GENERAL_MONDAY_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MONITOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_MONITOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MONTH() As String
        Get
            Return ResourceManager.GetString("GENERAL_MONTH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MONTH_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MONTH_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MONTHS() As String
        Get
            Return ResourceManager.GetString("GENERAL_MONTHS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOTHER() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOTHER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOTHER_GENETIC() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOTHER_GENETIC", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOTHER_NOURISH() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOTHER_NOURISH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOVEMENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVEMENT", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Each GENERAL_MOVEMENT_* property reads its own key. Nothing here groups them or falls back
    ''' from one to another, so a new movement label needs both a resource entry and a property of
    ''' this shape.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_MOVEMENT_ARRIVAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVEMENT_ARRIVAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOVEMENT_BIRTH() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVEMENT_BIRTH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOVEMENT_DEAD() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVEMENT_DEAD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOVEMENT_EXPORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVEMENT_EXPORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOVEMENT_IMPORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVEMENT_IMPORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOVEMENT_REMOVAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVEMENT_REMOVAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOVEMENTGROUPS() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVEMENTGROUPS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOVEMENTTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVEMENTTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOVETOOTHERHERD() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVETOOTHERHERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MOVETOOTHERHERD_OK() As String
        Get
            Return ResourceManager.GetString("GENERAL_MOVETOOTHERHERD_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MULTIPLEITEMSFOUNDBY() As String
        Get
            ' Renaming the property alone keeps the lookup working, because the key is the
            ' literal, not the member name. Changing only the literal breaks the lookup with no
            ' compile error; at run time GetString finds nothing and returns Nothing.
            Return ResourceManager.GetString("GENERAL_MULTIPLEITEMSFOUNDBY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MUSCLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_MUSCLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MUSCLETHICKNESS() As String
        Get
            Return ResourceManager.GetString("GENERAL_MUSCLETHICKNESS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_MUSCLETHICKNESS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_MUSCLETHICKNESS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NAME() As String
        Get
            Return ResourceManager.GetString("GENERAL_NAME", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NAVIGATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_NAVIGATION", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' In Visual Basic the empty parentheses are optional at the call site, so callers may write
    ''' Language.GENERAL_NEW with or without () and get the same lookup.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_NEW() As String
        Get
            Return ResourceManager.GetString("GENERAL_NEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NEWHERD() As String
        Get
            Return ResourceManager.GetString("GENERAL_NEWHERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NEXT() As String
        Get
            Return ResourceManager.GetString("GENERAL_NEXT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NEXT_EXECUTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_NEXT_EXECUTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NO() As String
        Get
            Return ResourceManager.GetString("GENERAL_NO", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_NO_ORDER and GENERAL_NO_ORDER_FOUND are distinct keys that share a prefix. GetString
    ''' matches whole names only, so one never answers for the other.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_NO_ORDER() As String
        Get
            Return ResourceManager.GetString("GENERAL_NO_ORDER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NO_ORDER_FOUND() As String
        Get
            Return ResourceManager.GetString("GENERAL_NO_ORDER_FOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NO_REMARK() As String
        Get
            Return ResourceManager.GetString("GENERAL_NO_REMARK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOADMINISTRATIVECOMPANYSET() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOADMINISTRATIVECOMPANYSET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOANIMALSPRESENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOANIMALSPRESENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NODATAFOUND() As String
        Get
            Return ResourceManager.GetString("GENERAL_NODATAFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NODATAFOUNDBY() As String
        Get
            Return ResourceManager.GetString("GENERAL_NODATAFOUNDBY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NODATAFOUNDFOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_NODATAFOUNDFOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOFEEDSCHEDULESET() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOFEEDSCHEDULESET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOHERDBYANIMAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOHERDBYANIMAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOITEMSELECTED() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOITEMSELECTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NONE() As String
        Get
            Return ResourceManager.GetString("GENERAL_NONE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOPLANBYHERD() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOPLANBYHERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOPRODUCTIONSYSTEM() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOPRODUCTIONSYSTEM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NORELALATIONHERD() As String
        Get
            ' The key keeps the same spelling as the property name. Correcting the spelling in the
            ' property name, the literal or the resource file without the other two makes this
            ' lookup return Nothing.
            Return ResourceManager.GetString("GENERAL_NORELALATIONHERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NORM_IRON() As String
        Get
            Return ResourceManager.GetString("GENERAL_NORM_IRON", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' GENERAL_NORM_IRON_INJECTION is looked up independently of GENERAL_NORM_IRON. A prefix shared
    ''' by two names creates no link between their entries.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_NORM_IRON_INJECTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_NORM_IRON_INJECTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOSTARTDATEFOUND() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOSTARTDATEFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOT_REPORTED() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOT_REPORTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOTE() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOTE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOTES() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOTES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOTIFICATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOTIFICATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOTIFICATIONLEVEL() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOTIFICATIONLEVEL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOTIFICATIONPART() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOTIFICATIONPART", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOTIFICATIONRULE() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOTIFICATIONRULE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOVEMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOVEMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NOVEMBER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_NOVEMBER_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_NUMBER", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The text is returned unchanged, and this class does not insert any value into it.
    ''' </summary>
    Public Shared ReadOnly Property GENERAL_NUMBER_HAS_TO_BE_ENTERED() As String
        Get
            Return ResourceManager.GetString("GENERAL_NUMBER_HAS_TO_BE_ENTERED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NUMBER_OF_ANIMALS() As String
        Get
            Return ResourceManager.GetString("GENERAL_NUMBER_OF_ANIMALS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NUMBEROF() As String
        Get
            Return ResourceManager.GetString("GENERAL_NUMBEROF", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_NUMBEROF_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_NUMBEROF_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OCTOBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_OCTOBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OCTOBER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_OCTOBER_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OFF() As String
        Get
            Return ResourceManager.GetString("GENERAL_OFF", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OFFLINE() As String
        Get
            Return ResourceManager.GetString("GENERAL_OFFLINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OK() As String
        Get
            Return ResourceManager.GetString("GENERAL_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ON() As String
        Get
            Return ResourceManager.GetString("GENERAL_ON", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ONFARM_DAYS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ONFARM_DAYS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ONFARM_DAYS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ONFARM_DAYS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ONFARM_WEEKS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ONFARM_WEEKS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ONFARM_WEEKS_DAYS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ONFARM_WEEKS_DAYS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ONFARM_WEEKS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ONFARM_WEEKS_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ONLINE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ONLINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OR() As String
        Get
            Return ResourceManager.GetString("GENERAL_OR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDER() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDER_V2() As String
        Get
            ' GENERAL_ORDER_V2 is a separate entry from GENERAL_ORDER. Both stay readable side by
            ' side, and a missing GENERAL_ORDER_V2 entry does not fall back to GENERAL_ORDER but
            ' yields Nothing.
            Return ResourceManager.GetString("GENERAL_ORDER_V2", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERALREADYCOMPLETED() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERALREADYCOMPLETED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERED() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERLINE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERLINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERLINEALREADYUSED() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERLINEALREADYUSED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERLIST() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERLIST", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERNOTAVAILABLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERNOTAVAILABLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERNUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERNUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERORDEPENDENCIESINUSE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERORDEPENDENCIESINUSE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORDERSTATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORDERSTATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORIGIN() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORIGIN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORIGIN_DESTINATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORIGIN_DESTINATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORIGINATOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORIGINATOR", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORIGINCOUNTRY() As String
        Get
            Return ResourceManager.GetString("GENERAL_ORIGINCOUNTRY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_ORIGINCOUNTRY_SHORT() As String
        Get
            ' The long and short origin-country labels can come from different cultures in the
            ' fallback chain. For example, if nl has only the long entry, the short one comes from
            ' the neutral resources.
            Return ResourceManager.GetString("GENERAL_ORIGINCOUNTRY_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OTHER() As String
        Get
            Return ResourceManager.GetString("GENERAL_OTHER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OUTGOING() As String
        Get
            Return ResourceManager.GetString("GENERAL_OUTGOING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OUTSTANDING() As String
        Get
            Return ResourceManager.GetString("GENERAL_OUTSTANDING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OVERVIEW() As String
        Get
            Return ResourceManager.GetString("GENERAL_OVERVIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_OVERVIEWS() As String
        Get
            Return ResourceManager.GetString("GENERAL_OVERVIEWS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PACKAGING() As String
        Get
            Return ResourceManager.GetString("GENERAL_PACKAGING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PACKAGING_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PACKAGING_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PACKAGINGGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_PACKAGINGGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PACKED() As String
        Get
            Return ResourceManager.GetString("GENERAL_PACKED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PAGE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PAGE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PAGEOF() As String
        Get
            ' Whatever the resolved entry contains is passed through untouched. Composing a page
            ' label from this text and numbers is up to the caller.
            Return ResourceManager.GetString("GENERAL_PAGEOF", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PART() As String
        Get
            Return ResourceManager.GetString("GENERAL_PART", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PARTY_GROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_PARTY_GROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PASSPORT_PRINT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PASSPORT_PRINT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PASSPORT_PRINT_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PASSPORT_PRINT_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PASSPORT_VERSION() As String
        Get
            Return ResourceManager.GetString("GENERAL_PASSPORT_VERSION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PASSPORT_VERSION_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PASSPORT_VERSION_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PASSWORD() As String
        Get
            ' The label text is fetched like any other entry, and the property has no side
            ' effects: reading it does not touch application state beyond the resource lookup.
            Return ResourceManager.GetString("GENERAL_PASSWORD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PASSWORD_REPEAT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PASSWORD_REPEAT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PAYMENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PAYMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PER() As String
        Get
            Return ResourceManager.GetString("GENERAL_PER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PER_ANIMAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_PER_ANIMAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PER_TREATMENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PER_TREATMENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PER100KG() As String
        Get
            Return ResourceManager.GetString("GENERAL_PER100KG", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PERCENTAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PERCENTAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PERCENTAGE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PERCENTAGE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PERIOD() As String
        Get
            Return ResourceManager.GetString("GENERAL_PERIOD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PERMISSIONS() As String
        Get
            Return ResourceManager.GetString("GENERAL_PERMISSIONS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PERMISSIONTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PERMISSIONTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PERPIECE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PERPIECE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PERSONAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_PERSONAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PHONE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PHONE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PHONENUMBERS() As String
        Get
            Return ResourceManager.GetString("GENERAL_PHONENUMBERS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PHONETYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PHONETYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PHOTO() As String
        Get
            Return ResourceManager.GetString("GENERAL_PHOTO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PICKEDUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_PICKEDUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PICTURE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PICTURE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PIECES() As String
        Get
            Return ResourceManager.GetString("GENERAL_PIECES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PIECES_SHORT() As String
        Get
            ' A resource set the manager has already loaded is reused for later lookups in the
            ' same culture. Repeated reads therefore do not reopen resource files, and an entry
            ' changed on disk is not necessarily seen by a running process.
            Return ResourceManager.GetString("GENERAL_PIECES_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PIN() As String
        Get
            Return ResourceManager.GetString("GENERAL_PIN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PLAN() As String
        Get
            Return ResourceManager.GetString("GENERAL_PLAN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PLANNING() As String
        Get
            Return ResourceManager.GetString("GENERAL_PLANNING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PLEASEWAIT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PLEASEWAIT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PORTAL() As String
        Get
            Return ResourceManager.GetString("GENERAL_PORTAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_POSTMASTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_POSTMASTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_POSTMASTERS() As String
        Get
            Return ResourceManager.GetString("GENERAL_POSTMASTERS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_POWEREDBYDALNORA() As String
        Get
            Return ResourceManager.GetString("GENERAL_POWEREDBYDALNORA", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PREFERENCE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PREFERENCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRELIMINARY() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRELIMINARY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PREMIUM_CODE_BAG() As String
        Get
            Return ResourceManager.GetString("GENERAL_PREMIUM_CODE_BAG", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRESENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRESENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRESENT_NOT() As String
        Get
            ' GENERAL_PRESENT, GENERAL_PRESENT_NOT and GENERAL_PRESENT_SHORT are three independent
            ' entries. Negation or shortening is never produced by code here, so each needs its
            ' own translation.
            Return ResourceManager.GetString("GENERAL_PRESENT_NOT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRESENT_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRESENT_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PREVIEW() As String
        Get
            Return ResourceManager.GetString("GENERAL_PREVIEW", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PREVIOUS() As String
        Get
            Return ResourceManager.GetString("GENERAL_PREVIOUS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PREVIOUS_AGGREGATION_DATE() As String
        Get
            ' This and GENERAL_PREVIOUS_AGGREGATION_LOCATION sit next to GENERAL_PREVIOUS only
            ' because the members are kept in key order. The shared prefix does not link their
            ' lookups.
            Return ResourceManager.GetString("GENERAL_PREVIOUS_AGGREGATION_DATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PREVIOUS_AGGREGATION_LOCATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_PREVIOUS_AGGREGATION_LOCATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PREVIOUSWEIGHT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PREVIOUSWEIGHT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRICE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRICE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRINT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRINT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRINTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRINTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRINTERS() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRINTERS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCER() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRODUCER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRODUCT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCT_ADD() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRODUCT_ADD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCT_ADDITION() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRODUCT_ADDITION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCT_ADDITIONS() As String
        Get
            ' Singular and plural labels such as GENERAL_PRODUCT_ADDITION and
            ' GENERAL_PRODUCT_ADDITIONS are separate keys. The code never pluralises text, so the
            ' caller chooses which property to read by count.
            Return ResourceManager.GetString("GENERAL_PRODUCT_ADDITIONS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCTALREADYUSED() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRODUCTALREADYUSED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRODUCTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCTIONTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRODUCTIONTYPE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCTIONTYPE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRODUCTIONTYPE_SHORT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCTIONUNITREF() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRODUCTIONUNITREF", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PRODUCTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_PRODUCTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PROFILE() As String
        Get
            Return ResourceManager.GetString("GENERAL_PROFILE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PROGRESS() As String
        Get
            Return ResourceManager.GetString("GENERAL_PROGRESS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PROTEIN() As String
        Get
            Return ResourceManager.GetString("GENERAL_PROTEIN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property GENERAL_PURCHASE_DATE() As String
        Get
            ' Members are kept in alphabetical key order, and this property ends that ordered run.
            ' A new key belongs at its alphabetical position, with a property of the same shape in
            ' whichever part of the partial Language class covers that range. Every property of
            ' the class resolves through the same shared ResourceManager and resourceCulture.
            Return ResourceManager.GetString("GENERAL_PURCHASE_DATE", resourceCulture)
        End Get
    End Property

End Class
