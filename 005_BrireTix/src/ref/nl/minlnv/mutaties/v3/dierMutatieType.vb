' Wraps a single dierDataType under a dierData element, which gives the dierMutatie slot of
' dierDataMutatieType one level of nesting before the animal's fields. Setting dierData raises
' PropertyChanged on the wrapper only. Later changes inside the dierDataType raise events on that
' object, not here.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3

    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), SerializableAttribute(), DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
    Public Class dierMutatieType
        Inherits Object
        Implements INotifyPropertyChanged

        Private dierDataField As dierDataType

        <XmlElementAttribute(Order:=0)>
        Public Property dierData() As dierDataType
            Get
                Return Me.dierDataField
            End Get
            Set
                ' Only the reference is stored, so the caller and this wrapper share the same
                ' dierDataType instance.
                Me.dierDataField = value
                Me.RaisePropertyChanged("dierData")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
