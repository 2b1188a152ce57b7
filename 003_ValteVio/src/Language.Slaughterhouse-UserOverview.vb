Partial Public Class Language

    ''' <summary>
    ''' Reads the message text for the key below from the shared ResourceManager, using the culture
    ''' in resourceCulture. The property stores nothing and has no setter. Each read performs a
    ''' fresh lookup, so changing resourceCulture between two reads changes the text returned.
    ''' </summary>
    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_DESTINATION_WITHDATE_WITHOUTDATE() As String
        Get
            ' The string literal is the resource entry name, and it is identical to the property
            ' name. It must match the entry exactly as written, letter for letter. Lookups are
            ' case-sensitive unless IgnoreCase has been switched on for this ResourceManager.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_DESTINATION_WITHDATE_WITHOUTDATE", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Follows the same pattern as the property above, with only the key changed. Each property in
    ''' this class maps exactly one key to one read-only Shared property, so callers write
    ''' Language.NAME without creating an instance.
    ''' </summary>
    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_SOURCE_MULTIPLEDATES() As String
        Get
            ' If resourceCulture is Nothing, GetString resolves the text against the current
            ' thread's CurrentUICulture. The same key can therefore yield different languages on
            ' threads with different UI cultures.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_SOURCE_MULTIPLEDATES", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' The three neighbouring properties share the SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME prefix.
    ''' The prefix is only part of the key; the lookup treats the whole name as one opaque string
    ''' and does not group entries.
    ''' </summary>
    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_SOURCE_NOTEQUAL() As String
        Get
            ' When the chosen culture has no entry for this key, ResourceManager walks up to the
            ' parent culture and then to the neutral resources before giving up.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_SOURCE_NOTEQUAL", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Kept in alphabetical order by key, like the rest of the class. Inserting new properties in
    ''' the same order keeps related keys together.
    ''' </summary>
    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_SOURCE_WITHDATE_WITHOUTDATE() As String
        Get
            ' GetString returns Nothing when no culture in the fallback chain defines the key.
            ' Callers that concatenate or display the result should expect Nothing rather than an
            ' exception in that case.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_FREEZEDATETIME_SOURCE_WITHDATE_WITHOUTDATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_FREEZEPACKAGING_CURRENT_REQUIRED() As String
        Get
            ' GetString throws InvalidOperationException if the entry under this key exists but is
            ' not a string resource. The property does not catch it, so the exception reaches the
            ' caller.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_FREEZEPACKAGING_CURRENT_REQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_LABEL_DIFFERENTCOMEOSCODE() As String
        Get
            ' The returned text is passed back unchanged. Any value substitution or formatting
            ' happens in the caller, not here.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_LABEL_DIFFERENTCOMEOSCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_LABEL_INCORRECTLENGTH() As String
        Get
            ' A MissingManifestResourceException from this call means no usable resources were
            ' found for the key's culture chain at all, not that one key is missing. A single
            ' missing key returns Nothing instead.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_LABEL_INCORRECTLENGTH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_LABEL_INCORRECTTYPE_NUMBER() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_LABEL_INCORRECTTYPE_NUMBER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_LABEL_INCORRECTVALUE() As String
        Get
            ' Each label-validation key is resolved independently. Two properties never share a
            ' lookup, and the result of one never affects another.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_LABEL_INCORRECTVALUE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_LABEL_INVALIDISO2() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_LABEL_INVALIDISO2", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_LABEL_OUTOFRANGE() As String
        Get
            ' Renaming this property without renaming the literal keeps the old lookup working.
            ' Renaming only the literal makes the lookup return Nothing until the resource entry
            ' is renamed to match.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_LABEL_OUTOFRANGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_LABEL_VALUEISREQUIRED() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_LABEL_VALUEISREQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_REFERENCE_DESTINATION_IN_SOURCE() As String
        Get
            ' ResourceManager caches the resource sets it has loaded, so repeated reads of this
            ' property do not reopen resource files. The key comparison still runs on every call.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_REFERENCE_DESTINATION_IN_SOURCE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_REFERENCE_EMPTYPRODUCT() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_REFERENCE_EMPTYPRODUCT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_REFERENCE_SOURCE_DESTINATION_EQUAL() As String
        Get
            ' Same lookup as the neighbouring properties. The result depends only on the key and
            ' the culture at the time of the call.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_REFERENCE_SOURCE_DESTINATION_EQUAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_SLAUGHTER_MULTIPLE_COUNTRIES() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_SLAUGHTER_MULTIPLE_COUNTRIES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_SLAUGHTER_MULTIPLE_DATES() As String
        Get
            ' Like every property here, this getter takes no arguments. Any values that belong in
            ' the message must be added by whoever uses the returned string.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_SLAUGHTER_MULTIPLE_DATES", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_EXCEPTION_SLAUGHTER_MULTIPLE_EGNUMBERS() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_EXCEPTION_SLAUGHTER_MULTIPLE_EGNUMBERS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_FAILEDTOPRINTLABEL_WITHBARCODE() As String
        Get
            ' Together with the _WITHOUTBARCODE entry below, this forms a pair of separate keys.
            ' Which one is read is decided by the calling code, not by this class.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_FAILEDTOPRINTLABEL_WITHBARCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_FAILEDTOPRINTLABEL_WITHOUTBARCODE() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_FAILEDTOPRINTLABEL_WITHOUTBARCODE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_FREEZEPRODUCTSONLYINDIVIDUAL() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_FREEZEPRODUCTSONLYINDIVIDUAL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_INVALIDARTICLELOCATION() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_INVALIDARTICLELOCATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_INVALIDARTICLEORDERLINE() As String
        Get
            ' The getter has no side effects beyond the resource lookup, so it can be read any
            ' number of times, in any order, relative to the other properties.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_INVALIDARTICLEORDERLINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_INVALIDPRODUCTLOCATION() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_INVALIDPRODUCTLOCATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_LABEL_CAT3() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_LABEL_CAT3", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_LABEL_DUPLICATE() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_LABEL_DUPLICATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_LABEL_SLAUGHTER() As String
        Get
            ' Returns the text stored for this label key in the resolved culture. If the caller
            ' prints the value as a label, it prints whatever the resource file holds for that
            ' culture.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_LABEL_SLAUGHTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_NOREMAININGITEMSONTHISORDERLINE() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_NOREMAININGITEMSONTHISORDERLINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_NOSLAUGHTERHOUSEPRODUCTFOUND() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_NOSLAUGHTERHOUSEPRODUCTFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_NOWEIGHTENTERED() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_NOWEIGHTENTERED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_ORDERCOMPLETION_FAILED() As String
        Get
            ' The _FAILED and _OK keys that follow are independent entries. Supplying one in a
            ' resource file for a culture does not supply the other.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_ORDERCOMPLETION_FAILED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_ORDERCOMPLETION_OK() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_ORDERCOMPLETION_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_ORDERLINE_UPDATEPRODUCTS() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_ORDERLINE_UPDATEPRODUCTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_ORDERREOPEN_FAILED() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_ORDERREOPEN_FAILED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_ORDERREOPEN_OK() As String
        Get
            ' When resourceCulture names a culture that has no entry for this key, the fallback
            ' chain may return the neutral-language text, so callers can receive a different
            ' language than requested.
            Return ResourceManager.GetString("SLAUGHTERHOUSE_ORDERREOPEN_OK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_PRODUCTSATTACHEDTOORDERLINE() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_PRODUCTSATTACHEDTOORDERLINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_PRODUCTSOURCENOTFOUND() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_PRODUCTSOURCENOTFOUND", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_RETURNPRODUCTNOTINGROUP() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_RETURNPRODUCTNOTINGROUP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_SAVEARTICLEPRODUCTION() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_SAVEARTICLEPRODUCTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_SAVERELATIONARTICLE() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_SAVERELATIONARTICLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_SELECTFIRSTORDERBYCUSTOMER() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_SELECTFIRSTORDERBYCUSTOMER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_SLAUGHTERDATADONOTMATCH() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_SLAUGHTERDATADONOTMATCH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERHOUSE_UNFITFORHUMANCONSUMPTION() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERHOUSE_UNFITFORHUMANCONSUMPTION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERINFO_PRELIMINARYINVOICE() As String
        Get
            ' The SLAUGHTERINFO keys begin a new prefix group. They are resolved exactly like the
            ' SLAUGHTERHOUSE keys above, through the same ResourceManager and culture.
            Return ResourceManager.GetString("SLAUGHTERINFO_PRELIMINARYINVOICE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERINFO_SALDO() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERINFO_SALDO", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLAUGHTERINFO_SALDO_CTPKG() As String
        Get
            Return ResourceManager.GetString("SLAUGHTERINFO_SALDO_CTPKG", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLIN_KEYNUMBERS_AVARAGE_WEIGHT() As String
        Get
            ' The key is passed exactly as written. Changing its spelling in either the resource
            ' file or this literal breaks the match, and the property then returns Nothing.
            Return ResourceManager.GetString("SLIN_KEYNUMBERS_AVARAGE_WEIGHT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLIN_KEYNUMBERS_MEATPERCENTAGE_FROM_ANIMALS_WITH() As String
        Get
            Return ResourceManager.GetString("SLIN_KEYNUMBERS_MEATPERCENTAGE_FROM_ANIMALS_WITH", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLIN_KEYNUMBERS_NUMBER_OF_ANIMALS_WITH_HEALTHPROBLEMS() As String
        Get
            Return ResourceManager.GetString("SLIN_KEYNUMBERS_NUMBER_OF_ANIMALS_WITH_HEALTHPROBLEMS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLIN_KEYNUMBERS_NUMBER_OF_HEALTHPROBLEMS() As String
        Get
            Return ResourceManager.GetString("SLIN_KEYNUMBERS_NUMBER_OF_HEALTHPROBLEMS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLIN_KEYNUMBERS_PERCENTAGE_ANIAMALS_WITH_MEATPERCENTAGE() As String
        Get
            ' As above, the literal must stay identical to the resource entry name, including
            ' every letter. The property name can be changed independently without affecting the
            ' lookup.
            Return ResourceManager.GetString("SLIN_KEYNUMBERS_PERCENTAGE_ANIAMALS_WITH_MEATPERCENTAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property SLIN_KEYNUMBERS_PERCENTAGE_ANIMALS_WITH_HEALTHPROBLEMS() As String
        Get
            Return ResourceManager.GetString("SLIN_KEYNUMBERS_PERCENTAGE_ANIMALS_WITH_HEALTHPROBLEMS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_ARTICLE_ACTIVE_ON_RELATION() As String
        Get
            ' The STAD keys start here. They use the same shared ResourceManager and
            ' resourceCulture as the rest of the class; nothing in the lookup separates this group
            ' from the others.
            Return ResourceManager.GetString("STAD_ARTICLE_ACTIVE_ON_RELATION", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_ARTICLE_ACTIVE_ON_WEEKSHEET() As String
        Get
            Return ResourceManager.GetString("STAD_ARTICLE_ACTIVE_ON_WEEKSHEET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_ERORWHILEASSIGNINGDELIVERIESTOUSAGE() As String
        Get
            ' Resolved the same way as the other keys. If this entry is missing, the result is
            ' Nothing, not an exception.
            Return ResourceManager.GetString("STAD_ERORWHILEASSIGNINGDELIVERIESTOUSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_RELATIONANIMALOVERLAP() As String
        Get
            Return ResourceManager.GetString("STAD_RELATIONANIMALOVERLAP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_RELATIONHERDETAILS_NOREPORTSET() As String
        Get
            Return ResourceManager.GetString("STAD_RELATIONHERDETAILS_NOREPORTSET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_NOTCOMPLETED() As String
        Get
            ' The STAD_VALIDATION_WEEKSHEET group runs from here to the STATISTICS keys. Each
            ' entry is a separate resource string, and a culture file may define some of them
            ' without the others.
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_NOTCOMPLETED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_ANIMALALREADYENTERED() As String
        Get
            ' The WEEKSHEET_PART_ANIMALLOSS sub-prefix only groups names. The lookup neither knows
            ' nor checks that these keys belong together.
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_ANIMALALREADYENTERED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_ANIMALDEADOUTSIDEMARGIN() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_ANIMALDEADOUTSIDEMARGIN", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_ANIMALNOTPRESENT() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_ANIMALNOTPRESENT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_ANIMALREMOVEDNOTDEAD() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_ANIMALREMOVEDNOTDEAD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_ANIMALREQUIRED() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_ANIMALREQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_HERDEXCLUDEDWEEKSHEET() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_HERDEXCLUDEDWEEKSHEET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_REMARKREQUIRED() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALLOSS_REMARKREQUIRED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALMOVEMENT_INTOTHEFUTURE() As String
        Get
            ' Keys ending in _INTOTHEFUTURE appear in several sub-groups (movement, delivery,
            ' stock). Each is its own entry and can be translated differently; reading one never
            ' returns another's text.
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALMOVEMENT_INTOTHEFUTURE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALMOVEMENT_MISSINGNUMBEROF() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALMOVEMENT_MISSINGNUMBEROF", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALMOVEMENT_OUTSIDEWEEKSHEET() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALMOVEMENT_OUTSIDEWEEKSHEET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_ANIMALWARRANTY_ANIMALALREADYENTERED() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_ANIMALWARRANTY_ANIMALALREADYENTERED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_CONFIRM_OPENSTEP() As String
        Get
            ' The CONFIRM keys resolve like every other key. Any use of the text as a confirmation
            ' prompt lies with the caller.
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_CONFIRM_OPENSTEP", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_CONFIRM_PREVIOUSWEEKSHEET() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_CONFIRM_PREVIOUSWEEKSHEET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_ARTICLENOTACTIVE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_ARTICLENOTACTIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_DRYMATTEROUTSIDERANGE() As String
        Get
            ' The text is read at the moment of the call. A culture change made after the caller
            ' has stored the returned string does not update the stored copy.
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_DRYMATTEROUTSIDERANGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_INTOTHEFUTURE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_INTOTHEFUTURE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_NEGATIVESTOCKCREATED() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_NEGATIVESTOCKCREATED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_NOARTICLE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_NOARTICLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_NODRYMATTER() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_NODRYMATTER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_NOQUANTITY() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_NOQUANTITY", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_OUTSIDEWEEKSHEET() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_DELIVERY_OUTSIDEWEEKSHEET", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_NOTCOMPLETED() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_NOTCOMPLETED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_RATE_NORATE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_RATE_NORATE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_RATE_NOSCORE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_RATE_NOSCORE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_STOCK_ABOVEMAXIMUM() As String
        Get
            ' The STOCK sub-group follows the same one-key-per-property rule. For example, reading
            ' STAD_VALIDATION_WEEKSHEET_PART_STOCK_ABOVEMAXIMUM looks up exactly that name and
            ' nothing else.
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_STOCK_ABOVEMAXIMUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_STOCK_ARTICLEMISSING() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_STOCK_ARTICLEMISSING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_STOCK_ARTICLENOTACTIVE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_STOCK_ARTICLENOTACTIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_STOCK_INTOTHEFUTURE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_STOCK_INTOTHEFUTURE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_STOCK_NEGATIVESTOCK() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_STOCK_NEGATIVESTOCK", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_STOCK_NOARTICLE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_STOCK_NOARTICLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_USAGE_ABOVEMAXIMUM() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_USAGE_ABOVEMAXIMUM", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_USAGE_ARTICLENOTACTIVE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_USAGE_ARTICLENOTACTIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_USAGE_DAYPARTMISSING() As String
        Get
            ' The USAGE sub-group continues the alphabetical order. A new USAGE key belongs
            ' between its alphabetical neighbours, with a matching resource entry added for each
            ' supported culture.
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_USAGE_DAYPARTMISSING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_USAGE_DIFFERENCECALCANDENTERED() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_USAGE_DIFFERENCECALCANDENTERED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_USAGE_FEEDTYPEMISSING() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_USAGE_FEEDTYPEMISSING", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_USAGE_HERDMISSINGUSAGE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_USAGE_HERDMISSINGUSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_USAGE_HERDNOTACTIVE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_USAGE_HERDNOTACTIVE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_USAGE_NEGATIVEUSAGE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_USAGE_NEGATIVEUSAGE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_USAGE_NOARTICLE() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_USAGE_NOARTICLE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STAD_VALIDATION_WEEKSHEET_PART_USAGE_NOHERD() As String
        Get
            Return ResourceManager.GetString("STAD_VALIDATION_WEEKSHEET_PART_USAGE_NOHERD", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_AMOUNT() As String
        Get
            ' The STATISTICS keys begin here. They go through the same GetString call, so the
            ' rules on culture, fallback and missing keys apply unchanged.
            Return ResourceManager.GetString("STATISTICS_AMOUNT", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_BASEORDERSCOMPLETED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_BASEORDERSCOMPLETED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_EXCHACTIVITIESREGISTERED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_EXCHACTIVITIESREGISTERED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_EXCHMESSAGESCREATED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_EXCHMESSAGESCREATED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_EXCHMESSAGESSENDATTACHMENTS() As String
        Get
            ' Because every getter here differs only in its key, a mismatch between a property and
            ' its resource entry shows up only at run time, as Nothing. The compiler cannot detect
            ' it.
            Return ResourceManager.GetString("STATISTICS_EXCHMESSAGESSENDATTACHMENTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_EXCHMESSAGESSENDEMAIL() As String
        Get
            Return ResourceManager.GetString("STATISTICS_EXCHMESSAGESSENDEMAIL", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_EXCHMESSAGESSENDINVOICE() As String
        Get
            Return ResourceManager.GetString("STATISTICS_EXCHMESSAGESSENDINVOICE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_EXCHMESSAGESSENDOTHER() As String
        Get
            Return ResourceManager.GetString("STATISTICS_EXCHMESSAGESSENDOTHER", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_FDORORDERLINESCOMPLETED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_FDORORDERLINESCOMPLETED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_FDORORDERSCOMPLETED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_FDORORDERSCOMPLETED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_FILESIZE() As String
        Get
            Return ResourceManager.GetString("STATISTICS_FILESIZE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_KNBAARTICLECONTENTSCREATED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_KNBAARTICLECONTENTSCREATED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_KNBAARTICLESCREATED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_KNBAARTICLESCREATED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_SLININVOICE() As String
        Get
            Return ResourceManager.GetString("STATISTICS_SLININVOICE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_SLININVOICELINE() As String
        Get
            Return ResourceManager.GetString("STATISTICS_SLININVOICELINE", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_STADRELATIONANIMALSARRIVED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_STADRELATIONANIMALSARRIVED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_STADRELATIONHERDSSTARTED() As String
        Get
            ' If a culture-specific file lacks this key but the neutral resources define it, the
            ' neutral text is returned for that culture.
            Return ResourceManager.GetString("STATISTICS_STADRELATIONHERDSSTARTED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_STADRELATIONWEEKSHEETPARTSENDED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_STADRELATIONWEEKSHEETPARTSENDED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_STADRELATIONWEEKSHEETSENDED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_STADRELATIONWEEKSHEETSENDED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_USERSCREATED() As String
        Get
            Return ResourceManager.GetString("STATISTICS_USERSCREATED", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_WEBSERVICEREQUESTS() As String
        Get
            ' Repeated reads with an unchanged resourceCulture return equal text, since the lookup
            ' depends only on the key and the culture.
            Return ResourceManager.GetString("STATISTICS_WEBSERVICEREQUESTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_WEBSERVICESESSIONS() As String
        Get
            Return ResourceManager.GetString("STATISTICS_WEBSERVICESESSIONS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_WEBSITEREQUESTS() As String
        Get
            Return ResourceManager.GetString("STATISTICS_WEBSITEREQUESTS", resourceCulture)
        End Get
    End Property

    Public Shared ReadOnly Property STATISTICS_WEBSITESESSIONS() As String
        Get
            Return ResourceManager.GetString("STATISTICS_WEBSITESESSIONS", resourceCulture)
        End Get
    End Property

    ''' <summary>
    ''' Last entry in the class, with a key outside the prefixes above. It is read through the same
    ''' lookup, so a new entry added after it should keep both the alphabetical order and the
    ''' literal-equals-name pattern.
    ''' </summary>
    Public Shared ReadOnly Property USER_OVERVIEW_BASE_ORDERS() As String
        Get
            ' Returns Nothing if USER_OVERVIEW_BASE_ORDERS is absent from every culture in the
            ' fallback chain. It throws only if the entry under that name is not a string or no
            ' resources can be found for the culture chain at all.
            Return ResourceManager.GetString("USER_OVERVIEW_BASE_ORDERS", resourceCulture)
        End Get
    End Property


End Class
