' Defines the XML message classes for a flag query and its response, a flag record, a pair of
' message numbers and a message-detail request. XmlSerializer maps each public property to a child
' element in the order set by its Order value. Each optional Integer has a companion ...Specified
' flag that decides whether its element is written. The response class extends the query request,
' so a response carries every request field followed by its own result and flag records. Each
' property setter stores the value and then raises PropertyChanged with the property's name, so
' listeners see every assignment.
Option Strict On
Option Explicit On

Imports System
Imports System.CodeDom
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Xml
Imports System.Xml.Serialization
Imports System.ServiceModel
Imports System.Web.Services

Namespace ref.nl.minlnv.meldingen.v3
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class vlagsoortGegevensType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The dates are held as raw strings and nothing here parses or checks them, so any text
        ''' assigned is written to XML as it stands. A value of Nothing leaves the element out.
        ''' </summary>
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        ''' <summary>
        ''' An Integer cannot be Nothing, so a 0 here cannot be told apart from a value that was
        ''' never sent. dierSoortFieldSpecified settles that: dierSoort is written only while the
        ''' flag is True.
        ''' </summary>
        Private dierSoortField As Integer
        
        ''' <summary>
        ''' XmlSerializer sets this to True when it reads a dierSoort element. Code that builds a
        ''' message must set it to True itself after assigning dierSoort, or the value is silently
        ''' dropped on output.
        ''' </summary>
        Private dierSoortFieldSpecified As Boolean
        
        Private vlagsoortCodeRedenField As String
        
        Private vlagsoortField As String
        
        Private dierLandcodeField As String
        
        Private dierLevensnummerField As String
        
        Private dierWerknummerField As String
        
        ''' <summary>
        ''' Nothing and an empty array both produce no vlagsoortMaatregel elements in the output.
        ''' </summary>
        Private vlagsoortMaatregelField() As vlagsoortMaatregelType
        
        Private indOvergeerfdField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property datumIngang() As String
            Get
                ' The class is marked DebuggerStepThrough, so a debugger stepping through calling
                ' code passes over these accessors instead of entering them.
                Return Me.datumIngangField
            End Get
            Set
                ' There is no equality check, so assigning the value the field already holds still
                ' raises PropertyChanged.
                Me.datumIngangField = value
                ' The string must match the property name exactly, because listeners such as data
                ' binding look up the property by this text. If the property is renamed and this
                ' literal is not, notification breaks without any error.
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                Me.RaisePropertyChanged("dierSoort")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property dierSoortSpecified() As Boolean
            Get
                Return Me.dierSoortFieldSpecified
            End Get
            Set
                ' The flag raises its own notification, separate from dierSoort. A listener that
                ' watches only dierSoort is not told when the element is switched on or off.
                Me.dierSoortFieldSpecified = value
                Me.RaisePropertyChanged("dierSoortSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property vlagsoortCodeReden() As String
            Get
                Return Me.vlagsoortCodeRedenField
            End Get
            Set
                Me.vlagsoortCodeRedenField = value
                Me.RaisePropertyChanged("vlagsoortCodeReden")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property vlagsoort() As String
            Get
                Return Me.vlagsoortField
            End Get
            Set
                Me.vlagsoortField = value
                Me.RaisePropertyChanged("vlagsoort")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                Me.RaisePropertyChanged("dierWerknummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("vlagsoortMaatregel", Order:=8)>  _
        Public Property vlagsoortMaatregel() As vlagsoortMaatregelType()
            Get
                ' This returns the stored array reference, so changing its elements changes this
                ' object without raising PropertyChanged. Only assigning a new array notifies.
                Return Me.vlagsoortMaatregelField
            End Get
            Set
                ' The array carries XmlElement rather than XmlArray. Each item is therefore
                ' written as its own vlagsoortMaatregel element directly inside this record, with
                ' no wrapping list element.
                Me.vlagsoortMaatregelField = value
                Me.RaisePropertyChanged("vlagsoortMaatregel")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property indOvergeerfd() As String
            Get
                Return Me.indOvergeerfdField
            End Get
            Set
                Me.indOvergeerfdField = value
                Me.RaisePropertyChanged("indOvergeerfd")
            End Set
        End Property
        
        ''' <summary>
        ''' Each class that implements the interface declares its own event.
        ''' raadplegenVlaggenResponseType has none and uses the one in its base.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' RaiseEvent does nothing when no handler is attached, so no null check is needed
            ' here.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadplegenVlaggenResponseType))>  _
    Partial Public Class raadplegenVlaggenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' Order is set on every serialized property. XmlSerializer rejects a class where only some
        ''' members carry Order, so any new property needs an explicit Order value that is not
        ''' already used.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private meldingeenheidField As String
        
        ''' <summary>
        ''' The same Specified pattern applies here as for dierSoort. With
        ''' selDiersoortFieldSpecified False, selDiersoort is left out entirely, whatever number it
        ''' holds.
        ''' </summary>
        Private selDiersoortField As Integer
        
        Private selDiersoortFieldSpecified As Boolean
        
        Private peildatumField As String
        
        ''' <summary>
        ''' The ind... fields are plain strings with no check on their content, and each element is
        ''' omitted while its field is Nothing.
        ''' </summary>
        Private indActueleVlaggenField As String
        
        Private indBeeindigdeVlaggenField As String
        
        Private indDierMEField As String
        
        Private indKennisgevingRegistratieField As String
        
        Private selVlagsoortCodeRedenField As String
        
        Private selDierLandcodeField As String
        
        Private selDierLevensnummerField As String
        
        ''' <summary>
        ''' aantal = 0 with aantalSpecified True is sent as an explicit zero element. With the
        ''' default False, the element is not written at all.
        ''' </summary>
        Private aantalField As Integer
        
        ''' <summary>
        ''' This starts as False, so a newly created request omits aantal until a caller sets this
        ''' flag.
        ''' </summary>
        Private aantalFieldSpecified As Boolean
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property selDiersoort() As Integer
            Get
                Return Me.selDiersoortField
            End Get
            Set
                Me.selDiersoortField = value
                Me.RaisePropertyChanged("selDiersoort")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property selDiersoortSpecified() As Boolean
            Get
                Return Me.selDiersoortFieldSpecified
            End Get
            Set
                ' Assigning selDiersoort does not set this flag, so the two must be set together
                ' for the value to reach the XML.
                Me.selDiersoortFieldSpecified = value
                Me.RaisePropertyChanged("selDiersoortSpecified")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property peildatum() As String
            Get
                Return Me.peildatumField
            End Get
            Set
                Me.peildatumField = value
                Me.RaisePropertyChanged("peildatum")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property indActueleVlaggen() As String
            Get
                Return Me.indActueleVlaggenField
            End Get
            Set
                Me.indActueleVlaggenField = value
                Me.RaisePropertyChanged("indActueleVlaggen")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property indBeeindigdeVlaggen() As String
            Get
                Return Me.indBeeindigdeVlaggenField
            End Get
            Set
                Me.indBeeindigdeVlaggenField = value
                Me.RaisePropertyChanged("indBeeindigdeVlaggen")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property indDierME() As String
            Get
                Return Me.indDierMEField
            End Get
            Set
                Me.indDierMEField = value
                Me.RaisePropertyChanged("indDierME")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property indKennisgevingRegistratie() As String
            Get
                Return Me.indKennisgevingRegistratieField
            End Get
            Set
                Me.indKennisgevingRegistratieField = value
                Me.RaisePropertyChanged("indKennisgevingRegistratie")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property selVlagsoortCodeReden() As String
            Get
                Return Me.selVlagsoortCodeRedenField
            End Get
            Set
                Me.selVlagsoortCodeRedenField = value
                Me.RaisePropertyChanged("selVlagsoortCodeReden")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
                Me.RaisePropertyChanged("selDierLandcode")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
                Me.RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property aantal() As Integer
            Get
                Return Me.aantalField
            End Get
            Set
                Me.aantalField = value
                Me.RaisePropertyChanged("aantal")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalSpecified() As Boolean
            Get
                ' XmlIgnore keeps this flag out of the XML. It only steers whether aantal is
                ' written and records whether aantal was present when read.
                Return Me.aantalFieldSpecified
            End Get
            Set
                Me.aantalFieldSpecified = value
                Me.RaisePropertyChanged("aantalSpecified")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        ''' <summary>
        ''' This is Protected so raadplegenVlaggenResponseType can raise notifications for its own
        ''' properties through the same event.
        ''' </summary>
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class raadplegenVlaggenResponseType
        Inherits raadplegenVlaggenRequestType
        
        ''' <summary>
        ''' The class inherits every request field, and XmlSerializer writes the inherited elements
        ''' (requestID through aantal) before verwerkingsresultaat. The Order values here restart at
        ''' 0 because they rank only this class's own members. The XmlInclude on the base lets an
        ''' instance of this class be serialized where the declared type is the request, marked with
        ''' xsi:type.
        ''' </summary>
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        ''' <summary>
        ''' Each record becomes a repeated vlaggegevens element with no wrapper. Nothing and an
        ''' empty array both produce none.
        ''' </summary>
        Private vlaggegevensField() As vlagsoortGegevensType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                ' This class declares no event or raise method of its own. It calls the inherited
                ' Protected RaisePropertyChanged, so listeners attached to the base interface also
                ' receive these notifications.
                Me.RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute("vlaggegevens", Order:=1)>  _
        Public Property vlaggegevens() As vlagsoortGegevensType()
            Get
                Return Me.vlaggegevensField
            End Get
            Set
                ' Only replacing the whole array notifies. Changing an individual
                ' vlagsoortGegevensType raises that record's own PropertyChanged, not this one.
                Me.vlaggegevensField = value
                Me.RaisePropertyChanged("vlaggegevens")
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Partial Public Class aanvullendeMatchesType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The two strings are independent. Nothing here ties them together or requires either to
        ''' be set, and each is omitted from XML while it is Nothing.
        ''' </summary>
        Private meldingnummerEigenField As String
        
        Private meldingnummerTweedePartijField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property meldingnummerEigen() As String
            Get
                Return Me.meldingnummerEigenField
            End Get
            Set
                Me.meldingnummerEigenField = value
                Me.RaisePropertyChanged("meldingnummerEigen")
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property meldingnummerTweedePartij() As String
            Get
                Return Me.meldingnummerTweedePartijField
            End Get
            Set
                Me.meldingnummerTweedePartijField = value
                Me.RaisePropertyChanged("meldingnummerTweedePartij")
            End Set
        End Property
        
        ''' <summary>
        ''' The event is declared separately from the other classes, so a listener must subscribe to
        ''' each object it wants to hear from.
        ''' </summary>
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The sender is Me, which lets one handler shared by several objects tell which
            ' instance changed.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
    '''<remarks/>
    <System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     System.Xml.Serialization.XmlIncludeAttribute(GetType(raadplegenMeldingDetailResponseType))>  _
    Partial Public Class raadplegenMeldingDetailRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        ''' <summary>
        ''' The first three elements repeat those of raadplegenVlaggenRequestType as copies rather
        ''' than through inheritance. A change to one of these shared fields must be made in both
        ''' classes. The XmlInclude names raadplegenMeldingDetailResponseType, so the serializer
        ''' accepts that type wherever this request type is declared.
        ''' </summary>
        Private requestIDField As String
        
        Private relatienummerHouderField As String
        
        Private meldingeenheidField As String
        
        ''' <summary>
        ''' The message number is held as a string, so leading zeros and any format the sender uses
        ''' are kept exactly as given.
        ''' </summary>
        Private meldingnummerField As String
        
        '''<remarks/>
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
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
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
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                ' As elsewhere, every assignment notifies, even when the new text equals the old.
                Me.RaisePropertyChanged("meldingnummer")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            ' The event arguments carry only the property name, not the old or new value. A
            ' handler that needs the value reads it back from the sender.
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class
    
End Namespace
