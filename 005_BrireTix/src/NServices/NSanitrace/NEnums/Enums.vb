Namespace NServices.NSanitrace.NEnums
    ' Sanitel's code lists: each member's name is the code the service sends (Codelist matches by name).
    ' Only the codes this library names are listed; any other code keeps its text in Codelist.pCode.
    ' A list of which the library names no code holds only UNK (an Enum needs one member).

    Public Enum EAnimalGroup
        BOV
        SHP
        GOAT
    End Enum
    Public Enum EGender
        MAL
        FEM
        OX
        UNK
    End Enum
    Public Enum EHairColor
        BLU
    End Enum
    Public Enum ETrackingUnitStatus
        XPRT
    End Enum
    Public Enum ENotificationPartyType
        DLR
    End Enum
    ''' <summary>
    ''' Notification types. SanitelService converts a NMinLnv message type into this enum by value,
    ''' so each type the synchronisation asks for carries the value of its message type.
    ''' </summary>
    Public Enum ENotificationType
        ANBTH = NMinLnv.NEnums.EMessageType.AAN
        MMARV = NMinLnv.NEnums.EMessageType.DOO
        MMUNL = NMinLnv.NEnums.EMessageType.INB
        MMDPR = NMinLnv.NEnums.EMessageType.CIS
        MMLOD = NMinLnv.NEnums.EMessageType.GEV
        MMIMO = NMinLnv.NEnums.EMessageType.AFK
        MMEPO = NMinLnv.NEnums.EMessageType.AFV
        MMDPD = NMinLnv.NEnums.EMessageType.HOA
        MMDPS = 100
        MMTRS
        MMDST
        MMSLG
    End Enum
    Public Enum ECountryIso
        AT
        BE
        BG
        CH
        CY
        CZ
        DE
        DK
        EE
        ES
        FI
        FR
        GB
        GR
        HR
        HU
        IE
        IT
        LT
        LU
        LV
        MT
        NL
        NO
        PL
        PT
        RO
        SE
        SI
        SK
    End Enum
    Public Enum ENotificationStatus
        UNK
    End Enum
    Public Enum EAnimalSubGroup
        UNK
    End Enum
    Public Enum EAnimalCondition
        UNK
    End Enum
    Public Enum EAnimalRace
        UNK
    End Enum
    Public Enum EAnimalRaceType
        UNK
    End Enum
    Public Enum EBlockingStatus
        UNK
    End Enum
    Public Enum EBlockingReason
        UNK
    End Enum
    Public Enum EAnimalSurvival
        UNK
    End Enum
    Public Enum EPassportPrintReason
        UNK
    End Enum
    Public Enum EBeefiness
        UNK
    End Enum
    Public Enum EAnimalDeliverySpecifics
        UNK
    End Enum
    Public Enum EAnimalConception
        UNK
    End Enum
    Public Enum EAnimalMeatQualityLabel
        UNK
    End Enum
    Public Enum EAnimalVrvSpecification
        UNK
    End Enum
    Public Enum EAnimalVrvName
        UNK
    End Enum
    Public Enum EDnaQuality
        UNK
    End Enum
    Public Enum ERiskQualification
        UNK
    End Enum
    Public Enum ESanitaryUnitPassportBlockingStatus
        UNK
    End Enum
    Public Enum ESanitaryUnitPassportBlockingReason
        UNK
    End Enum
    Public Enum ERiskCondition
        UNK
    End Enum
    Public Enum ERiskStatus
        UNK
    End Enum
    Public Enum ERiskOrigin
        UNK
    End Enum
    Public Enum EFacilityType
        UNK
    End Enum
    Public Enum ENotificationFacilityType
        UNK
    End Enum
    Public Enum EFacilityLocationType
        UNK
    End Enum
End Namespace
