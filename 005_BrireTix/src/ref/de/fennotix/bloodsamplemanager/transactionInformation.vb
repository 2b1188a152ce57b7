Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace ref.de.fennotix.bloodsamplemanager
    <Serializable(), _
    XmlType(Namespace:="http://oracle.e1.bssv.JP58420/"), _
    CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"), _
    Diagnostics.DebuggerStepThroughAttribute(), _
    ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class transactionInformation
        Inherits valueObject

        ''' <summary>
        ''' The request's transaction header, the confirm header without its result.
        ''' </summary>
        Private calfTransactionTypeField As String

        ''' <summary>
        ''' Integer cannot be Nothing, so whether this element is written depends on
        ''' collectionCenterFieldSpecified, not on this value; a stored 0 goes out only when that
        ''' flag is True.
        ''' </summary>
        Private collectionCenterField As Integer

        ''' <summary>
        ''' Starts as False, so a newly built object leaves collectionCenter out of the XML until a
        ''' caller sets the flag.
        ''' </summary>
        Private collectionCenterFieldSpecified As Boolean

        Private companyNumberField As String

        ''' <summary>
        ''' Same pairing as collectionCenter: requestorCodeFieldSpecified decides whether this
        ''' number reaches the XML at all.
        ''' </summary>
        Private requestorCodeField As Integer

        Private requestorCodeFieldSpecified As Boolean

        Private requestorNameField As String

        ''' <summary>
        ''' A Date holds its minimum value rather than Nothing when unset, which is why
        ''' transactionDateFieldSpecified is needed to mark it as absent.
        ''' </summary>
        Private transactionDateField As Date

        Private transactionDateFieldSpecified As Boolean

        ''' <summary>
        ''' Unqualified form writes the element with no namespace, although the type itself is bound
        ''' to the XmlType namespace. Once one member sets Order, every serialized member of the
        ''' class must set one too.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property calfTransactionType As String
            Get
                Return Me.calfTransactionTypeField
            End Get
            Set(value As String)
                Me.calfTransactionTypeField = value
                ' The property name is passed as a string literal, so renaming the property
                ' without changing this string raises the notification under the old name.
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
                Me.RaisePropertyChanged("collectionCenter")
            End Set
        End Property

        ''' <summary>
        ''' XmlSerializer pairs a Boolean named after a member plus Specified with that member.
        ''' False omits collectionCenter on write, and reading XML that contains the element sets it
        ''' True; XmlIgnore keeps the flag itself out of the document.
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
        ''' The serializer writes elements in ascending Order, so requestorCode follows
        ''' companyNumber even though the numbers are not consecutive.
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
        ''' XmlSerializer leaves a Nothing string out of the XML, so the string members need no
        ''' Specified flag.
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
        ''' When sending, set this True together with transactionDate; otherwise the date is dropped
        ''' even though it holds a value.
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
