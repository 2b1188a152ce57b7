' XmlSerializer mappings for two response types in the merken_v3_0 schema namespace. Each response
' inherits its request type, so the request's members are written first and the response's own
' elements follow. The accessors only store and return values, and DebuggerStepThrough makes the
' debugger skip them.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.merken.v3

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0")>  _
    Partial Public Class merktypenResponseType
        Inherits merktypenRequestType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private merkentypeField() As merkentypeType
        
        ''' <summary>
        ''' Order 0 and 1 put verwerkingsresultaat before merkentype. Once one member of a class
        ''' uses Order, XmlSerializer needs it on every element member, so a new property here needs
        ''' one too or building the serializer throws.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Each array entry is written as its own merkentype element with no wrapper, so three
        ''' entries give three sibling elements, and a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("merkentype", Order:=1)>  _
        Public Property merkentype() As merkentypeType()
            Get
                Return Me.merkentypeField
            End Get
            Set
                Me.merkentypeField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://www.ienr.org/schemas/types/merken_v3_0")>  _
    Partial Public Class controleerLevensnummerResponseType
        Inherits controleerLevensnummerRequestType
        
        Private verwerkingsresultaatField As verwerkingsresultaatType
        
        Private dierWerknummerField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property verwerkingsresultaat() As verwerkingsresultaatType
            Get
                Return Me.verwerkingsresultaatField
            End Get
            Set
                Me.verwerkingsresultaatField = value
            End Set
        End Property
        
        ''' <summary>
        ''' IsNullable writes a Nothing dierWerknummer as an element with xsi:nil="true" instead of
        ''' dropping it, and reading that nil element back gives Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=true, Order:=1)>  _
        Public Property dierWerknummer() As String
            Get
                Return Me.dierWerknummerField
            End Get
            Set
                Me.dierWerknummerField = value
            End Set
        End Property
    End Class

End Namespace
