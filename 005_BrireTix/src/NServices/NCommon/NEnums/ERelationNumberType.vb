Namespace NServices.NCommon.NEnums
    ''' <summary>
    ''' There is no unknown member: 0 is UBNNUMBER, so a missing type needs a nullable value.
    ''' </summary>
    Public Enum ERelationNumberType
        UBNNUMBER
        FACILITYCODE
        BETRIEBSNUMMER
        COUNTRY
    End Enum
End Namespace
