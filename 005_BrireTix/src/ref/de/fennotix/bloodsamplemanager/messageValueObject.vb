' Base for the confirmation messages: adds e1MessageList to valueObject. Through XmlInclude,
' XmlSerializer can read and write confirmSampleTestresults and confirmAdminSampleValues wherever
' this type is declared, marking them with xsi:type.
Imports System.Xml.Schema
Imports System.Xml.Serialization

Namespace ref.de.fennotix.bloodsamplemanager
    <Serializable(), _
    XmlType(Namespace:="http://oracle.e1.bssv.JP58420/"), _
    CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "2.0.50727.8670"), _
    Diagnostics.DebuggerStepThroughAttribute(), _
    ComponentModel.DesignerCategoryAttribute("code"), _
    XmlInclude(GetType(confirmSampleTestresults)), _
    XmlInclude(GetType(confirmAdminSampleValues))> _
    Partial Public Class messageValueObject
        Inherits valueObject

        Private e1MessageListField() As e1Message

        ''' <summary>
        ''' Written as an &lt;e1MessageList&gt; wrapper with one &lt;e1Messages&gt; child per entry;
        ''' a Nothing list writes no wrapper. This element comes before the derived classes' own
        ''' elements.
        ''' </summary>
        <XmlArray(Form:=XmlSchemaForm.Unqualified, Order:=0), _
        XmlArrayItem("e1Messages", Form:=XmlSchemaForm.Unqualified)> _
        Public Property e1MessageList As e1Message()
            Get
                Return Me.e1MessageListField
            End Get
            Set(value As e1Message())
                Me.e1MessageListField = value
                Me.RaisePropertyChanged("e1MessageList")
            End Set
        End Property
    End Class
End Namespace
