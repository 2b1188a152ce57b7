' Groups everything recorded for one animal: its merkType identifier, a run of dierDataMutatieType
' change records and a verblijfshistorieActueel list. The two arrays are serialized in different
' shapes. Replacing either array as a whole raises PropertyChanged, but changing an element inside
' it does not.
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.mutaties.v3

    <GeneratedCodeAttribute("System.Xml", "4.7.3056.0"), SerializableAttribute(), DebuggerStepThroughAttribute(), DesignerCategoryAttribute("code"), XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/mutaties_v3_0")>
    Public Class dierMutatiesDierType
        Inherits Object
        Implements INotifyPropertyChanged

        ''' <summary>
        ''' Written first (Order 0), before the change records, so a reader meets the animal's
        ''' identifier ahead of its changes.
        ''' </summary>
        Private merkField As merkType

        Private mutatieField() As dierDataMutatieType

        Private verblijfshistorieActueelField() As periodeVanVerblijfDataType

        <XmlElementAttribute(Order:=0)>
        Public Property merk() As merkType
            Get
                Return Me.merkField
            End Get
            Set
                Me.merkField = value
                Me.RaisePropertyChanged("merk")
            End Set
        End Property

        ''' <summary>
        ''' XmlElement on an array writes each item as its own mutatie element directly at this
        ''' level, with no wrapper. A Nothing or empty array writes no mutatie elements.
        ''' </summary>
        <XmlElementAttribute("mutatie", Order:=1)>
        Public Property mutatie() As dierDataMutatieType()
            Get
                Return Me.mutatieField
            End Get
            Set
                Me.mutatieField = value
                Me.RaisePropertyChanged("mutatie")
            End Set
        End Property

        ''' <summary>
        ''' XmlArray wraps the items in one verblijfshistorieActueel element and names each item
        ''' periodeVanVerblijfData. IsNullable False means a Nothing item is not written as a nil
        ''' element.
        ''' </summary>
        <XmlArrayAttribute(Order:=2)>
        <XmlArrayItemAttribute("periodeVanVerblijfData", IsNullable:=False)>
        Public Property verblijfshistorieActueel() As periodeVanVerblijfDataType()
            Get
                Return Me.verblijfshistorieActueelField
            End Get
            Set
                Me.verblijfshistorieActueelField = value
                Me.RaisePropertyChanged("verblijfshistorieActueel")
            End Set
        End Property

        Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(propertyName As String)
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(propertyName))
        End Sub

    End Class

End Namespace
