' Declares the message classes for a SOAP web service. Request types derive from Request and each
' carries one payload, and each operation has an AsyncCompletedEventArgs subclass that delivers
' its typed response. Callers fill a request's properties. XmlSerializer then writes each public
' read/write property as an XML element in the namespace set on that class's XmlType attribute,
' along with any serializable members inherited from Request. When an asynchronous call finishes,
' completion args are built from an object array, an error, a cancel flag and the caller's state.
' Reading Result rethrows a stored error or cancellation before it casts the first array element,
' so handlers should check Error and Cancelled first or be ready to catch.
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.dalnora.portal

    ''' <summary>
    ''' Request that opens a session. Serializable permits runtime serialization, and
    ''' DebuggerStepThrough makes the debugger skip the accessors. The XmlType namespace is the one
    ''' the serializer writes for this type, so editing that string changes the XML contract the
    ''' service sees.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SessionOpen_Request
        Inherits Request

        ''' <summary>
        ''' Backing store for pVersion. The property has no IsNullable setting, so a Nothing value
        ''' makes XmlSerializer leave the element out entirely.
        ''' </summary>
        Private pVersionField As String

        ''' <summary>
        ''' Nullable so the client id can be absent. Together with IsNullable on the property, an
        ''' absent id is still sent as an explicit element rather than dropped.
        ''' </summary>
        Private pWebserviceClientIdField As System.Nullable(Of Integer)

        ''' <summary>
        ''' Backing store for pWebserviceClientCode. As with the other string fields, Nothing means
        ''' the element is omitted from the XML.
        ''' </summary>
        Private pWebserviceClientCodeField As String

        ''' <summary>
        ''' Backing store for pWebserviceClientName, kept exactly as the caller set it.
        ''' </summary>
        Private pWebserviceClientNameField As String

        ''' <summary>
        ''' Pass-through property. XmlSerializer takes the element name from the property name, so
        ''' renaming this property renames the XML element the service receives.
        ''' </summary>
        Public Property pVersion() As String
            Get
                Return Me.pVersionField
            End Get
            Set
                Me.pVersionField = value
            End Set
        End Property

        ''' <summary>
        ''' IsNullable:=true changes how Nothing is written. With pWebserviceClientId = Nothing the
        ''' serializer emits an empty element marked xsi:nil="true". With pWebserviceClientId = 42
        ''' it emits the element containing 42. Without the attribute the element would simply
        ''' vanish when no value is set.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true)>  _
        Public Property pWebserviceClientId() As System.Nullable(Of Integer)
            Get
                Return Me.pWebserviceClientIdField
            End Get
            Set
                Me.pWebserviceClientIdField = value
            End Set
        End Property

        ''' <summary>
        ''' The setter stores the value as given, with no trimming, length check or format check.
        ''' </summary>
        Public Property pWebserviceClientCode() As String
            Get
                Return Me.pWebserviceClientCodeField
            End Get
            Set
                Me.pWebserviceClientCodeField = value
            End Set
        End Property

        ''' <summary>
        ''' Stored unchanged. Like pVersion and pWebserviceClientCode, a Nothing value produces no
        ''' element.
        ''' </summary>
        Public Property pWebserviceClientName() As String
            Get
                Return Me.pWebserviceClientNameField
            End Get
            Set
                Me.pWebserviceClientNameField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Batch request that carries other requests inside a single message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class ExecuteMultiple_Request
        Inherits Request

        ''' <summary>
        ''' Array field. The setter keeps the caller's array reference, so changes made to that
        ''' array after assignment still appear when the request is serialized.
        ''' </summary>
        Private pRequestsField() As Request

        ''' <summary>
        ''' Elements are typed as the base Request, so any of the request classes here can be placed
        ''' in the array. XmlSerializer can write a derived element only when that derived type is
        ''' known to it, and it then tags the element with xsi:type. A Nothing array writes no
        ''' element. A zero-length array writes an empty container element.
        ''' </summary>
        Public Property pRequests() As Request()
            Get
                Return Me.pRequestsField
            End Get
            Set
                Me.pRequestsField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request that adds one order payload to the base members. The payload type is nested under
    ''' this request's name.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class UpdateFdorOrderState_Request
        Inherits Request

        ''' <summary>
        ''' Holds the order payload by reference. Nothing means the element is left out of the XML
        ''' rather than sent empty.
        ''' </summary>
        Private pFdorOrderField As UpdateFdorOrderState_Request_FdorOrder

        ''' <summary>
        ''' The element name comes from this property (pFdorOrder), not from the payload's type
        ''' name.
        ''' </summary>
        Public Property pFdorOrder() As UpdateFdorOrderState_Request_FdorOrder
            Get
                Return Me.pFdorOrderField
            End Get
            Set
                Me.pFdorOrderField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request that adds one schedule payload to the base Request members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveStadSchedule_Request
        Inherits Request

        ''' <summary>
        ''' Nothing here produces a request with no schedule element at all.
        ''' </summary>
        Private pStadScheduleField As SaveStadSchedule_Request_StadSchedule

        ''' <summary>
        ''' Plain accessor pair. The serializer reads it on write and calls the setter when reading
        ''' XML back into an object.
        ''' </summary>
        Public Property pStadSchedule() As SaveStadSchedule_Request_StadSchedule
            Get
                Return Me.pStadScheduleField
            End Get
            Set
                Me.pStadScheduleField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request that adds one relation-article payload to the base members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveStadRelationArticle_Request
        Inherits Request

        ''' <summary>
        ''' Stored by reference, so the caller and the request share the same payload object.
        ''' </summary>
        Private pStadRelationArticleField As SaveStadRelationArticle_Request_StadRelationArticle

        ''' <summary>
        ''' Element name pStadRelationArticle, taken from the property.
        ''' </summary>
        Public Property pStadRelationArticle() As SaveStadRelationArticle_Request_StadRelationArticle
            Get
                Return Me.pStadRelationArticleField
            End Get
            Set
                Me.pStadRelationArticleField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request that adds one product payload to the base members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveSlhsProduct_Request
        Inherits Request

        ''' <summary>
        ''' Nothing means no product element is written.
        ''' </summary>
        Private pSlhsProductField As SaveSlhsProduct_Request_SlhsProduct

        ''' <summary>
        ''' Accessor pair used by XmlSerializer for both writing and reading the element.
        ''' </summary>
        Public Property pSlhsProduct() As SaveSlhsProduct_Request_SlhsProduct
            Get
                Return Me.pSlhsProductField
            End Get
            Set
                Me.pSlhsProductField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request that adds one pay-method payload to the base members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveSlinPaymethod_Request
        Inherits Request

        ''' <summary>
        ''' Backing store for the pay-method payload. It is omitted from the XML when Nothing.
        ''' </summary>
        Private pSlinPaymethodField As SaveSlinPaymethod_Request_SlinPaymethod

        ''' <summary>
        ''' The serialized element is named pSlinPaymethod after this property.
        ''' </summary>
        Public Property pSlinPaymethod() As SaveSlinPaymethod_Request_SlinPaymethod
            Get
                Return Me.pSlinPaymethodField
            End Get
            Set
                Me.pSlinPaymethodField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Request that adds one invoice payload to the base members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Class SaveSlinInvoice_Request
        Inherits Request

        ''' <summary>
        ''' The payload type is SaveSlinInvoice_Request_Invoice, while the element is named after
        ''' the property, pSlinInvoice. Renaming the type does not change the XML element name, but
        ''' renaming the property does.
        ''' </summary>
        Private pSlinInvoiceField As SaveSlinInvoice_Request_Invoice

        Public Property pSlinInvoice() As SaveSlinInvoice_Request_Invoice
            Get
                Return Me.pSlinInvoiceField
            End Get
            Set
                Me.pSlinInvoiceField = value
            End Set
        End Property
    End Class

    ''' <summary>
    ''' Completion args for an asynchronous invoice save. DesignerCategory("code") keeps Visual
    ''' Studio from opening the class in a designer surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mSaveSlinInvoiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        ''' <summary>
        ''' Raw return values of the call. Only index 0 is ever read.
        ''' </summary>
        Private results() As Object

        ''' <summary>
        ''' Friend, so only code in this assembly can create instances. The base constructor stores
        ''' exception, cancelled and userState, which back the inherited Error, Cancelled and
        ''' UserState properties. UserState lets a handler tell apart several calls in flight at
        ''' once.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Assignment keeps the same array reference, with no copy made.
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed view of the first result. Accessing it can throw, so a handler should consult
        ''' Error and Cancelled first.
        ''' </summary>
        Public ReadOnly Property Result() As SaveSlinInvoice_Response
            Get
                ' Runs before the cast. If Error is set it throws a TargetInvocationException with
                ' Error as the inner exception. If Cancelled is True it throws
                ' InvalidOperationException. A failed or cancelled call therefore never yields a
                ' value here.
                Me.RaiseExceptionIfNecessary
                ' Index 0 is assumed to exist. A Nothing array throws NullReferenceException, an
                ' empty one throws IndexOutOfRangeException, and an element of another type throws
                ' InvalidCastException. A Nothing element casts to Nothing.
                Return CType(Me.results(0),SaveSlinInvoice_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for an asynchronous pay-method save. They are built and read the same way as
    ''' the invoice variant.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mSaveSlinPaymethodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Stores the state through the base constructor. The cancel flag passed here decides
        ''' whether Result later throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' VB identifiers are case-insensitive, so SaveSlinPayMethod_Response here resolves to the
        ''' same name as a type spelled SaveSlinPaymethod_Response.
        ''' </summary>
        Public ReadOnly Property Result() As SaveSlinPayMethod_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' With results = {resp} and no error this returns resp. With results = {Nothing}
                ' it returns Nothing without throwing.
                Return CType(Me.results(0),SaveSlinPayMethod_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for an asynchronous product save.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mSaveSlhsProductCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the product-save response only after the error and cancel checks pass.
        ''' </summary>
        Public ReadOnly Property Result() As SaveSlhsProduct_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' DirectCast-style conversion of element 0. A mismatched element type raises
                ' InvalidCastException.
                Return CType(Me.results(0),SaveSlhsProduct_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for an asynchronous relation-article save.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mSaveStadRelationArticleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        ''' <summary>
        ''' Same constructor shape as every args class here: results first, then exception,
        ''' cancelled flag and user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As SaveStadRelationArticle_Response
            Get
                ' Throws for an error or a cancel before touching the results array, so a
                ' cancelled call with a Nothing array still reports cancellation rather than a
                ' null reference.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveStadRelationArticle_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for an asynchronous schedule save.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mSaveStadScheduleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Yields the schedule-save response taken from results(0).
        ''' </summary>
        Public ReadOnly Property Result() As SaveStadSchedule_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SaveStadSchedule_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for an asynchronous order-state update.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mUpdateFdorOrderStateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As UpdateFdorOrderState_Response
            Get
                ' If both an error and the cancel flag are set, the base check reports the error
                ' first, as a TargetInvocationException.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),UpdateFdorOrderState_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for the batch call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mExecuteMultipleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Yields one ExecuteMultiple_Response object for the batch call as a whole, not one
        ''' response per inner request.
        ''' </summary>
        Public ReadOnly Property Result() As ExecuteMultiple_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),ExecuteMultiple_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for opening a session.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mSessionOpenCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' The session-open reply. Because Result throws on error or cancel, reading it succeeds
        ''' only when the open call completed normally.
        ''' </summary>
        Public ReadOnly Property Result() As SessionOpen_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SessionOpen_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for closing a session.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mSessionCloseCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the session-close reply from the first result slot.
        ''' </summary>
        Public ReadOnly Property Result() As SessionClose_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SessionClose_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for session recovery.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mSessionRecoveryCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the recovery reply once the error and cancel checks pass.
        ''' </summary>
        Public ReadOnly Property Result() As SessionRecovery_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),SessionRecovery_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for adding a user.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mAddBaseUserCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Reading this on a cancelled call throws InvalidOperationException rather than returning
        ''' Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As AddBaseUser_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddBaseUser_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for adding a user-to-relation link.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mAddBaseUserRelationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        Public ReadOnly Property Result() As AddBaseUserRelation_Response
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be an AddBaseUserRelation_Response or Nothing. Any other type
                ' fails the cast.
                Return CType(Me.results(0),AddBaseUserRelation_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for adding a message.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mAddExchMessageCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the add-message reply.
        ''' </summary>
        Public ReadOnly Property Result() As AddExchMessage_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddExchMessage_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for adding animal info.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mAddExchAnimalInfoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed reply for the animal-info call, read from results(0).
        ''' </summary>
        Public ReadOnly Property Result() As AddExchAnimalInfo_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddExchAnimalInfo_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for adding a measurement record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mAddExchHbMeasurementCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed reply for the measurement call. It throws instead of returning when Error is set.
        ''' </summary>
        Public ReadOnly Property Result() As AddExchHbMeasurement_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddExchHbMeasurement_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for an import-data call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mAddExchImportDataCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the import-data reply from the first result slot.
        ''' </summary>
        Public ReadOnly Property Result() As AddExchImportData_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),AddExchImportData_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting an animal record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteBaseAnimalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed delete reply. Only results(0) is read, and any further elements are ignored.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteBaseAnimal_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteBaseAnimal_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting a movement group.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteBaseAnimalMovementGroupCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the movement-group delete reply after the base checks.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteBaseAnimalMovementGroup_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteBaseAnimalMovementGroup_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting a single item of a movement group.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteBaseAnimalMovementGroupItemCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed reply for the item delete.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteBaseAnimalMovementGroupItem_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteBaseAnimalMovementGroupItem_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting an article.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteBaseArticleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the article-delete reply.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteBaseArticle_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteBaseArticle_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting a delivery moment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteBaseDeliveryMomentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed reply for the delivery-moment delete.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteBaseDeliveryMoment_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteBaseDeliveryMoment_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting a packaging record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteBasePackagingCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the packaging-delete reply once no error or cancel is recorded.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteBasePackaging_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteBasePackaging_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting a relation.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteBaseRelationCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed reply for the relation delete.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteBaseRelation_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteBaseRelation_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting a relation-to-animal link.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteBaseRelationAnimalCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the relation-animal delete reply.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteBaseRelationAnimal_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteBaseRelationAnimal_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting a relation-to-herd link.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteBaseRelationHerdCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed reply for the relation-herd delete.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteBaseRelationHerd_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteBaseRelationHerd_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting a treatment record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteExchTreatmentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the treatment-delete reply.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteExchTreatment_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteExchTreatment_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting an article production type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteFdorArticleProductionTypeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed reply for the production-type delete.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteFdorArticleProductionType_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteFdorArticleProductionType_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting an order delivery moment. This is a separate type from the base
    ''' delivery-moment args above, with its own response type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteFdorDeliveryMomentCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the order delivery-moment delete reply.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteFdorDeliveryMoment_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteFdorDeliveryMoment_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting an order relation article.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteFdorRelationArticleCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed reply for the relation-article delete.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteFdorRelationArticle_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteFdorRelationArticle_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting a chain record.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteSlinChainCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Returns the chain-delete reply.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteSlinChain_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteSlinChain_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting an invoice. This is the counterpart of the invoice-save args at
    ''' the top of this group.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteSlinInvoiceCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Typed reply for the invoice delete.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteSlinInvoice_Response
            Get
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteSlinInvoice_Response)
            End Get
        End Property
    End Class

    ''' <summary>
    ''' Completion args for deleting a pay method.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class mDeleteSlinPaymethodCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs

        Private results() As Object

        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub

        ''' <summary>
        ''' Unlike the pay-method save args, this Result is spelled with a lower-case m, which VB
        ''' treats as the same identifier form.
        ''' </summary>
        Public ReadOnly Property Result() As DeleteSlinPaymethod_Response
            Get
                ' Error takes precedence over cancellation. After both checks pass, the cast below
                ' runs on results(0).
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),DeleteSlinPaymethod_Response)
            End Get
        End Property
    End Class
End Namespace
