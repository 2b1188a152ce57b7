' Holds six plain data classes that XmlSerializer reads from and writes to XML elements of one
' schema namespace, with each serialized property mapped to one child element in a fixed sequence.
' Each class keeps its values in private backing fields. Its property setters store the new value
' and then call that class's own RaisePropertyChanged, which fires
' INotifyPropertyChanged.PropertyChanged to any attached listener. No state is shared between
' classes or instances, and no call order is required: an object can be created empty and filled
' property by property by a caller or by the serializer. Values are stored as given, without
' parsing or validation.
Imports System
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.dieren.v3

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
    Public Class dierDetailsVerblijfplaatsenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Backing fields start as Nothing, and XmlSerializer leaves a String member out of the
        ''' output while it is Nothing, so a freshly created instance serializes as an element with
        ''' no children.
        ''' </summary>
        Private meldingeenheidField As String

        Private typeBedrijfsvestigingField As String

        Private productiedoelField As String

        ''' <summary>
        ''' Held as raw text with no parsing or format check, so whatever the XML or a caller
        ''' supplies, including an empty string, is stored and written back unchanged.
        ''' </summary>
        Private aanvoerDatumMEField As String

        Private afvoerDatumMEField As String

        Private registratienummerInrichtingField As String

        Private adresOmsMEField As String

        Private postcodeOmsMEField As String

        Private woonplaatsMEField As String

        Private telefoonMEField As String

        Private contactGegevensOverigField As String

        Private naamField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set(ByVal value As String)
                ' The setter has no equality check, so assigning the value it already holds still
                ' raises PropertyChanged; handlers must tolerate repeated notifications for an
                ' unchanged value.
                Me.meldingeenheidField = value
                ' The string must match the property name exactly, because listeners compare the
                ' event's PropertyName against it; renaming the property without updating this
                ' literal silently stops notifications for it.
                Me.RaisePropertyChanged("meldingeenheid")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property typeBedrijfsvestiging() As String
            Get
                ' Order places this element second in the output. Once any member of a class
                ' carries an Order, XmlSerializer requires every serialized member to carry one,
                ' so a property added here without its own Order value makes serialization throw
                ' InvalidOperationException.
                Return Me.typeBedrijfsvestigingField
            End Get
            Set(ByVal value As String)
                Me.typeBedrijfsvestigingField = value
                Me.RaisePropertyChanged("typeBedrijfsvestiging")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property productiedoel() As String
            Get
                Return Me.productiedoelField
            End Get
            Set(ByVal value As String)
                Me.productiedoelField = value
                Me.RaisePropertyChanged("productiedoel")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=3)>  _
        Public Property aanvoerDatumME() As String
            Get
                Return Me.aanvoerDatumMEField
            End Get
            Set(ByVal value As String)
                Me.aanvoerDatumMEField = value
                Me.RaisePropertyChanged("aanvoerDatumME")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=4)>  _
        Public Property afvoerDatumME() As String
            Get
                Return Me.afvoerDatumMEField
            End Get
            Set(ByVal value As String)
                Me.afvoerDatumMEField = value
                Me.RaisePropertyChanged("afvoerDatumME")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=5)>  _
        Public Property registratienummerInrichting() As String
            Get
                ' Kept as a String rather than a number, so leading zeros and non-digit characters
                ' survive a round trip through the XML.
                Return Me.registratienummerInrichtingField
            End Get
            Set(ByVal value As String)
                Me.registratienummerInrichtingField = value
                Me.RaisePropertyChanged("registratienummerInrichting")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=6)>  _
        Public Property adresOmsME() As String
            Get
                Return Me.adresOmsMEField
            End Get
            Set(ByVal value As String)
                ' The value is stored by reference as given; Nothing is accepted and simply causes
                ' the element to be omitted on the next serialization.
                Me.adresOmsMEField = value
                Me.RaisePropertyChanged("adresOmsME")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=7)>  _
        Public Property postcodeOmsME() As String
            Get
                Return Me.postcodeOmsMEField
            End Get
            Set(ByVal value As String)
                Me.postcodeOmsMEField = value
                Me.RaisePropertyChanged("postcodeOmsME")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=8)>  _
        Public Property woonplaatsME() As String
            Get
                Return Me.woonplaatsMEField
            End Get
            Set(ByVal value As String)
                Me.woonplaatsMEField = value
                Me.RaisePropertyChanged("woonplaatsME")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=9)>  _
        Public Property telefoonME() As String
            Get
                Return Me.telefoonMEField
            End Get
            Set(ByVal value As String)
                Me.telefoonMEField = value
                Me.RaisePropertyChanged("telefoonME")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=10)>  _
        Public Property contactGegevensOverig() As String
            Get
                Return Me.contactGegevensOverigField
            End Get
            Set(ByVal value As String)
                Me.contactGegevensOverigField = value
                Me.RaisePropertyChanged("contactGegevensOverig")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=11)>  _
        Public Property naam() As String
            Get
                ' Order 11 is the highest in this class, so this element is always written last
                ' among the twelve.
                Return Me.naamField
            End Get
            Set(ByVal value As String)
                Me.naamField = value
                Me.RaisePropertyChanged("naam")
            End Set
        End Property

        ''' <summary>
        ''' VB backs this event with a hidden PropertyChangedEvent delegate field, which
        ''' RaisePropertyChanged reads directly; it stays Nothing until the first handler is
        ''' attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        ''' <summary>
        ''' Protected so derived classes can report changes to their own properties through the same
        ''' event; within this class it is the only place the event is raised.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means the null check and the invocation use
            ' the same delegate, even if another thread removes the last handler between them.
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers the field is Nothing and the call is skipped, so during
            ' deserialization of a new object, before anyone subscribes, setters only assign.
            If (Not (changedHandler) Is Nothing) Then
                ' Handlers run synchronously on the setter's thread; an exception thrown by a
                ' handler propagates out of the property setter after the backing field has
                ' already been updated.
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
    Public Class dierBuitenlandseVerblijvenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Three independent text elements: any combination may be Nothing, and each Nothing one is
        ''' simply omitted on output.
        ''' </summary>
        Private buitenlandVerblijfDatumIngangField As String

        Private buitenlandcodePaspoortField As String

        Private buitenlandBedrijfsidentificatieField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property buitenlandVerblijfDatumIngang() As String
            Get
                Return Me.buitenlandVerblijfDatumIngangField
            End Get
            Set(ByVal value As String)
                Me.buitenlandVerblijfDatumIngangField = value
                ' Storing before notifying means a listener that reads the property inside its
                ' handler already sees the new value.
                Me.RaisePropertyChanged("buitenlandVerblijfDatumIngang")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property buitenlandcodePaspoort() As String
            Get
                Return Me.buitenlandcodePaspoortField
            End Get
            Set(ByVal value As String)
                Me.buitenlandcodePaspoortField = value
                Me.RaisePropertyChanged("buitenlandcodePaspoort")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property buitenlandBedrijfsidentificatie() As String
            Get
                Return Me.buitenlandBedrijfsidentificatieField
            End Get
            Set(ByVal value As String)
                Me.buitenlandBedrijfsidentificatieField = value
                Me.RaisePropertyChanged("buitenlandBedrijfsidentificatie")
            End Set
        End Property

        ''' <summary>
        ''' Each class declares its own event and helper rather than sharing a base class, so any
        ''' change to the notification logic has to be repeated in all six classes.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                ' Passes Me as sender, so one handler attached to several instances can tell which
                ' object changed.
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
    Public Class dierDetailsVlaggenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' All five members are independent strings; nothing here relates datumIngang to datumEinde
        ''' or checks that either is present.
        ''' </summary>
        Private vlagsoortField As String

        Private maatregelCodeField As String

        Private maatregelField As String

        Private datumIngangField As String

        Private datumEindeField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property vlagsoort() As String
            Get
                Return Me.vlagsoortField
            End Get
            Set(ByVal value As String)
                Me.vlagsoortField = value
                Me.RaisePropertyChanged("vlagsoort")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property maatregelCode() As String
            Get
                Return Me.maatregelCodeField
            End Get
            Set(ByVal value As String)
                ' The element name maatregelCode also appears in
                ' dierOpmerkingenExportwaardigheidType, but the two classes hold separate values
                ' with no link between them.
                Me.maatregelCodeField = value
                Me.RaisePropertyChanged("maatregelCode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property maatregel() As String
            Get
                Return Me.maatregelField
            End Get
            Set(ByVal value As String)
                Me.maatregelField = value
                Me.RaisePropertyChanged("maatregel")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=3)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set(ByVal value As String)
                Me.datumIngangField = value
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=4)>  _
        Public Property datumEinde() As String
            Get
                ' An absent element deserializes to Nothing and Nothing is not written, so absence
                ' survives a round trip, whereas an empty string produces an empty element
                ' instead.
                Return Me.datumEindeField
            End Get
            Set(ByVal value As String)
                Me.datumEindeField = value
                Me.RaisePropertyChanged("datumEinde")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                ' Same delegate-copy pattern as the other classes; a new PropertyChangedEventArgs
                ' is allocated on every change that has listeners.
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
    Public Class dierDetailsNakomelingenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' The only class here with a non-String serialized member: dierSoort is an Integer whose
        ''' presence is tracked by a separate Specified flag, because a value type cannot be
        ''' Nothing.
        ''' </summary>
        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        ''' <summary>
        ''' Defaults to 0, which on its own cannot be told apart from an explicit 0;
        ''' dierSoortFieldSpecified records whether the value is meant to be present.
        ''' </summary>
        Private dierSoortField As Integer

        ''' <summary>
        ''' XmlSerializer pairs this flag with dierSoort through the Specified name suffix: when
        ''' writing, the dierSoort element is emitted only while the flag is True; when reading, the
        ''' serializer sets it True if the element is present.
        ''' </summary>
        Private dierSoortFieldSpecified As Boolean

        Private geboorteDatumField As String

        Private dierGeslachtField As String

        Private dierHaarkleurField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set(ByVal value As String)
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set(ByVal value As String)
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set(ByVal value As String)
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set(ByVal value As Integer)
                ' Setting dierSoort does not touch dierSoortSpecified. For example, dierSoort = 3
                ' with the flag still False serializes with no dierSoort element at all, so
                ' callers must also set dierSoortSpecified = True.
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property

        '''<remarks/>
        <XmlIgnoreAttribute()>  _
        Public Property dierSoortSpecified() As Boolean
            Get
                ' XmlIgnore keeps the flag itself out of the XML, which is why it carries no Order
                ' value while the sequence continues at 4 on the next property.
                Return Me.dierSoortFieldSpecified
            End Get
            Set(ByVal value As Boolean)
                Me.dierSoortFieldSpecified = value
                ' The flag raises its own notification, so setting both dierSoort and
                ' dierSoortSpecified produces two separate PropertyChanged events.
                Me.RaisePropertyChanged("dierSoortSpecified")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=4)>  _
        Public Property geboorteDatum() As String
            Get
                ' Stored as text like the other String members, so an unparsable value still
                ' deserializes without error and is written back as received.
                Return Me.geboorteDatumField
            End Get
            Set(ByVal value As String)
                Me.geboorteDatumField = value
                Me.RaisePropertyChanged("geboorteDatum")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=5)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set(ByVal value As String)
                Me.dierGeslachtField = value
                Me.RaisePropertyChanged("dierGeslacht")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=6)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set(ByVal value As String)
                ' As with every setter here, Nothing is accepted and simply makes the element
                ' disappear from the next serialized output.
                Me.dierHaarkleurField = value
                Me.RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                ' A handler that sets another property of the same object re-enters this method
                ' before the outer call returns, so handlers that write back must avoid endless
                ' loops.
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
    Public Class dierOpmerkingenExportwaardigheidType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Two independent code strings; neither is looked up or validated here, so unknown codes
        ''' pass through unchanged.
        ''' </summary>
        Private codeExportwaardigheidField As String

        Private maatregelCodeField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property codeExportwaardigheid() As String
            Get
                Return Me.codeExportwaardigheidField
            End Get
            Set(ByVal value As String)
                Me.codeExportwaardigheidField = value
                Me.RaisePropertyChanged("codeExportwaardigheid")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property maatregelCode() As String
            Get
                Return Me.maatregelCodeField
            End Get
            Set(ByVal value As String)
                Me.maatregelCodeField = value
                ' Raises with the name maatregelCode, so listeners bound to instances of this
                ' class and to dierDetailsVlaggenType receive the same property name from
                ' different objects.
                Me.RaisePropertyChanged("maatregelCode")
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
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/dieren_v3_0")>  _
    Public Class paspoortGegevensType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        ''' <summary>
        ''' Each instance holds one orderParameterCode, orderParameterOmschrijving and
        ''' orderParameterWaarde set; orderParameterWaarde is a String, so any typed value must be
        ''' converted by the caller.
        ''' </summary>
        Private orderParameterCodeField As String

        Private orderParameterOmschrijvingField As String

        Private orderParameterWaardeField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property orderParameterCode() As String
            Get
                Return Me.orderParameterCodeField
            End Get
            Set(ByVal value As String)
                Me.orderParameterCodeField = value
                Me.RaisePropertyChanged("orderParameterCode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property orderParameterOmschrijving() As String
            Get
                Return Me.orderParameterOmschrijvingField
            End Get
            Set(ByVal value As String)
                Me.orderParameterOmschrijvingField = value
                Me.RaisePropertyChanged("orderParameterOmschrijving")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property orderParameterWaarde() As String
            Get
                Return Me.orderParameterWaardeField
            End Get
            Set(ByVal value As String)
                Me.orderParameterWaardeField = value
                ' No check ties this value to orderParameterCode; the three members can be set in
                ' any order and each fires its own notification.
                Me.RaisePropertyChanged("orderParameterWaarde")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim changedHandler As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (changedHandler) Is Nothing) Then
                ' Notifications fire once per assigned property, so filling all three members of
                ' this class yields three PropertyChanged events in assignment order.
                changedHandler(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
End Namespace
