Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace ref.de.fennotix.bloodsamplemanager
    <Serializable(), _
    XmlType(Namespace:="http://oracle.e1.bssv.JP58420/"), _
    CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"), _
    Diagnostics.DebuggerStepThroughAttribute(), _
    ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class confirmTransactionResult
        Inherits valueObject

        ''' <summary>
        ''' Both counts are Integer and each has a flag. Setting recordsAdded to 3 with
        ''' recordsAddedSpecified False sends no recordsAdded element. A reply lacking the element
        ''' reads back as 0 with the flag False, so check the flag before treating 0 as none.
        ''' </summary>
        Private recordsAddedField As Integer

        ''' <summary>
        ''' The flag starts False, so a freshly created result sends neither count until each flag
        ''' is set True.
        ''' </summary>
        Private recordsAddedFieldSpecified As Boolean

        Private recordsWithErrorField As Integer

        Private recordsWithErrorFieldSpecified As Boolean

        ''' <summary>
        ''' Order places recordsAdded before recordsWithError in the XML, whatever order the
        ''' properties are assigned in.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=0)> _
        Public Property recordsAdded As Integer
            Get
                Return Me.recordsAddedField
            End Get
            Set(value As Integer)
                Me.recordsAddedField = value
                Me.RaisePropertyChanged("recordsAdded")
            End Set
        End Property

        <XmlIgnore()> _
        Public Property recordsAddedSpecified As Boolean
            Get
                Return Me.recordsAddedFieldSpecified
            End Get
            Set(value As Boolean)
                Me.recordsAddedFieldSpecified = value
                Me.RaisePropertyChanged("recordsAddedSpecified")
            End Set
        End Property

        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property recordsWithError As Integer
            Get
                Return Me.recordsWithErrorField
            End Get
            Set(value As Integer)
                ' Nothing here checks that the count is non-negative or that it relates to
                ' recordsAdded. Any Integer is stored as given.
                Me.recordsWithErrorField = value
                Me.RaisePropertyChanged("recordsWithError")
            End Set
        End Property

        <XmlIgnore()> _
        Public Property recordsWithErrorSpecified As Boolean
            Get
                Return Me.recordsWithErrorFieldSpecified
            End Get
            Set(value As Boolean)
                ' When a reply containing recordsWithError is read, XmlSerializer sets this flag
                ' True through the property, so the change notification fires during
                ' deserialization as well.
                Me.recordsWithErrorFieldSpecified = value
                Me.RaisePropertyChanged("recordsWithErrorSpecified")
            End Set
        End Property
    End Class
End Namespace
