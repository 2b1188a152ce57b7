' Holds the results of finished asynchronous calls to a remote service, with one argument class
' per operation. Each class receives the raw object array from the call, along with any error, the
' cancelled flag and the caller's state, and passes the last three to the base
' AsyncCompletedEventArgs. Reading Result first lets the base class throw if the call failed or
' was cancelled. Only after that is the first array element cast to the operation's response type.
' The classes share no state with each other, and each instance keeps the array reference it was
' given without ever reassigning it.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols

Namespace ref.nl.dalnora.portal

    ''' <summary>
    ''' Carries the outcome of an asynchronous mGetExchRelationTemplate call. One instance gives
    ''' access to the error, the cancellation flag, the user state and the response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mGetExchRelationTemplateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw values from the finished call. Only index 0 is ever read, and the reference is not
        ''' reassigned after construction.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend keeps construction inside this assembly. After a failure or cancellation, results
        ''' may hold nothing usable. That is harmless only because Result checks Error and Cancelled
        ''' before indexing.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores these as Error, Cancelled and UserState, which are the values
            ' RaiseExceptionIfNecessary later tests.
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is kept, so later writes to the same array by its creator
            ' would show through Result.
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetExchRelationTemplate_Response
            Get
                ' Has to come before the cast. It throws TargetInvocationException wrapping Error
                ' when the call failed, and InvalidOperationException when it was cancelled, so
                ' results(0) is reached only for a call that completed.
                Me.RaiseExceptionIfNecessary
                ' CType on an Object element yields Nothing when the element is Nothing and throws
                ' InvalidCastException when it holds an unrelated type. An empty array throws
                ' IndexOutOfRangeException instead.
                Return CType(Me.results(0),GetExchRelationTemplate_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Same pattern for mGetExchTreatment; only the response type that Result casts to differs.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mGetExchTreatmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' VB requires the base call first, so Error and Cancelled are set before the instance can
        ''' reach anyone who reads Result.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetExchTreatment_Response
            Get
                ' The check runs on every read, so for a failed call every read of Result throws
                ' and none returns a value.
                Me.RaiseExceptionIfNecessary
                ' A Nothing at index 0 comes back as Nothing rather than an exception, so callers
                ' must test the returned GetExchTreatment_Response before using it.
                Return CType(Me.results(0),GetExchTreatment_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion arguments for mGetSlhsOrder. A handler should check Error or Cancelled, or catch
    ''' the exception Result throws, before using the order response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mGetSlhsOrderCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' ReadOnly: the response can only be supplied through the Friend constructor, so handlers
        ''' cannot replace it.
        ''' </summary>
        Public ReadOnly Property Result() As GetSlhsOrder_Response
            Get
                ' Reading UserState, Error or Cancelled directly does not throw; only Result
                ' enforces the failure and cancellation checks.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetSlhsOrder_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mGetSlinInvoiceState, with the same layout, cast to GetSlinInvoiceState_Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mGetSlinInvoiceStateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetSlinInvoiceState_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' If results(0) is a GetSlinInvoiceState_Response, it is returned as is. If
                ' results(0) is Nothing, Nothing is returned.
                Return CType(Me.results(0),GetSlinInvoiceState_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mGetStadRelationWeeksheetPartAnimalMovement. Result is typed as
    ''' GetStadRelationWeeksheetPartAnimalLoss_Response, so that is the type callers receive and the
    ''' type the element at index 0 must have.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mGetStadRelationWeeksheetPartAnimalMovementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As GetStadRelationWeeksheetPartAnimalLoss_Response
            Get
                ' When the call was cancelled, Cancelled is True and this throws before any cast
                ' is attempted.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),GetStadRelationWeeksheetPartAnimalLoss_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mIsAvailable. Result yields IsAvailable_Response only once the call has completed
    ''' without error or cancellation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mIsAvailableCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' userState is whatever the caller supplied when starting the call. It is returned
        ''' untouched through UserState, which lets one handler tell overlapping calls apart.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As IsAvailable_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),IsAvailable_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveBaseAnimal. The save classes below follow the same layout; only the response
    ''' type they cast to changes.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveBaseAnimalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveBaseAnimal_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' On a read, the error is checked first, then cancellation, then the cast, so a
                ' cast failure can only appear for a call that did complete.
                Return CType(Me.results(0),SaveBaseAnimal_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveBaseAnimalMovementGroup, read as SaveBaseAnimalMovementGroup_Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveBaseAnimalMovementGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' The array is stored without any check on its length or contents, so problems with it
        ''' surface only when Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveBaseAnimalMovementGroup_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveBaseAnimalMovementGroup_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveBaseAnimalMovementGroupItem, cast to
    ''' SaveBaseAnimalMovementGroupItem_Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveBaseAnimalMovementGroupItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveBaseAnimalMovementGroupItem_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveBaseAnimalMovementGroupItem_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveBaseArticle; the response is only reachable after a successful call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveBaseArticleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveBaseArticle_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing is cached, so each read of Result indexes and casts the array again.
                Return CType(Me.results(0),SaveBaseArticle_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveBaseDeliveryMoment. Reading Result throws unless the call ended without
    ''' error or cancellation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveBaseDeliveryMomentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveBaseDeliveryMoment_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveBaseDeliveryMoment_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveBasePackaging, with the same error and cancellation rules as the classes
    ''' above.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveBasePackagingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveBasePackaging_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveBasePackaging_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveBaseRelation; Result gives SaveBaseRelation_Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveBaseRelationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveBaseRelation_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveBaseRelation_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveBaseRelationAnimal; Result gives SaveBaseRelationAnimal_Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveBaseRelationAnimalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveBaseRelationAnimal_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveBaseRelationAnimal_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveBaseRelationHerd; Result gives SaveBaseRelationHerd_Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveBaseRelationHerdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveBaseRelationHerd_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveBaseRelationHerd_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveExchTreatment. It is separate from the mGetExchTreatment arguments above and
    ''' shares no state with them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveExchTreatmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveExchTreatment_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveExchTreatment_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveFdorArticleProductionType, cast to SaveFdorArticleProductionType_Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveFdorArticleProductionTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveFdorArticleProductionType_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveFdorArticleProductionType_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveFdorDeliveryMoment, cast to SaveFdorDeliveryMoment_Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveFdorDeliveryMomentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveFdorDeliveryMoment_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveFdorDeliveryMoment_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveFdorRelationArticle, cast to SaveFdorRelationArticle_Response.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveFdorRelationArticleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveFdorRelationArticle_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveFdorRelationArticle_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Outcome of mSaveSlinChain. Its Result casts to SaveSlinChain_Response under the same error
    ''' and cancellation rules.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code")>
    Public Class mSaveSlinChainCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveSlinChain_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Any elements of results beyond index 0 are ignored.
                Return CType(Me.results(0),SaveSlinChain_Response)
            End Get
        End Property
    End Class

End Namespace
