' Enums of the VKI proxies (inforund, infoschaap, infogeit) that the generated files use and lack.
' Written from their callers: NVki.NModels.VkiStatus maps Exportwaardigheid 1/2/3 to Ja/Nee/Nvt.

Namespace ref.nl.skv.inforund

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.inforund.nl")>  _
    Public Enum ErrorCode
        ''' <summary>
        ''' No member has an explicit value, so VB numbers them from 0. Onbekend is 0 and
        ''' GeenAutorisatie is 3. The XmlSerializer writes the member name rather than the number,
        ''' so renaming a member changes the text exchanged with the service.
        ''' </summary>
        Onbekend
        OngeldigLevensnummer
        DierNietGevonden
        GeenAutorisatie
    End Enum

End Namespace

Namespace ref.nl.skv.infoschaap

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infoschaap.nl")>  _
    Public Enum ErrorCode
        Onbekend
        OngeldigLevensnummer
        DierNietGevonden
        GeenAutorisatie
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infoschaap.nl")>  _
    Public Enum ExportwaardigheidType
        ''' <summary>
        ''' Unlike ErrorCode, numbering starts at 1, so 0, the default value of a field of this
        ''' type, matches no member.
        ''' </summary>
        Ja = 1
        Nee = 2
        Nvt = 3
    End Enum

End Namespace

Namespace ref.nl.skv.infogeit

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl")>  _
    Public Enum ErrorCode
        ''' <summary>
        ''' These are the same members as in the inforund and infoschaap ErrorCode, but this is a
        ''' separate type bound to its own XML namespace. Values pass between these types only by
        ''' explicit conversion.
        ''' </summary>
        Onbekend
        OngeldigLevensnummer
        DierNietGevonden
        GeenAutorisatie
    End Enum

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="service.infogeit.nl")>  _
    Public Enum ExportwaardigheidType
        Ja = 1
        Nee = 2
        Nvt = 3
    End Enum

End Namespace
