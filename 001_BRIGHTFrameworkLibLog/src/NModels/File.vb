Imports System.Xml.Serialization

Namespace NModels
    ''' <summary>
    ''' Class that represents a Log File in XML format
    ''' </summary>
    ''' <remarks></remarks>
    Public Class File
        'Date of the File
        Private _date As Date
        Private _items As New List(Of Item)

        ''' <summary>
        ''' Date of the Log File
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pDate As Date
            Get
                Return Me._date.Date
            End Get
            Set(ByVal iValue As Date)
                Me._date = iValue.Date
            End Set
        End Property

        ''' <summary>
        ''' Items of the Log File
        ''' </summary>
        ''' <value></value>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Property pItems As List(Of Item)
            Get
                Return Me._items
            End Get
            Set(ByVal iValue As List(Of Item))
                Me._items = iValue
            End Set
        End Property
    End Class
End Namespace
