' Holds the data classes for one mutaties message set, which XmlSerializer reads and writes: each
' public property becomes a child element, written in the sequence set by its Order value, and
' every class sits in one shared schema namespace. The classes nest into two trees. In the first,
' meldingeenheidMutatieType holds meldingeenheidDataMutatieType, which holds
' meldingeenheidDataType, which holds adresMetGeoType and dierSoortType. In the second,
' houderDataMutatieType holds houderDataType, which holds rechtsvormType, redenWijzigingType and
' adresType. Each setter stores its value as given and then raises PropertyChanged with the
' property name; no setter converts or checks anything. Option Strict Off allows late binding and
' implicit narrowing conversions anywhere in this file.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class verstrekkenPeriodeVanVerantwoordelijkheidMutatiesResponseType
        Inherits BrireTix.ref.nl.minlnv.mutaties.v3.verstrekkenPeriodeVanVerantwoordelijkheidMutatiesRequestType
        
        ''' <summary>
        ''' Holds the mutation payload of the response. Order counts only within this class, so this
        ''' element is written after the members inherited from the request type.
        ''' </summary>
        Private pvdMutatiesField As BrireTix.ref.nl.minlnv.mutaties.v3.periodeVanVerantwoordelijkheidMutatiesType
        
        ''' <summary>
        ''' Written after pvdMutaties because of its Order 1. Nothing here ties its content to
        ''' whatever pvdMutaties holds.
        ''' </summary>
        Private verwerkingsresultaatField As BrireTix.ref.nl.minlnv.mutaties.v3.verwerkingsresultaatType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property pvdMutaties() As BrireTix.ref.nl.minlnv.mutaties.v3.periodeVanVerantwoordelijkheidMutatiesType
            Get
                Return Me.pvdMutatiesField
            End Get
            Set
                Me.pvdMutatiesField = value
                ' This class declares no RaisePropertyChanged, so the call goes to the one
                ' inherited from the request base type, and listeners attach to the base's event.
                Me.RaisePropertyChanged("pvdMutaties")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verwerkingsresultaat() As BrireTix.ref.nl.minlnv.mutaties.v3.verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                ' The setter never compares old and new values, so assigning the same result twice
                ' raises two notifications.
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class dierSoortType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The field is an Integer, a value type, so an absent element and an explicit 0 both leave
        ''' 0 here. Only diersoortCodeFieldSpecified tells the two cases apart.
        ''' </summary>
        Private diersoortCodeField As Integer
        
        ''' <summary>
        ''' XmlSerializer pairs this field with diersoortCode by name. A Boolean member called
        ''' &lt;name&gt;Specified decides whether &lt;name&gt; is written, and the serializer sets
        ''' it to True when it reads that element.
        ''' </summary>
        Private diersoortCodeFieldSpecified As Boolean
        
        Private datumIngangField As String
        
        ''' <summary>
        ''' Every serialized member of this class carries an Order. Any new serialized property must
        ''' get one too, or XmlSerializer refuses to build a serializer for a type that mixes
        ''' ordered and unordered elements.
        ''' </summary>
        Private datumEindeField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property diersoortCode() As Integer
            Get
                ' The class is marked DebuggerStepThrough, so Step Into passes over these
                ' accessors.
                Return Me.diersoortCodeField
            End Get
            Set
                ' Setting the code leaves diersoortCodeSpecified alone. For example, setting
                ' diersoortCode = 3 while Specified is still False writes no diersoortCode element
                ' at all, so callers must set both.
                Me.diersoortCodeField = value
                Me.RaisePropertyChanged("diersoortCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property diersoortCodeSpecified() As Boolean
            Get
                Return Me.diersoortCodeFieldSpecified
            End Get
            Set
                ' XmlIgnore keeps this flag out of the XML itself. It only steers how the
                ' serializer handles diersoortCode.
                Me.diersoortCodeFieldSpecified = value
                ' The flag raises its own notification, separate from the one for diersoortCode. A
                ' listener that tracks whether the code is present must watch this name.
                Me.RaisePropertyChanged("diersoortCodeSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property datumIngang() As String
            Get
                ' The date is kept as plain text, so the serializer neither parses nor checks its
                ' format. A string is written exactly as set, and Nothing leaves the element out.
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
                Me.RaisePropertyChanged("datumEinde")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event makes VB create a hidden delegate field named PropertyChangedEvent,
        ''' which RaisePropertyChanged reads directly.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' All setters in the class send their notification through here. Because it is Protected,
        ''' subclasses can also raise the event for members they add.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The delegate is copied into a local first. If a handler is removed on another thread
            ' between the check and the call, the call still runs on a non-Nothing delegate.
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the delegate field is Nothing and the notification is skipped.
            ' Nothing is queued for listeners that attach later.
            If (Not (changedHandler) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread. If a handler throws, the
                ' exception leaves the property setter after the field has already been changed.
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class adresMetGeoType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The nine address members are written in the order straatnaam, postcodeBuitenlands,
        ''' huisnummer, huisnummerToevoeging, plaatsnaam, landcode, xCoordinaat, yCoordinaat,
        ''' postcode, following their Order values 0 to 8.
        ''' </summary>
        Private straatnaamField As String
        
        Private postcodeBuitenlandsField As String
        
        ''' <summary>
        ''' huisnummer is a string, not a number, so values with leading zeros or letters pass
        ''' through unchanged and no numeric range applies.
        ''' </summary>
        Private huisnummerField As String
        
        Private huisnummerToevoegingField As String
        
        Private plaatsnaamField As String
        
        Private landcodeField As String
        
        ''' <summary>
        ''' The coordinates are strings as well, so no culture-dependent number formatting or
        ''' decimal-separator conversion happens on write or read.
        ''' </summary>
        Private xCoordinaatField As String
        
        Private yCoordinaatField As String
        
        ''' <summary>
        ''' Unlike postcodeBuitenlands, this holds a structured postcodeType object. With Order 8 it
        ''' is written last, after yCoordinaat, and Nothing leaves it out.
        ''' </summary>
        Private postcodeField As BrireTix.ref.nl.minlnv.mutaties.v3.postcodeType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property straatnaam() As String
            Get
                Return Me.straatnaamField
            End Get
            Set
                Me.straatnaamField = value
                ' Each address property raises its own notification. Changing street and house
                ' number together gives two separate events, with no grouping.
                Me.RaisePropertyChanged("straatnaam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property postcodeBuitenlands() As String
            Get
                Return Me.postcodeBuitenlandsField
            End Get
            Set
                Me.postcodeBuitenlandsField = value
                Me.RaisePropertyChanged("postcodeBuitenlands")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property huisnummer() As String
            Get
                Return Me.huisnummerField
            End Get
            Set
                Me.huisnummerField = value
                Me.RaisePropertyChanged("huisnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property huisnummerToevoeging() As String
            Get
                Return Me.huisnummerToevoegingField
            End Get
            Set
                Me.huisnummerToevoegingField = value
                Me.RaisePropertyChanged("huisnummerToevoeging")
            End Set
        End Property
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property landcode() As String
            Get
                Return Me.landcodeField
            End Get
            Set
                Me.landcodeField = value
                Me.RaisePropertyChanged("landcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property xCoordinaat() As String
            Get
                Return Me.xCoordinaatField
            End Get
            Set
                ' Setting x does not update y, and each coordinate raises its own change. A
                ' consumer that needs a consistent pair must handle both notifications.
                Me.xCoordinaatField = value
                Me.RaisePropertyChanged("xCoordinaat")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property yCoordinaat() As String
            Get
                Return Me.yCoordinaatField
            End Get
            Set
                Me.yCoordinaatField = value
                Me.RaisePropertyChanged("yCoordinaat")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property postcode() As BrireTix.ref.nl.minlnv.mutaties.v3.postcodeType
            Get
                Return Me.postcodeField
            End Get
            Set
                ' The reference is stored as given. Later edits made inside that postcodeType
                ' object raise no notification from this address.
                Me.postcodeField = value
                Me.RaisePropertyChanged("postcode")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class declares its own event and raise method. Subscribing to an address therefore
        ''' does not report changes in the objects nested inside it.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class meldingeenheidDataType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Each meldingeenheidDataType has one address, written before the diersoort elements
        ''' because of Order 0.
        ''' </summary>
        Private adresField As BrireTix.ref.nl.minlnv.mutaties.v3.adresMetGeoType
        
        ''' <summary>
        ''' This is a fixed-size array. Adding or removing an animal type means building a new array
        ''' and assigning it, which is also the only way to get a notification for the collection.
        ''' </summary>
        Private diersoortField() As BrireTix.ref.nl.minlnv.mutaties.v3.dierSoortType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property adres() As BrireTix.ref.nl.minlnv.mutaties.v3.adresMetGeoType
            Get
                Return Me.adresField
            End Get
            Set
                Me.adresField = value
                Me.RaisePropertyChanged("adres")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("diersoort", Order:=1)>  _
        Public Property diersoort() As BrireTix.ref.nl.minlnv.mutaties.v3.dierSoortType()
            Get
                ' The getter returns the live array. Element replacements made through it change
                ' this object silently, without PropertyChanged.
                Return Me.diersoortField
            End Get
            Set
                ' A named XmlElement on an array property writes each entry as its own <diersoort>
                ' sibling, with no wrapping element. For example, an array of three dierSoortType
                ' objects writes three consecutive diersoort elements after adres.
                Me.diersoortField = value
                ' One notification covers the whole array, however many entries differ from the
                ' previous one.
                Me.RaisePropertyChanged("diersoort")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class meldingeenheidDataMutatieType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The timestamp is kept as a string, not a DateTime, so no time-zone or format conversion
        ''' happens during serialization.
        ''' </summary>
        Private mutatieDatumTijdField As String
        
        ''' <summary>
        ''' mutatieSoort is free text, so no enumeration limits which values can be set or read
        ''' back.
        ''' </summary>
        Private mutatieSoortField As String
        
        ''' <summary>
        ''' Written after mutatieDatumTijd and mutatieSoort per its Order 2. Nothing leaves the
        ''' element out.
        ''' </summary>
        Private meldingeenheidDataField As BrireTix.ref.nl.minlnv.mutaties.v3.meldingeenheidDataType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property mutatieDatumTijd() As String
            Get
                Return Me.mutatieDatumTijdField
            End Get
            Set
                Me.mutatieDatumTijdField = value
                Me.RaisePropertyChanged("mutatieDatumTijd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property mutatieSoort() As String
            Get
                Return Me.mutatieSoortField
            End Get
            Set
                Me.mutatieSoortField = value
                Me.RaisePropertyChanged("mutatieSoort")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property meldingeenheidData() As BrireTix.ref.nl.minlnv.mutaties.v3.meldingeenheidDataType
            Get
                Return Me.meldingeenheidDataField
            End Get
            Set
                Me.meldingeenheidDataField = value
                Me.RaisePropertyChanged("meldingeenheidData")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class meldingeenheidMutatieType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Written first (Order 0), ahead of the repeated mutation elements. The value is stored
        ''' untrimmed and unchecked.
        ''' </summary>
        Private ubnField As String
        
        ''' <summary>
        ''' Each entry becomes a repeated meldingeenheidDataMutatie element. The serializer writes
        ''' them in array index order, so the caller's sequence is kept in the XML.
        ''' </summary>
        Private meldingeenheidDataMutatieField() As BrireTix.ref.nl.minlnv.mutaties.v3.meldingeenheidDataMutatieType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property ubn() As String
            Get
                Return Me.ubnField
            End Get
            Set
                Me.ubnField = value
                Me.RaisePropertyChanged("ubn")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("meldingeenheidDataMutatie", Order:=1)>  _
        Public Property meldingeenheidDataMutatie() As BrireTix.ref.nl.minlnv.mutaties.v3.meldingeenheidDataMutatieType()
            Get
                ' The stored array is returned directly, so callers share it with this object and
                ' can change entries without any notification.
                Return Me.meldingeenheidDataMutatieField
            End Get
            Set
                ' Replacing the array raises a single notification for the whole collection.
                Me.meldingeenheidDataMutatieField = value
                Me.RaisePropertyChanged("meldingeenheidDataMutatie")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class rechtsvormType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' code and omschrijving are independent strings. Setting one never clears or derives the
        ''' other.
        ''' </summary>
        Private codeField As String
        
        Private omschrijvingField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                ' No lookup links code to omschrijving here, so a mismatched pair is stored and
                ' serialized as given.
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property omschrijving() As String
            Get
                Return Me.omschrijvingField
            End Get
            Set
                Me.omschrijvingField = value
                Me.RaisePropertyChanged("omschrijving")
            End Set
        End Property
        
        ''' <summary>
        ''' Listeners on a houderDataType are not told when its rechtsvorm object changes
        ''' internally. They must subscribe to this event on the rechtsvorm instance itself.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This follows the same copy-then-check pattern as the other classes, so removing a
        ''' handler from another thread cannot break a notification already in progress.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class houderDataType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The fourteen members are written with Order 0 to 13. The ten strings come first, then
        ''' rechtsvorm, redenWijziging, postadres and woonadres as nested objects.
        ''' </summary>
        Private naamField As String
        
        Private voorlettersField As String
        
        Private voorvoegselsField As String
        
        Private toevoegingField As String
        
        Private telefoonnummerField As String
        
        Private geslachtField As String
        
        ''' <summary>
        ''' The dates here are strings, so an empty string and Nothing look different in the XML:
        ''' Nothing drops the element, while an empty string writes an empty element.
        ''' </summary>
        Private geboortedatumField As String
        
        Private datumOverlijdenField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' This is an object, not a plain code. Nothing omits the whole element, while an empty
        ''' rechtsvormType instance still writes an element with no content.
        ''' </summary>
        Private rechtsvormField As BrireTix.ref.nl.minlnv.mutaties.v3.rechtsvormType
        
        ''' <summary>
        ''' This is a nested object written at Order 11, between rechtsvorm and postadres. It is
        ''' stored by reference like the other nested members.
        ''' </summary>
        Private redenWijzigingField As BrireTix.ref.nl.minlnv.mutaties.v3.redenWijzigingType
        
        ''' <summary>
        ''' postadres and woonadres share the adresType class. If one instance is assigned to both,
        ''' an edit to it shows up in both elements when serialized.
        ''' </summary>
        Private postadresField As BrireTix.ref.nl.minlnv.mutaties.v3.adresType
        
        ''' <summary>
        ''' woonadres is the final element of houderDataType (Order 13). Nothing leaves it out
        ''' independently of postadres.
        ''' </summary>
        Private woonadresField As BrireTix.ref.nl.minlnv.mutaties.v3.adresType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property naam() As String
            Get
                Return Me.naamField
            End Get
            Set
                Me.naamField = value
                Me.RaisePropertyChanged("naam")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property voorletters() As String
            Get
                Return Me.voorlettersField
            End Get
            Set
                Me.voorlettersField = value
                Me.RaisePropertyChanged("voorletters")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property voorvoegsels() As String
            Get
                Return Me.voorvoegselsField
            End Get
            Set
                Me.voorvoegselsField = value
                Me.RaisePropertyChanged("voorvoegsels")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property toevoeging() As String
            Get
                Return Me.toevoegingField
            End Get
            Set
                Me.toevoegingField = value
                Me.RaisePropertyChanged("toevoeging")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property telefoonnummer() As String
            Get
                Return Me.telefoonnummerField
            End Get
            Set
                Me.telefoonnummerField = value
                Me.RaisePropertyChanged("telefoonnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property geslacht() As String
            Get
                Return Me.geslachtField
            End Get
            Set
                Me.geslachtField = value
                Me.RaisePropertyChanged("geslacht")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property geboortedatum() As String
            Get
                Return Me.geboortedatumField
            End Get
            Set
                Me.geboortedatumField = value
                Me.RaisePropertyChanged("geboortedatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property datumOverlijden() As String
            Get
                Return Me.datumOverlijdenField
            End Get
            Set
                Me.datumOverlijdenField = value
                Me.RaisePropertyChanged("datumOverlijden")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
                Me.RaisePropertyChanged("datumEinde")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property rechtsvorm() As BrireTix.ref.nl.minlnv.mutaties.v3.rechtsvormType
            Get
                Return Me.rechtsvormField
            End Get
            Set
                ' Replacing rechtsvorm raises a notification here, but edits to the current
                ' rechtsvorm's own fields are reported only by that object's event.
                Me.rechtsvormField = value
                Me.RaisePropertyChanged("rechtsvorm")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property redenWijziging() As BrireTix.ref.nl.minlnv.mutaties.v3.redenWijzigingType
            Get
                Return Me.redenWijzigingField
            End Get
            Set
                Me.redenWijzigingField = value
                Me.RaisePropertyChanged("redenWijziging")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property postadres() As BrireTix.ref.nl.minlnv.mutaties.v3.adresType
            Get
                Return Me.postadresField
            End Get
            Set
                Me.postadresField = value
                Me.RaisePropertyChanged("postadres")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property woonadres() As BrireTix.ref.nl.minlnv.mutaties.v3.adresType
            Get
                Return Me.woonadresField
            End Get
            Set
                Me.woonadresField = value
                Me.RaisePropertyChanged("woonadres")
            End Set
        End Property
        
        ''' <summary>
        ''' Each houderDataType instance keeps its own handler list. Copying the values into a new
        ''' instance does not carry subscribers along.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This has the same behaviour as in the other classes: it runs whenever a setter stores a
        ''' value, whether or not the value changed.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class houderDataMutatieType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' This class has the same shape as meldingeenheidDataMutatieType: a text timestamp, a text
        ''' kind, then the data snapshot, in Order 0 to 2.
        ''' </summary>
        Private mutatieDatumTijdField As String
        
        Private mutatieSoortField As String
        
        ''' <summary>
        ''' The holder data belonging to this mutation, written last. The same houderDataType
        ''' instance may be shared between mutations, since the reference is stored as is.
        ''' </summary>
        Private houderDataField As BrireTix.ref.nl.minlnv.mutaties.v3.houderDataType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property mutatieDatumTijd() As String
            Get
                Return Me.mutatieDatumTijdField
            End Get
            Set
                Me.mutatieDatumTijdField = value
                Me.RaisePropertyChanged("mutatieDatumTijd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property mutatieSoort() As String
            Get
                Return Me.mutatieSoortField
            End Get
            Set
                Me.mutatieSoortField = value
                Me.RaisePropertyChanged("mutatieSoort")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property houderData() As BrireTix.ref.nl.minlnv.mutaties.v3.houderDataType
            Get
                Return Me.houderDataField
            End Get
            Set
                Me.houderDataField = value
                ' The notification fires only when the houderData reference is replaced, not when
                ' fields inside the current houderData change.
                Me.RaisePropertyChanged("houderData")
            End Set
        End Property
        
        ''' <summary>
        ''' Handlers registered here hear only about mutatieDatumTijd, mutatieSoort and houderData
        ''' assignments on this object.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This raises the event for this mutation object alone. No notification is passed on from
        ''' nested objects.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
