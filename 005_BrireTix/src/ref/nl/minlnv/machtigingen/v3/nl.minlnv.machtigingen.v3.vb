' Defines data classes that XmlSerializer maps to and from XML in two schema namespaces. A request
' type holds selection criteria. A response type extends it with a processing result and a list of
' meldingeenheidgegevensType records, and holder records nest authorizations that each nest one
' agreement. Every property stores into its private field and then raises PropertyChanged with its
' own name, so listeners see each assignment, including those the serializer makes while reading
' XML. No class validates or converts values: dates, coordinates and identifiers pass through as
' the exact strings set or read.
Option Strict On
Option Explicit On

Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.machtigingen.v3
    
    ''' <summary>
    ''' Holds one meldingeenheid record: eleven text values followed by three repeating child lists.
    ''' The XmlType attribute ties the type to the machtigingen schema namespace.
    ''' DebuggerStepThrough makes the debugger step over its accessors, and DesignerCategory code
    ''' keeps the class out of the component designer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
    Public Class meldingeenheidgegevensType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backs MEnummer; the field's different casing matters only in code, because XmlSerializer
        ''' takes the element name from the property, not the field.
        ''' </summary>
        Private mEnummerField As String
        
        Private adresOmsMEField As String
        
        Private postcodeMEField As String
        
        Private plaatsnaamMEField As String
        
        ''' <summary>
        ''' The coordinates are kept as strings, so no numeric range or format is checked; a value
        ''' such as "12,5" is stored and written back exactly as given.
        ''' </summary>
        Private xCoordinaatField As String
        
        Private yCoordinaatField As String
        
        Private pandIdBagField As String
        
        Private typeBedrijfsvestigingField As String
        
        Private relatienummerHouderField As String
        
        Private naamHouderField As String
        
        Private kvknummerHouderField As String
        
        ''' <summary>
        ''' The array fields hold repeated child records; while a field is Nothing, no element of
        ''' that name is written.
        ''' </summary>
        Private diersoortgegevensField() As diersoortgegevensType
        
        Private stalgegevensField() As stalgegevensType
        
        Private beheerdergegevensField() As beheerdergegevensType
        
        ''' <summary>
        ''' The Order values 0 to 13 fix the sequence of child elements. XmlSerializer requires
        ''' every element member of a class to carry an Order once any of them does, so a new
        ''' property needs one, and renumbering changes the element order on the wire.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property MEnummer() As String
            Get
                Return Me.mEnummerField
            End Get
            Set
                Me.mEnummerField = value
                ' Fires after the store, so a handler that reads MEnummer sees the new value; it
                ' fires on every assignment, even when the value is unchanged.
                Me.RaisePropertyChanged("MEnummer")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property adresOmsME() As String
            Get
                Return Me.adresOmsMEField
            End Get
            Set
                Me.adresOmsMEField = value
                Me.RaisePropertyChanged("adresOmsME")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property postcodeME() As String
            Get
                Return Me.postcodeMEField
            End Get
            Set
                Me.postcodeMEField = value
                Me.RaisePropertyChanged("postcodeME")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property plaatsnaamME() As String
            Get
                Return Me.plaatsnaamMEField
            End Get
            Set
                Me.plaatsnaamMEField = value
                Me.RaisePropertyChanged("plaatsnaamME")
            End Set
        End Property
        
        ''' <summary>
        ''' xCoordinaat and yCoordinaat sit at positions 4 and 5, and each is written on its own;
        ''' nothing makes a caller set them as a pair.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property xCoordinaat() As String
            Get
                Return Me.xCoordinaatField
            End Get
            Set
                Me.xCoordinaatField = value
                Me.RaisePropertyChanged("xCoordinaat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property yCoordinaat() As String
            Get
                Return Me.yCoordinaatField
            End Get
            Set
                Me.yCoordinaatField = value
                Me.RaisePropertyChanged("yCoordinaat")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property pandIdBag() As String
            Get
                Return Me.pandIdBagField
            End Get
            Set
                Me.pandIdBagField = value
                Me.RaisePropertyChanged("pandIdBag")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property typeBedrijfsvestiging() As String
            Get
                Return Me.typeBedrijfsvestigingField
            End Get
            Set
                Me.typeBedrijfsvestigingField = value
                Me.RaisePropertyChanged("typeBedrijfsvestiging")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property naamHouder() As String
            Get
                Return Me.naamHouderField
            End Get
            Set
                Me.naamHouderField = value
                Me.RaisePropertyChanged("naamHouder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property kvknummerHouder() As String
            Get
                Return Me.kvknummerHouderField
            End Get
            Set
                Me.kvknummerHouderField = value
                Me.RaisePropertyChanged("kvknummerHouder")
            End Set
        End Property
        
        ''' <summary>
        ''' An explicit element name on an array property writes each item as a sibling
        ''' diersoortgegevens element with no wrapper element. For example, an array of three items
        ''' becomes three consecutive diersoortgegevens elements after kvknummerHouder.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("diersoortgegevens", Order:=11)>  _
        Public Property diersoortgegevens() As diersoortgegevensType()
            Get
                Return Me.diersoortgegevensField
            End Get
            Set
                ' The array is kept by reference, so changing an item inside it later raises no
                ' PropertyChanged; only assigning a new array does.
                Me.diersoortgegevensField = value
                Me.RaisePropertyChanged("diersoortgegevens")
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same unwrapped-repetition rule as diersoortgegevens, at position 12, so any
        ''' stalgegevens elements come after all diersoortgegevens elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("stalgegevens", Order:=12)>  _
        Public Property stalgegevens() As stalgegevensType()
            Get
                Return Me.stalgegevensField
            End Get
            Set
                Me.stalgegevensField = value
                Me.RaisePropertyChanged("stalgegevens")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("beheerdergegevens", Order:=13)>  _
        Public Property beheerdergegevens() As beheerdergegevensType()
            Get
                Return Me.beheerdergegevensField
            End Get
            Set
                Me.beheerdergegevensField = value
                Me.RaisePropertyChanged("beheerdergegevens")
            End Set
        End Property
        
        ''' <summary>
        ''' Implements INotifyPropertyChanged; VB keeps the handler list behind this event, so the
        ''' class declares no delegate field of its own.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Every setter in this class calls this one helper. It is Protected so that derived
        ''' classes can raise the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed. The
            ' sender is always this instance, and the arguments carry only the property name.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(rdplnMEUBNWaarvoorGemachtigdResponseType)),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
    Public Class rdplnMEUBNWaarvoorGemachtigdRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Starts the request's selection criteria, sixteen elements in Order 0 to 15. The
        ''' XmlInclude on the class lets XmlSerializer accept the response subtype wherever this
        ''' type is declared, marking such elements with xsi:type.
        ''' </summary>
        Private requestIDField As String
        
        Private selRelatienummerHouderField As String
        
        Private selHouderIdAlternatiefField As String
        
        Private selHouderIdAlternatiefTypeField As String
        
        Private selMeldingeenheidField As String
        
        ''' <summary>
        ''' The postcode is split over two elements, positions 5 and 6, and each is held as a
        ''' separate string. A caller must fill both parts; nothing here splits or joins a full
        ''' postcode.
        ''' </summary>
        Private selPostcodePlaatscodeMEField As String
        
        Private selPostcodeLettercodeMEField As String
        
        ''' <summary>
        ''' The house number is also a string, so additions or leading zeros survive unchanged.
        ''' </summary>
        Private selHuisnummerMEField As String
        
        Private selTypeBedrijfsvestigingField As String
        
        ''' <summary>
        ''' Holds integers that are written as one repeated selDierSoort element per value, in array
        ''' order. For example, an array holding 1 and 3 becomes two selDierSoort elements.
        ''' </summary>
        Private selDierSoortField() As Integer
        
        ''' <summary>
        ''' Both reference dates are plain strings. Neither their format nor whether
        ''' selPeildatumHoog lies after selPeildatum is checked here.
        ''' </summary>
        Private selPeildatumField As String
        
        Private selPeildatumHoogField As String
        
        ''' <summary>
        ''' The indicator fields are strings rather than Booleans, so the exact text assigned is
        ''' what gets written.
        ''' </summary>
        Private indStalGegevensField As String
        
        Private indBeheerderGegevensField As String
        
        Private indPubliekeTaakField As String
        
        ''' <summary>
        ''' Unlike the strings, an Integer cannot be Nothing, so whether it appears in the XML is
        ''' tracked by the separate flag below.
        ''' </summary>
        Private aantalField As Integer
        
        ''' <summary>
        ''' Pairs with aantalField under XmlSerializer's Specified naming rule; it stays False until
        ''' set or until the serializer reads an aantal element.
        ''' </summary>
        Private aantalFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selRelatienummerHouder() As String
            Get
                Return Me.selRelatienummerHouderField
            End Get
            Set
                Me.selRelatienummerHouderField = value
                Me.RaisePropertyChanged("selRelatienummerHouder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selHouderIdAlternatief() As String
            Get
                Return Me.selHouderIdAlternatiefField
            End Get
            Set
                Me.selHouderIdAlternatiefField = value
                Me.RaisePropertyChanged("selHouderIdAlternatief")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property selHouderIdAlternatiefType() As String
            Get
                Return Me.selHouderIdAlternatiefTypeField
            End Get
            Set
                Me.selHouderIdAlternatiefTypeField = value
                Me.RaisePropertyChanged("selHouderIdAlternatiefType")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property selMeldingeenheid() As String
            Get
                Return Me.selMeldingeenheidField
            End Get
            Set
                Me.selMeldingeenheidField = value
                Me.RaisePropertyChanged("selMeldingeenheid")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property selPostcodePlaatscodeME() As String
            Get
                Return Me.selPostcodePlaatscodeMEField
            End Get
            Set
                Me.selPostcodePlaatscodeMEField = value
                Me.RaisePropertyChanged("selPostcodePlaatscodeME")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property selPostcodeLettercodeME() As String
            Get
                Return Me.selPostcodeLettercodeMEField
            End Get
            Set
                Me.selPostcodeLettercodeMEField = value
                Me.RaisePropertyChanged("selPostcodeLettercodeME")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property selHuisnummerME() As String
            Get
                Return Me.selHuisnummerMEField
            End Get
            Set
                Me.selHuisnummerMEField = value
                Me.RaisePropertyChanged("selHuisnummerME")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property selTypeBedrijfsvestiging() As String
            Get
                Return Me.selTypeBedrijfsvestigingField
            End Get
            Set
                Me.selTypeBedrijfsvestigingField = value
                Me.RaisePropertyChanged("selTypeBedrijfsvestiging")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute("selDierSoort", Order:=9)>  _
        Public Property selDierSoort() As Integer()
            Get
                Return Me.selDierSoortField
            End Get
            Set
                Me.selDierSoortField = value
                Me.RaisePropertyChanged("selDierSoort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property selPeildatum() As String
            Get
                Return Me.selPeildatumField
            End Get
            Set
                Me.selPeildatumField = value
                Me.RaisePropertyChanged("selPeildatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property selPeildatumHoog() As String
            Get
                Return Me.selPeildatumHoogField
            End Get
            Set
                Me.selPeildatumHoogField = value
                Me.RaisePropertyChanged("selPeildatumHoog")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property indStalGegevens() As String
            Get
                Return Me.indStalGegevensField
            End Get
            Set
                Me.indStalGegevensField = value
                Me.RaisePropertyChanged("indStalGegevens")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property indBeheerderGegevens() As String
            Get
                Return Me.indBeheerderGegevensField
            End Get
            Set
                Me.indBeheerderGegevensField = value
                Me.RaisePropertyChanged("indBeheerderGegevens")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property indPubliekeTaak() As String
            Get
                Return Me.indPubliekeTaakField
            End Get
            Set
                Me.indPubliekeTaakField = value
                Me.RaisePropertyChanged("indPubliekeTaak")
            End Set
        End Property
        
        ''' <summary>
        ''' Written only when aantalSpecified is True. Setting aantal alone leaves the flag False,
        ''' so a value such as 50 would silently be left out of the request.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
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
        ''' XmlIgnore keeps this flag out of the XML itself. XmlSerializer consults it when writing
        ''' aantal and sets it True when an aantal element is read. For example, with aantal = 0 and
        ''' the flag False, no aantal element is written; with the flag True, an aantal element
        ''' holding 0 is written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalSpecified() As Boolean
            Get
                Return Me.aantalFieldSpecified
            End Get
            Set
                Me.aantalFieldSpecified = value
                ' Setting aantal and then aantalSpecified raises two separate PropertyChanged
                ' events, one for each name.
                Me.RaisePropertyChanged("aantalSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so that the response subclass can raise this class's event from its own
        ''' setters.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
    Public Class rdplnMEUBNWaarvoorGemachtigdResponseType
        Inherits rdplnMEUBNWaarvoorGemachtigdRequestType
        
        ''' <summary>
        ''' The response inherits every request element, so it echoes the request's fields.
        ''' XmlSerializer writes the inherited elements first, then these two, whose Order values 0
        ''' and 1 count only within this subclass.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private meldingeenheidgegevensField() As meldingeenheidgegevensType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                ' Goes through the inherited RaisePropertyChanged, so handlers attached to the
                ' base PropertyChanged event also see changes to response-only properties.
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        ''' <summary>
        ''' Each record becomes one repeated meldingeenheidgegevens element with no wrapper. An
        ''' empty or Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("meldingeenheidgegevens", Order:=1)>  _
        Public Property meldingeenheidgegevens() As meldingeenheidgegevensType()
            Get
                Return Me.meldingeenheidgegevensField
            End Get
            Set
                ' The array is kept by reference, like the other list properties, so editing an
                ' item raises no event; only replacing the array does.
                Me.meldingeenheidgegevensField = value
                Me.RaisePropertyChanged("meldingeenheidgegevens")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v3_0")>  _
    Public Class verwerkingsresultaatType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a processing result tied to the general schema namespace rather than the
        ''' machtigingen one, so its child elements belong to a different namespace than the
        ''' response that contains it.
        ''' </summary>
        Private foutcodeField As String
        
        Private foutmeldingField As String
        
        Private soortFoutIndicatorField As String
        
        ''' <summary>
        ''' The success indicator and the error fields are independent strings. Nothing here keeps
        ''' them consistent, so a reader must check succesIndicator and foutcode itself.
        ''' </summary>
        Private succesIndicatorField As String
        
        ''' <summary>
        ''' Order 0 to 3 fixes the sequence foutcode, foutmelding, soortFoutIndicator,
        ''' succesIndicator in the written XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property foutcode() As String
            Get
                Return Me.foutcodeField
            End Get
            Set
                Me.foutcodeField = value
                Me.RaisePropertyChanged("foutcode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property foutmelding() As String
            Get
                Return Me.foutmeldingField
            End Get
            Set
                Me.foutmeldingField = value
                Me.RaisePropertyChanged("foutmelding")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property soortFoutIndicator() As String
            Get
                Return Me.soortFoutIndicatorField
            End Get
            Set
                Me.soortFoutIndicatorField = value
                Me.RaisePropertyChanged("soortFoutIndicator")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property succesIndicator() As String
            Get
                Return Me.succesIndicatorField
            End Get
            Set
                Me.succesIndicatorField = value
                Me.RaisePropertyChanged("succesIndicator")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
    Public Class machtigingType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds one authorization: its type, a validity period given as two date strings, and a
        ''' single nested agreement.
        ''' </summary>
        Private typeMachtigingField As String
        
        Private beginDatumField As String
        
        Private eindDatumField As String
        
        ''' <summary>
        ''' A single object rather than an array, so at most one overeenkomst element is written;
        ''' while it is Nothing, none is written.
        ''' </summary>
        Private overeenkomstField As overeenkomstType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property typeMachtiging() As String
            Get
                Return Me.typeMachtigingField
            End Get
            Set
                Me.typeMachtigingField = value
                Me.RaisePropertyChanged("typeMachtiging")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property beginDatum() As String
            Get
                Return Me.beginDatumField
            End Get
            Set
                Me.beginDatumField = value
                Me.RaisePropertyChanged("beginDatum")
            End Set
        End Property
        
        ''' <summary>
        ''' The end date is a free string with no check against beginDatum, so an empty or earlier
        ''' end date passes through unchanged.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property eindDatum() As String
            Get
                Return Me.eindDatumField
            End Get
            Set
                Me.eindDatumField = value
                Me.RaisePropertyChanged("eindDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property overeenkomst() As overeenkomstType
            Get
                Return Me.overeenkomstField
            End Get
            Set
                ' Only replacing the whole overeenkomst raises this event. Changes inside the
                ' nested object raise that object's own PropertyChanged, not this one.
                Me.overeenkomstField = value
                Me.RaisePropertyChanged("overeenkomst")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
    Public Class overeenkomstType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds an agreement nested inside machtigingType, with its own begin and end dates kept
        ''' apart from the authorization's period; no check relates the two periods.
        ''' </summary>
        Private codeField As String
        
        Private korteOmschrijvingField As String
        
        Private beginDatumField As String
        
        Private eindDatumField As String
        
        ''' <summary>
        ''' Order 0 to 3 fixes the sequence code, korteOmschrijving, beginDatum, eindDatum.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property korteOmschrijving() As String
            Get
                Return Me.korteOmschrijvingField
            End Get
            Set
                Me.korteOmschrijvingField = value
                Me.RaisePropertyChanged("korteOmschrijving")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property beginDatum() As String
            Get
                Return Me.beginDatumField
            End Get
            Set
                Me.beginDatumField = value
                Me.RaisePropertyChanged("beginDatum")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property eindDatum() As String
            Get
                Return Me.eindDatumField
            End Get
            Set
                Me.eindDatumField = value
                Me.RaisePropertyChanged("eindDatum")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/machtigingen_v3_0")>  _
    Public Class houdergegevensType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Holds a holder record. Its machtigingen array nests machtigingType records, and each of
        ''' those holds one overeenkomstType, giving a three-level tree when serialized.
        ''' </summary>
        Private relatienummerHouderField As String
        
        Private naamField As String
        
        Private adresOmsField As String
        
        ''' <summary>
        ''' postcodeOms holds the postcode as a single string, unlike the request, which splits it
        ''' into two selection elements.
        ''' </summary>
        Private postcodeOmsField As String
        
        Private plaatsnaamField As String
        
        Private kvknummerHouderField As String
        
        ''' <summary>
        ''' Holds the holder's authorizations; each item becomes its own repeated machtigingen
        ''' element at the end of the record.
        ''' </summary>
        Private machtigingenField() As machtigingType
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
                Me.RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
                Me.RaisePropertyChanged("naam")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property adresOms() As String
            Get
                Return Me.adresOmsField
            End Get
            Set
                Me.adresOmsField = value
                Me.RaisePropertyChanged("adresOms")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property postcodeOms() As String
            Get
                Return Me.postcodeOmsField
            End Get
            Set
                Me.postcodeOmsField = value
                Me.RaisePropertyChanged("postcodeOms")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property plaatsnaam() As String
            Get
                Return Me.plaatsnaamField
            End Get
            Set
                Me.plaatsnaamField = value
                Me.RaisePropertyChanged("plaatsnaam")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property kvknummerHouder() As String
            Get
                Return Me.kvknummerHouderField
            End Get
            Set
                Me.kvknummerHouderField = value
                Me.RaisePropertyChanged("kvknummerHouder")
            End Set
        End Property
        
        ''' <summary>
        ''' The explicit element name writes each authorization as a sibling machtigingen element
        ''' directly under the holder element, with no wrapper. For example, two items become two
        ''' machtigingen elements after kvknummerHouder.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("machtigingen", Order:=6)>  _
        Public Property machtigingen() As machtigingType()
            Get
                Return Me.machtigingenField
            End Get
            Set
                ' The array is stored by reference, so handlers are not told when items inside it
                ' are added, removed or edited; only assigning a new array raises this event.
                Me.machtigingenField = value
                Me.RaisePropertyChanged("machtigingen")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Sends this instance as the sender and the property name as the argument; with no
            ' handlers attached, the call does nothing.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
