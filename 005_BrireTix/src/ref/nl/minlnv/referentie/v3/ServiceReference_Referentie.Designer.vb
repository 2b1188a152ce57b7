Option Strict On
Option Explicit On

Imports System.Xml.Serialization
Imports System.ComponentModel

Namespace ref.nl.minlnv.referentie.v3
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     Serializable(),  _
     XmlInclude(GetType(diersoortenResponseType))>  _
    Partial Public Class diersoortenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private requestIDField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     Serializable()>  _
    Partial Public Class productiedoelType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private codeField As String
        
        Private omschrijvingField As String
        
        Private subdiersoortField As String
        
        Private productiedoelCategorieField As String
        
        Private productiedoelActiviteitField As String
        
        Private productiedoelTypeInrichtingField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property code() As String
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
                Me.RaisePropertyChanged("code")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property omschrijving() As String
            Get
                Return Me.omschrijvingField
            End Get
            Set
                Me.omschrijvingField = value
                Me.RaisePropertyChanged("omschrijving")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property subdiersoort() As String
            Get
                Return Me.subdiersoortField
            End Get
            Set
                Me.subdiersoortField = value
                Me.RaisePropertyChanged("subdiersoort")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property productiedoelCategorie() As String
            Get
                Return Me.productiedoelCategorieField
            End Get
            Set
                Me.productiedoelCategorieField = value
                Me.RaisePropertyChanged("productiedoelCategorie")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=4)>  _
        Public Property productiedoelActiviteit() As String
            Get
                Return Me.productiedoelActiviteitField
            End Get
            Set
                Me.productiedoelActiviteitField = value
                Me.RaisePropertyChanged("productiedoelActiviteit")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=5)>  _
        Public Property productiedoelTypeInrichting() As String
            Get
                Return Me.productiedoelTypeInrichtingField
            End Get
            Set
                Me.productiedoelTypeInrichtingField = value
                Me.RaisePropertyChanged("productiedoelTypeInrichting")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     Serializable(),  _
     XmlInclude(GetType(productiedoelenResponseType))>  _
    Partial Public Class productiedoelenRequestType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private requestIDField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property requestID() As String
            Get
                Return Me.requestIDField
            End Get
            Set
                Me.requestIDField = value
                Me.RaisePropertyChanged("requestID")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     Serializable()>  _
    Partial Public Class productiedoelenResponseType
        Inherits productiedoelenRequestType
        
        Private productiedoelField() As productiedoelType
        
        <System.Xml.Serialization.XmlElementAttribute("productiedoel", Order:=0)>  _
        Public Property productiedoel() As productiedoelType()
            Get
                Return Me.productiedoelField
            End Get
            Set
                Me.productiedoelField = value
                Me.RaisePropertyChanged("productiedoel")
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.3056.0"),  _
     DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(Namespace:="http://www.ienr.org/schemas/types/referentie_v3_0"),  _
     Serializable()>  _
    Partial Public Class vlagsoortMaatregelType
        Inherits Object
        Implements System.ComponentModel.INotifyPropertyChanged
        
        Private maatregelCodeField As String
        
        Private omschrijvingField As String
        
        Private datumIngangField As String
        
        Private datumEindeField As String
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property maatregelCode() As String
            Get
                Return Me.maatregelCodeField
            End Get
            Set
                Me.maatregelCodeField = value
                Me.RaisePropertyChanged("maatregelCode")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property omschrijving() As String
            Get
                Return Me.omschrijvingField
            End Get
            Set
                Me.omschrijvingField = value
                Me.RaisePropertyChanged("omschrijving")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=2)>  _
        Public Property datumIngang() As String
            Get
                Return Me.datumIngangField
            End Get
            Set
                Me.datumIngangField = value
                Me.RaisePropertyChanged("datumIngang")
            End Set
        End Property
        
        <System.Xml.Serialization.XmlElementAttribute(Order:=3)>  _
        Public Property datumEinde() As String
            Get
                Return Me.datumEindeField
            End Get
            Set
                Me.datumEindeField = value
                Me.RaisePropertyChanged("datumEinde")
            End Set
        End Property
        
        Public Event PropertyChanged As System.ComponentModel.PropertyChangedEventHandler Implements System.ComponentModel.INotifyPropertyChanged.PropertyChanged
        
        Protected Sub RaisePropertyChanged(ByVal propertyName As String)
            Dim propertyChanged As System.ComponentModel.PropertyChangedEventHandler = Me.PropertyChangedEvent
            If (Not (propertyChanged) Is Nothing) Then
                propertyChanged(Me, New System.ComponentModel.PropertyChangedEventArgs(propertyName))
            End If
        End Sub
    End Class
    
End Namespace
