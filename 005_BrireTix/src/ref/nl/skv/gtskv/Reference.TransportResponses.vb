' Describes the XML shape of transport replies and of the route records nested in them: final
' destination, stopover with its address details, and loading place. XmlSerializer maps these
' classes to and from SOAP messages in the schema namespace set on each type. The two response
' classes extend ResponseBase and add either a transporter list or a reference plus transport
' number. The other classes only hold strings, enums, counts and nested records, and contain no
' logic. A value-type member is written only while its paired ...Specified flag is True, and
' strings, arrays and nested records marked IsNullable go out as nil elements when Nothing.
Imports System.Xml.Serialization

Namespace ref.nl.skv.gtskv
    
    ''' <summary>
    ''' DebuggerStepThrough makes the debugger step over these accessors. DesignerCategory("code")
    ''' opens the class in code view instead of a designer. XmlTypeAttribute puts the type in the
    ''' schema namespace so XmlSerializer reads and writes its elements there. Every class in this
    ''' file carries the same three attributes.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class ResponseTransporters
        Inherits BrireTix.ref.nl.skv.gtskv.ResponseBase
        
        ''' <summary>
        ''' The accessors return and store this same array reference, so changing an element through
        ''' the property changes what this object holds.
        ''' </summary>
        Private transportersField() As BrireTix.ref.nl.skv.gtskv.Transporter
        
        ''' <summary>
        ''' With IsNullable, Nothing is written as a nil wrapper element and an empty array as an
        ''' empty wrapper with no items. On reading, a nil wrapper gives Nothing and an empty one
        ''' gives a zero-length array, so check for Nothing before looping.
        ''' </summary>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property Transporters() As BrireTix.ref.nl.skv.gtskv.Transporter()
            Get
                Return Me.transportersField
            End Get
            Set
                Me.transportersField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class ResponseTransport
        Inherits BrireTix.ref.nl.skv.gtskv.ResponseBase
        
        Private referenceField As String
        
        Private transportNumberField As String
        
        ''' <summary>
        ''' IsNullable keeps Nothing distinct from an empty string on the wire. Nothing is written
        ''' as a nil element and "" as an empty element, and each reads back the same way. Every
        ''' string member in this file carries this attribute and behaves alike.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Reference() As String
            Get
                Return Me.referenceField
            End Get
            Set
                Me.referenceField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property TransportNumber() As String
            Get
                Return Me.transportNumberField
            End Get
            Set
                Me.transportNumberField = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Transport.FinalDestination", [Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class TransportFinalDestination
        
        ''' <summary>
        ''' An enum cannot be Nothing, so an unset FinalDestinationType holds the enum's zero-valued
        ''' member. The flag below decides whether it is sent at all.
        ''' </summary>
        Private finalDestinationTypeField As BrireTix.ref.nl.skv.gtskv.TransportFDT
        
        ''' <summary>
        ''' XmlSerializer pairs this flag with FinalDestinationType by name. It writes the element
        ''' only while the flag is True, and sets the flag to True when the element appears in
        ''' incoming XML. Setting the enum alone and leaving this False sends nothing.
        ''' </summary>
        Private finalDestinationTypeFieldSpecified As Boolean
        
        Private uBNField As String
        
        Private townField As String
        
        ''' <summary>
        ''' The date is kept as a string, so it is stored and resent exactly as received, with no
        ''' parsing or range check.
        ''' </summary>
        Private arrivalDateField As String
        
        Private arrivalBlockTimeField As BrireTix.ref.nl.skv.gtskv.TransportBT
        
        Private arrivalBlockTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' ArrivalTime is a free string separate from the ArrivalBlockTime enum. Both may be sent,
        ''' and nothing in this class keeps them consistent.
        ''' </summary>
        Private arrivalTimeField As String
        
        ''' <summary>
        ''' A plain Integer cannot be nil, so this element is either absent or carries a number.
        ''' With NumberTransportunit1Specified True and no assignment, 0 is sent; with it False,
        ''' nothing is sent even if the value is 3.
        ''' </summary>
        Private numberTransportunit1Field As Integer
        
        Private numberTransportunit1FieldSpecified As Boolean
        
        ''' <summary>
        ''' Unlike the first count, this one is Nullable and marked IsNullable, which gives three
        ''' cases. NumberTransportunit2Specified False omits the element, True with Nothing writes a
        ''' nil element, and True with 5 writes 5.
        ''' </summary>
        Private numberTransportunit2Field As System.Nullable(Of Integer)
        
        Private numberTransportunit2FieldSpecified As Boolean
        
        Private healthCertificateNumberField As String
        
        Private emailAddress1Field As String
        
        Private emailAddress2Field As String
        
        Public Property FinalDestinationType() As BrireTix.ref.nl.skv.gtskv.TransportFDT
            Get
                Return Me.finalDestinationTypeField
            End Get
            Set
                Me.finalDestinationTypeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' XmlIgnore keeps the flag out of the XML, while the serializer still finds it through the
        ''' name ending in Specified. If either member of the pair is renamed, the link breaks and
        ''' the value is always written.
        ''' </summary>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property FinalDestinationTypeSpecified() As Boolean
            Get
                Return Me.finalDestinationTypeFieldSpecified
            End Get
            Set
                Me.finalDestinationTypeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property UBN() As String
            Get
                Return Me.uBNField
            End Get
            Set
                Me.uBNField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ArrivalDate() As String
            Get
                Return Me.arrivalDateField
            End Get
            Set
                Me.arrivalDateField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Follows the same enum-plus-flag rule: ArrivalBlockTime reaches the XML only while
        ''' ArrivalBlockTimeSpecified is True.
        ''' </summary>
        Public Property ArrivalBlockTime() As BrireTix.ref.nl.skv.gtskv.TransportBT
            Get
                Return Me.arrivalBlockTimeField
            End Get
            Set
                Me.arrivalBlockTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ArrivalBlockTimeSpecified() As Boolean
            Get
                Return Me.arrivalBlockTimeFieldSpecified
            End Get
            Set
                Me.arrivalBlockTimeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ArrivalTime() As String
            Get
                Return Me.arrivalTimeField
            End Get
            Set
                Me.arrivalTimeField = value
            End Set
        End Property
        
        Public Property NumberTransportunit1() As Integer
            Get
                Return Me.numberTransportunit1Field
            End Get
            Set
                Me.numberTransportunit1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberTransportunit1Specified() As Boolean
            Get
                Return Me.numberTransportunit1FieldSpecified
            End Get
            Set
                Me.numberTransportunit1FieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property NumberTransportunit2() As System.Nullable(Of Integer)
            Get
                Return Me.numberTransportunit2Field
            End Get
            Set
                Me.numberTransportunit2Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property NumberTransportunit2Specified() As Boolean
            Get
                Return Me.numberTransportunit2FieldSpecified
            End Get
            Set
                Me.numberTransportunit2FieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HealthCertificateNumber() As String
            Get
                Return Me.healthCertificateNumberField
            End Get
            Set
                Me.healthCertificateNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EmailAddress1() As String
            Get
                Return Me.emailAddress1Field
            End Get
            Set
                Me.emailAddress1Field = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property EmailAddress2() As String
            Get
                Return Me.emailAddress2Field
            End Get
            Set
                Me.emailAddress2Field = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Transport.StopoverDetails", [Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class TransportStopoverDetails
        
        Private approvalNumberField As String
        
        Private nameField As String
        
        Private streetField As String
        
        Private houseNumberField As String
        
        Private postalCodeField As String
        
        Private townField As String
        
        Private countryField As BrireTix.ref.nl.skv.gtskv.TransportCountry
        
        ''' <summary>
        ''' Country is written only while this is True; otherwise the enum's zero-valued member sits
        ''' unused in the field.
        ''' </summary>
        Private countryFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ApprovalNumber() As String
            Get
                Return Me.approvalNumberField
            End Get
            Set
                Me.approvalNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Name() As String
            Get
                Return Me.nameField
            End Get
            Set
                Me.nameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Street() As String
            Get
                Return Me.streetField
            End Get
            Set
                Me.streetField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property HouseNumber() As String
            Get
                Return Me.houseNumberField
            End Get
            Set
                Me.houseNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property PostalCode() As String
            Get
                Return Me.postalCodeField
            End Get
            Set
                Me.postalCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property Town() As String
            Get
                Return Me.townField
            End Get
            Set
                Me.townField = value
            End Set
        End Property
        
        Public Property Country() As BrireTix.ref.nl.skv.gtskv.TransportCountry
            Get
                Return Me.countryField
            End Get
            Set
                Me.countryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property CountrySpecified() As Boolean
            Get
                Return Me.countryFieldSpecified
            End Get
            Set
                Me.countryFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Transport.Stopover", [Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class TransportStopover
        
        Private arrivalDateField As String
        
        Private arrivalBlockTimeField As BrireTix.ref.nl.skv.gtskv.TransportBT
        
        Private arrivalBlockTimeFieldSpecified As Boolean
        
        ''' <summary>
        ''' StopoverType is a value enum gated by the next flag; leave that flag False and the type
        ''' element is left out.
        ''' </summary>
        Private stopoverTypeField As BrireTix.ref.nl.skv.gtskv.TransportST
        
        Private stopoverTypeFieldSpecified As Boolean
        
        Private stopoverIDField As String
        
        ''' <summary>
        ''' The nested record is written as a child element holding the TransportStopoverDetails
        ''' members. Because of IsNullable, Nothing is sent as a nil element instead of being left
        ''' out, and a nil element reads back as Nothing.
        ''' </summary>
        Private stopoverDetailsField As BrireTix.ref.nl.skv.gtskv.TransportStopoverDetails
        
        Private departureDateField As String
        
        Private departureBlockTimeField As BrireTix.ref.nl.skv.gtskv.TransportBT
        
        ''' <summary>
        ''' The departure flag is independent of the arrival one: setting ArrivalBlockTimeSpecified
        ''' does not send DepartureBlockTime.
        ''' </summary>
        Private departureBlockTimeFieldSpecified As Boolean
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property ArrivalDate() As String
            Get
                Return Me.arrivalDateField
            End Get
            Set
                Me.arrivalDateField = value
            End Set
        End Property
        
        Public Property ArrivalBlockTime() As BrireTix.ref.nl.skv.gtskv.TransportBT
            Get
                Return Me.arrivalBlockTimeField
            End Get
            Set
                Me.arrivalBlockTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property ArrivalBlockTimeSpecified() As Boolean
            Get
                Return Me.arrivalBlockTimeFieldSpecified
            End Get
            Set
                Me.arrivalBlockTimeFieldSpecified = value
            End Set
        End Property
        
        Public Property StopoverType() As BrireTix.ref.nl.skv.gtskv.TransportST
            Get
                Return Me.stopoverTypeField
            End Get
            Set
                Me.stopoverTypeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property StopoverTypeSpecified() As Boolean
            Get
                Return Me.stopoverTypeFieldSpecified
            End Get
            Set
                Me.stopoverTypeFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property StopoverID() As String
            Get
                Return Me.stopoverIDField
            End Get
            Set
                Me.stopoverIDField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property StopoverDetails() As BrireTix.ref.nl.skv.gtskv.TransportStopoverDetails
            Get
                Return Me.stopoverDetailsField
            End Get
            Set
                Me.stopoverDetailsField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property DepartureDate() As String
            Get
                Return Me.departureDateField
            End Get
            Set
                Me.departureDateField = value
            End Set
        End Property
        
        Public Property DepartureBlockTime() As BrireTix.ref.nl.skv.gtskv.TransportBT
            Get
                Return Me.departureBlockTimeField
            End Get
            Set
                Me.departureBlockTimeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property DepartureBlockTimeSpecified() As Boolean
            Get
                Return Me.departureBlockTimeFieldSpecified
            End Get
            Set
                Me.departureBlockTimeFieldSpecified = value
            End Set
        End Property
    End Class
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(TypeName:="Transport.LoadingPlaceDetail", [Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.GTSKV.Webservice.Transport.V4")>  _
    Public Class TransportLoadingPlaceDetail
        
        Private loadingPlaceNameField As String
        
        Private loadingPlaceStreetField As String
        
        Private loadingPlaceHouseNumberField As String
        
        Private loadingPlacePostalCodeField As String
        
        Private loadingPlaceTownField As String
        
        Private loadingPlaceCountryField As BrireTix.ref.nl.skv.gtskv.TransportCountry
        
        ''' <summary>
        ''' LoadingPlaceCountry follows the same flag rule as Country above: it is sent only while
        ''' this is True.
        ''' </summary>
        Private loadingPlaceCountryFieldSpecified As Boolean
        
        Private loadingPlaceApprovalNumberField As String
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlaceName() As String
            Get
                Return Me.loadingPlaceNameField
            End Get
            Set
                Me.loadingPlaceNameField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlaceStreet() As String
            Get
                Return Me.loadingPlaceStreetField
            End Get
            Set
                Me.loadingPlaceStreetField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlaceHouseNumber() As String
            Get
                Return Me.loadingPlaceHouseNumberField
            End Get
            Set
                Me.loadingPlaceHouseNumberField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlacePostalCode() As String
            Get
                Return Me.loadingPlacePostalCodeField
            End Get
            Set
                Me.loadingPlacePostalCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlaceTown() As String
            Get
                Return Me.loadingPlaceTownField
            End Get
            Set
                Me.loadingPlaceTownField = value
            End Set
        End Property
        
        Public Property LoadingPlaceCountry() As BrireTix.ref.nl.skv.gtskv.TransportCountry
            Get
                Return Me.loadingPlaceCountryField
            End Get
            Set
                Me.loadingPlaceCountryField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property LoadingPlaceCountrySpecified() As Boolean
            Get
                Return Me.loadingPlaceCountryFieldSpecified
            End Get
            Set
                Me.loadingPlaceCountryFieldSpecified = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property LoadingPlaceApprovalNumber() As String
            Get
                Return Me.loadingPlaceApprovalNumberField
            End Get
            Set
                Me.loadingPlaceApprovalNumberField = value
            End Set
        End Property
    End Class
End Namespace
