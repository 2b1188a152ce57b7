' Defines XML-serializable data classes for animal records: dierenRequestType carries selection
' criteria for a query, and overigeDierenType groups one dierDetailsType with repeated sections
' about the same animal. Each class keeps its values in private backing fields, and every property
' setter stores the new value and then raises PropertyChanged with that property's name.
' XmlSerializer reads and writes the classes through these public properties, using the Order
' values to fix element sequence. Integer properties come with a paired Specified flag that
' decides whether the element appears at all, while strings and arrays are left out when they are
' Nothing.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.dieren.v3
	
	''' <summary>
	''' Every public property of this class except the two Specified flags maps to an XML element in
	''' the namespace given on the type. The XmlInclude attribute registers dierenResponseType with
	''' any XmlSerializer built for dierenRequestType, so an instance of it can be written or read
	''' where this type is expected. DebuggerStepThrough makes the debugger step over these simple
	''' accessors.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0"),  _
	 System.Xml.Serialization.XmlIncludeAttribute(GetType(dierenResponseType))>  _
	Public Class dierenRequestType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' Holds the text of the first element (Order 0). It is Nothing until set, and a Nothing
		''' value produces no element at all, while an empty string produces an empty element.
		''' </summary>
		Private requestIDField As String
		
		''' <summary>
		''' Integer defaults to 0, so a missing element and an explicit 0 look the same here;
		''' selDierSoortFieldSpecified is what tells them apart.
		''' </summary>
		Private selDierSoortField As Integer
		
		''' <summary>
		''' False by default, which keeps selDierSoort out of the XML until a caller sets
		''' selDierSoortSpecified to True.
		''' </summary>
		Private selDierSoortFieldSpecified As Boolean
		
		Private selDierLandcodeField As String
		
		Private selDierLevensnummerField As String
		
		Private selRelatienummerHouderField As String
		
		Private selMeldingeenheidField As String
		
		Private selDierOorspronkelijkeIDField As String
		
		''' <summary>
		''' Dates are stored as plain text, so nothing here parses, normalises or checks their
		''' format; whatever string is set is sent as written.
		''' </summary>
		Private selPeilDatumField As String
		
		''' <summary>
		''' Together with selPeilDatumField this forms a low/high pair, but this class does not
		''' check that the first value comes before the second.
		''' </summary>
		Private selPeilDatumHoogField As String
		
		Private selDierWerknummerField As String
		
		Private selDierWerknummerHoogField As String
		
		Private selMoederLandcodeField As String
		
		Private selMoederLevensnummerField As String
		
		''' <summary>
		''' Like the Peil pair, the Laag/Hoog birth-date bounds are independent strings with no
		''' cross-check between them.
		''' </summary>
		Private selGeboorteDatumLaagField As String
		
		Private selGeboorteDatumHoogField As String
		
		Private selDierGeslachtField As String
		
		Private selVlagsoortCodeRedenField As String
		
		''' <summary>
		''' The ind fields are strings rather than Booleans, so the exact text placed in them is
		''' what goes into the XML.
		''' </summary>
		Private indDierMetVlagOverslaanField As String
		
		Private indExportwaardigheidField As String
		
		Private selCodeExportwaardigheidField As String
		
		''' <summary>
		''' Same pattern as selDierSoortField: the value is only written when aantalFieldSpecified
		''' is True.
		''' </summary>
		Private aantalField As Integer
		
		Private aantalFieldSpecified As Boolean
		
		''' <summary>
		''' Once any serialized member carries an Order, XmlSerializer requires all of them to have
		''' one, so a new element property added without Order makes serializer construction fail.
		''' Elements are written in ascending Order, 0 through 20 here.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
		Public Property requestID() As String
			Get
				Return Me.requestIDField
			End Get
			Set
				' The value is stored before the event fires, so a PropertyChanged handler that
				' reads the property already sees the new value.
				Me.requestIDField = value
				' The event fires on every assignment, even when the new value equals the old one,
				' so handlers must tolerate repeated notifications.
				Me.RaisePropertyChanged("requestID")
			End Set
		End Property
		
		''' <summary>
		''' XmlSerializer writes this element only when selDierSoortSpecified is True. For example,
		''' setting selDierSoort = 3 alone produces no element, and setting selDierSoortSpecified =
		''' True as well produces one with 3. When reading, a present element sets the flag to True.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
		Public Property selDierSoort() As Integer
			Get
				Return Me.selDierSoortField
			End Get
			Set
				Me.selDierSoortField = value
				Me.RaisePropertyChanged("selDierSoort")
			End Set
		End Property
		
		''' <summary>
		''' XmlIgnore keeps the flag itself out of the XML, while XmlSerializer still uses it by
		''' naming convention to decide whether selDierSoort is written.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property selDierSoortSpecified() As Boolean
			Get
				Return Me.selDierSoortFieldSpecified
			End Get
			Set
				' Setting the flag raises its own notification, separate from the one raised by
				' selDierSoort, so a caller that sets both receives two events.
				Me.selDierSoortFieldSpecified = value
				Me.RaisePropertyChanged("selDierSoortSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
		Public Property selDierLandcode() As String
			Get
				Return Me.selDierLandcodeField
			End Get
			Set
				Me.selDierLandcodeField = value
				Me.RaisePropertyChanged("selDierLandcode")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
		Public Property selDierLevensnummer() As String
			Get
				Return Me.selDierLevensnummerField
			End Get
			Set
				Me.selDierLevensnummerField = value
				Me.RaisePropertyChanged("selDierLevensnummer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
		Public Property selRelatienummerHouder() As String
			Get
				Return Me.selRelatienummerHouderField
			End Get
			Set
				Me.selRelatienummerHouderField = value
				Me.RaisePropertyChanged("selRelatienummerHouder")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
		Public Property selMeldingeenheid() As String
			Get
				Return Me.selMeldingeenheidField
			End Get
			Set
				Me.selMeldingeenheidField = value
				Me.RaisePropertyChanged("selMeldingeenheid")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
		Public Property selDierOorspronkelijkeID() As String
			Get
				Return Me.selDierOorspronkelijkeIDField
			End Get
			Set
				Me.selDierOorspronkelijkeIDField = value
				Me.RaisePropertyChanged("selDierOorspronkelijkeID")
			End Set
		End Property
		
		''' <summary>
		''' Sent exactly as stored: since the type is String, XmlSerializer applies no date
		''' formatting.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
		Public Property selPeilDatum() As String
			Get
				Return Me.selPeilDatumField
			End Get
			Set
				Me.selPeilDatumField = value
				Me.RaisePropertyChanged("selPeilDatum")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
		Public Property selPeilDatumHoog() As String
			Get
				Return Me.selPeilDatumHoogField
			End Get
			Set
				Me.selPeilDatumHoogField = value
				Me.RaisePropertyChanged("selPeilDatumHoog")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
		Public Property selDierWerknummer() As String
			Get
				Return Me.selDierWerknummerField
			End Get
			Set
				Me.selDierWerknummerField = value
				Me.RaisePropertyChanged("selDierWerknummer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
		Public Property selDierWerknummerHoog() As String
			Get
				Return Me.selDierWerknummerHoogField
			End Get
			Set
				Me.selDierWerknummerHoogField = value
				Me.RaisePropertyChanged("selDierWerknummerHoog")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
		Public Property selMoederLandcode() As String
			Get
				Return Me.selMoederLandcodeField
			End Get
			Set
				Me.selMoederLandcodeField = value
				Me.RaisePropertyChanged("selMoederLandcode")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
		Public Property selMoederLevensnummer() As String
			Get
				Return Me.selMoederLevensnummerField
			End Get
			Set
				Me.selMoederLevensnummerField = value
				Me.RaisePropertyChanged("selMoederLevensnummer")
			End Set
		End Property
		
		''' <summary>
		''' A low bound with no matching high bound, or the reverse, is allowed here, because each
		''' element is optional on its own.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
		Public Property selGeboorteDatumLaag() As String
			Get
				Return Me.selGeboorteDatumLaagField
			End Get
			Set
				Me.selGeboorteDatumLaagField = value
				Me.RaisePropertyChanged("selGeboorteDatumLaag")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
		Public Property selGeboorteDatumHoog() As String
			Get
				Return Me.selGeboorteDatumHoogField
			End Get
			Set
				Me.selGeboorteDatumHoogField = value
				Me.RaisePropertyChanged("selGeboorteDatumHoog")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
		Public Property selDierGeslacht() As String
			Get
				Return Me.selDierGeslachtField
			End Get
			Set
				Me.selDierGeslachtField = value
				Me.RaisePropertyChanged("selDierGeslacht")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
		Public Property selVlagsoortCodeReden() As String
			Get
				Return Me.selVlagsoortCodeRedenField
			End Get
			Set
				Me.selVlagsoortCodeRedenField = value
				Me.RaisePropertyChanged("selVlagsoortCodeReden")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
		Public Property indDierMetVlagOverslaan() As String
			Get
				Return Me.indDierMetVlagOverslaanField
			End Get
			Set
				Me.indDierMetVlagOverslaanField = value
				Me.RaisePropertyChanged("indDierMetVlagOverslaan")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
		Public Property indExportwaardigheid() As String
			Get
				Return Me.indExportwaardigheidField
			End Get
			Set
				Me.indExportwaardigheidField = value
				Me.RaisePropertyChanged("indExportwaardigheid")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
		Public Property selCodeExportwaardigheid() As String
			Get
				Return Me.selCodeExportwaardigheidField
			End Get
			Set
				Me.selCodeExportwaardigheidField = value
				Me.RaisePropertyChanged("selCodeExportwaardigheid")
			End Set
		End Property
		
		''' <summary>
		''' The last element (Order 20), and the second Integer with a Specified partner. Any value,
		''' including 0, is written only when aantalSpecified is True.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
		Public Property aantal() As Integer
			Get
				Return Me.aantalField
			End Get
			Set
				Me.aantalField = value
				Me.RaisePropertyChanged("aantal")
			End Set
		End Property
		
		''' <summary>
		''' For example, leaving aantalSpecified False while aantal = 5 writes no aantal element at
		''' all. After reading, a False flag means the element was absent and aantal is still 0.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property aantalSpecified() As Boolean
			Get
				Return Me.aantalFieldSpecified
			End Get
			Set
				Me.aantalFieldSpecified = value
				Me.RaisePropertyChanged("aantalSpecified")
			End Set
		End Property
		
		''' <summary>
		''' Handlers are called synchronously, on whatever thread runs the setter. XmlSerializer
		''' fills a freshly created instance, so no handler can be attached while it is reading.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		''' <summary>
		''' Protected, so a subclass can raise notifications for its own properties through the same
		''' event.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			' In Visual Basic, RaiseEvent does nothing when no handler is attached, so no null
			' check is needed.
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
	''' <summary>
	''' Groups one dierDetailsType record with six repeatable sections, serialized in the fixed
	''' order 0 to 6 under the same XML namespace as the other classes here.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
	Public Class overigeDierenType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged
		
		''' <summary>
		''' A single nested record. When it is Nothing, no dierDetails element is written.
		''' </summary>
		Private dierDetailsField As dierDetailsType
		
		''' <summary>
		''' Each array field can be Nothing, and a Nothing array produces no elements at all when
		''' serialized.
		''' </summary>
		Private dierDetailsVerblijfplaatsenField() As dierDetailsVerblijfplaatsenType
		
		Private dierBuitenlandseVerblijvenField() As dierBuitenlandseVerblijvenType
		
		Private dierVlaggenField() As dierDetailsVlaggenType
		
		Private dierNakomelingenField() As dierDetailsNakomelingenType
		
		Private opmerkingenExportwaardigheidField() As dierOpmerkingenExportwaardigheidType
		
		Private paspoortGegevensField() As paspoortGegevensType
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
		Public Property dierDetails() As dierDetailsType
			Get
				Return Me.dierDetailsField
			End Get
			Set
				Me.dierDetailsField = value
				Me.RaisePropertyChanged("dierDetails")
			End Set
		End Property
		
		''' <summary>
		''' Because XmlElement is placed directly on the array, each item is written as its own
		''' repeated dierDetailsVerblijfplaatsen element with no wrapping parent element. A
		''' three-item array therefore gives three sibling elements in position 1 of the sequence.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("dierDetailsVerblijfplaatsen", Order:=1)>  _
		Public Property dierDetailsVerblijfplaatsen() As dierDetailsVerblijfplaatsenType()
			Get
				Return Me.dierDetailsVerblijfplaatsenField
			End Get
			Set
				' Notification fires only when the whole array reference is replaced; changing an
				' element inside the existing array raises nothing here.
				Me.dierDetailsVerblijfplaatsenField = value
				Me.RaisePropertyChanged("dierDetailsVerblijfplaatsen")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("dierBuitenlandseVerblijven", Order:=2)>  _
		Public Property dierBuitenlandseVerblijven() As dierBuitenlandseVerblijvenType()
			Get
				Return Me.dierBuitenlandseVerblijvenField
			End Get
			Set
				Me.dierBuitenlandseVerblijvenField = value
				Me.RaisePropertyChanged("dierBuitenlandseVerblijven")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("dierVlaggen", Order:=3)>  _
		Public Property dierVlaggen() As dierDetailsVlaggenType()
			Get
				Return Me.dierVlaggenField
			End Get
			Set
				Me.dierVlaggenField = value
				Me.RaisePropertyChanged("dierVlaggen")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("dierNakomelingen", Order:=4)>  _
		Public Property dierNakomelingen() As dierDetailsNakomelingenType()
			Get
				Return Me.dierNakomelingenField
			End Get
			Set
				Me.dierNakomelingenField = value
				Me.RaisePropertyChanged("dierNakomelingen")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute("opmerkingenExportwaardigheid", Order:=5)>  _
		Public Property opmerkingenExportwaardigheid() As dierOpmerkingenExportwaardigheidType()
			Get
				Return Me.opmerkingenExportwaardigheidField
			End Get
			Set
				Me.opmerkingenExportwaardigheidField = value
				Me.RaisePropertyChanged("opmerkingenExportwaardigheid")
			End Set
		End Property
		
		''' <summary>
		''' The last section (Order 6). Its items follow all opmerkingenExportwaardigheid elements
		''' in the output.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute("paspoortGegevens", Order:=6)>  _
		Public Property paspoortGegevens() As paspoortGegevensType()
			Get
				Return Me.paspoortGegevensField
			End Get
			Set
				Me.paspoortGegevensField = value
				Me.RaisePropertyChanged("paspoortGegevens")
			End Set
		End Property
		
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		''' <summary>
		''' Same raiser as in the other classes. Each class has its own event, so a handler on this
		''' object does not see changes made inside its nested dierDetailsType.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
	''' <summary>
	''' Describes a single animal record in 35 ordered elements (Order 0 to 34). Nearly all values
	''' are strings, and the three Integer values each have a Specified flag.
	''' </summary>
	<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
	 System.SerializableAttribute(),  _
	 System.Diagnostics.DebuggerStepThroughAttribute(),  _
	 System.ComponentModel.DesignerCategoryAttribute("code"),  _
	 System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
	Public Class dierDetailsType
		Inherits Object
		Implements System.ComponentModel.INotifyPropertyChanged
		
		Private dierLandcodeField As String
		
		Private dierLevensnummerField As String
		
		Private dierWerknummerField As String
		
		''' <summary>
		''' Written only when dierSoortFieldSpecified is True; otherwise the element is left out and
		''' a reader sees the default 0.
		''' </summary>
		Private dierSoortField As Integer
		
		Private dierSoortFieldSpecified As Boolean
		
		Private dierCategorieField As String
		
		Private geboorteDatumField As String
		
		Private importDatumField As String
		
		Private dierHaarkleurField As String
		
		Private dierGeslachtField As String
		
		Private dierOorspronkelijkeIdentificatieField As String
		
		Private dierHerkomstLandcodeField As String
		
		Private dierOorsprongLandcodeField As String
		
		Private dierKalfdatumField As String
		
		Private dierPremiestatusField As String
		
		Private dierEinddatumField As String
		
		Private dierRedenEindeField As String
		
		Private moederLandcodeField As String
		
		Private moederLevensnummerField As String
		
		Private moederWerknummerField As String
		
		Private moederGeboorteDatumField As String
		
		Private moederGeslachtField As String
		
		Private moederHaarkleurField As String
		
		''' <summary>
		''' The two counts follow the same Specified rule, independently of each other. One can be
		''' sent while the other is left out.
		''' </summary>
		Private aantalEnkelExportwaardigheidField As Integer
		
		Private aantalEnkelExportwaardigheidFieldSpecified As Boolean
		
		Private aantalDubbelExportwaardigheidField As Integer
		
		Private aantalDubbelExportwaardigheidFieldSpecified As Boolean
		
		Private brondatabaseField As String
		
		Private dierAliasLandcodeField As String
		
		Private dierAliasLevensnummerField As String
		
		Private dierAliasWerknummerField As String
		
		Private dierTijdelijkLandcodeField As String
		
		Private dierTijdelijkLevensnummerField As String
		
		Private dierTijdelijkWerknummerField As String
		
		Private dierVervangenLandcodeField As String
		
		Private dierVervangenLevensnummerField As String
		
		Private dierVervangenWerknummerField As String
		
		''' <summary>
		''' Backs the final element (Order 34). Like the other dates in this class, it is kept as
		''' unparsed text.
		''' </summary>
		Private datumLaatsteMutatieDierkenmerkenField As String
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
		Public Property dierLandcode() As String
			Get
				Return Me.dierLandcodeField
			End Get
			Set
				Me.dierLandcodeField = value
				Me.RaisePropertyChanged("dierLandcode")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
		Public Property dierLevensnummer() As String
			Get
				Return Me.dierLevensnummerField
			End Get
			Set
				Me.dierLevensnummerField = value
				Me.RaisePropertyChanged("dierLevensnummer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
		Public Property dierWerknummer() As String
			Get
				Return Me.dierWerknummerField
			End Get
			Set
				Me.dierWerknummerField = value
				Me.RaisePropertyChanged("dierWerknummer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
		Public Property dierSoort() As Integer
			Get
				Return Me.dierSoortField
			End Get
			Set
				Me.dierSoortField = value
				Me.RaisePropertyChanged("dierSoort")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property dierSoortSpecified() As Boolean
			Get
				Return Me.dierSoortFieldSpecified
			End Get
			Set
				Me.dierSoortFieldSpecified = value
				Me.RaisePropertyChanged("dierSoortSpecified")
			End Set
		End Property
		
		''' <summary>
		''' DataType integer marks the element as xs:integer, which has no fixed size limit, so the
		''' value is held as text rather than an Integer, and numbers outside the Int32 range can
		''' still be carried.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(DataType:="integer", Order:=4)>  _
		Public Property dierCategorie() As String
			Get
				Return Me.dierCategorieField
			End Get
			Set
				Me.dierCategorieField = value
				Me.RaisePropertyChanged("dierCategorie")
			End Set
		End Property
		
		''' <summary>
		''' Stored and sent as text, so comparing or sorting these values compares strings, not
		''' dates.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
		Public Property geboorteDatum() As String
			Get
				Return Me.geboorteDatumField
			End Get
			Set
				Me.geboorteDatumField = value
				Me.RaisePropertyChanged("geboorteDatum")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
		Public Property importDatum() As String
			Get
				Return Me.importDatumField
			End Get
			Set
				Me.importDatumField = value
				Me.RaisePropertyChanged("importDatum")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
		Public Property dierHaarkleur() As String
			Get
				Return Me.dierHaarkleurField
			End Get
			Set
				Me.dierHaarkleurField = value
				Me.RaisePropertyChanged("dierHaarkleur")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
		Public Property dierGeslacht() As String
			Get
				Return Me.dierGeslachtField
			End Get
			Set
				Me.dierGeslachtField = value
				Me.RaisePropertyChanged("dierGeslacht")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
		Public Property dierOorspronkelijkeIdentificatie() As String
			Get
				Return Me.dierOorspronkelijkeIdentificatieField
			End Get
			Set
				Me.dierOorspronkelijkeIdentificatieField = value
				Me.RaisePropertyChanged("dierOorspronkelijkeIdentificatie")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
		Public Property dierHerkomstLandcode() As String
			Get
				Return Me.dierHerkomstLandcodeField
			End Get
			Set
				Me.dierHerkomstLandcodeField = value
				Me.RaisePropertyChanged("dierHerkomstLandcode")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
		Public Property dierOorsprongLandcode() As String
			Get
				Return Me.dierOorsprongLandcodeField
			End Get
			Set
				Me.dierOorsprongLandcodeField = value
				Me.RaisePropertyChanged("dierOorsprongLandcode")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
		Public Property dierKalfdatum() As String
			Get
				Return Me.dierKalfdatumField
			End Get
			Set
				Me.dierKalfdatumField = value
				Me.RaisePropertyChanged("dierKalfdatum")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
		Public Property dierPremiestatus() As String
			Get
				Return Me.dierPremiestatusField
			End Get
			Set
				Me.dierPremiestatusField = value
				Me.RaisePropertyChanged("dierPremiestatus")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
		Public Property dierEinddatum() As String
			Get
				Return Me.dierEinddatumField
			End Get
			Set
				Me.dierEinddatumField = value
				Me.RaisePropertyChanged("dierEinddatum")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
		Public Property dierRedenEinde() As String
			Get
				Return Me.dierRedenEindeField
			End Get
			Set
				Me.dierRedenEindeField = value
				Me.RaisePropertyChanged("dierRedenEinde")
			End Set
		End Property
		
		''' <summary>
		''' The moeder fields repeat the identifying elements used for the animal itself (landcode,
		''' levensnummer, werknummer), followed by birth date, geslacht and haarkleur, in positions
		''' 16 to 21.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=16)>  _
		Public Property moederLandcode() As String
			Get
				Return Me.moederLandcodeField
			End Get
			Set
				Me.moederLandcodeField = value
				Me.RaisePropertyChanged("moederLandcode")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=17)>  _
		Public Property moederLevensnummer() As String
			Get
				Return Me.moederLevensnummerField
			End Get
			Set
				Me.moederLevensnummerField = value
				Me.RaisePropertyChanged("moederLevensnummer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=18)>  _
		Public Property moederWerknummer() As String
			Get
				Return Me.moederWerknummerField
			End Get
			Set
				Me.moederWerknummerField = value
				Me.RaisePropertyChanged("moederWerknummer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=19)>  _
		Public Property moederGeboorteDatum() As String
			Get
				Return Me.moederGeboorteDatumField
			End Get
			Set
				Me.moederGeboorteDatumField = value
				Me.RaisePropertyChanged("moederGeboorteDatum")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=20)>  _
		Public Property moederGeslacht() As String
			Get
				Return Me.moederGeslachtField
			End Get
			Set
				Me.moederGeslachtField = value
				Me.RaisePropertyChanged("moederGeslacht")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=21)>  _
		Public Property moederHaarkleur() As String
			Get
				Return Me.moederHaarkleurField
			End Get
			Set
				Me.moederHaarkleurField = value
				Me.RaisePropertyChanged("moederHaarkleur")
			End Set
		End Property
		
		''' <summary>
		''' For example, with aantalEnkelExportwaardigheid = 2 and its Specified flag True but
		''' aantalDubbelExportwaardigheidSpecified False, only the enkel count appears in the XML.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=22)>  _
		Public Property aantalEnkelExportwaardigheid() As Integer
			Get
				Return Me.aantalEnkelExportwaardigheidField
			End Get
			Set
				Me.aantalEnkelExportwaardigheidField = value
				Me.RaisePropertyChanged("aantalEnkelExportwaardigheid")
			End Set
		End Property
		
		''' <summary>
		''' Ignored by the XML itself; XmlSerializer consults it to decide whether
		''' aantalEnkelExportwaardigheid is written, and sets it to True when that element is read.
		''' </summary>
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property aantalEnkelExportwaardigheidSpecified() As Boolean
			Get
				Return Me.aantalEnkelExportwaardigheidFieldSpecified
			End Get
			Set
				Me.aantalEnkelExportwaardigheidFieldSpecified = value
				Me.RaisePropertyChanged("aantalEnkelExportwaardigheidSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=23)>  _
		Public Property aantalDubbelExportwaardigheid() As Integer
			Get
				Return Me.aantalDubbelExportwaardigheidField
			End Get
			Set
				Me.aantalDubbelExportwaardigheidField = value
				Me.RaisePropertyChanged("aantalDubbelExportwaardigheid")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlIgnoreAttribute()>  _
		Public Property aantalDubbelExportwaardigheidSpecified() As Boolean
			Get
				Return Me.aantalDubbelExportwaardigheidFieldSpecified
			End Get
			Set
				Me.aantalDubbelExportwaardigheidFieldSpecified = value
				Me.RaisePropertyChanged("aantalDubbelExportwaardigheidSpecified")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=24)>  _
		Public Property brondatabase() As String
			Get
				Return Me.brondatabaseField
			End Get
			Set
				Me.brondatabaseField = value
				Me.RaisePropertyChanged("brondatabase")
			End Set
		End Property
		
		''' <summary>
		''' The dierAlias, dierTijdelijk and dierVervangen groups each repeat the same landcode,
		''' levensnummer and werknummer triple, at Orders 25 to 33. Each member is optional on its
		''' own, so a partial triple is possible.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=25)>  _
		Public Property dierAliasLandcode() As String
			Get
				Return Me.dierAliasLandcodeField
			End Get
			Set
				Me.dierAliasLandcodeField = value
				Me.RaisePropertyChanged("dierAliasLandcode")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=26)>  _
		Public Property dierAliasLevensnummer() As String
			Get
				Return Me.dierAliasLevensnummerField
			End Get
			Set
				Me.dierAliasLevensnummerField = value
				Me.RaisePropertyChanged("dierAliasLevensnummer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=27)>  _
		Public Property dierAliasWerknummer() As String
			Get
				Return Me.dierAliasWerknummerField
			End Get
			Set
				Me.dierAliasWerknummerField = value
				Me.RaisePropertyChanged("dierAliasWerknummer")
			End Set
		End Property
		
		''' <summary>
		''' Setting one member of this triple does not clear or change the other two; each property
		''' is independent.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=28)>  _
		Public Property dierTijdelijkLandcode() As String
			Get
				Return Me.dierTijdelijkLandcodeField
			End Get
			Set
				Me.dierTijdelijkLandcodeField = value
				Me.RaisePropertyChanged("dierTijdelijkLandcode")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=29)>  _
		Public Property dierTijdelijkLevensnummer() As String
			Get
				Return Me.dierTijdelijkLevensnummerField
			End Get
			Set
				Me.dierTijdelijkLevensnummerField = value
				Me.RaisePropertyChanged("dierTijdelijkLevensnummer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=30)>  _
		Public Property dierTijdelijkWerknummer() As String
			Get
				Return Me.dierTijdelijkWerknummerField
			End Get
			Set
				Me.dierTijdelijkWerknummerField = value
				Me.RaisePropertyChanged("dierTijdelijkWerknummer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=31)>  _
		Public Property dierVervangenLandcode() As String
			Get
				Return Me.dierVervangenLandcodeField
			End Get
			Set
				Me.dierVervangenLandcodeField = value
				Me.RaisePropertyChanged("dierVervangenLandcode")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=32)>  _
		Public Property dierVervangenLevensnummer() As String
			Get
				Return Me.dierVervangenLevensnummerField
			End Get
			Set
				Me.dierVervangenLevensnummerField = value
				Me.RaisePropertyChanged("dierVervangenLevensnummer")
			End Set
		End Property
		
		<System.Xml.Serialization.XmlElementAttribute(Order:=33)>  _
		Public Property dierVervangenWerknummer() As String
			Get
				Return Me.dierVervangenWerknummerField
			End Get
			Set
				Me.dierVervangenWerknummerField = value
				Me.RaisePropertyChanged("dierVervangenWerknummer")
			End Set
		End Property
		
		''' <summary>
		''' As the highest Order, this element always comes last in the output, after all identifier
		''' groups.
		''' </summary>
		<System.Xml.Serialization.XmlElementAttribute(Order:=34)>  _
		Public Property datumLaatsteMutatieDierkenmerken() As String
			Get
				Return Me.datumLaatsteMutatieDierkenmerkenField
			End Get
			Set
				Me.datumLaatsteMutatieDierkenmerkenField = value
				Me.RaisePropertyChanged("datumLaatsteMutatieDierkenmerken")
			End Set
		End Property
		
		''' <summary>
		''' Only assignments through the properties raise this event; the private fields are never
		''' written from anywhere else in this class.
		''' </summary>
		Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
		
		''' <summary>
		''' Builds a new PropertyChangedEventArgs on every call, passing the property name exactly
		''' as the setter spells it.
		''' </summary>
		Protected Sub RaisePropertyChanged(ByVal propertyName As String)
			RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
		End Sub
	End Class
	
End Namespace
