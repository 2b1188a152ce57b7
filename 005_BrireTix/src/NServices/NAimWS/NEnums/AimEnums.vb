' Enums of NAimWS, written from their callers in Service.vb and NModels. Name-coded enums hold the
' codes the batch replies carry (Codelist and NHelpers.Enum.mGetValue match them by name).
Namespace NServices.NAimWS.NEnums
    ''' <summary>Tag country (alpha-2; AIM writes UK for GB and EL for GR).</summary>
    Public Enum ECountry
        IE
        UK
        GB
        EL
        GR
        NL
        BE
        DE
        FR
        ES
        IT
        PL
        DK
        AT
        LU
        PT
    End Enum

    ''' <summary>Tag country by ISO 3166 numeric code (tags starting with three digits).</summary>
    Public Enum EILand
        AT = 40
        BE = 56
        DK = 208
        FR = 250
        DE = 276
        GR = 300
        IE = 372
        IT = 380
        LU = 442
        NL = 528
        PL = 616
        PT = 620
        ES = 724
        GB = 826
    End Enum

    ''' <summary>Transaction of a batch job: animal details, movement, movement preclearance.</summary>
    Public Enum EBatchTransType
        AD
        MOV
        MPC
    End Enum

    ''' <summary>Status of a batch transaction (A = accepted, R = rejected).</summary>
    Public Enum EBatchTransStatus
        A
        R
    End Enum

    ''' <summary>Header or animal status of a movement preclearance; E = error.</summary>
    Public Enum EMovementPreclearanceStatus
        A
        R
        E
    End Enum

    ''' <summary>Status of a tag in a movement reply.</summary>
    Public Enum EAnimalStatus
        A
        R
    End Enum

    ''' <summary>Action on a lot or an animal in a movement request.</summary>
    Public Enum EAction
        A
        U
        D
    End Enum

    Public Enum EGender
        M
        F
    End Enum

    ''' <summary>Kind of export a preclearance is asked for.</summary>
    Public Enum EExportType
        L
        S
    End Enum

    ''' <summary>Role of a business in a movement (herd, dealer, mart, export point, factory).</summary>
    Public Enum ERole
        H
        D
        M
        E
        F
    End Enum

    Public Enum ETestTypeCode
        TB
        BR
        BVD
    End Enum

    Public Enum ETestResult
        NEGATIVE = 1
        POSITIVE = 2
        INCONCLUSIVE = 3
    End Enum

    ''' <summary>AIM irregularity codes, C_ + irregCode.</summary>
    Public Enum EIrreglarity
        C_001
        C_002
        C_003
    End Enum
End Namespace
