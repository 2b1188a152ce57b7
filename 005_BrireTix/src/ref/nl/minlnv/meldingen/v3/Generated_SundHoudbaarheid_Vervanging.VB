Imports System.CodeDom.Compiler
Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace ref.nl.minlnv.meldingen.v3

    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class selDiersoortenType
        Inherits Object
        Implements INotifyPropertyChanged

        Private selDiersoortField As Integer

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property selDiersoort() As Integer
            Get
                Return Me.selDiersoortField
            End Get
            Set
                Me.selDiersoortField = value
                RaisePropertyChanged("selDiersoort")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     XmlIncludeAttribute(GetType(intrekkenMeldingResponseType))>  _
    Public Class intrekkenMeldingRequestType
        Inherits Object
        Implements INotifyPropertyChanged

        Private requestIDField As String

        Private relatienummerHouderField As String

        Private meldingeenheidField As String

        Private meldingnummerField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
                RaisePropertyChanged("requestID")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property relatienummerHouder() As String
            Get
                Return Me.relatienummerHouderField
            End Get
            Set
                Me.relatienummerHouderField = value
                RaisePropertyChanged("relatienummerHouder")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property meldingeenheid() As String
            Get
                Return Me.meldingeenheidField
            End Get
            Set
                Me.meldingeenheidField = value
                RaisePropertyChanged("meldingeenheid")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=3)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                RaisePropertyChanged("meldingnummer")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class intrekkenMeldingResponseType
        Inherits intrekkenMeldingRequestType

        Private verwerkingsresultaatField As verwerkingsresultaatType

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/algemeen_v3_0")>  _
    Public Class verwerkingsresultaatType
        Inherits Object
        Implements INotifyPropertyChanged

        Private foutcodeField As String

        Private foutmeldingField As String

        Private soortFoutIndicatorField As String

        Private succesIndicatorField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property foutcode() As String
            Get
                Return Me.foutcodeField
            End Get
            Set
                Me.foutcodeField = value
                RaisePropertyChanged("foutcode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property foutmelding() As String
            Get
                Return Me.foutmeldingField
            End Get
            Set
                Me.foutmeldingField = value
                RaisePropertyChanged("foutmelding")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property soortFoutIndicator() As String
            Get
                Return Me.soortFoutIndicatorField
            End Get
            Set
                Me.soortFoutIndicatorField = value
                RaisePropertyChanged("soortFoutIndicator")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=3)>  _
        Public Property succesIndicator() As String
            Get
                Return Me.succesIndicatorField
            End Get
            Set
                Me.succesIndicatorField = value
                RaisePropertyChanged("succesIndicator")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0"),  _
     XmlIncludeAttribute(GetType(diergegevensDiervlagMeldingResponseType))>  _
    Public Class diergegevensDiervlagMeldingRequestType
        Inherits Object
        Implements INotifyPropertyChanged

        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        Private dierSoortField As Integer

        Private meldingnummerOorsprongField As String

        Private vlagsoortCodeRedenField As String

        Private datumIngangField As String

        Private datumEindeField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
                RaisePropertyChanged("selDierLandcode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
                RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
                RaisePropertyChanged("selDierWerknummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                RaisePropertyChanged("dierSoort")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=4)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
                RaisePropertyChanged("meldingnummerOorsprong")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=5)>  _
        Public Property vlagsoortCodeReden() As String
            Get
                Return Me.vlagsoortCodeRedenField
            End Get
            Set
                Me.vlagsoortCodeRedenField = value
                RaisePropertyChanged("vlagsoortCodeReden")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=6)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
                RaisePropertyChanged("datumIngang")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=7)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
                RaisePropertyChanged("datumEinde")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensDiervlagMeldingResponseType
        Inherits diergegevensDiervlagMeldingRequestType

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        Private dierGeslachtField As String

        Private dierHaarkleurField As String

        Private geboorteDatumField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                RaisePropertyChanged("dierLandcode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                RaisePropertyChanged("dierWerknummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=3)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=4)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                RaisePropertyChanged("meldingnummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=5)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                RaisePropertyChanged("dierGeslacht")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=6)>  _
        Public Property dierHaarkleur() As String
            Get
                Return Me.dierHaarkleurField
            End Get
            Set
                Me.dierHaarkleurField = value
                RaisePropertyChanged("dierHaarkleur")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=7)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                RaisePropertyChanged("geboorteDatum")
            End Set
        End Property
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensVervangendMerkResponseType
        Inherits Object
        Implements INotifyPropertyChanged

        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        Private dierSoortField As Integer

        Private dierVervangendLandcodeField As String

        Private dierVervangendLevensnummerField As String

        Private dierVervangendWerknummerField As String

        Private meldingnummerOorsprongField As String

        Private vervangingsdatumField As String

        Private verwerkingsresultaatField As verwerkingsresultaatType

        Private meldingnummerField As String

        Private dierLandcodeField As String

        Private dierLevensnummerField As String

        Private dierWerknummerField As String

        Private geboorteDatumField As String

        Private dierGeslachtField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
                RaisePropertyChanged("selDierLandcode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
                RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
                RaisePropertyChanged("selDierWerknummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                RaisePropertyChanged("dierSoort")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=4)>  _
        Public Property dierVervangendLandcode() As String
            Get
                Return Me.dierVervangendLandcodeField
            End Get
            Set
                Me.dierVervangendLandcodeField = value
                RaisePropertyChanged("dierVervangendLandcode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=5)>  _
        Public Property dierVervangendLevensnummer() As String
            Get
                Return Me.dierVervangendLevensnummerField
            End Get
            Set
                Me.dierVervangendLevensnummerField = value
                RaisePropertyChanged("dierVervangendLevensnummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=6)>  _
        Public Property dierVervangendWerknummer() As String
            Get
                Return Me.dierVervangendWerknummerField
            End Get
            Set
                Me.dierVervangendWerknummerField = value
                RaisePropertyChanged("dierVervangendWerknummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=7)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
                RaisePropertyChanged("meldingnummerOorsprong")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=8)>  _
        Public Property vervangingsdatum() As String
            Get
                Return Me.vervangingsdatumField
            End Get
            Set
                Me.vervangingsdatumField = value
                RaisePropertyChanged("vervangingsdatum")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=9)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
                RaisePropertyChanged("verwerkingsresultaat")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=10)>  _
        Public Property meldingnummer() As String
            Get
                Return Me.meldingnummerField
            End Get
            Set
                Me.meldingnummerField = value
                RaisePropertyChanged("meldingnummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=11)>  _
        Public Property dierLandcode() As String
            Get
                Return Me.dierLandcodeField
            End Get
            Set
                Me.dierLandcodeField = value
                RaisePropertyChanged("dierLandcode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=12)>  _
        Public Property dierLevensnummer() As String
            Get
                Return Me.dierLevensnummerField
            End Get
            Set
                Me.dierLevensnummerField = value
                RaisePropertyChanged("dierLevensnummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=13)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
                RaisePropertyChanged("dierWerknummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=14)>  _
        Public Property geboorteDatum() As String
            Get
                Return Me.geboorteDatumField
            End Get
            Set
                Me.geboorteDatumField = value
                RaisePropertyChanged("geboorteDatum")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=15)>  _
        Public Property dierGeslacht() As String
            Get
                Return Me.dierGeslachtField
            End Get
            Set
                Me.dierGeslachtField = value
                RaisePropertyChanged("dierGeslacht")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

    '''<remarks/>
    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     SerializableAttribute(),  _
     DebuggerStepThroughAttribute(),  _
     DesignerCategoryAttribute("code"),  _
     XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/meldingen_v3_0")>  _
    Public Class diergegevensVervangendMerkRequestType
        Inherits Object
        Implements INotifyPropertyChanged

        Private selDierLandcodeField As String

        Private selDierLevensnummerField As String

        Private selDierWerknummerField As String

        Private dierSoortField As Integer

        Private dierVervangendLandcodeField As String

        Private dierVervangendLevensnummerField As String

        Private dierVervangendWerknummerField As String

        Private meldingnummerOorsprongField As String

        Private vervangingsdatumField As String

        '''<remarks/>
        <XmlElementAttribute(Order:=0)>  _
        Public Property selDierLandcode() As String
            Get
                Return Me.selDierLandcodeField
            End Get
            Set
                Me.selDierLandcodeField = value
                RaisePropertyChanged("selDierLandcode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=1)>  _
        Public Property selDierLevensnummer() As String
            Get
                Return Me.selDierLevensnummerField
            End Get
            Set
                Me.selDierLevensnummerField = value
                RaisePropertyChanged("selDierLevensnummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=2)>  _
        Public Property selDierWerknummer() As String
            Get
                Return Me.selDierWerknummerField
            End Get
            Set
                Me.selDierWerknummerField = value
                RaisePropertyChanged("selDierWerknummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=3)>  _
        Public Property dierSoort() As Integer
            Get
                Return Me.dierSoortField
            End Get
            Set
                Me.dierSoortField = value
                RaisePropertyChanged("dierSoort")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=4)>  _
        Public Property dierVervangendLandcode() As String
            Get
                Return Me.dierVervangendLandcodeField
            End Get
            Set
                Me.dierVervangendLandcodeField = value
                RaisePropertyChanged("dierVervangendLandcode")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=5)>  _
        Public Property dierVervangendLevensnummer() As String
            Get
                Return Me.dierVervangendLevensnummerField
            End Get
            Set
                Me.dierVervangendLevensnummerField = value
                RaisePropertyChanged("dierVervangendLevensnummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=6)>  _
        Public Property dierVervangendWerknummer() As String
            Get
                Return Me.dierVervangendWerknummerField
            End Get
            Set
                Me.dierVervangendWerknummerField = value
                RaisePropertyChanged("dierVervangendWerknummer")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=7)>  _
        Public Property meldingnummerOorsprong() As String
            Get
                Return Me.meldingnummerOorsprongField
            End Get
            Set
                Me.meldingnummerOorsprongField = value
                RaisePropertyChanged("meldingnummerOorsprong")
            End Set
        End Property

        '''<remarks/>
        <XmlElementAttribute(Order:=8)>  _
        Public Property vervangingsdatum() As String
            Get
                Return Me.vervangingsdatumField
            End Get
            Set
                Me.vervangingsdatumField = value
                RaisePropertyChanged("vervangingsdatum")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
