' Describes the transaction that a confirmation message belongs to: type, collection center,
' company, requestor, result and date. Each member maps to an unqualified child element in Order 0
' to 7. The Integer and Date members carry XmlIgnore'd Specified flags that XmlSerializer uses to
' decide whether their elements are written. Setters store the value and raise a change
' notification, but they leave those flags alone.
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace ref.de.fennotix.bloodsamplemanager
    <Serializable(), _
    XmlType(Namespace:="http://oracle.e1.bssv.JP58420/"), _
    CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"), _
    Diagnostics.DebuggerStepThroughAttribute(), _
    ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class confirmTransactionInformation
        Inherits valueObject

        ''' <summary>
        ''' String and object fields have no Specified partner; a Nothing value is omitted from the
        ''' XML.
        ''' </summary>
        Private calfTransactionTypeField As String

        Private collectionCenterField As Integer

        ''' <summary>
        ''' Separates a collection center of 0 from no collection center: with the flag False,
        ''' &lt;collectionCenter&gt; is not written at all.
        ''' </summary>
        Private collectionCenterFieldSpecified As Boolean

        Private companyNumberField As String

        Private originalRequestIdentificationField As String

        Private requestorCodeField As Integer

        Private requestorCodeFieldSpecified As Boolean

        Private requestorNameField As String

        ''' <summary>
        ''' Nested result object, written as a child element with its own members. Nothing omits the
        ''' element entirely.
        ''' </summary>
        Private resultField As confirmTransactionResult

        Private transactionDateField As Date

        Private transactionDateFieldSpecified As Boolean

        ''' <summary>
        ''' Order 0 here ranks this element only among this class's own members, so the numbers
        ''' start over from those of any containing message.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property calfTransactionType As String
            Get
                Return Me.calfTransactionTypeField
            End Get
            Set(value As String)
                Me.calfTransactionTypeField = value
                Me.RaisePropertyChanged("calfTransactionType")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property collectionCenter As Integer
            Get
                Return Me.collectionCenterField
            End Get
            Set(value As Integer)
                Me.collectionCenterField = value
                ' Setting collectionCenter does not set collectionCenterSpecified, so callers must
                ' set both for the value to be sent.
                Me.RaisePropertyChanged("collectionCenter")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer links this flag to collectionCenter by name, so the two names must change
        ''' together.
        ''' </summary>
        <XmlIgnore()> _
        Public Property collectionCenterSpecified As Boolean
            Get
                Return Me.collectionCenterFieldSpecified
            End Get
            Set(value As Boolean)
                Me.collectionCenterFieldSpecified = value
                Me.RaisePropertyChanged("collectionCenterSpecified")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=2)> _
        Public Property companyNumber As String
            Get
                Return Me.companyNumberField
            End Get
            Set(value As String)
                Me.companyNumberField = value
                Me.RaisePropertyChanged("companyNumber")
            End Set
        End Property

        ''' <summary>
        ''' Plain string echoed back in the confirmation; it is sent whenever it is not Nothing.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=3)> _
        Public Property originalRequestIdentification As String
            Get
                Return Me.originalRequestIdentificationField
            End Get
            Set(value As String)
                Me.originalRequestIdentificationField = value
                Me.RaisePropertyChanged("originalRequestIdentification")
            End Set
        End Property

        ''' <summary>
        ''' Integer code with a flag pair. A requestor code of 0 is written only if
        ''' requestorCodeSpecified is True.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=4)> _
        Public Property requestorCode As Integer
            Get
                Return Me.requestorCodeField
            End Get
            Set(value As Integer)
                Me.requestorCodeField = value
                Me.RaisePropertyChanged("requestorCode")
            End Set
        End Property

        <XmlIgnore()> _
        Public Property requestorCodeSpecified As Boolean
            Get
                Return Me.requestorCodeFieldSpecified
            End Get
            Set(value As Boolean)
                Me.requestorCodeFieldSpecified = value
                Me.RaisePropertyChanged("requestorCodeSpecified")
            End Set
        End Property

        ''' <summary>
        ''' Sent whenever it is not Nothing, whether or not requestorCodeSpecified is set.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=5)> _
        Public Property requestorName As String
            Get
                Return Me.requestorNameField
            End Get
            Set(value As String)
                Me.requestorNameField = value
                Me.RaisePropertyChanged("requestorName")
            End Set
        End Property

        ''' <summary>
        ''' Order 6 places the result after the requestor fields and before the transaction date.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=6)> _
        Public Property result As confirmTransactionResult
            Get
                Return Me.resultField
            End Get
            Set(value As confirmTransactionResult)
                Me.resultField = value
                Me.RaisePropertyChanged("result")
            End Set
        End Property

        ''' <summary>
        ''' An unset transactionDate holds Date.MinValue. It is written as xs:dateTime only when its
        ''' flag is True.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=7)> _
        Public Property transactionDate As Date
            Get
                Return Me.transactionDateField
            End Get
            Set(value As Date)
                Me.transactionDateField = value
                Me.RaisePropertyChanged("transactionDate")
            End Set
        End Property

        ''' <summary>
        ''' When a received message includes &lt;transactionDate&gt;, deserialization sets this
        ''' True; otherwise it stays False and the date stays at its default.
        ''' </summary>
        <XmlIgnore()> _
        Public Property transactionDateSpecified As Boolean
            Get
                Return Me.transactionDateFieldSpecified
            End Get
            Set(value As Boolean)
                Me.transactionDateFieldSpecified = value
                Me.RaisePropertyChanged("transactionDateSpecified")
            End Set
        End Property
    End Class
End Namespace
