' Holds one test result confirmation: repeated sampleTestresultRecord elements, then one
' transactionInformation block. The e1MessageList inherited from messageValueObject is serialized
' ahead of both.
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace ref.de.fennotix.bloodsamplemanager
    <Serializable(), _
    XmlType(Namespace:="http://oracle.e1.bssv.JP58420/"), _
    CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"), _
    Diagnostics.DebuggerStepThroughAttribute(), _
    ComponentModel.DesignerCategoryAttribute("code")> _
    Partial Public Class confirmSampleTestresults
        Inherits messageValueObject

        Private sampleTestresultRecordField() As confirmSampleTestresultsRecord

        Private transactionInformationField As confirmTransactionInformation

        ''' <summary>
        ''' Each record becomes its own sibling element with no wrapper. IsNullable writes a Nothing
        ''' entry as an xsi:nil element, which keeps the entry's position in the list.
        ''' </summary>
        <XmlElement("sampleTestresultRecord", Form:=XmlSchemaForm.Unqualified, IsNullable:=True, Order:=0)> _
        Public Property sampleTestresultRecord As confirmSampleTestresultsRecord()
            Get
                Return Me.sampleTestresultRecordField
            End Get
            Set(value As confirmSampleTestresultsRecord())
                Me.sampleTestresultRecordField = value
                Me.RaisePropertyChanged("sampleTestresultRecord")
            End Set
        End Property

        ''' <summary>
        ''' Uses the same confirmTransactionInformation type as the admin sample message, so changes
        ''' to that type affect both messages.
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
