' Holds the message shapes that XmlSerializer reads and writes for two exchanges. The first is a
' selection request for merk bestellingen; its response type inherits every selection field and
' adds aantallen, bestellijst and verwerkingsresultaat. The second is a request that selects
' periode van verantwoordelijkheid mutaties by aanvraagnummer and orderVolgnummer, along with the
' nested types of the mutaties container. Each class keeps one private backing field per property,
' and every setter stores the value and then raises PropertyChanged with that property's name, so
' listeners see each assignment, even one that repeats the current value. Element order on the
' wire follows the Order arguments, optional numeric elements are gated by companion Specified
' flags, and arrays become repeated sibling elements.
Namespace ref.nl.minlnv.mutaties.v3

	''' <summary>
	''' XmlInclude registers the response subclass with the serializer, so a serializer built for
	''' this request type can also write and read a verstrekkenMerkBestellingenResponseType
	''' instance, marking it with xsi:type. Without it, serializing a response through a reference
	''' typed as this class fails with an unexpected-type error.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0"),
    System.Xml.Serialization.XmlIncludeAttribute(GetType(verstrekkenMerkBestellingenResponseType))>
	Public Class verstrekkenMerkBestellingenRequestType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' Every field starts as Nothing or zero and keeps that value until a setter or the
		''' deserializer assigns it. A string left as Nothing is left out of the output rather than
		''' written as an empty element.
		''' </summary>
		Private requestIdField As String

		Private selAanvraagnummerField As String

		Private selOrderVolgnummerField As String

		''' <summary>
		''' An Integer cannot hold Nothing, so whether this element is present is tracked by the
		''' flag below rather than by the value. A message read without selBestelnrLaag leaves this
		''' at 0.
		''' </summary>
		Private selBestelnrLaagField As Integer

		''' <summary>
		''' XmlSerializer consults this flag through selBestelnrLaagSpecified. When it is False the
		''' selBestelnrLaag element is not written, and on reading it becomes True only if the
		''' element was present.
		''' </summary>
		Private selBestelnrLaagFieldSpecified As Boolean

		Private selBestelnrHoogField As Integer

		Private selBestelnrHoogFieldSpecified As Boolean

		''' <summary>
		''' A Nothing array and an empty array both produce no selInfoProdCode elements, so the two
		''' cannot be told apart after a round trip.
		''' </summary>
		Private selInfoProdCodeField() As String

		''' <summary>
		''' Each Integer becomes its own selDierSoort element, in array order. For example, {1, 3}
		''' is written as two consecutive selDierSoort elements holding 1 and 3, with no wrapping
		''' element around them.
		''' </summary>
		Private selDierSoortField() As Integer

		Private selCodeMerktypeField As String

		Private selCodeSoortMerkField As String

		Private selRelatienummerHouderField As String

		''' <summary>
		''' Paired with aantalMerkenPerPortieFieldSpecified, just as portienr and both bestelnr
		''' bounds have flags. These four numeric selection values are the only members of this
		''' class whose presence needs a separate flag, because every other member is a reference
		''' type that can be Nothing.
		''' </summary>
		Private aantalMerkenPerPortieField As Integer

		Private aantalMerkenPerPortieFieldSpecified As Boolean

		Private portienrField As Integer

		Private portienrFieldSpecified As Boolean

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>
		Public Property requestId() As String
			Get
				' Getters return the field directly, so reading a property never raises a
				' notification or changes state.
				Return Me.requestIdField
			End Get
			Set
				Me.requestIdField = Value
				' The literal matches the property name so that handlers filtering on PropertyName
				' recognize it. Renaming the property without changing this string would send
				' notifications under the old name.
				Me.RaisePropertyChanged("requestId")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)>
		Public Property selAanvraagnummer() As String
			Get
				Return Me.selAanvraagnummerField
			End Get
			Set
				Me.selAanvraagnummerField = Value
				Me.RaisePropertyChanged("selAanvraagnummer")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=2)>
		Public Property selOrderVolgnummer() As String
			Get
				Return Me.selOrderVolgnummerField
			End Get
			Set
				Me.selOrderVolgnummerField = Value
				Me.RaisePropertyChanged("selOrderVolgnummer")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=3)>
		Public Property selBestelnrLaag() As Integer
			Get
				Return Me.selBestelnrLaagField
			End Get
			Set
				' Setting the value alone does not mark it for output. For example, assigning 100
				' here while selBestelnrLaagSpecified stays False sends a request with no
				' selBestelnrLaag element at all.
				Me.selBestelnrLaagField = Value
				Me.RaisePropertyChanged("selBestelnrLaag")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>
		Public Property selBestelnrLaagSpecified() As Boolean
			Get
				Return Me.selBestelnrLaagFieldSpecified
			End Get
			Set
				' Changing the flag raises its own notification under the Specified name, separate
				' from any notification for the value it governs.
				Me.selBestelnrLaagFieldSpecified = Value
				Me.RaisePropertyChanged("selBestelnrLaagSpecified")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=4)>
		Public Property selBestelnrHoog() As Integer
			Get
				Return Me.selBestelnrHoogField
			End Get
			Set
				' The bound is stored as given, with no comparison against selBestelnrLaag, and it
				' is written only when selBestelnrHoogSpecified is True.
				Me.selBestelnrHoogField = Value
				Me.RaisePropertyChanged("selBestelnrHoog")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>
		Public Property selBestelnrHoogSpecified() As Boolean
			Get
				Return Me.selBestelnrHoogFieldSpecified
			End Get
			Set
				Me.selBestelnrHoogFieldSpecified = Value
				Me.RaisePropertyChanged("selBestelnrHoogSpecified")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute("selInfoProdCode", Order:=5)>
		Public Property selInfoProdCode() As String()
			Get
				' The stored array itself is returned, so a caller that changes one of its
				' elements alters this object's content without any notification.
				Return Me.selInfoProdCodeField
			End Get
			Set
				' Only the array reference is kept. Changing an element in place afterwards alters
				' what gets serialized but raises nothing; only assigning a new array notifies.
				Me.selInfoProdCodeField = Value
				Me.RaisePropertyChanged("selInfoProdCode")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute("selDierSoort", Order:=6)>
		Public Property selDierSoort() As Integer()
			Get
				Return Me.selDierSoortField
			End Get
			Set
				Me.selDierSoortField = Value
				Me.RaisePropertyChanged("selDierSoort")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=7)>
		Public Property selCodeMerktype() As String
			Get
				Return Me.selCodeMerktypeField
			End Get
			Set
				Me.selCodeMerktypeField = Value
				Me.RaisePropertyChanged("selCodeMerktype")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=8)>
		Public Property selCodeSoortMerk() As String
			Get
				Return Me.selCodeSoortMerkField
			End Get
			Set
				Me.selCodeSoortMerkField = Value
				Me.RaisePropertyChanged("selCodeSoortMerk")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=9)>
		Public Property selRelatienummerHouder() As String
			Get
				Return Me.selRelatienummerHouderField
			End Get
			Set
				Me.selRelatienummerHouderField = Value
				Me.RaisePropertyChanged("selRelatienummerHouder")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=10)>
		Public Property aantalMerkenPerPortie() As Integer
			Get
				Return Me.aantalMerkenPerPortieField
			End Get
			Set
				' As with the other Specified pairs, a value of 0 with its flag True is emitted as
				' an element containing 0. With the flag False the element is left out whatever
				' the value.
				Me.aantalMerkenPerPortieField = Value
				Me.RaisePropertyChanged("aantalMerkenPerPortie")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>
		Public Property aantalMerkenPerPortieSpecified() As Boolean
			Get
				Return Me.aantalMerkenPerPortieFieldSpecified
			End Get
			Set
				Me.aantalMerkenPerPortieFieldSpecified = Value
				Me.RaisePropertyChanged("aantalMerkenPerPortieSpecified")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=11)>
		Public Property portienr() As Integer
			Get
				Return Me.portienrField
			End Get
			Set
				' portienr follows the same rule: it is written only together with
				' portienrSpecified set to True.
				Me.portienrField = Value
				Me.RaisePropertyChanged("portienr")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlIgnoreAttribute()>
		Public Property portienrSpecified() As Boolean
			Get
				Return Me.portienrFieldSpecified
			End Get
			Set
				Me.portienrFieldSpecified = Value
				Me.RaisePropertyChanged("portienrSpecified")
			End Set
		End Property

		''' <summary>
		''' A single event serves both this class and the response subclass, whose setters call the
		''' inherited RaisePropertyChanged instead of declaring an event of their own.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		''' <summary>
		''' Protected so the subclass can notify for its own properties. RaiseEvent does nothing
		''' when no handler is attached, so setters and the deserializer can assign values before
		''' any listener exists.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' As a subclass of the request type, a response can carry all twelve selection elements of the
	''' request, in their own order, ahead of aantallen, bestellijst and verwerkingsresultaat. This
	''' is because XmlSerializer writes base-class members before derived ones.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
	Public Class verstrekkenMerkBestellingenResponseType
		Inherits verstrekkenMerkBestellingenRequestType

		''' <summary>
		''' Order numbering restarts at 0 in this class. The values sequence only these three
		''' elements, which follow the inherited ones.
		''' </summary>
		Private aantallenField As aantallenType

		Private bestellijstField As bestellijstType

		Private verwerkingsresultaatField As verwerkingsresultaatType

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>
		Public Property aantallen() As aantallenType
			Get
				Return Me.aantallenField
			End Get
			Set
				Me.aantallenField = Value
				' Notifications for these three properties go through the base class's
				' PropertyChanged event, so one subscription on a response object covers inherited
				' and own properties alike.
				Me.RaisePropertyChanged("aantallen")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)>
		Public Property bestellijst() As bestellijstType
			Get
				Return Me.bestellijstField
			End Get
			Set
				' Assigning a new bestellijst notifies only here; changes made inside the nested
				' object do not surface on this response.
				Me.bestellijstField = Value
				Me.RaisePropertyChanged("bestellijst")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=2)>
		Public Property verwerkingsresultaat() As verwerkingsresultaatType
			Get
				Return Me.verwerkingsresultaatField
			End Get
			Set
				Me.verwerkingsresultaatField = Value
				Me.RaisePropertyChanged("verwerkingsresultaat")
			End Set
		End Property
	End Class

	''' <summary>
	''' Declared in a different XML namespace from the other types here, so its child elements carry
	''' that namespace even when they sit inside a response element from the mutaties namespace.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v3_0")>
	Public Class verwerkingsresultaatType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' All four outcome members are plain strings kept exactly as received. None is derived
		''' from another; succesIndicator is not computed from foutcode or soortFoutIndicator.
		''' </summary>
		Private foutcodeField As String

		Private foutmeldingField As String

		Private soortFoutIndicatorField As String

		Private succesIndicatorField As String

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>
		Public Property foutcode() As String
			Get
				Return Me.foutcodeField
			End Get
			Set
				Me.foutcodeField = Value
				Me.RaisePropertyChanged("foutcode")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)>
		Public Property foutmelding() As String
			Get
				Return Me.foutmeldingField
			End Get
			Set
				Me.foutmeldingField = Value
				Me.RaisePropertyChanged("foutmelding")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=2)>
		Public Property soortFoutIndicator() As String
			Get
				Return Me.soortFoutIndicatorField
			End Get
			Set
				Me.soortFoutIndicatorField = Value
				Me.RaisePropertyChanged("soortFoutIndicator")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=3)>
		Public Property succesIndicator() As String
			Get
				Return Me.succesIndicatorField
			End Get
			Set
				Me.succesIndicatorField = Value
				Me.RaisePropertyChanged("succesIndicator")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' Holds one period record. A nested redenWijziging is the only member that is not a string.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
	Public Class periodeVanVerantwoordelijkheidDataType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private relatienummerHouderField As String

		Private ubnField As String

		''' <summary>
		''' Dates are strings, so whatever text the message holds in datumIngang and datumEinde is
		''' kept verbatim, with no parsing or validation. A message without datumEinde leaves it
		''' Nothing and writes no element for it.
		''' </summary>
		Private datumIngangField As String

		Private datumEindeField As String

		''' <summary>
		''' When this is Nothing, the whole redenWijziging element is left out. An instance whose
		''' two strings are both Nothing still writes an empty redenWijziging element.
		''' </summary>
		Private redenWijzigingField As redenWijzigingType

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>
		Public Property relatienummerHouder() As String
			Get
				Return Me.relatienummerHouderField
			End Get
			Set
				Me.relatienummerHouderField = Value
				Me.RaisePropertyChanged("relatienummerHouder")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)>
		Public Property ubn() As String
			Get
				Return Me.ubnField
			End Get
			Set
				Me.ubnField = Value
				Me.RaisePropertyChanged("ubn")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=2)>
		Public Property datumIngang() As String
			Get
				Return Me.datumIngangField
			End Get
			Set
				Me.datumIngangField = Value
				Me.RaisePropertyChanged("datumIngang")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=3)>
		Public Property datumEinde() As String
			Get
				Return Me.datumEindeField
			End Get
			Set
				Me.datumEindeField = Value
				Me.RaisePropertyChanged("datumEinde")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=4)>
		Public Property redenWijziging() As redenWijzigingType
			Get
				Return Me.redenWijzigingField
			End Get
			Set
				Me.redenWijzigingField = Value
				Me.RaisePropertyChanged("redenWijziging")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' Pairs a code with its description as two ordered child elements; this class requires neither
	''' of them.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
	Public Class redenWijzigingType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private redenWijzigingCodeField As String

		Private redenWijzigingOmschrijvingField As String

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>
		Public Property redenWijzigingCode() As String
			Get
				Return Me.redenWijzigingCodeField
			End Get
			Set
				Me.redenWijzigingCodeField = Value
				Me.RaisePropertyChanged("redenWijzigingCode")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)>
		Public Property redenWijzigingOmschrijving() As String
			Get
				Return Me.redenWijzigingOmschrijvingField
			End Get
			Set
				Me.redenWijzigingOmschrijvingField = Value
				Me.RaisePropertyChanged("redenWijzigingOmschrijving")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' One mutation record: a timestamp string, a kind string, and the pvdData record it concerns.
	''' The three are independent properties, so any combination of them may be Nothing.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
	Public Class periodeVanVerantwoordelijkheidMutatieType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private mutatieDatumTijdField As String

		Private mutatieSoortField As String

		Private pvdDataField As periodeVanVerantwoordelijkheidDataType

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>
		Public Property mutatieDatumTijd() As String
			Get
				Return Me.mutatieDatumTijdField
			End Get
			Set
				Me.mutatieDatumTijdField = Value
				Me.RaisePropertyChanged("mutatieDatumTijd")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)>
		Public Property mutatieSoort() As String
			Get
				Return Me.mutatieSoortField
			End Get
			Set
				Me.mutatieSoortField = Value
				Me.RaisePropertyChanged("mutatieSoort")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=2)>
		Public Property pvdData() As periodeVanVerantwoordelijkheidDataType
			Get
				Return Me.pvdDataField
			End Get
			Set
				' Replacing pvdData notifies only for pvdData. Assignments inside the nested
				' object raise events on that object, not on this one.
				Me.pvdDataField = Value
				Me.RaisePropertyChanged("pvdData")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' Groups identifying strings and a creation timestamp, then mutatiePeriode, then any number of
	''' pvdMutatie records, in that element order.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
	Public Class periodeVanVerantwoordelijkheidMutatiesType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		Private infoProdCodeField As String

		Private aanvraagnummerField As String

		Private orderVolgnummerField As String

		Private aanmaakDatumTijdField As String

		Private mutatiePeriodeField As periodeType

		''' <summary>
		''' Written as repeated pvdMutatie elements directly under this element, one per array
		''' entry. With three entries the output has three sibling pvdMutatie elements following
		''' mutatiePeriode.
		''' </summary>
		Private pvdMutatieField() As periodeVanVerantwoordelijkheidMutatieType

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>
		Public Property infoProdCode() As String
			Get
				Return Me.infoProdCodeField
			End Get
			Set
				Me.infoProdCodeField = Value
				Me.RaisePropertyChanged("infoProdCode")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)>
		Public Property aanvraagnummer() As String
			Get
				Return Me.aanvraagnummerField
			End Get
			Set
				Me.aanvraagnummerField = Value
				Me.RaisePropertyChanged("aanvraagnummer")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=2)>
		Public Property orderVolgnummer() As String
			Get
				Return Me.orderVolgnummerField
			End Get
			Set
				Me.orderVolgnummerField = Value
				Me.RaisePropertyChanged("orderVolgnummer")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=3)>
		Public Property aanmaakDatumTijd() As String
			Get
				Return Me.aanmaakDatumTijdField
			End Get
			Set
				Me.aanmaakDatumTijdField = Value
				Me.RaisePropertyChanged("aanmaakDatumTijd")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=4)>
		Public Property mutatiePeriode() As periodeType
			Get
				Return Me.mutatiePeriodeField
			End Get
			Set
				Me.mutatiePeriodeField = Value
				Me.RaisePropertyChanged("mutatiePeriode")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute("pvdMutatie", Order:=5)>
		Public Property pvdMutatie() As periodeVanVerantwoordelijkheidMutatieType()
			Get
				Return Me.pvdMutatieField
			End Get
			Set
				' The array reference is stored as passed. Adding records means assigning a new,
				' longer array, since VB arrays cannot grow in place.
				Me.pvdMutatieField = Value
				Me.RaisePropertyChanged("pvdMutatie")
			End Set
		End Property

		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class

	''' <summary>
	''' Carries only three identifying strings and none of the range, array or Specified members of
	''' the merk request, so each member here is left out of the XML simply by leaving it Nothing.
	''' XmlInclude lets a serializer for this type also handle
	''' verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType instances.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),
    System.SerializableAttribute(),
    System.Diagnostics.DebuggerStepThroughAttribute(),
    System.ComponentModel.DesignerCategoryAttribute("code"),
    System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0"),
    System.Xml.Serialization.XmlIncludeAttribute(GetType(verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType))>
	Public Class verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequestType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged

		''' <summary>
		''' requestId has the same name and Order as in the merk request type. The two classes share
		''' no base, though, so code cannot handle them through a common type.
		''' </summary>
		Private requestIdField As String

		Private selAanvraagnummerField As String

		Private selOrderVolgnummerField As String

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>
		Public Property requestId() As String
			Get
				Return Me.requestIdField
			End Get
			Set
				Me.requestIdField = Value
				Me.RaisePropertyChanged("requestId")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)>
		Public Property selAanvraagnummer() As String
			Get
				Return Me.selAanvraagnummerField
			End Get
			Set
				Me.selAanvraagnummerField = Value
				Me.RaisePropertyChanged("selAanvraagnummer")
			End Set
		End Property

		''' <remarks/>
		<System.Xml.Serialization.XmlElementAttribute(Order:=2)>
		Public Property selOrderVolgnummer() As String
			Get
				Return Me.selOrderVolgnummerField
			End Get
			Set
				Me.selOrderVolgnummerField = Value
				Me.RaisePropertyChanged("selOrderVolgnummer")
			End Set
		End Property

		''' <summary>
		''' This class declares its own event and raiser, separate from the merk request's. A
		''' handler attached to one request type never hears changes on the other.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
End Namespace
