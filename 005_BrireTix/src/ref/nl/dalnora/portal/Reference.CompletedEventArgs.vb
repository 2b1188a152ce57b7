' Wraps the outcome of each asynchronous service operation in a typed completion-argument class,
' one class per response type, all built the same way. Each constructor hands the error,
' cancellation flag and caller token to AsyncCompletedEventArgs and keeps the raw Object array of
' results. The Result property later checks that base state. Only when the call neither failed nor
' was cancelled does it cast the first array element to that class's response type. An instance is
' built once and then read any number of times, and Option Strict On makes every narrowing from
' Object explicit.
Option Strict On
Option Explicit On


Namespace ref.nl.dalnora.portal

    ''' <summary>
    ''' The attributes mark the class as tool-generated, tell the debugger to step over its members,
    ''' and make the designer open it as code. None of them changes what Result returns or throws.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteStadRelationArticleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw payload exactly as handed to the constructor. Only element 0 is ever read, so any
        ''' further elements are ignored.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend limits creation to code in the same assembly, so consumers receive these objects
        ''' and never build them. Nothing here validates results: a Nothing or empty array is
        ''' accepted and only fails when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base stores exception as Error, cancelled as Cancelled and userState as
            ' UserState, which RaiseExceptionIfNecessary reads later. Those three properties are
            ' valid even if Result is never touched.
            MyBase.New(exception, cancelled, userState)
            ' Arrays are reference types, so this keeps the caller's array rather than a copy.
            ' Changing that array afterwards changes what Result returns.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Read-only and re-evaluated on every access, so each read repeats both the state check
        ''' and the cast.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteStadRelationArticle_Response
            Get
                ' Must run before touching results. When Error is set it throws
                ' TargetInvocationException with Error as the inner exception; otherwise, when
                ' Cancelled is True, it throws InvalidOperationException. Error is checked first,
                ' so a non-null exception together with cancelled True surfaces as
                ' TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                ' CType is required under Option Strict to narrow Object. An element of another
                ' type raises InvalidCastException, a Nothing element yields Nothing, a Nothing
                ' array raises NullReferenceException and an empty array raises
                ' IndexOutOfRangeException.
                Return CType(Me.results(0),DeleteStadRelationArticle_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same shape as the delete-result wrapper above, differing only in the response type that
    ''' Result returns.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAddressTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAddressType_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: results = {r}, where r is a GetBaseAddressType_Response, with
                ' exception Nothing and cancelled False. The check passes and Result returns that
                ' same r reference.
                Return CType(Me.results(0),GetBaseAddressType_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalBreedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Handlers that want to avoid exceptions should test the inherited Error and Cancelled
        ''' properties before reading Result, since those properties never throw.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalBreed_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalBreed_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalClassificationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalClassification_Response
            Get
                ' With exception Nothing and cancelled True, this line throws
                ' InvalidOperationException, so a cancelled call never reaches the cast below.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalClassification_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalGenderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Private, and no member writes it after construction, so its reference stays fixed for
        ''' the object's lifetime.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' userState is passed through untouched and comes back as UserState on the base. That lets
        ''' one handler tell apart several overlapping calls.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalGender_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalGender_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalGroup_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalGroup_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalHaircolorCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalHaircolor_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: results = {"x"}, a String, makes this throw InvalidCastException.
                ' CType does not fall back to Nothing the way TryCast would.
                Return CType(Me.results(0),GetBaseAnimalHaircolor_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalHealthProblemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Only exception, cancelled and userState reach the base. results is kept here separately
        ''' because the base class has no slot for a typed payload.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalHealthProblem_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: results = {Nothing, r} gives Nothing from Result even though r is
                ' present, because only index 0 is consulted.
                Return CType(Me.results(0),GetBaseAnimalHealthProblem_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalHealthStateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalHealthState_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalHealthState_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalMovementTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Unlike Error, Cancelled and UserState, this getter can throw. Code that inspects every
        ''' property generically should read it last or guard it.
        ''' </summary>
        Public ReadOnly Property Result() As GetBaseAnimalMovementType_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalMovementType_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalProductionTargetCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Typed as Object so the same storage fits any response. The type guarantee comes only
        ''' from the cast in Result.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalProductionTarget_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalProductionTarget_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalRemarkCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalRemark_Response
            Get
                ' The check reads base state fixed at construction, so for a given instance the
                ' outcome, throw or return, is the same on every read.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalRemark_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalSlaughterColorGroupsCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The class name uses the plural ColorGroups while the returned type is the singular
        ''' GetBaseAnimalSlaughterColorGroup_Response. Searches for either form should expect the
        ''' other.
        ''' </summary>
        Public ReadOnly Property Result() As GetBaseAnimalSlaughterColorGroup_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalSlaughterColorGroup_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalSlaughterFatCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Storing the array comes after MyBase.New because a VB constructor must call its base
            ' constructor as its first statement.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalSlaughterFat_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalSlaughterFat_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalSlaughterSeuropCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Public and ReadOnly with no setter, so handlers can observe the response but cannot
        ''' replace it on this object.
        ''' </summary>
        Public ReadOnly Property Result() As GetBaseAnimalSlaughterSeurop_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalSlaughterSeurop_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseAnimalSlaughterTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseAnimalSlaughterType_Response
            Get
                ' Worked case: exception is a TimeoutException and cancelled is False. This throws
                ' TargetInvocationException whose InnerException is that TimeoutException, so a
                ' Catch for TimeoutException alone would not see it.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseAnimalSlaughterType_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseArticleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Nothing ties results to exception or cancelled. A failed call may still carry a
        ''' populated array, which Result keeps hidden behind the exception.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseArticle_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseArticle_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseArticleContentTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseArticleContentType_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' The direct index assumes a one-element payload. The array length is never
                ' checked before indexing.
                Return CType(Me.results(0),GetBaseArticleContentType_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Because of DebuggerStepThrough, stepping into Result from a handler passes over this class's
    ''' code, which matters when tracing a cast failure.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseArticleGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseArticleGroup_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseArticleGroup_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseCountryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Callers get the concrete GetBaseCountry_Response type directly, so handlers need no cast
        ''' of their own.
        ''' </summary>
        Public ReadOnly Property Result() As GetBaseCountry_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseCountry_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseLanguageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' exception is Nothing for a successful call. The base then reports Error as Nothing, and
        ''' Result goes straight on to the cast.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseLanguage_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseLanguage_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseMailAddressTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseMailAddressType_Response
            Get
                ' Because the getter throws, a handler that ignores failure cannot silently read a
                ' default or missing response.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseMailAddressType_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Worked case: results = {r, Nothing}, exception Nothing and cancelled False return r. The
        ''' trailing Nothing plays no part.
        ''' </summary>
        Public ReadOnly Property Result() As GetBaseOrder_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseOrder_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseOrderStateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Holds the reference passed in, so two instances built from one array share the same
        ''' storage.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseOrderState_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseOrderState_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBasePackagingGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBasePackagingGroup_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Option Strict rejects an implicit conversion from Object to
                ' GetBasePackagingGroup_Response, which is why the narrowing is written out here.
                Return CType(Me.results(0),GetBasePackagingGroup_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBasePhoneTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' With cancelled True, even a populated results array makes Result throw, so the
        ''' cancellation flag overrides any data that arrived.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBasePhoneType_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBasePhoneType_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseRelationHerdTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseRelationHerdType_Response
            Get
                ' Order matters here. If the cast ran before this check, a failed call would raise
                ' InvalidCastException or IndexOutOfRangeException instead of reporting the real
                ' error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseRelationHerdType_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseRelationNumberTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The field and the constructor parameter share a name, so Me. is what selects the
            ' field on the left of the assignment.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseRelationNumberType_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseRelationNumberType_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseUnitCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Only a GetBaseUnit_Response, an instance of a type derived from it, or Nothing can come
        ''' back. Anything else in slot 0 throws at the cast.
        ''' </summary>
        Public ReadOnly Property Result() As GetBaseUnit_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseUnit_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseUser_Response
            Get
                ' Runs on each read, so a handler can catch the exception once and still read
                ' UserState, which does not throw.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetBaseUser_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetBaseRelationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetBaseRelation_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {r} and cancelled False but a non-null exception, the cast is
                ' never reached, so r cannot be obtained through Result.
                Return CType(Me.results(0),GetBaseRelation_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Typed completion data for the GetExchAnimalInfo_Response payload, built the same way as the
    ''' base-data wrappers above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetExchAnimalInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetExchAnimalInfo_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetExchAnimalInfo_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetExchAnimalInfoOverviewCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns GetExchAnimalInfoOverview_Response, distinct from the plain animal-info
        ''' response. An element of one type cast to the other throws InvalidCastException unless
        ''' one derives from the other.
        ''' </summary>
        Public ReadOnly Property Result() As GetExchAnimalInfoOverview_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetExchAnimalInfoOverview_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetExchCodelistCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Kept untyped until read, so the cast and its possible failure happen at the first Result
        ''' access, not at construction.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetExchCodelist_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetExchCodelist_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetExchHbMeasurementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Accepts any exception type. The base wraps it only when Result is read, never here.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetExchHbMeasurement_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetExchHbMeasurement_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetExchImportDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetExchImportData_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Worked case: an empty results array with exception Nothing and cancelled False
                ' passes the check, and indexing element 0 then throws IndexOutOfRangeException.
                Return CType(Me.results(0),GetExchImportData_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetExchExportDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Mirrors the import wrapper apart from the response type. The two classes share no code,
        ''' so a change to one is not carried over to the other.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetExchExportData_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetExchExportData_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetExchMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetExchMessage_Response
            Get
                ' Throws before any cast, so a handler that catches only InvalidCastException will
                ' miss service failures and cancellations.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetExchMessage_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetExchMessageTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Read only by Result within this class. No member exposes the raw array.
        ''' </summary>
        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetExchMessageType_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetExchMessageType_Response)
            End Get
        End Property
    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mGetExchRelationStampCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetExchRelationStamp_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Once this cast succeeds, the response is returned with no checks on its
                ' contents, so members inside it may still be Nothing.
                Return CType(Me.results(0),GetExchRelationStamp_Response)
            End Get
        End Property
    End Class

End Namespace
