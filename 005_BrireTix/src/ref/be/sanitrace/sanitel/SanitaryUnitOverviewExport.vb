' Maps the root of a sanitary unit overview document for XmlSerializer, with the same User,
' SecurityToken, ReturnCode and ReturnMessage root attributes as the party and production unit
' exports. Its records are SanitaryUnitOverviewExportSanitaryUnit objects, a different type from
' the SanitaryUnit class nested inside movement facilities. Like the other roots, it only stores
' values and neither validates nor interprets them.
Imports System.Xml.Serialization

Namespace ref.be.sanitrace.sanitel
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SanitaryUnitOverview"& _ 
        "ExportSchema")>  _
    Public Class SanitaryUnitOverviewExport
        
        Private sanitaryUnitField() As SanitaryUnitOverviewExportSanitaryUnit
        
        Private userField As String
        
        Private securityTokenField As String
        
        Private returnCodeField As String
        
        Private returnMessageField As String
        
        ''' <summary>
        ''' Flattened array: each entry becomes a SanitaryUnit element directly under the root, and
        ''' a Nothing array writes none.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("SanitaryUnit")>  _
        Public Property SanitaryUnit() As SanitaryUnitOverviewExportSanitaryUnit()
            Get
                Return Me.sanitaryUnitField
            End Get
            Set
                Me.sanitaryUnitField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property User() As String
            Get
                Return Me.userField
            End Get
            Set
                Me.userField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property SecurityToken() As String
            Get
                Return Me.securityTokenField
            End Get
            Set
                Me.securityTokenField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Written as an attribute of the root element. A Nothing value omits the attribute.
        ''' </summary>
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnCode() As String
            Get
                Return Me.returnCodeField
            End Get
            Set
                Me.returnCodeField = value
            End Set
        End Property
        
        <System.Xml.Serialization.XmlAttributeAttribute()>  _
        Public Property ReturnMessage() As String
            Get
                Return Me.returnMessageField
            End Get
            Set
                Me.returnMessageField = value
            End Set
        End Property
    End Class
    
End Namespace
