Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.machtigingenws

	''' <summary>
	''' Request to end authorizations. It reuses requestID and actie from
	''' vastleggenMachtigingenType, which the serializer writes before the machtigingEinde entries.
	''' The base type's XmlInclude lets an instance stand where the base type is declared.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")> _
	Public Class beeindigenMachtigingenRequestType
		Inherits Global.BrireTix.ref.nl.minlnv.machtigingenws.vastleggenMachtigingenType

		''' <summary>
		''' One entry per authorization to end. A null array writes no machtigingEinde elements at
		''' all.
		''' </summary>
		Private machtigingEindeField() As Global.BrireTix.ref.nl.minlnv.machtigingenws.beeindigenVastleggenType

		''' <summary>
		''' The explicit element name makes each array item appear as a repeated machtigingEinde
		''' element side by side, rather than nested inside a single container element.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("machtigingEinde")> _
		Public Property machtigingEinde() As Global.BrireTix.ref.nl.minlnv.machtigingenws.beeindigenVastleggenType()
			Get
				Return Me.machtigingEindeField
			End Get
			Set
				' Setters in these types only store the value. Unlike the v3 types, nothing raises
				' a change notice, so bound listeners are not told of updates.
				Me.machtigingEindeField = value
			End Set
		End Property
	End Class

	''' <summary>
	''' Reply to an end request, built on the same base so requestID and actie come first. Results
	''' are carried in beeindigenResponseVastleggenType entries rather than in the request's own
	''' entry type.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")> _
	Public Class beeindigenMachtigingenResponseType
		Inherits Global.BrireTix.ref.nl.minlnv.machtigingenws.vastleggenMachtigingenType

		''' <summary>
		''' Each entry repeats the authorization keys from beeindigenVastleggenType alongside its
		''' own result, so every result can be tied back to the authorization it concerns.
		''' </summary>
		Private machtigingEindeResponseField() As Global.BrireTix.ref.nl.minlnv.machtigingenws.beeindigenResponseVastleggenType

		<System.Xml.Serialization.XmlElementAttribute("machtigingEindeResponse")> _
		Public Property machtigingEindeResponse() As Global.BrireTix.ref.nl.minlnv.machtigingenws.beeindigenResponseVastleggenType()
			Get
				' Returns the stored array by reference, so callers that change its elements
				' change this response directly.
				Return Me.machtigingEindeResponseField
			End Get
			Set
				Me.machtigingEindeResponseField = value
			End Set
		End Property
	End Class

    ''' <summary>
    ''' Agreement details nested inside machtiginggegevensType. All four values, including both
    ''' dates, are plain strings, so no date parsing or validation happens here and whatever text is
    ''' set is written out unchanged.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class overeenkomstType
        
        Private codeField As String
        
        Private korteOmschrijvingField As String
        
        ''' <summary>
        ''' Held as text exactly as exchanged. Comparing two such dates as strings orders them
        ''' correctly only if both use the same fixed-width format.
        ''' </summary>
        Private beginDatumField As String
        
        Private eindDatumField As String
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property korteOmschrijving() As String
            Get
                Return Me.korteOmschrijvingField
            End Get
            Set
                Me.korteOmschrijvingField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property beginDatum() As String
            Get
                Return Me.beginDatumField
            End Get
            Set
                Me.beginDatumField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property eindDatum() As String
            Get
                Return Me.eindDatumField
            End Get
            Set
                Me.eindDatumField = value
            End Set
        End Property
        
        
    End Class

    ''' <summary>
    ''' Search request for holders the caller is authorized for. The XmlInclude lets the response
    ''' subtype, which inherits every selection field, be serialized wherever this request type is
    ''' declared.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(rdplnHoudersWaarvoorGemachtigdResponseType))> _
	Public Class rdplnHoudersWaarvoorGemachtigdRequestType

		''' <summary>
		''' Carried through unchanged. Because the response inherits this member, a reply can return
		''' the same requestID it was asked with.
		''' </summary>
		Private requestIDField As String

		''' <summary>
		''' Selection criteria on name, place, postcode parts, house number and relation number are
		''' separate optional elements. A null value is omitted from the XML, while an empty string
		''' still produces an empty element.
		''' </summary>
		Private selNaamHouderField As String

		Private selPlaatsnaamHouderField As String

		''' <summary>
		''' The postcode travels as two separate fields, PlaatscodeHouder and LettercodeHouder.
		''' Nothing here joins or checks them.
		''' </summary>
		Private selPostcodePlaatscodeHouderField As String

		Private selPostcodeLettercodeHouderField As String

		Private selHuisnummerHouderField As String

		Private selRelatienummerHouderField As String

		''' <summary>
		''' The alternative holder identifier is paired with a separate field naming its type. The
		''' two are independent strings, so nothing here stops one being set without the other.
		''' </summary>
		Private selHouderIdAlternatiefField As String

		Private selHouderIdAlternatiefTypeField As String

		''' <summary>
		''' The requested number of results is a string. A value like 25 travels as the text 25, and
		''' nothing here checks that it is numeric or positive.
		''' </summary>
		Private aantalField As String

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property requestID() As String
			Get
				Return Me.requestIDField
			End Get
			Set
				Me.requestIDField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property selNaamHouder() As String
			Get
				Return Me.selNaamHouderField
			End Get
			Set
				Me.selNaamHouderField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property selPlaatsnaamHouder() As String
			Get
				Return Me.selPlaatsnaamHouderField
			End Get
			Set
				Me.selPlaatsnaamHouderField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property selPostcodePlaatscodeHouder() As String
			Get
				Return Me.selPostcodePlaatscodeHouderField
			End Get
			Set
				Me.selPostcodePlaatscodeHouderField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property selPostcodeLettercodeHouder() As String
			Get
				Return Me.selPostcodeLettercodeHouderField
			End Get
			Set
				Me.selPostcodeLettercodeHouderField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property selHuisnummerHouder() As String
			Get
				Return Me.selHuisnummerHouderField
			End Get
			Set
				Me.selHuisnummerHouderField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property selRelatienummerHouder() As String
			Get
				Return Me.selRelatienummerHouderField
			End Get
			Set
				Me.selRelatienummerHouderField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property selHouderIdAlternatief() As String
			Get
				Return Me.selHouderIdAlternatiefField
			End Get
			Set
				Me.selHouderIdAlternatiefField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property selHouderIdAlternatiefType() As String
			Get
				Return Me.selHouderIdAlternatiefTypeField
			End Get
			Set
				Me.selHouderIdAlternatiefTypeField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property aantal() As String
			Get
				Return Me.aantalField
			End Get
			Set
				Me.aantalField = value
			End Set
		End Property


	End Class

	''' <summary>
	''' Reply to the holder search. Because it inherits the request type, all request fields are
	''' written first, so the echoed criteria come before verwerkingsresultaat and the
	''' houdergegevens list.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")> _
	Public Class rdplnHoudersWaarvoorGemachtigdResponseType
		Inherits Global.BrireTix.ref.nl.minlnv.machtigingenws.rdplnHoudersWaarvoorGemachtigdRequestType

		''' <summary>
		''' A single processing result for the whole search, unlike the per-entry results in the end
		''' reply.
		''' </summary>
		Private verwerkingsresultaatField As Global.BrireTix.ref.nl.minlnv.machtigingenws.verwerkingsresultaatType

		''' <summary>
		''' One element per matching holder: for example, three holders yield three sibling
		''' houdergegevens elements, and a null array yields none.
		''' </summary>
		Private houdergegevensField() As Global.BrireTix.ref.nl.minlnv.machtigingenws.houdergegevensType

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property verwerkingsresultaat() As Global.BrireTix.ref.nl.minlnv.machtigingenws.verwerkingsresultaatType
			Get
				Return Me.verwerkingsresultaatField
			End Get
			Set
				Me.verwerkingsresultaatField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute("houdergegevens")> _
		Public Property houdergegevens() As Global.BrireTix.ref.nl.minlnv.machtigingenws.houdergegevensType()
			Get
				Return Me.houdergegevensField
			End Get
			Set
				Me.houdergegevensField = value
			End Set
		End Property
	End Class

	''' <summary>
	''' Request to list authorizations for one relation number. Its XmlInclude lets the response
	''' subtype stand in, and that subtype inherits these four fields, so they are echoed back
	''' first.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0"), _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(rdplnMachtigingenResponseType))> _
	Public Class rdplnMachtigingenRequestType

		Private requestIDField As String

		''' <summary>
		''' Indicator fields are plain strings. This type does not check which values are accepted,
		''' so any text set is sent as is.
		''' </summary>
		Private machtigerGemachtigdeIndField As String

		Private historieIndicatorField As String

		Private relatienummerField As String

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property requestID() As String
			Get
				Return Me.requestIDField
			End Get
			Set
				Me.requestIDField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property machtigerGemachtigdeInd() As String
			Get
				Return Me.machtigerGemachtigdeIndField
			End Get
			Set
				Me.machtigerGemachtigdeIndField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property historieIndicator() As String
			Get
				Return Me.historieIndicatorField
			End Get
			Set
				Me.historieIndicatorField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property relatienummer() As String
			Get
				Return Me.relatienummerField
			End Get
			Set
				Me.relatienummerField = value
			End Set
		End Property


	End Class

	''' <summary>
	''' Reply to the authorization listing. It inherits the request fields, so it repeats them
	''' before verwerkingsresultaat and the machtiginggegevens list.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")> _
	Public Class rdplnMachtigingenResponseType
		Inherits Global.BrireTix.ref.nl.minlnv.machtigingenws.rdplnMachtigingenRequestType

		Private verwerkingsresultaatField As Global.BrireTix.ref.nl.minlnv.machtigingenws.verwerkingsresultaatType

		''' <summary>
		''' Each authorization found becomes one machtiginggegevens element directly in the
		''' response, in array order.
		''' </summary>
		Private machtiginggegevensField() As Global.BrireTix.ref.nl.minlnv.machtigingenws.machtiginggegevensType

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property verwerkingsresultaat() As Global.BrireTix.ref.nl.minlnv.machtigingenws.verwerkingsresultaatType
			Get
				Return Me.verwerkingsresultaatField
			End Get
			Set
				Me.verwerkingsresultaatField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute("machtiginggegevens")> _
		Public Property machtiginggegevens() As Global.BrireTix.ref.nl.minlnv.machtigingenws.machtiginggegevensType()
			Get
				' Returned by reference, like the other array getters, so in-place edits affect
				' this response.
				Return Me.machtiginggegevensField
			End Get
			Set
				Me.machtiginggegevensField = value
			End Set
		End Property
	End Class

	''' <summary>
	''' Shared base for the record and end message pairs: requestID and actie are written first for
	''' each subtype. The XmlInclude list names four subtypes the serializer must know, so an
	''' instance of any of them can be written with an xsi:type marker where this base is declared.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0"), _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(beeindigenMachtigingenResponseType)), _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(beeindigenMachtigingenRequestType)), _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMachtigingenResponseType)), _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMachtigingenRequestType))> _
	Public Class vastleggenMachtigingenType

		Private requestIDField As String

		''' <summary>
		''' Action code as free text; nothing here restricts it to particular values.
		''' </summary>
		Private actieField As String

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property requestID() As String
			Get
				Return Me.requestIDField
			End Get
			Set
				Me.requestIDField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property actie() As String
			Get
				Return Me.actieField
			End Get
			Set
				Me.actieField = value
			End Set
		End Property


	End Class

	''' <summary>
	''' Result entry for ending one authorization. It declares the six key fields of
	''' beeindigenVastleggenType again instead of inheriting them, so a field added to that type
	''' does not appear here unless it is declared here too.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")> _
	Public Class beeindigenResponseVastleggenType

		Private relatienummerHouderField As String

		Private relatienummerGemachtigdeField As String

		Private datumIngangField As String

		Private datumEindeField As String

		Private typeMachtigingField As String

		Private codeOvereenkomstField As String

		''' <summary>
		''' Processing outcome for this one authorization, written after the repeated key fields.
		''' </summary>
		Private verwerkingsresultaatField As Global.BrireTix.ref.nl.minlnv.machtigingenws.verwerkingsresultaatType

		Private naamField As String

		''' <summary>
		''' Descriptive fields returned only in the reply; the request entry has no name or
		''' agreement description.
		''' </summary>
		Private korteOmschrijvingOvereenkomstField As String

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property relatienummerHouder() As String
			Get
				Return Me.relatienummerHouderField
			End Get
			Set
				Me.relatienummerHouderField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property relatienummerGemachtigde() As String
			Get
				Return Me.relatienummerGemachtigdeField
			End Get
			Set
				Me.relatienummerGemachtigdeField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property datumIngang() As String
			Get
				Return Me.datumIngangField
			End Get
			Set
				Me.datumIngangField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property datumEinde() As String
			Get
				Return Me.datumEindeField
			End Get
			Set
				Me.datumEindeField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property typeMachtiging() As String
			Get
				Return Me.typeMachtigingField
			End Get
			Set
				Me.typeMachtigingField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property codeOvereenkomst() As String
			Get
				Return Me.codeOvereenkomstField
			End Get
			Set
				Me.codeOvereenkomstField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property verwerkingsresultaat() As Global.BrireTix.ref.nl.minlnv.machtigingenws.verwerkingsresultaatType
			Get
				Return Me.verwerkingsresultaatField
			End Get
			Set
				Me.verwerkingsresultaatField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property naam() As String
			Get
				Return Me.naamField
			End Get
			Set
				Me.naamField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property korteOmschrijvingOvereenkomst() As String
			Get
				Return Me.korteOmschrijvingOvereenkomstField
			End Get
			Set
				Me.korteOmschrijvingOvereenkomstField = value
			End Set
		End Property


	End Class

	''' <summary>
	''' Key fields identifying one authorization to end: holder and authorized-party relation
	''' numbers, start and end dates, authorization type and agreement code, all as unchecked
	''' strings.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")> _
	Public Class beeindigenVastleggenType

		Private relatienummerHouderField As String

		Private relatienummerGemachtigdeField As String

		Private datumIngangField As String

		''' <summary>
		''' The end date is text, like the start date; nothing here checks that it falls after
		''' datumIngang.
		''' </summary>
		Private datumEindeField As String

		Private typeMachtigingField As String

		Private codeOvereenkomstField As String

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property relatienummerHouder() As String
			Get
				Return Me.relatienummerHouderField
			End Get
			Set
				Me.relatienummerHouderField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property relatienummerGemachtigde() As String
			Get
				Return Me.relatienummerGemachtigdeField
			End Get
			Set
				Me.relatienummerGemachtigdeField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property datumIngang() As String
			Get
				Return Me.datumIngangField
			End Get
			Set
				Me.datumIngangField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property datumEinde() As String
			Get
				Return Me.datumEindeField
			End Get
			Set
				Me.datumEindeField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property typeMachtiging() As String
			Get
				Return Me.typeMachtigingField
			End Get
			Set
				Me.typeMachtigingField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property codeOvereenkomst() As String
			Get
				Return Me.codeOvereenkomstField
			End Get
			Set
				Me.codeOvereenkomstField = value
			End Set
		End Property


	End Class

    ''' <summary>
    ''' One holder found by the holder search. It holds address parts as display strings and a
    ''' nested list of machtigingType entries for that holder.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")>  _
    Public Class houdergegevensType
        
        Private relatienummerHouderField As String
        
        Private naamField As String
        
        Private adresOmsField As String
        
        Private postcodeOmsField As String
        
        Private plaatsnaamField As String
        
        Private kvknummerHouderField As String
        
        ''' <summary>
        ''' Nested per holder, so authorizations are grouped under the holder they belong to rather
        ''' than listed flat in the response.
        ''' </summary>
        Private machtigingenField() As machtigingType
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property adresOms() As String
            Get
                Return Me.adresOmsField
            End Get
            Set
                Me.adresOmsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property postcodeOms() As String
            Get
                Return Me.postcodeOmsField
            End Get
            Set
                Me.postcodeOmsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property plaatsnaam() As String
            Get
                Return Me.plaatsnaamField
            End Get
            Set
                Me.plaatsnaamField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute()>  _
        Public Property kvknummerHouder() As String
            Get
                Return Me.kvknummerHouderField
            End Get
            Set
                Me.kvknummerHouderField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Named element on an array: two authorizations for a holder produce two machtigingen
        ''' elements inside that holder's houdergegevens element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("machtigingen")>  _
        Public Property machtigingen() As machtigingType()
            Get
                Return Me.machtigingenField
            End Get
            Set
                Me.machtigingenField = value
            End Set
        End Property
        
        
    End Class

	''' <summary>
	''' One authorization row from the listing reply. It holds both relation numbers, name and
	''' address strings, type and period, plus a nested overeenkomstType for the agreement.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v2_0")> _
	Public Class machtiginggegevensType

		Private relatienummerHouderField As String

		Private relatienummerGemachtigdeField As String

		Private naamField As String

		Private adresOmsField As String

		Private postcodeOmsField As String

		Private plaatsnaamField As String

		Private typeMachtigingField As String

		Private beginDatumField As String

		Private eindDatumField As String

		''' <summary>
		''' When null, no overeenkomst element is written. When set, its code, description and dates
		''' appear as child elements.
		''' </summary>
		Private overeenkomstField As Global.BrireTix.ref.nl.minlnv.machtigingenws.overeenkomstType

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property relatienummerHouder() As String
			Get
				Return Me.relatienummerHouderField
			End Get
			Set
				Me.relatienummerHouderField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property relatienummerGemachtigde() As String
			Get
				Return Me.relatienummerGemachtigdeField
			End Get
			Set
				Me.relatienummerGemachtigdeField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property naam() As String
			Get
				Return Me.naamField
			End Get
			Set
				Me.naamField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property adresOms() As String
			Get
				Return Me.adresOmsField
			End Get
			Set
				Me.adresOmsField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property postcodeOms() As String
			Get
				Return Me.postcodeOmsField
			End Get
			Set
				Me.postcodeOmsField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property plaatsnaam() As String
			Get
				Return Me.plaatsnaamField
			End Get
			Set
				Me.plaatsnaamField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property typeMachtiging() As String
			Get
				Return Me.typeMachtigingField
			End Get
			Set
				Me.typeMachtigingField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property beginDatum() As String
			Get
				Return Me.beginDatumField
			End Get
			Set
				Me.beginDatumField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property eindDatum() As String
			Get
				Return Me.eindDatumField
			End Get
			Set
				Me.eindDatumField = value
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute()> _
		Public Property overeenkomst() As Global.BrireTix.ref.nl.minlnv.machtigingenws.overeenkomstType
			Get
				Return Me.overeenkomstField
			End Get
			Set
				' Stores the reference as given, so the agreement object is shared with whoever
				' passed it in.
				Me.overeenkomstField = value
			End Set
		End Property


	End Class

End Namespace
