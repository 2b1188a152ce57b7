' Defines two XML-serializable data holders: verwerkingsresultaatType, which
' dierDetailsResponseType embeds as its processing result, and dierVerblijfplaatsType, a pair of
' start and end values. Each property only stores and returns its backing field, so all behavior
' comes from the XmlSerializer attributes. XmlType sets each type's namespace, and IsNullable
' makes a Nothing value appear as an element marked xsi:nil instead of being left out. The two
' types are declared in different schema namespaces, so each namespace value decides how that
' type's elements are qualified on the wire.
Imports System.Xml.Serialization

Namespace ref.nl.minlnv.dierenws
    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/algemeen_v2_0")>
    Partial Public Class verwerkingsresultaatType

        ''' <summary>
        ''' All four result fields are plain strings, including the two indicator fields, and
        ''' nothing here converts or checks them, so callers compare the raw text themselves.
        ''' </summary>
        Private foutcodeField As String

        Private foutmeldingField As String

        Private soortFoutIndicatorField As String

        Private succesIndicatorField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property foutcode() As String
            Get
                Return Me.foutcodeField
            End Get
            Set(ByVal value As String)
                Me.foutcodeField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property foutmelding() As String
            Get
                Return Me.foutmeldingField
            End Get
            Set(ByVal value As String)
                Me.foutmeldingField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property soortFoutIndicator() As String
            Get
                Return Me.soortFoutIndicatorField
            End Get
            Set(ByVal value As String)
                Me.soortFoutIndicatorField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property succesIndicator() As String
            Get
                Return Me.succesIndicatorField
            End Get
            Set(ByVal value As String)
                Me.succesIndicatorField = value
            End Set
        End Property
    End Class

    <System.Diagnostics.DebuggerStepThrough()>
    <System.ComponentModel.DesignerCategory("code")>
    <XmlType(Namespace:="http://www.ienr.org/schemas/types/dieren_v2_0")>
    Partial Public Class dierVerblijfplaatsType
        ''' <summary>
        ''' Both dates are kept as unparsed strings, so any format the XML carries passes through
        ''' unchanged and any date checks belong to the caller.
        ''' </summary>
        Private datumIngangField As String

        Private datumEindeField As String

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set(ByVal value As String)
                Me.datumIngangField = value
            End Set
        End Property

        <System.Xml.Serialization.XmlElementAttribute(IsNullable:=True)> _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set(ByVal value As String)
                Me.datumEindeField = value
            End Set
        End Property
    End Class
End Namespace
