' Holds a service reply for XmlSerializer: an optional array of ErrorItem entries, a HasErrors
' flag, and a companion flag that decides whether HasErrors is written at all. When a reply is
' read, HasErrors only carries meaning if HasErrorsSpecified is True.
Option Strict On
Option Explicit On


Namespace ref.nl.skv.infokalf.deliverywebservice
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.0.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://schemas.datacontract.org/2004/07/SKVPortaal.infoKalf.Webservice.DeliveryS"& _ 
        "ervice.Models")>  _
    Public Class Response
        
        Private errorItemsField() As ErrorItem
        
        Private hasErrorsField As Boolean
        
        ''' <summary>
        ''' XmlSerializer writes HasErrors only while this flag is True, and sets it True when it
        ''' reads a HasErrors element. Because a Boolean defaults to False, this flag is the only
        ''' way to tell an absent element from an explicit false.
        ''' </summary>
        Private hasErrorsFieldSpecified As Boolean
        
        '''<remarks/>
        <System.Xml.Serialization.XmlArrayAttribute(IsNullable:=true)>  _
        Public Property ErrorItems() As ErrorItem()
            Get
                Return Me.errorItemsField
            End Get
            Set
                Me.errorItemsField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property HasErrors() As Boolean
            Get
                Return Me.hasErrorsField
            End Get
            Set
                Me.hasErrorsField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlIgnoreAttribute()>  _
        Public Property HasErrorsSpecified() As Boolean
            Get
                Return Me.hasErrorsFieldSpecified
            End Get
            Set
                Me.hasErrorsFieldSpecified = value
            End Set
        End Property
    End Class
End Namespace
