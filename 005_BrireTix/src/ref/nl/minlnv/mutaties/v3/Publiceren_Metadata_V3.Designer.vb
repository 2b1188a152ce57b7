Namespace ref.nl.minlnv.mutaties.v3

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class adresType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private straatnaamField As String

        Private postcodeBuitenlandsField As String

        Private huisnummerField As String

        Private huisnummerToevoegingField As String

        Private plaatsnaamField As String

        Private landcodeField As String

        Private postcodeField As postcodeType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property straatnaam() As String
            Get
                Return Me.straatnaamField
            End Get
            Set
                Me.straatnaamField = value
                Me.RaisePropertyChanged("straatnaam")
            End Set
        End Property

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
        Public Property landcode() As String
            Get
                Return Me.landcodeField
            End Get
            Set
                Me.landcodeField = value
                Me.RaisePropertyChanged("landcode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property postcode() As postcodeType
            Get
                Return Me.postcodeField
            End Get
            Set
                Me.postcodeField = value
                Me.RaisePropertyChanged("postcode")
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class postcodeType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private plaatsCodeField As String

        Private lettercodeField As String

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property plaatsCode() As String
            Get
                Return Me.plaatsCodeField
            End Get
            Set
                Me.plaatsCodeField = value
                Me.RaisePropertyChanged("plaatsCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property lettercode() As String
            Get
                Return Me.lettercodeField
            End Get
            Set
                Me.lettercodeField = value
                Me.RaisePropertyChanged("lettercode")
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class relatieType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private relatienummerField As String

        Private nawGegevensField As nawGegevensType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property relatienummer() As String
            Get
                Return Me.relatienummerField
            End Get
            Set
                Me.relatienummerField = value
                Me.RaisePropertyChanged("relatienummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property nawGegevens() As nawGegevensType
            Get
                Return Me.nawGegevensField
            End Get
            Set
                Me.nawGegevensField = value
                Me.RaisePropertyChanged("nawGegevens")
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class bestellingType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private aanvraagnummerField As String

        Private orderVolgnummerField As String

        Private orderStatusField As String

        Private orderStatusToelichtingField As String

        Private infoProdCodeField As String

        Private bestelnrField As Integer

        Private bestelnrFieldSpecified As Boolean

        Private bestelvormField As String

        Private codeFabrikantField As String

        Private bestellingDatumTijdField As String

        Private aantalMerkenField As Integer

        Private aantalMerkenFieldSpecified As Boolean

        Private relatienummerLeverancierField As String

        Private dierSoortField As Integer

        Private dierSoortFieldSpecified As Boolean

        Private codeSoortMerkField As String

        Private codeMerktypeField As String

        Private ontvangerField As relatieType

        Private bestellerField As relatieType

        Private bestellingMerkField() As bestellingMerkType

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property aanvraagnummer() As String
            Get
                Return Me.aanvraagnummerField
            End Get
            Set
                Me.aanvraagnummerField = value
                Me.RaisePropertyChanged("aanvraagnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property orderVolgnummer() As String
            Get
                Return Me.orderVolgnummerField
            End Get
            Set
                Me.orderVolgnummerField = value
                Me.RaisePropertyChanged("orderVolgnummer")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property orderStatus() As String
            Get
                Return Me.orderStatusField
            End Get
            Set
                Me.orderStatusField = value
                Me.RaisePropertyChanged("orderStatus")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property orderStatusToelichting() As String
            Get
                Return Me.orderStatusToelichtingField
            End Get
            Set
                Me.orderStatusToelichtingField = value
                Me.RaisePropertyChanged("orderStatusToelichting")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property infoProdCode() As String
            Get
                Return Me.infoProdCodeField
            End Get
            Set
                Me.infoProdCodeField = value
                Me.RaisePropertyChanged("infoProdCode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property bestelnr() As Integer
            Get
                Return Me.bestelnrField
            End Get
            Set
                Me.bestelnrField = value
                Me.RaisePropertyChanged("bestelnr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property bestelnrSpecified() As Boolean
            Get
                Return Me.bestelnrFieldSpecified
            End Get
            Set
                Me.bestelnrFieldSpecified = value
                Me.RaisePropertyChanged("bestelnrSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property bestelvorm() As String
            Get
                Return Me.bestelvormField
            End Get
            Set
                Me.bestelvormField = value
                Me.RaisePropertyChanged("bestelvorm")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property codeFabrikant() As String
            Get
                Return Me.codeFabrikantField
            End Get
            Set
                Me.codeFabrikantField = value
                Me.RaisePropertyChanged("codeFabrikant")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=8)>  _
        Public Property bestellingDatumTijd() As String
            Get
                Return Me.bestellingDatumTijdField
            End Get
            Set
                Me.bestellingDatumTijdField = value
                Me.RaisePropertyChanged("bestellingDatumTijd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=9)>  _
        Public Property aantalMerken() As Integer
            Get
                Return Me.aantalMerkenField
            End Get
            Set
                Me.aantalMerkenField = value
                Me.RaisePropertyChanged("aantalMerken")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalMerkenSpecified() As Boolean
            Get
                Return Me.aantalMerkenFieldSpecified
            End Get
            Set
                Me.aantalMerkenFieldSpecified = value
                Me.RaisePropertyChanged("aantalMerkenSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=10)>  _
        Public Property relatienummerLeverancier() As String
            Get
                Return Me.relatienummerLeverancierField
            End Get
            Set
                Me.relatienummerLeverancierField = value
                Me.RaisePropertyChanged("relatienummerLeverancier")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=11)>  _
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

        <System.Xml.Serialization.XmlElementAttribute(Order:=12)>  _
        Public Property codeSoortMerk() As String
            Get
                Return Me.codeSoortMerkField
            End Get
            Set
                Me.codeSoortMerkField = value
                Me.RaisePropertyChanged("codeSoortMerk")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=13)>  _
        Public Property codeMerktype() As String
            Get
                Return Me.codeMerktypeField
            End Get
            Set
                Me.codeMerktypeField = value
                Me.RaisePropertyChanged("codeMerktype")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=14)>  _
        Public Property ontvanger() As relatieType
            Get
                Return Me.ontvangerField
            End Get
            Set
                Me.ontvangerField = value
                Me.RaisePropertyChanged("ontvanger")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=15)>  _
        Public Property besteller() As relatieType
            Get
                Return Me.bestellerField
            End Get
            Set
                Me.bestellerField = value
                Me.RaisePropertyChanged("besteller")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("bestellingMerk", Order:=16)>  _
        Public Property bestellingMerk() As bestellingMerkType()
            Get
                Return Me.bestellingMerkField
            End Get
            Set
                Me.bestellingMerkField = value
                Me.RaisePropertyChanged("bestellingMerk")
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class bestellijstType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private infoProdCodeField As String

        Private aanmaakDatumTijdField As String

        Private mutatiePeriodeField As periodeType

        Private bestellingField() As bestellingType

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

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property aanmaakDatumTijd() As String
            Get
                Return Me.aanmaakDatumTijdField
            End Get
            Set
                Me.aanmaakDatumTijdField = value
                Me.RaisePropertyChanged("aanmaakDatumTijd")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property mutatiePeriode() As periodeType
            Get
                Return Me.mutatiePeriodeField
            End Get
            Set
                Me.mutatiePeriodeField = value
                Me.RaisePropertyChanged("mutatiePeriode")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute("bestelling", Order:=3)>  _
        Public Property bestelling() As bestellingType()
            Get
                Return Me.bestellingField
            End Get
            Set
                Me.bestellingField = value
                Me.RaisePropertyChanged("bestelling")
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

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>  _
    Public Class aantallenType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged

        Private totaalAantalBestellingenField As Integer

        Private totaalAantalBestellingenFieldSpecified As Boolean

        Private totaalAantalMerkenField As Integer

        Private totaalAantalMerkenFieldSpecified As Boolean

        Private totaalAantalPortiesField As Integer

        Private totaalAantalPortiesFieldSpecified As Boolean

        Private aantalMerkenPerPortieField As Integer

        Private aantalMerkenPerPortieFieldSpecified As Boolean

        Private portienrField As Integer

        Private portienrFieldSpecified As Boolean

        Private aantalResterendePortiesField As Integer

        Private aantalResterendePortiesFieldSpecified As Boolean

        Private laatsteBestelnrField As Integer

        Private laatsteBestelnrFieldSpecified As Boolean

        Private systeemMaxAantalBestellingenField As Integer

        Private systeemMaxAantalBestellingenFieldSpecified As Boolean

        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property totaalAantalBestellingen() As Integer
            Get
                Return Me.totaalAantalBestellingenField
            End Get
            Set
                Me.totaalAantalBestellingenField = value
                Me.RaisePropertyChanged("totaalAantalBestellingen")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totaalAantalBestellingenSpecified() As Boolean
            Get
                Return Me.totaalAantalBestellingenFieldSpecified
            End Get
            Set
                Me.totaalAantalBestellingenFieldSpecified = value
                Me.RaisePropertyChanged("totaalAantalBestellingenSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property totaalAantalMerken() As Integer
            Get
                Return Me.totaalAantalMerkenField
            End Get
            Set
                Me.totaalAantalMerkenField = value
                Me.RaisePropertyChanged("totaalAantalMerken")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totaalAantalMerkenSpecified() As Boolean
            Get
                Return Me.totaalAantalMerkenFieldSpecified
            End Get
            Set
                Me.totaalAantalMerkenFieldSpecified = value
                Me.RaisePropertyChanged("totaalAantalMerkenSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property totaalAantalPorties() As Integer
            Get
                Return Me.totaalAantalPortiesField
            End Get
            Set
                Me.totaalAantalPortiesField = value
                Me.RaisePropertyChanged("totaalAantalPorties")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property totaalAantalPortiesSpecified() As Boolean
            Get
                Return Me.totaalAantalPortiesFieldSpecified
            End Get
            Set
                Me.totaalAantalPortiesFieldSpecified = value
                Me.RaisePropertyChanged("totaalAantalPortiesSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property aantalMerkenPerPortie() As Integer
            Get
                Return Me.aantalMerkenPerPortieField
            End Get
            Set
                Me.aantalMerkenPerPortieField = value
                Me.RaisePropertyChanged("aantalMerkenPerPortie")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalMerkenPerPortieSpecified() As Boolean
            Get
                Return Me.aantalMerkenPerPortieFieldSpecified
            End Get
            Set
                Me.aantalMerkenPerPortieFieldSpecified = value
                Me.RaisePropertyChanged("aantalMerkenPerPortieSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property portienr() As Integer
            Get
                Return Me.portienrField
            End Get
            Set
                Me.portienrField = value
                Me.RaisePropertyChanged("portienr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property portienrSpecified() As Boolean
            Get
                Return Me.portienrFieldSpecified
            End Get
            Set
                Me.portienrFieldSpecified = value
                Me.RaisePropertyChanged("portienrSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property aantalResterendePorties() As Integer
            Get
                Return Me.aantalResterendePortiesField
            End Get
            Set
                Me.aantalResterendePortiesField = value
                Me.RaisePropertyChanged("aantalResterendePorties")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property aantalResterendePortiesSpecified() As Boolean
            Get
                Return Me.aantalResterendePortiesFieldSpecified
            End Get
            Set
                Me.aantalResterendePortiesFieldSpecified = value
                Me.RaisePropertyChanged("aantalResterendePortiesSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=6)>  _
        Public Property laatsteBestelnr() As Integer
            Get
                Return Me.laatsteBestelnrField
            End Get
            Set
                Me.laatsteBestelnrField = value
                Me.RaisePropertyChanged("laatsteBestelnr")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property laatsteBestelnrSpecified() As Boolean
            Get
                Return Me.laatsteBestelnrFieldSpecified
            End Get
            Set
                Me.laatsteBestelnrFieldSpecified = value
                Me.RaisePropertyChanged("laatsteBestelnrSpecified")
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(Order:=7)>  _
        Public Property systeemMaxAantalBestellingen() As Integer
            Get
                Return Me.systeemMaxAantalBestellingenField
            End Get
            Set
                Me.systeemMaxAantalBestellingenField = value
                Me.RaisePropertyChanged("systeemMaxAantalBestellingen")
            End Set
        End Property

        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property systeemMaxAantalBestellingenSpecified() As Boolean
            Get
                Return Me.systeemMaxAantalBestellingenFieldSpecified
            End Get
            Set
                Me.systeemMaxAantalBestellingenFieldSpecified = value
                Me.RaisePropertyChanged("systeemMaxAantalBestellingenSpecified")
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

End Namespace
