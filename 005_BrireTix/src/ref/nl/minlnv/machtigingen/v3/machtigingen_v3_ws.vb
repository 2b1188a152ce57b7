' Defines XML-serializable data classes for querying, recording and ending "machtigingen" records,
' mapped onto elements of one shared XML namespace. Each response class inherits its request
' class, so a response carries the echoed request fields followed by its own result elements.
' Every class stores plain strings, nested objects or arrays, and checks none of them. Every
' setter stores its value and then raises PropertyChanged with the property's own name, which lets
' bound views follow changes. XmlInclude on the base classes lets XmlSerializer accept a derived
' instance wherever the base type is declared.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Xml.Serialization


Namespace ref.nl.minlnv.machtigingen.v3
    ''' <summary>
    ''' XmlInclude names the response subclass, so a rdplnHoudersWaarvoorGemachtigdResponseType held
    ''' in a variable of this type still serializes with its own extra elements. DebuggerStepThrough
    ''' makes the debugger skip over these accessors. DesignerCategory("code") opens the class in
    ''' the code editor rather than a designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
     System.SerializableAttribute(), _
     System.Diagnostics.DebuggerStepThroughAttribute(), _
     System.ComponentModel.DesignerCategoryAttribute("code"), _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0"), _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(rdplnHoudersWaarvoorGemachtigdResponseType))> _
	Public Class rdplnHoudersWaarvoorGemachtigdRequestType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' Correlation value for the call, echoed back in the response through inheritance; nothing
		''' here generates or checks it.
		''' </summary>
		Private requestIDField As String

		''' <summary>
		''' The sel fields below are all free-form strings. XmlSerializer leaves a Nothing string
		''' out of the XML entirely, so a criterion that is never set simply does not appear in the
		''' request.
		''' </summary>
		Private selNaamHouderField As String

		Private selPlaatsnaamHouderField As String

		Private selPostcodePlaatscodeHouderField As String

		Private selPostcodeLettercodeHouderField As String

		Private selHuisnummerHouderField As String

		Private selRelatienummerHouderField As String

		Private selHouderIdAlternatiefField As String

		Private selHouderIdAlternatiefTypeField As String

		''' <summary>
		''' Kept as a string even though the name suggests a count, so a value such as "10" is sent
		''' exactly as given, with no numeric range check.
		''' </summary>
		Private aantalField As String

		''' <summary>
		''' XmlSerializer requires that, once one element in a class sets Order, every serialized
		''' element in that class sets it. Adding a property without an Order value makes the
		''' serializer throw when it builds the type mapping.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
		Public Property requestID() As String
			Get
				Return Me.requestIDField
			End Get
			Set
				' The field is assigned before the event fires, so a handler that reads the
				' property sees the new value. The event fires even when the value is unchanged.
				Me.requestIDField = value
				' The string must match the property name exactly, or listeners that filter on
				' PropertyName miss the change.
				Me.RaisePropertyChanged("requestID")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
		Public Property selNaamHouder() As String
			Get
				Return Me.selNaamHouderField
			End Get
			Set
				Me.selNaamHouderField = value
				Me.RaisePropertyChanged("selNaamHouder")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
		Public Property selPlaatsnaamHouder() As String
			Get
				Return Me.selPlaatsnaamHouderField
			End Get
			Set
				Me.selPlaatsnaamHouderField = value
				Me.RaisePropertyChanged("selPlaatsnaamHouder")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
		Public Property selPostcodePlaatscodeHouder() As String
			Get
				Return Me.selPostcodePlaatscodeHouderField
			End Get
			Set
				Me.selPostcodePlaatscodeHouderField = value
				Me.RaisePropertyChanged("selPostcodePlaatscodeHouder")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
		Public Property selPostcodeLettercodeHouder() As String
			Get
				Return Me.selPostcodeLettercodeHouderField
			End Get
			Set
				Me.selPostcodeLettercodeHouderField = value
				Me.RaisePropertyChanged("selPostcodeLettercodeHouder")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
		Public Property selHuisnummerHouder() As String
			Get
				Return Me.selHuisnummerHouderField
			End Get
			Set
				Me.selHuisnummerHouderField = value
				Me.RaisePropertyChanged("selHuisnummerHouder")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
		Public Property selRelatienummerHouder() As String
			Get
				Return Me.selRelatienummerHouderField
			End Get
			Set
				Me.selRelatienummerHouderField = value
				Me.RaisePropertyChanged("selRelatienummerHouder")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
		Public Property selHouderIdAlternatief() As String
			Get
				Return Me.selHouderIdAlternatiefField
			End Get
			Set
				Me.selHouderIdAlternatiefField = value
				Me.RaisePropertyChanged("selHouderIdAlternatief")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
		Public Property selHouderIdAlternatiefType() As String
			Get
				Return Me.selHouderIdAlternatiefTypeField
			End Get
			Set
				Me.selHouderIdAlternatiefTypeField = value
				Me.RaisePropertyChanged("selHouderIdAlternatiefType")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
		Public Property aantal() As String
			Get
				Return Me.aantalField
			End Get
			Set
				Me.aantalField = value
				Me.RaisePropertyChanged("aantal")
			End Set
		End Property

		''' <summary>
		''' One event per base class. The derived response classes declare no event of their own and
		''' signal through this one.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' Protected so that subclasses such as the response type can raise the inherited event
		''' from their own setters. In Visual Basic a derived class cannot use RaiseEvent on an
		''' event it inherits.
		''' </summary>
		Protected Sub RaisePropertyChanged(propertyName As String)
			' RaiseEvent does nothing when no handler is attached, so setting properties during
			' deserialization costs little without subscribers.
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' Inherits the request type, so the request fields serialize first, then verwerkingsresultaat
	''' and houdergegevens. Order values restart at 0 here because ordering is set per class.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
	Public Class rdplnHoudersWaarvoorGemachtigdResponseType
		Inherits BrireTix.ref.nl.minlnv.machtigingen.v3.rdplnHoudersWaarvoorGemachtigdRequestType

		''' <summary>
		''' Result object for the whole call. It stays Nothing until it is assigned or deserialized.
		''' </summary>
		Private verwerkingsresultaatField As BrireTix.ref.nl.minlnv.machtigingen.v3.verwerkingsresultaatType

		''' <summary>
		''' Array with one entry per returned record. It stays Nothing, not an empty array, when the
		''' XML holds no houdergegevens elements.
		''' </summary>
		Private houdergegevensField() As BrireTix.ref.nl.minlnv.machtigingen.v3.houdergegevensType

		<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
		Public Property verwerkingsresultaat() As BrireTix.ref.nl.minlnv.machtigingen.v3.verwerkingsresultaatType
			Get
				Return Me.verwerkingsresultaatField
			End Get
			Set
				Me.verwerkingsresultaatField = value
				Me.RaisePropertyChanged("verwerkingsresultaat")
			End Set
		End Property

		''' <summary>
		''' The element name on an array property makes each item a repeated sibling element named
		''' houdergegevens, with no wrapping container element. Three records become three
		''' consecutive houdergegevens elements.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("houdergegevens", Order:=1)> _
		Public Property houdergegevens() As BrireTix.ref.nl.minlnv.machtigingen.v3.houdergegevensType()
			Get
				Return Me.houdergegevensField
			End Get
			Set
				' Replacing the array raises the event. Changing an element inside the existing
				' array does not, because the setter is never reached.
				Me.houdergegevensField = value
				Me.RaisePropertyChanged("houdergegevens")
			End Set
		End Property
	End Class

	''' <summary>
	''' One record returned by the rdplnMachtigingen query, linking a relatienummerHouder to a
	''' relatienummerGemachtigde together with address details, a type, a date range and a nested
	''' overeenkomst.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
	Public Class machtiginggegevensType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private relatienummerHouderField As String

		Private relatienummerGemachtigdeField As String

		Private naamField As String

		Private adresOmsField As String

		Private postcodeOmsField As String

		Private plaatsnaamField As String

		Private typeMachtigingField As String

		''' <summary>
		''' Dates are kept as the raw strings from the XML. Any parsing or comparison of beginDatum
		''' and eindDatum has to happen in calling code.
		''' </summary>
		Private beginDatumField As String

		Private eindDatumField As String

		''' <summary>
		''' Nested object serialized as a child element. It stays Nothing when absent, so readers
		''' must check before using it.
		''' </summary>
		Private overeenkomstField As BrireTix.ref.nl.minlnv.machtigingen.v3.overeenkomstType

		<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
		Public Property relatienummerHouder() As String
			Get
				Return Me.relatienummerHouderField
			End Get
			Set
				Me.relatienummerHouderField = value
				Me.RaisePropertyChanged("relatienummerHouder")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
		Public Property relatienummerGemachtigde() As String
			Get
				Return Me.relatienummerGemachtigdeField
			End Get
			Set
				Me.relatienummerGemachtigdeField = value
				Me.RaisePropertyChanged("relatienummerGemachtigde")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
		Public Property naam() As String
			Get
				Return Me.naamField
			End Get
			Set
				Me.naamField = value
				Me.RaisePropertyChanged("naam")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
		Public Property adresOms() As String
			Get
				Return Me.adresOmsField
			End Get
			Set
				Me.adresOmsField = value
				Me.RaisePropertyChanged("adresOms")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
		Public Property postcodeOms() As String
			Get
				Return Me.postcodeOmsField
			End Get
			Set
				Me.postcodeOmsField = value
				Me.RaisePropertyChanged("postcodeOms")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
		Public Property plaatsnaam() As String
			Get
				Return Me.plaatsnaamField
			End Get
			Set
				Me.plaatsnaamField = value
				Me.RaisePropertyChanged("plaatsnaam")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
		Public Property typeMachtiging() As String
			Get
				Return Me.typeMachtigingField
			End Get
			Set
				Me.typeMachtigingField = value
				Me.RaisePropertyChanged("typeMachtiging")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
		Public Property beginDatum() As String
			Get
				Return Me.beginDatumField
			End Get
			Set
				Me.beginDatumField = value
				Me.RaisePropertyChanged("beginDatum")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
		Public Property eindDatum() As String
			Get
				Return Me.eindDatumField
			End Get
			Set
				Me.eindDatumField = value
				Me.RaisePropertyChanged("eindDatum")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=9)> _
		Public Property overeenkomst() As BrireTix.ref.nl.minlnv.machtigingen.v3.overeenkomstType
			Get
				Return Me.overeenkomstField
			End Get
			Set
				Me.overeenkomstField = value
				Me.RaisePropertyChanged("overeenkomst")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' Request for the rdplnMachtigingen query. The XmlInclude lets its response subclass travel
	''' where this type is declared.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0"), _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(rdplnMachtigingenResponseType))> _
	Public Class rdplnMachtigingenRequestType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private requestIDField As String

		''' <summary>
		''' Indicator string, sent exactly as set. This class neither restricts nor validates its
		''' values.
		''' </summary>
		Private machtigerGemachtigdeIndField As String

		''' <summary>
		''' Another indicator string, passed through without any check.
		''' </summary>
		Private historieIndicatorField As String

		''' <summary>
		''' Single relation number that the query is run for.
		''' </summary>
		Private relatienummerField As String

		<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
		Public Property requestID() As String
			Get
				Return Me.requestIDField
			End Get
			Set
				Me.requestIDField = value
				Me.RaisePropertyChanged("requestID")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
		Public Property machtigerGemachtigdeInd() As String
			Get
				Return Me.machtigerGemachtigdeIndField
			End Get
			Set
				Me.machtigerGemachtigdeIndField = value
				Me.RaisePropertyChanged("machtigerGemachtigdeInd")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
		Public Property historieIndicator() As String
			Get
				Return Me.historieIndicatorField
			End Get
			Set
				Me.historieIndicatorField = value
				Me.RaisePropertyChanged("historieIndicator")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
		Public Property relatienummer() As String
			Get
				Return Me.relatienummerField
			End Get
			Set
				Me.relatienummerField = value
				Me.RaisePropertyChanged("relatienummer")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' Response subclass. Its verwerkingsresultaat and machtiginggegevens elements follow the four
	''' inherited request elements, so the requested values come back along with the results.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
	Public Class rdplnMachtigingenResponseType
		Inherits BrireTix.ref.nl.minlnv.machtigingen.v3.rdplnMachtigingenRequestType

		Private verwerkingsresultaatField As BrireTix.ref.nl.minlnv.machtigingen.v3.verwerkingsresultaatType

		''' <summary>
		''' Holds the repeated machtiginggegevens elements in document order. It is Nothing when
		''' none came back.
		''' </summary>
		Private machtiginggegevensField() As BrireTix.ref.nl.minlnv.machtigingen.v3.machtiginggegevensType

		<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
		Public Property verwerkingsresultaat() As BrireTix.ref.nl.minlnv.machtigingen.v3.verwerkingsresultaatType
			Get
				Return Me.verwerkingsresultaatField
			End Get
			Set
				Me.verwerkingsresultaatField = value
				Me.RaisePropertyChanged("verwerkingsresultaat")
			End Set
		End Property

		''' <summary>
		''' Maps each array item to its own sibling element named machtiginggegevens, with no
		''' container element around them.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("machtiginggegevens", Order:=1)> _
		Public Property machtiginggegevens() As BrireTix.ref.nl.minlnv.machtigingen.v3.machtiginggegevensType()
			Get
				Return Me.machtiginggegevensField
			End Get
			Set
				Me.machtiginggegevensField = value
				Me.RaisePropertyChanged("machtiginggegevens")
			End Set
		End Property
	End Class

	''' <summary>
	''' Per-item outcome of ending a record. The first six elements repeat the
	''' beeindigenVastleggenType fields in the same order, followed by a result and descriptive
	''' fields.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
	Public Class beeindigenResponseVastleggenType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private relatienummerHouderField As String

		Private relatienummerGemachtigdeField As String

		Private datumIngangField As String

		Private datumEindeField As String

		Private typeMachtigingField As String

		Private codeOvereenkomstField As String

		''' <summary>
		''' Result for this single item, so one entry in a batch can carry a different outcome from
		''' the others.
		''' </summary>
		Private verwerkingsresultaatField As BrireTix.ref.nl.minlnv.machtigingen.v3.verwerkingsresultaatType

		''' <summary>
		''' naam and korteOmschrijvingOvereenkomst come after the result element, at Order 7 and 8.
		''' Readers built on that element sequence rely on this position.
		''' </summary>
		Private naamField As String

		Private korteOmschrijvingOvereenkomstField As String

		<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
		Public Property relatienummerHouder() As String
			Get
				Return Me.relatienummerHouderField
			End Get
			Set
				Me.relatienummerHouderField = value
				Me.RaisePropertyChanged("relatienummerHouder")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
		Public Property relatienummerGemachtigde() As String
			Get
				Return Me.relatienummerGemachtigdeField
			End Get
			Set
				Me.relatienummerGemachtigdeField = value
				Me.RaisePropertyChanged("relatienummerGemachtigde")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
		Public Property datumIngang() As String
			Get
				Return Me.datumIngangField
			End Get
			Set
				Me.datumIngangField = value
				Me.RaisePropertyChanged("datumIngang")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
		Public Property datumEinde() As String
			Get
				Return Me.datumEindeField
			End Get
			Set
				Me.datumEindeField = value
				Me.RaisePropertyChanged("datumEinde")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
		Public Property typeMachtiging() As String
			Get
				Return Me.typeMachtigingField
			End Get
			Set
				Me.typeMachtigingField = value
				Me.RaisePropertyChanged("typeMachtiging")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
		Public Property codeOvereenkomst() As String
			Get
				Return Me.codeOvereenkomstField
			End Get
			Set
				Me.codeOvereenkomstField = value
				Me.RaisePropertyChanged("codeOvereenkomst")
			End Set
		End Property

		''' <summary>
		''' Placed at Order 6, between codeOvereenkomst and naam, and not at the end of the class.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=6)> _
		Public Property verwerkingsresultaat() As BrireTix.ref.nl.minlnv.machtigingen.v3.verwerkingsresultaatType
			Get
				Return Me.verwerkingsresultaatField
			End Get
			Set
				Me.verwerkingsresultaatField = value
				Me.RaisePropertyChanged("verwerkingsresultaat")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=7)> _
		Public Property naam() As String
			Get
				Return Me.naamField
			End Get
			Set
				Me.naamField = value
				Me.RaisePropertyChanged("naam")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=8)> _
		Public Property korteOmschrijvingOvereenkomst() As String
			Get
				Return Me.korteOmschrijvingOvereenkomstField
			End Get
			Set
				Me.korteOmschrijvingOvereenkomstField = value
				Me.RaisePropertyChanged("korteOmschrijvingOvereenkomst")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' One item in a request to end records. Its six string fields identify the record by holder,
	''' authorised party, dates, type and overeenkomst code.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
	Public Class beeindigenVastleggenType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private relatienummerHouderField As String

		Private relatienummerGemachtigdeField As String

		''' <summary>
		''' datumIngang and datumEinde are raw strings, and nothing here compares them or checks
		''' that the start comes before the end.
		''' </summary>
		Private datumIngangField As String

		Private datumEindeField As String

		Private typeMachtigingField As String

		Private codeOvereenkomstField As String

		<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
		Public Property relatienummerHouder() As String
			Get
				Return Me.relatienummerHouderField
			End Get
			Set
				Me.relatienummerHouderField = value
				Me.RaisePropertyChanged("relatienummerHouder")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
		Public Property relatienummerGemachtigde() As String
			Get
				Return Me.relatienummerGemachtigdeField
			End Get
			Set
				Me.relatienummerGemachtigdeField = value
				Me.RaisePropertyChanged("relatienummerGemachtigde")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=2)> _
		Public Property datumIngang() As String
			Get
				Return Me.datumIngangField
			End Get
			Set
				Me.datumIngangField = value
				Me.RaisePropertyChanged("datumIngang")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=3)> _
		Public Property datumEinde() As String
			Get
				Return Me.datumEindeField
			End Get
			Set
				Me.datumEindeField = value
				Me.RaisePropertyChanged("datumEinde")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=4)> _
		Public Property typeMachtiging() As String
			Get
				Return Me.typeMachtigingField
			End Get
			Set
				Me.typeMachtigingField = value
				Me.RaisePropertyChanged("typeMachtiging")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=5)> _
		Public Property codeOvereenkomst() As String
			Get
				Return Me.codeOvereenkomstField
			End Get
			Set
				Me.codeOvereenkomstField = value
				Me.RaisePropertyChanged("codeOvereenkomst")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' Shared base for the record-changing requests and responses, holding requestID and actie. The
	''' four XmlInclude entries register the subclasses so a value declared as this type can be
	''' serialized as any of them.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0"), _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(beeindigenMachtigingenResponseType)), _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(beeindigenMachtigingenRequestType)), _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMachtigingenResponseType)), _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(vastleggenMachtigingenRequestType))> _
	Public Class vastleggenMachtigingenType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private requestIDField As String

		''' <summary>
		''' Action string, passed through unchanged. This class does not restrict which actions are
		''' allowed.
		''' </summary>
		Private actieField As String

		<System.Xml.Serialization.XmlElementAttribute(Order:=0)> _
		Public Property requestID() As String
			Get
				Return Me.requestIDField
			End Get
			Set
				Me.requestIDField = value
				Me.RaisePropertyChanged("requestID")
			End Set
		End Property

		<System.Xml.Serialization.XmlElementAttribute(Order:=1)> _
		Public Property actie() As String
			Get
				Return Me.actieField
			End Get
			Set
				Me.actieField = value
				Me.RaisePropertyChanged("actie")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' Response to ending records. It adds an array of per-item outcomes after the inherited
	''' requestID and actie elements.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
	Public Class beeindigenMachtigingenResponseType
		Inherits BrireTix.ref.nl.minlnv.machtigingen.v3.vastleggenMachtigingenType

		''' <summary>
		''' Item i of this array corresponds to the i-th machtigingEinde sent, as far as the service
		''' keeps that order. Nothing in this class enforces the match.
		''' </summary>
		Private machtigingEindeResponseField() As BrireTix.ref.nl.minlnv.machtigingen.v3.beeindigenResponseVastleggenType

		<System.Xml.Serialization.XmlElementAttribute("machtigingEindeResponse", Order:=0)> _
		Public Property machtigingEindeResponse() As BrireTix.ref.nl.minlnv.machtigingen.v3.beeindigenResponseVastleggenType()
			Get
				Return Me.machtigingEindeResponseField
			End Get
			Set
				Me.machtigingEindeResponseField = value
				Me.RaisePropertyChanged("machtigingEindeResponse")
			End Set
		End Property
	End Class

	''' <summary>
	''' Request to end one or more records in a single call. It carries requestID, actie and the
	''' list of items.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), _
	 System.SerializableAttribute(), _
	 System.Diagnostics.DebuggerStepThroughAttribute(), _
	 System.ComponentModel.DesignerCategoryAttribute("code"), _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")> _
	Public Class beeindigenMachtigingenRequestType
		Inherits BrireTix.ref.nl.minlnv.machtigingen.v3.vastleggenMachtigingenType

		''' <summary>
		''' Each item serializes as a repeated machtigingEinde element. A Nothing array sends none,
		''' which is a request with no items.
		''' </summary>
		Private machtigingEindeField() As BrireTix.ref.nl.minlnv.machtigingen.v3.beeindigenVastleggenType

		<System.Xml.Serialization.XmlElementAttribute("machtigingEinde", Order:=0)> _
		Public Property machtigingEinde() As BrireTix.ref.nl.minlnv.machtigingen.v3.beeindigenVastleggenType()
			Get
				Return Me.machtigingEindeField
			End Get
			Set
				' Raised through the base class's protected method, so subscribers to a
				' vastleggenMachtigingenType reference also see this change.
				Me.machtigingEindeField = value
				Me.RaisePropertyChanged("machtigingEinde")
			End Set
		End Property
	End Class

End Namespace
