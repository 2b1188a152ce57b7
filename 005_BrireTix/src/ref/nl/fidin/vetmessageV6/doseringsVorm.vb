' Models a doseringsVorm element that carries an integer-typed id attribute and free text content.
' The text content is captured into a string array by XmlText. Its setters raise PropertyChanged
' in the same way as the other types in this namespace.
Namespace ref.nl.fidin.vetmessageV6

    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),
     System.SerializableAttribute(),
     System.Diagnostics.DebuggerStepThroughAttribute(),
     System.ComponentModel.DesignerCategoryAttribute("code"),
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.fidin.nl/bct/Types")>
    Public Class doseringsVorm
        Implements System.ComponentModel.INotifyPropertyChanged

        Private idField As String

        ''' <summary>
        ''' Holds the element's text nodes. It is Nothing when the element has no text.
        ''' </summary>
        Private textField() As String

        <System.Xml.Serialization.XmlAttributeAttribute(DataType:="integer")>
        Public Property id() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = Value
                Me.RaisePropertyChanged("id")
            End Set
        End Property

        ''' <summary>
        ''' XmlText on a String() collects each text node as one entry. On writing, the entries are
        ''' emitted one after another with no separator.
        ''' </summary>
        <System.Xml.Serialization.XmlTextAttribute()>
        Public Property Text() As String()
            Get
                Return Me.textField
            End Get
            Set
                Me.textField = Value
                Me.RaisePropertyChanged("Text")
            End Set
        End Property

        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged

        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            RaiseEvent PropertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
        End Sub
    End Class

End Namespace
