Namespace NEnums
''' <summary>
''' Int16 backs this enum, so new members must fit in -32768 to 32767. An unassigned ELanguage holds
''' 0, which reads as DEFAULT.
''' </summary>
Public Enum ELanguage As Int16

    ''' <summary>
    ''' Language can set only with the Language Controller
    ''' DEFAULT Language itself will not be translated
    ''' </summary>
    ''' <remarks></remarks>
    [DEFAULT] = 0

    ''' <summary>
    ''' After DEFAULT, members run in alphabetical order of their codes, 10 apart: AA is 10, AB is
    ''' 20, ZU is 1860.
    ''' </summary>
    AA = 10 'Afar
    AB = 20 'Abkhaz
    AE = 30 'Avestan
    AF = 40 'Afrikaans
    AK = 50 'Akan
    AM = 60 'Amharic
    AN = 70 'Aragonese
    AR = 80 'Arabic
    [AS] = 90 'Assamese
    AV = 100 'Avaric
    AY = 110 'Aymara
    AZ = 120 'Azerbaijani
    BA = 130 'Bashkir
    BE = 140 'Belarusian
    BG = 150 'Bulgarian
    BH = 160 'Bihari
    BI = 170 'Bislama
    BM = 180 'Bambara
    BN = 190 'Bengali
    BO = 200 'Tibetan
    BR = 210 'Breton
    BS = 220 'Bosnian
    CA = 230 'Catalan
    CE = 240 'Chechen
    CH = 250 'Chamorro
    CO = 260 'Corsican
    CR = 270 'Cree
    CS = 280 'Czech
    CU = 290 'Church
    CV = 300 'Chuvash
    CY = 310 'Welsh
    DA = 320 'Danish
    ''' <summary>
    ''' Language maps DE to de-DE in both mSet and mGetGlobalization.
    ''' </summary>
    DE = 330 'German
    DV = 340 'Divehi
    DZ = 350 'Dzongkha
    EE = 360 'Ewe
    EL = 370 'Greek
    ''' <summary>
    ''' EN gives en-GB, the same culture mSet falls back to for every member it does not list.
    ''' </summary>
    EN = 380 'English
    EO = 390 'Esperanto
    ES = 400 'Spanish
    ET = 410 'Estonian
    EU = 420 'Basque
    FA = 430 'Persian
    FF = 440 'Fulah
    FI = 450 'Finnish
    FJ = 460 'Fijian
    FO = 470 'Faroese
    ''' <summary>
    ''' Language maps FR to fr-FR.
    ''' </summary>
    FR = 480 'French
    FY = 490 'Western Frisian
    GA = 500 'Irish
    GD = 510 'Gaelic
    GL = 520 'Galician
    GN = 530 'Guarani
    GU = 540 'Gujarati
    GV = 550 'Manx
    HA = 560 'Hausa
    HE = 570 'Hebrew
    HI = 580 'Hindi
    HO = 590 'Hiri Motu
    HR = 600 'Croatian
    HT = 610 'Haitian
    HU = 620 'Hungarian
    HY = 630 'Armenian
    HZ = 640 'Herero
    IA = 650 'Interlingua
    ID = 660 'Indonesian
    IE = 670 'Interlingue
    IG = 680 'Igbo
    II = 690 'Sichuan Yi
    IK = 700 'Inupiaq
    IO = 710 'Ido
    [IS] = 720 'Icelandic
    IT = 730 'Italian
    IU = 740 'Inuktitut
    JA = 750 'Japanese
    JV = 760 'Javanese
    KA = 770 'Georgian
    KG = 780 'Kongo
    KI = 790 'Kikuyu
    KJ = 800 'Kuanyama
    KK = 810 'Kazakh
    KL = 820 'Kalaallisut
    KM = 830 'Khmer
    KN = 840 'Kannada
    KO = 850 'Korean
    KR = 860 'Kanuri
    KS = 870 'Kashmiri
    KU = 880 'Kurdish
    KV = 890 'Komi
    KW = 900 'Cornish
    KY = 910 'Kirghiz
    LA = 920 'Latin
    LB = 930 'Luxembourgish
    LG = 940 'Ganda
    LI = 950 'Limburgan
    LN = 960 'Lingala
    LO = 970 'Lao
    LT = 980 'Lithuanian
    LU = 990 'Luba
    LV = 1000 'Latvian
    MG = 1010 'Malagasy
    MH = 1020 'Marshallese
    MI = 1030 'Maori
    MKSL = 1040 'Macedonian
    ML = 1050 'Malayalam
    MN = 1060 'Mongolian
    MO = 1070 'Moldavian
    MR = 1080 'Marathi
    MS = 1090 'Malay
    MT = 1100 'Maltese
    MY = 1110 'Burmese
    NA = 1120 'Nauru
    NB = 1130 'Norwegian
    ND = 1140 'Ndebele
    NE = 1150 'Nepali
    NG = 1160 'Ndonga
    ''' <summary>
    ''' Language maps NL to nl-NL. Only NL, EN, DE and FR have a culture, and mGetGlobalization
    ''' returns Nothing for the rest.
    ''' </summary>
    NL = 1170 'Dutch
    NN = 1180 'Norwegian
    NO = 1190 'Norwegian
    NR = 1200 'Ndebele
    NV = 1210 'Navajo
    NY = 1220 'Chichewa
    OC = 1230 'Occitan
    OJ = 1240 'Ojibwa
    OM = 1250 'Oromo
    [OR] = 1260 'Oriya
    OS = 1270 'Ossetian
    PA = 1280 'Panjabi
    PI = 1290 'Pali
    PL = 1300 'Polish
    PS = 1310 'Pushto
    PT = 1320 'Portuguese
    QU = 1330 'Quechua
    RM = 1340 'Raeto-Romance
    RN = 1350 'Kirundi
    RO = 1360 'Romanian
    RU = 1370 'Russian
    RW = 1380 'Kinyarwanda
    SA = 1390 'Sanskrit
    SC = 1400 'Sardinian
    SD = 1410 'Sindhi
    SE = 1420 'Northern Sami
    SG = 1430 'Sango
    SH = 1440 'Serbo-Croatian
    SI = 1450 'Sinhala
    SK = 1460 'Slovak
    SL = 1470 'Slovenian
    SM = 1480 'Samoan
    SN = 1490 'Shona
    SO = 1500 'Somali
    SQ = 1510 'Albanian
    SR = 1520 'Serbian
    SS = 1530 'Swati; Siswati
    ST = 1540 'Sotho
    SU = 1550 'Sundanese
    SV = 1560 'Swedish
    SW = 1570 'Swahili
    TA = 1580 'Tamil
    TE = 1590 'Telugu
    TG = 1600 'Tajik
    TH = 1610 'Thai
    TI = 1620 'Tigrinya
    TK = 1630 'Turkmen
    TL = 1640 'Tagalog
    TN = 1650 'Tswana
    [TO] = 1660 'Tonga
    TR = 1670 'Turkish
    TS = 1680 'Tsonga
    TT = 1690 'Tatar
    TW = 1700 'Twi
    TY = 1710 'Tahitian
    UG = 1720 'Uighur
    UK = 1730 'Ukrainian
    UR = 1740 'Urdu
    UZ = 1750 'Uzbek
    VE = 1760 'Venda
    VI = 1770 'Vietnamese
    VO = 1780 'Volapuk
    WA = 1790 'Walloon
    WO = 1800 'Wolof
    XH = 1810 'Xhosa
    YI = 1820 'Yiddish
    YO = 1830 'Yoruba
    ZA = 1840 'Zhuang
    ZH = 1850 'Chinese
    ZU = 1860 'Zulu
End Enum
End Namespace
