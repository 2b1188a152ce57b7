' Holds one confirmation message made of a repeated list of admin sample value records followed by
' a single transaction information block. XmlSerializer reads and writes it, and each setter
' raises the inherited change notification.
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace ref.de.fennotix.bloodsamplemanager
    <Serializable(), _
    XmlType(Namespace:="http://oracle.e1.bssv.JP58420/"), _
    CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"), _
    Diagnostics.DebuggerStepThroughAttribute(), _
    ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class confirmAdminSampleValues
        Inherits messageValueObject

        Private adminSampleValuesRecordField() As confirmAdminSampleValuesRecord

        Private transactionInformationField As confirmTransactionInformation

        ''' <summary>
        ''' A plain XmlElement on an array writes each record as a sibling
        ''' &lt;adminSampleValuesRecord&gt; element with no wrapper. IsNullable writes a Nothing
        ''' entry in the array as an xsi:nil element instead of dropping it.
        ''' </summary>
        <XmlElement("adminSampleValuesRecord", Form:=XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)> _
        Public Property adminSampleValuesRecord As confirmAdminSampleValuesRecord()
            Get
                Return Me.adminSampleValuesRecordField
            End Get
            Set(value As confirmAdminSampleValuesRecord())
                Me.adminSampleValuesRecordField = value
                Me.RaisePropertyChanged("adminSampleValuesRecord")
            End Set
        End Property

        ''' <summary>
        ''' Order 1 puts this block after all record elements. Once any member uses Order,
        ''' XmlSerializer expects Order on each serialized member of the class.
        ''' </summary>
        <XmlElement(Form:=XmlSchemaForm.Unqualified, Order:=1)> _
        Public Property transactionInformation As confirmTransactionInformation
            Get
                Return Me.transactionInformationField
            End Get
            Set(value As confirmTransactionInformation)
                Me.transactionInformationField = value
                Me.RaisePropertyChanged("transactionInformation")
            End Set
        End Property
    End Class
End Namespace
