Option Strict Off
Option Explicit On

Imports System
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization
Imports System.Xml


Namespace ref.nl.dalnora.portal
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum ECodelist
        
        '''<remarks/>
        RELATIONTYPE = 1
        
        '''<remarks/>
        LABORATORY = 2
        
        '''<remarks/>
        HBTYPE = 4
        
        '''<remarks/>
        COUNTRY = 8
        
        '''<remarks/>
        RESPONSESTATE = 16
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum EProductType
        
        '''<remarks/>
        EXCH = 1
        
        '''<remarks/>
        FDOR = 2
        
        '''<remarks/>
        HERE = 4
        
        '''<remarks/>
        SLHS = 8
        
        '''<remarks/>
        SLIN = 16
        
        '''<remarks/>
        STAD = 32
        
        '''<remarks/>
        TRAN = 64
        
        '''<remarks/>
        IDRG = 128
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum EResponseState
        
        '''<remarks/>
        OK = 1
        
        '''<remarks/>
        WARNING = 2
        
        '''<remarks/>
        FAILED = 4
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum EUserType
        
        '''<remarks/>
        SUPERUSER = 1
        
        '''<remarks/>
        ADMINISTRATOR = 2
        
        '''<remarks/>
        FARMER = 4
        
        '''<remarks/>
        GUIDE = 8
        
        '''<remarks/>
        POSTMASTER = 16
        
        '''<remarks/>
        DATAPROVIDER = 32
        
        '''<remarks/>
        TRADER = 64
        
        '''<remarks/>
        FACTORYWORKER = 128
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum GetBaseUser_Request_ERole
        
        '''<remarks/>
        SUPERUSER = 1
        
        '''<remarks/>
        ADMINISTRATOR = 2
        
        '''<remarks/>
        FARMER = 4
        
        '''<remarks/>
        GUIDE = 8
        
        '''<remarks/>
        POSTMASTER = 16
        
        '''<remarks/>
        DATAPROVIDER = 32
        
        '''<remarks/>
        TRADER = 64
        
        '''<remarks/>
        FACTORYWORKER = 128
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum GetExchAnimalInfoOverview_Request_EInformationKind
        
        '''<remarks/>
        U = 1
        
        '''<remarks/>
        C = 2
        
        '''<remarks/>
        B = 4
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum GetExchAnimalInfoOverview_Request_EInformationType
        
        '''<remarks/>
        T = 1
        
        '''<remarks/>
        S = 2
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum GetExchAnimalInfo_Request_EInformationKind
        
        '''<remarks/>
        U = 1
        
        '''<remarks/>
        C = 2
        
        '''<remarks/>
        B = 4
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum GetExchAnimalInfo_Request_EInformationType
        
        '''<remarks/>
        T = 1
        
        '''<remarks/>
        S = 2
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum GetExchMessage_Request_EDirection
        
        '''<remarks/>
        INCOMING = 1
        
        '''<remarks/>
        OUTGOING = 2
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum GetExchMessage_Request_ELevel
        
        '''<remarks/>
        HEADER = 1
        
        '''<remarks/>
        FULL = 2
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum GetExchMessage_Response_ERelationMessageRecipientType
        
        '''<remarks/>
        [TO] = 1
        
        '''<remarks/>
        CC = 2
        
        '''<remarks/>
        BCC = 4
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum GetStadRelationWeeksheetPartAnimalLoss_Response_ESyncAction
        
        '''<remarks/>
        CREATED = 1
        
        '''<remarks/>
        DELETED = 2
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum AddExchAnimalInfo_Request_EInformationKind
        
        '''<remarks/>
        U = 1
        
        '''<remarks/>
        C = 2
        
        '''<remarks/>
        B = 4
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum AddExchAnimalInfo_Request_EInformationType
        
        '''<remarks/>
        T = 1
        
        '''<remarks/>
        S = 2
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum AddExchMessage_Request_ExchMessageType
        
        '''<remarks/>
        INVOICE = 1
        
        '''<remarks/>
        [ORDER] = 2
        
        '''<remarks/>
        MESSAGE = 4
        
        '''<remarks/>
        PASSWORD = 8
        
        '''<remarks/>
        ACTIVATION = 16
        
        '''<remarks/>
        EMAIL = 32
        
        '''<remarks/>
        ALERT = 64
        
        '''<remarks/>
        ANIMAL_WARRANTY = 128
        
        '''<remarks/>
        ORDER_STATE = 256
        
        '''<remarks/>
        ACTIVITY = 512
        
        '''<remarks/>
        TRANSPORT = 1024
        
        '''<remarks/>
        OTHER = 2048
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0"),  _
     System.SerializableAttribute(),  _
     System.FlagsAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://x.portal.dalnora.nl/Webservice")>  _
    Public Enum AddExchMessage_Request_ExchRecipientType
        
        '''<remarks/>
        [TO] = 1
        
        '''<remarks/>
        [CC] = 2
        
        '''<remarks/>
        BCC = 4
    End Enum
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mAddBaseUserCompletedEventHandler(ByVal sender As Object, ByVal e As mAddBaseUserCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mAddBaseUserRelationCompletedEventHandler(ByVal sender As Object, ByVal e As mAddBaseUserRelationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mAddExchAnimalInfoCompletedEventHandler(ByVal sender As Object, ByVal e As mAddExchAnimalInfoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mAddExchHbMeasurementCompletedEventHandler(ByVal sender As Object, ByVal e As mAddExchHbMeasurementCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mAddExchImportDataCompletedEventHandler(ByVal sender As Object, ByVal e As mAddExchImportDataCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mAddExchMessageCompletedEventHandler(ByVal sender As Object, ByVal e As mAddExchMessageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteBaseAnimalCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteBaseAnimalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteBaseAnimalMovementGroupCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteBaseAnimalMovementGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteBaseAnimalMovementGroupItemCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteBaseAnimalMovementGroupItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteBaseArticleCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteBaseArticleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteBaseDeliveryMomentCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteBaseDeliveryMomentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteBasePackagingCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteBasePackagingCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteBaseRelationAnimalCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteBaseRelationAnimalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteBaseRelationCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteBaseRelationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteBaseRelationHerdCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteBaseRelationHerdCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteExchTreatmentCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteExchTreatmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteFdorArticleProductionTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteFdorArticleProductionTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteFdorDeliveryMomentCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteFdorDeliveryMomentCompletedEventArgs)
End Namespace
