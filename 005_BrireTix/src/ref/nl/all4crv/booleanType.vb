Option Strict Off
Option Explicit On

Imports System
Imports System.Xml.Serialization

Namespace ref.nl.all4crv
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/commonTypes/")>  _
    Public Enum booleanType
        
        '''<remarks/>
        <System.Xml.Serialization.XmlEnumAttribute("")>  _
        Item
        
        '''<remarks/>
        T
        
        '''<remarks/>
        F
    End Enum
End Namespace
