' Defines data classes that XmlSerializer maps to and from XML elements in one schema namespace,
' forming request and response messages for two kinds of mutation data. Each class keeps one
' private field per element and exposes it through a property whose setter stores the value and
' then raises PropertyChanged with that property's name. Each response class inherits its request
' class, so a response carries the request's three elements plus its payload, and it reuses the
' base's event and protected RaisePropertyChanged. The status-mutation payload nests downward: a
' meldingStatusMutatiesType holds holders, each holder holds meldingen, each melding holds status
' mutations, and each mutation points to one meldingStatusDataType.
Option Strict On
Option Explicit On


Namespace ref.nl.minlnv.mutaties.v3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(verstrekkenDierMutatiesResponseType))>  _
    Partial Public Class verstrekkenDierMutatiesRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Backing field for requestId; it is Nothing until set, and a Nothing string is left out
        ''' of the XML rather than written as an empty element. The XmlInclude on this class lets a
        ''' serializer built for the request type also read and write
        ''' verstrekkenDierMutatiesResponseType instances, marking them with xsi:type.
        ''' </summary>
        Private requestIdField As String
        
        ''' <summary>
        ''' Selection values are kept as String, so whatever text the XML holds is passed through
        ''' with no parsing, trimming or range check.
        ''' </summary>
        Private selAanvraagnummerField As String
        
        Private selOrderVolgnummerField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                ' No validation or equality check: assigning the same value again, or Nothing,
                ' still stores it and still raises PropertyChanged.
                Me.requestIdField = value
                ' The string must match the property name exactly, because listeners filter on
                ' PropertyChangedEventArgs.PropertyName; renaming the property without this
                ' literal silently stops their updates.
                Me.RaisePropertyChanged("requestId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
                ' Same pattern as requestId: store first, then notify, so a handler reading
                ' selAanvraagnummer already sees the new value.
                Me.RaisePropertyChanged("selAanvraagnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selOrderVolgnummer() As String
            Get
                Return Me.selOrderVolgnummerField
            End Get
            Set
                Me.selOrderVolgnummerField = value
                ' Order 2 places this element last among the three request elements; XmlSerializer
                ' writes the elements in Order sequence.
                Me.RaisePropertyChanged("selOrderVolgnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Declaring the event gives Visual Basic a hidden backing delegate named
        ''' PropertyChangedEvent, which RaisePropertyChanged reads directly; it stays Nothing while
        ''' no handler is attached.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Protected so the derived response class can raise notifications for its own properties
        ''' through this same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' Copying the delegate into a local first means a handler removed on another thread
            ' between the test and the call cannot make the invocation hit Nothing, since the
            ' local still holds the earlier invocation list.
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no subscribers nothing is allocated or called, so the serializer setting
            ' properties while reading XML costs only the field stores.
            If (Not (propertyChanged) Is Nothing) Then
                ' Handlers run synchronously in subscription order on the setter's thread; an
                ' exception thrown by a handler propagates out of the property setter after the
                ' field has already changed.
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class verstrekkenDierMutatiesResponseType
        Inherits verstrekkenDierMutatiesRequestType
        
        ''' <summary>
        ''' The response adds two payload elements after the inherited request elements;
        ''' XmlSerializer writes base-class members first, and Order values count only within the
        ''' class that declares them, so numbering starts again at 0 here.
        ''' </summary>
        Private dierMutatiesField As dierMutatiesType
        
        ''' <summary>
        ''' Separate from dierMutaties, so a response can carry a verwerkingsresultaat while
        ''' dierMutaties stays Nothing and is therefore absent from the XML.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property dierMutaties() As dierMutatiesType
            Get
                Return Me.dierMutatiesField
            End Get
            Set
                ' Stores the reference as given; later changes made inside the assigned object are
                ' not reported by this class, only replacement of the whole object.
                Me.dierMutatiesField = value
                ' RaisePropertyChanged and the event come from verstrekkenDierMutatiesRequestType,
                ' so a handler attached to a response hears changes to both the inherited and the
                ' added properties.
                Me.RaisePropertyChanged("dierMutaties")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                ' The name passed here is the derived property's name, so one handler can tell
                ' payload changes from request-field changes by PropertyName alone.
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
    Partial Public Class meldingStatusDataType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Code and explanation travel as two sibling elements in that order; both are free text,
        ''' with no link enforced between them.
        ''' </summary>
        Private meldingStatusCodeField As String
        
        Private meldingStatusToelichtingField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property meldingStatusCode() As String
            Get
                Return Me.meldingStatusCodeField
            End Get
            Set
                Me.meldingStatusCodeField = value
                ' Setting meldingStatusCode alone does not clear or touch
                ' meldingStatusToelichting; callers that replace a status must set both.
                Me.RaisePropertyChanged("meldingStatusCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property meldingStatusToelichting() As String
            Get
                Return Me.meldingStatusToelichtingField
            End Get
            Set
                Me.meldingStatusToelichtingField = value
                Me.RaisePropertyChanged("meldingStatusToelichting")
            End Set
        End Property
        
        ''' <summary>
        ''' This class has its own event, so handlers attached to a parent object in the tree, such
        ''' as a meldingStatusMutatieType, are not told when this object's properties change.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Same local-copy test as in the request class: no handlers means no event arguments
            ' are built.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class meldingStatusMutatieType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The date-time is kept as raw text, so the exact form in the XML survives a round trip,
        ''' but callers must parse it before comparing or sorting mutations.
        ''' </summary>
        Private mutatieDatumTijdField As String
        
        ''' <summary>
        ''' Free-text kind of mutation; nothing here restricts it to a fixed set of values.
        ''' </summary>
        Private mutatieSoortField As String
        
        ''' <summary>
        ''' A nested object written as a child element in Order 2; Nothing means the child element
        ''' is left out entirely.
        ''' </summary>
        Private meldingStatusDataField As meldingStatusDataType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property mutatieDatumTijd() As String
            Get
                Return Me.mutatieDatumTijdField
            End Get
            Set
                Me.mutatieDatumTijdField = value
                ' Assigning a string that is not a valid date-time is accepted here; any format
                ' error only shows up where the text is parsed.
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
        Public Property meldingStatusData() As meldingStatusDataType
            Get
                Return Me.meldingStatusDataField
            End Get
            Set
                Me.meldingStatusDataField = value
                ' Replacing meldingStatusData raises a notification here, but edits made through
                ' the existing meldingStatusDataType raise only that object's own event.
                Me.RaisePropertyChanged("meldingStatusData")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' Each class repeats this helper because each class declares its own event and backing
        ''' delegate.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class meldingStatusMutatiesMeldingType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Identifying fields of one melding, written in Order 0 to 7 before the list of status
        ''' mutations.
        ''' </summary>
        Private meldingnummerField As String
        
        Private meldingeenheidField As String
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        ''' <summary>
        ''' Event date held as text, parsed by nothing in this class.
        ''' </summary>
        Private datumGebeurtenisField As String
        
        Private berichttypeField As String
        
        Private herstelIndicatorField As String
        
        ''' <summary>
        ''' Kept beside meldingnummer so a melding can carry both its own number and the number it
        ''' refers back to; the class does not check that the two differ.
        ''' </summary>
        Private meldingnummerOorsprongField As String
        
        ''' <summary>
        ''' An array rather than a list: it can only be replaced whole through the property, and
        ''' only that replacement raises PropertyChanged for the collection.
        ''' </summary>
        Private meldingStatusMutatieField() As meldingStatusMutatieType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
                Me.RaisePropertyChanged("meldingeenheid")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                Me.RaisePropertyChanged("dierLandcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                Me.RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property datumGebeurtenis() As String
            Get
                Return Me.datumGebeurtenisField
            End Get
            Set
                Me.datumGebeurtenisField = value
                Me.RaisePropertyChanged("datumGebeurtenis")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property berichttype() As String
            Get
                Return Me.berichttypeField
            End Get
            Set
                Me.berichttypeField = value
                Me.RaisePropertyChanged("berichttype")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property herstelIndicator() As String
            Get
                Return Me.herstelIndicatorField
            End Get
            Set
                Me.herstelIndicatorField = value
                Me.RaisePropertyChanged("herstelIndicator")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
                Me.RaisePropertyChanged("meldingnummerOorsprong")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("meldingStatusMutatie", Order:=8)>  _
        Public Property meldingStatusMutatie() As meldingStatusMutatieType()
            Get
                ' The getter returns the same array reference, so writing an element into it
                ' changes this object with no notification.
                Return Me.meldingStatusMutatieField
            End Get
            Set
                ' The XmlElement name on this array property makes each item a repeated
                ' meldingStatusMutatie sibling directly inside the melding, with no wrapping
                ' element; a Nothing or empty array writes no such elements.
                Me.meldingStatusMutatieField = value
                ' One notification covers the whole array, whatever its length, including an
                ' assignment of Nothing.
                Me.RaisePropertyChanged("meldingStatusMutatie")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class meldingStatusMutatiesHouderType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The holder's number comes first, then its meldingen; the serializer writes them in that
        ''' order.
        ''' </summary>
        Private relatienummerHouderField As String
        
        ''' <summary>
        ''' Each entry is one melding for this holder, serialized as repeated
        ''' meldingStatusMutatiesMelding elements.
        ''' </summary>
        Private meldingStatusMutatiesMeldingField() As meldingStatusMutatiesMeldingType
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("meldingStatusMutatiesMelding", Order:=1)>  _
        Public Property meldingStatusMutatiesMelding() As meldingStatusMutatiesMeldingType()
            Get
                ' Callers iterating the result must handle Nothing, since the field starts as
                ' Nothing and stays so until assigned.
                Return Me.meldingStatusMutatiesMeldingField
            End Get
            Set
                Me.meldingStatusMutatiesMeldingField = value
                ' Notifies about the holder's array only; changes inside a melding stay on that
                ' melding's own event.
                Me.RaisePropertyChanged("meldingStatusMutatiesMelding")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' An unsubscribed holder skips event-argument creation entirely.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class meldingStatusMutatiesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Header values of the mutation list, written in Order 0 to 3 before the period and the
        ''' holders.
        ''' </summary>
        Private infoProdCodeField As String
        
        Private aanvraagnummerField As String
        
        Private orderVolgnummerField As String
        
        ''' <summary>
        ''' Creation date-time as text, like the other date-time fields in these classes.
        ''' </summary>
        Private aanmaakDatumTijdField As String
        
        ''' <summary>
        ''' A nested periodeType written as the Order 4 child; Nothing omits it.
        ''' </summary>
        Private mutatiePeriodeField As periodeType
        
        ''' <summary>
        ''' The top of the nested status data: each holder contains meldingen, and each melding
        ''' contains status mutations.
        ''' </summary>
        Private meldingStatusMutatiesHouderField() As meldingStatusMutatiesHouderType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
                Me.RaisePropertyChanged("infoProdCode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
                Me.RaisePropertyChanged("aanvraagnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
                Me.RaisePropertyChanged("orderVolgnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
                Me.RaisePropertyChanged("aanmaakDatumTijd")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property mutatiePeriode() As periodeType
            Get
                Return Me.mutatiePeriodeField
            End Get
            Set
                Me.mutatiePeriodeField = value
                Me.RaisePropertyChanged("mutatiePeriode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("meldingStatusMutatiesHouder", Order:=5)>  _
        Public Property meldingStatusMutatiesHouder() As meldingStatusMutatiesHouderType()
            Get
                ' Returns the live array, so adding holders means building a new array and
                ' assigning it to get a notification.
                Return Me.meldingStatusMutatiesHouderField
            End Get
            Set
                Me.meldingStatusMutatiesHouderField = value
                ' This notification does not bubble up to a
                ' verstrekkenMeldingStatusMutatiesResponseType that holds this object.
                Me.RaisePropertyChanged("meldingStatusMutatiesHouder")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' Same null test on the copied delegate as in every other class here.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(verstrekkenMeldingStatusMutatiesResponseType))>  _
    Partial Public Class verstrekkenMeldingStatusMutatiesRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Same three elements as verstrekkenDierMutatiesRequestType, but the two classes are
        ''' unrelated types, so one cannot be passed where the other is expected; its XmlInclude
        ''' serves its own response type.
        ''' </summary>
        Private requestIdField As String
        
        Private selAanvraagnummerField As String
        
        Private selOrderVolgnummerField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestId() As String
            Get
                Return Me.requestIdField
            End Get
            Set
                Me.requestIdField = value
                ' As in the other request type, the notification fires after the store and on
                ' every assignment.
                Me.RaisePropertyChanged("requestId")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property selAanvraagnummer() As String
            Get
                Return Me.selAanvraagnummerField
            End Get
            Set
                Me.selAanvraagnummerField = value
                ' The selection is text only; nothing here checks that it matches aanvraagnummer
                ' in a later response.
                Me.RaisePropertyChanged("selAanvraagnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property selOrderVolgnummer() As String
            Get
                Return Me.selOrderVolgnummerField
            End Get
            Set
                Me.selOrderVolgnummerField = value
                ' Order 2 keeps this element after selAanvraagnummer in the written XML.
                Me.RaisePropertyChanged("selOrderVolgnummer")
            End Set
        End Property
        
        ''' <summary>
        ''' Inherited by verstrekkenMeldingStatusMutatiesResponseType, whose setters raise through
        ''' the same event.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            ' With no handlers the call returns without building event arguments.
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Partial Public Class verstrekkenMeldingStatusMutatiesResponseType
        Inherits verstrekkenMeldingStatusMutatiesRequestType
        
        ''' <summary>
        ''' Payload in Order 0 of the derived class, written after the three inherited request
        ''' elements.
        ''' </summary>
        Private meldingStatusMutatiesField As meldingStatusMutatiesType
        
        ''' <summary>
        ''' Processing-result element after the payload; either member may be Nothing and is then
        ''' omitted from the XML.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property meldingStatusMutaties() As meldingStatusMutatiesType
            Get
                Return Me.meldingStatusMutatiesField
            End Get
            Set
                Me.meldingStatusMutatiesField = value
                ' Raised through the base class's protected helper, so handlers on the base event
                ' receive it.
                Me.RaisePropertyChanged("meldingStatusMutaties")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                ' The last element of this response; replacing it raises a notification, but edits
                ' inside the existing verwerkingsresultaatType do not.
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
    End Class
    
End Namespace
