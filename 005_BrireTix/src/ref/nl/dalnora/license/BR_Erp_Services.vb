Option Strict Off
Option Explicit On

Imports System.Xml.Serialization

Namespace ref.nl.dalnora.license
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="BRIGHT_Internal_v1_0_0")>  _
    Public Enum ELicenseState
        
        '''<remarks/>
        Uploaded
        
        '''<remarks/>
        Downloaded
        
        '''<remarks/>
        Activated
        
        '''<remarks/>
        Deleted
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="BRIGHT_Internal_v1_0_0")>  _
    Public Enum ELogStates
        
        '''<remarks/>
        Unread
        
        '''<remarks/>
        Read
    End Enum
    
    '''<remarks/>
    <System.Xml.Serialization.XmlTypeAttribute([Namespace]:="BRIGHT_Internal_v1_0_0")>  _
    Public Enum EResponseTypes
        
        '''<remarks/>
        OK
        
        '''<remarks/>
        Warning
        
        '''<remarks/>
        Failed
    End Enum
End Namespace
