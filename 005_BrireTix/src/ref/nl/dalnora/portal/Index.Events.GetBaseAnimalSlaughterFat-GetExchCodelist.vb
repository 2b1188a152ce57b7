' Declares public completion events on a SOAP client proxy whose class is split across partial
' files, one event per service operation from mGetBaseAnimalSlaughterFat to mGetExchCodelist. Each
' event is typed by its own matching handler delegate, and callers subscribe to the events they
' need.
Namespace ref.nl.dalnora.portal

    Partial Public Class Index
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Handlers attach through AddHandler or a WithEvents field, and the delegate named here
        ''' fixes the arguments they receive; in Visual Basic, RaiseEvent with no handlers attached
        ''' does nothing, so subscribing is optional.
        ''' </summary>
        Public Event mGetBaseAnimalSlaughterFatCompleted As mGetBaseAnimalSlaughterFatCompletedEventHandler

        Public Event mGetBaseAnimalSlaughterSeuropCompleted As mGetBaseAnimalSlaughterSeuropCompletedEventHandler

        Public Event mGetBaseAnimalSlaughterTypeCompleted As mGetBaseAnimalSlaughterTypeCompletedEventHandler

        Public Event mGetBaseArticleCompleted As mGetBaseArticleCompletedEventHandler

        Public Event mGetBaseArticleContentTypeCompleted As mGetBaseArticleContentTypeCompletedEventHandler

        Public Event mGetBaseArticleGroupCompleted As mGetBaseArticleGroupCompletedEventHandler

        Public Event mGetBaseCountryCompleted As mGetBaseCountryCompletedEventHandler

        Public Event mGetBaseLanguageCompleted As mGetBaseLanguageCompletedEventHandler

        Public Event mGetBaseMailAddressTypeCompleted As mGetBaseMailAddressTypeCompletedEventHandler

        Public Event mGetBaseOrderCompleted As mGetBaseOrderCompletedEventHandler

        Public Event mGetBaseOrderStateCompleted As mGetBaseOrderStateCompletedEventHandler

        Public Event mGetBasePackagingGroupCompleted As mGetBasePackagingGroupCompletedEventHandler

        Public Event mGetBasePhoneTypeCompleted As mGetBasePhoneTypeCompletedEventHandler

        Public Event mGetBaseRelationCompleted As mGetBaseRelationCompletedEventHandler

        Public Event mGetBaseRelationHerdTypeCompleted As mGetBaseRelationHerdTypeCompletedEventHandler

        Public Event mGetBaseRelationNumberTypeCompleted As mGetBaseRelationNumberTypeCompletedEventHandler

        Public Event mGetBaseUnitCompleted As mGetBaseUnitCompletedEventHandler

        Public Event mGetBaseUserCompleted As mGetBaseUserCompletedEventHandler

        ''' <summary>
        ''' The Exch events start here, after the Base ones; the name prefix is the only grouping,
        ''' since every declaration has the same form.
        ''' </summary>
        Public Event mGetExchAnimalInfoCompleted As mGetExchAnimalInfoCompletedEventHandler

        Public Event mGetExchAnimalInfoOverviewCompleted As mGetExchAnimalInfoOverviewCompletedEventHandler

        ''' <summary>
        ''' The last event declared in this part of the class.
        ''' </summary>
        Public Event mGetExchCodelistCompleted As mGetExchCodelistCompletedEventHandler

    End Class

End Namespace
