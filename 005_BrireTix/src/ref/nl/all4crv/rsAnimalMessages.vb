Option Strict Off
Option Explicit On

' Message types of the rsAnimalPortType contract (rsAnimalPortType.vb) that the generated files use
' and lack: for each operation X the body elements XRequest/XResponse and the message wrappers
' XRequest1/XResponse1; also contextMessageDetail and modifyAnimalManagementRequestType.
Namespace ref.nl.all4crv

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class modifyAnimalManagementResponse

        ''' <summary>
        ''' XmlRoot with IsNullable False makes this class a top-level element named after the class
        ''' in the animalMessages namespace. The reply's only child is serviceMessage, which is left
        ''' out of the XML when it is Nothing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class modifyAnimalManagementRequest1

        ''' <summary>
        ''' With IsWrapped False, no wrapper element is added around the body, so this field's name
        ''' in the animalMessages namespace becomes the body element itself. Renaming the field
        ''' changes the element that is sent.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public modifyAnimalManagementRequest As modifyAnimalManagementRequest

        ''' <summary>
        ''' Leaves modifyAnimalManagementRequest as Nothing. The field must be assigned before the
        ''' message carries any request content.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Wraps an already built body element in one step, which is the usual way to make the
        ''' message just before a call.
        ''' </summary>
        Public Sub New(ByVal modifyAnimalManagementRequest As modifyAnimalManagementRequest)
            MyBase.New
            ' Stores the argument as given. The constructor does not check it for Nothing and adds
            ' no defaults.
            Me.modifyAnimalManagementRequest = modifyAnimalManagementRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class modifyAnimalManagementResponse1

        ''' <summary>
        ''' On receipt, the body element named after this field is read into it, so the reply's
        ''' status is reached as modifyAnimalManagementResponse.serviceMessage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public modifyAnimalManagementResponse As modifyAnimalManagementResponse

        ''' <summary>
        ''' A wrapper made this way holds Nothing here until the field is assigned, so code that
        ''' reads a reply should check it before going further.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal modifyAnimalManagementResponse As modifyAnimalManagementResponse)
            MyBase.New
            Me.modifyAnimalManagementResponse = modifyAnimalManagementResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class addPlannedDepartureRequest

        ''' <summary>
        ''' Order 0 puts contextMessage ahead of requestMessage. Every request class in this file
        ''' uses the same two-element layout, so a body with both set always opens with the context.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' XmlSerializer skips a Nothing member that is not marked nullable. An unset
        ''' requestMessage is therefore omitted, not written as an empty element, and only
        ''' contextMessage appears.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As addPlannedDepartureRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class addPlannedDepartureResponse

        ''' <summary>
        ''' This reply's only child is serviceMessage, so the operation returns nothing beyond it
        ''' and has no responseMessage to read.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class addPlannedDepartureRequest1

        ''' <summary>
        ''' The single body member sits at Order 0 because each of these message wrappers carries
        ''' exactly one element.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public addPlannedDepartureRequest As addPlannedDepartureRequest

        ''' <summary>
        ''' Used when the body element is built first and assigned to the field afterwards.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Keeps the caller's addPlannedDepartureRequest in the field as given. The wrapper itself
        ''' applies no checks.
        ''' </summary>
        Public Sub New(ByVal addPlannedDepartureRequest As addPlannedDepartureRequest)
            MyBase.New
            Me.addPlannedDepartureRequest = addPlannedDepartureRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class addPlannedDepartureResponse1

        ''' <summary>
        ''' After a call this holds the decoded addPlannedDepartureResponse, and serviceMessage is
        ''' read through it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public addPlannedDepartureResponse As addPlannedDepartureResponse

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Builds a reply wrapper around an existing addPlannedDepartureResponse without calling
        ''' the service.
        ''' </summary>
        Public Sub New(ByVal addPlannedDepartureResponse As addPlannedDepartureResponse)
            MyBase.New
            Me.addPlannedDepartureResponse = addPlannedDepartureResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class deletePlannedDepartureRequest

        ''' <summary>
        ''' Same context-then-request sequence as addPlannedDepartureRequest; only the type of
        ''' requestMessage changes from one operation to the next. Being Partial, the class can take
        ''' extra members from another file without this one being edited.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' deletePlannedDepartureRequestType carries the operation's data. This class only fixes
        ''' the element names, namespace and order around it.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As deletePlannedDepartureRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class deletePlannedDepartureResponse

        ''' <summary>
        ''' As with the add reply, serviceMessage is the delete reply's only child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class deletePlannedDepartureRequest1

        ''' <summary>
        ''' Because the message is unwrapped, the name deletePlannedDepartureRequest is also the
        ''' name of the XML element directly under the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public deletePlannedDepartureRequest As deletePlannedDepartureRequest

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Takes the body element directly. Passing Nothing produces the same unset body member
        ''' that the parameterless constructor gives.
        ''' </summary>
        Public Sub New(ByVal deletePlannedDepartureRequest As deletePlannedDepartureRequest)
            MyBase.New
            Me.deletePlannedDepartureRequest = deletePlannedDepartureRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class deletePlannedDepartureResponse1

        ''' <summary>
        ''' Receives the delete reply's body element. It stays Nothing if the parameterless
        ''' constructor was used and nothing has been assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public deletePlannedDepartureResponse As deletePlannedDepartureResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal deletePlannedDepartureResponse As deletePlannedDepartureResponse)
            MyBase.New
            Me.deletePlannedDepartureResponse = deletePlannedDepartureResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class listPlannedDepartureRequest

        ''' <summary>
        ''' contextMessage also comes first in the list request, so every operation sends its
        ''' context in the same way and in the same place.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' listPlannedDepartureRequestType holds the query values for the listing. Left Nothing,
        ''' the element is dropped and the request carries only the context.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As listPlannedDepartureRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class listPlannedDepartureResponse

        ''' <summary>
        ''' List replies have two children in a fixed order: serviceMessage at Order 0, then the
        ''' listing in responseMessage at Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

        ''' <summary>
        ''' Stays Nothing when the reply has no responseMessage element, so code that walks the
        ''' listing must allow for that.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property responseMessage() As listPlannedDepartureResponseType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class listPlannedDepartureRequest1

        ''' <summary>
        ''' Outgoing body for the list call, written as an element named after this field in the
        ''' animalMessages namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public listPlannedDepartureRequest As listPlannedDepartureRequest

        ''' <summary>
        ''' Leaves the list request unset; listPlannedDepartureRequest must be assigned before
        ''' sending.
        ''' </summary>
        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal listPlannedDepartureRequest As listPlannedDepartureRequest)
            MyBase.New
            Me.listPlannedDepartureRequest = listPlannedDepartureRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class listPlannedDepartureResponse1

        ''' <summary>
        ''' Incoming body of the list reply. The listing is reached as
        ''' listPlannedDepartureResponse.responseMessage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public listPlannedDepartureResponse As listPlannedDepartureResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal listPlannedDepartureResponse As listPlannedDepartureResponse)
            MyBase.New
            Me.listPlannedDepartureResponse = listPlannedDepartureResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class listFoodChainInformationRequest

        ''' <summary>
        ''' Context first, then the query, as in the other requests. Leaving either property Nothing
        ''' drops only that element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' listFoodChainInformationRequestType carries this operation's query values; Nothing omits
        ''' the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As listFoodChainInformationRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class listFoodChainInformationResponse

        ''' <summary>
        ''' Unlike the other list replies, this class declares only serviceMessage, so no listing is
        ''' read from the reply through it. Any further child elements in the XML have no member to
        ''' land in.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class listFoodChainInformationRequest1

        ''' <summary>
        ''' Unwrapped body member: the field name is the element name under the SOAP body, in the
        ''' animalMessages namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public listFoodChainInformationRequest As listFoodChainInformationRequest

        Public Sub New()
            MyBase.New
        End Sub

        ''' <summary>
        ''' Accepts the filled listFoodChainInformationRequest so the message is ready in one
        ''' statement.
        ''' </summary>
        Public Sub New(ByVal listFoodChainInformationRequest As listFoodChainInformationRequest)
            MyBase.New
            Me.listFoodChainInformationRequest = listFoodChainInformationRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class listFoodChainInformationResponse1

        ''' <summary>
        ''' Holds the reply body. Since serviceMessage is its only declared member, that is the one
        ''' value it exposes.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public listFoodChainInformationResponse As listFoodChainInformationResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal listFoodChainInformationResponse As listFoodChainInformationResponse)
            MyBase.New
            Me.listFoodChainInformationResponse = listFoodChainInformationResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class listPlannedArrivalRequest

        ''' <summary>
        ''' The same ordered context-then-request pair as the departure requests, with the arrival
        ''' query type at Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' listPlannedArrivalRequestType carries the arrival query values.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As listPlannedArrivalRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class listPlannedArrivalResponse

        ''' <summary>
        ''' serviceMessage comes first, as in every response class here.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

        ''' <summary>
        ''' The arrival listing. It is Nothing when the reply omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property responseMessage() As listPlannedArrivalResponseType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class listPlannedArrivalRequest1

        ''' <summary>
        ''' Outgoing body. Its element name, listPlannedArrivalRequest, comes from this field and
        ''' not from the class.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public listPlannedArrivalRequest As listPlannedArrivalRequest

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal listPlannedArrivalRequest As listPlannedArrivalRequest)
            MyBase.New
            Me.listPlannedArrivalRequest = listPlannedArrivalRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class listPlannedArrivalResponse1

        ''' <summary>
        ''' Reply body for the arrival listing; responseMessage is read through it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public listPlannedArrivalResponse As listPlannedArrivalResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal listPlannedArrivalResponse As listPlannedArrivalResponse)
            MyBase.New
            Me.listPlannedArrivalResponse = listPlannedArrivalResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class modifyPlannedArrivalRequest

        ''' <summary>
        ''' contextMessage again precedes requestMessage. Swapping the two Order values would
        ''' reverse the elements in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' modifyPlannedArrivalRequestType carries this operation's data, written at Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As modifyPlannedArrivalRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class modifyPlannedArrivalResponse

        ''' <summary>
        ''' Like the add and delete replies, a modify reply returns serviceMessage alone.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class modifyPlannedArrivalRequest1

        ''' <summary>
        ''' Unwrapped body member whose field name becomes the SOAP body element for this modify
        ''' call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public modifyPlannedArrivalRequest As modifyPlannedArrivalRequest

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal modifyPlannedArrivalRequest As modifyPlannedArrivalRequest)
            MyBase.New
            Me.modifyPlannedArrivalRequest = modifyPlannedArrivalRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class modifyPlannedArrivalResponse1

        ''' <summary>
        ''' Incoming modify reply; its only content is serviceMessage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public modifyPlannedArrivalResponse As modifyPlannedArrivalResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal modifyPlannedArrivalResponse As modifyPlannedArrivalResponse)
            MyBase.New
            Me.modifyPlannedArrivalResponse = modifyPlannedArrivalResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class getAverageHerdWeightRequest

        ''' <summary>
        ''' AnonymousType ties this class to its root element instead of to a named schema type, so
        ''' the element name, which here is the class name, is what identifies it in the XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' getAverageHerdWeightRequestType holds the query values for the herd weight call.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As getAverageHerdWeightRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class getAverageHerdWeightResponse

        ''' <summary>
        ''' serviceMessage at Order 0 precedes the result, the same layout as the list replies.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

        ''' <summary>
        ''' Every serialized member of a class that uses Order must set one. A property added to
        ''' this class would need its own Order, for example 2, or XmlSerializer cannot build a
        ''' serializer for the type.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property responseMessage() As getAverageHerdWeightResponseType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getAverageHerdWeightRequest1

        ''' <summary>
        ''' Outgoing body for the weight query; it is Nothing until assigned.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public getAverageHerdWeightRequest As getAverageHerdWeightRequest

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getAverageHerdWeightRequest As getAverageHerdWeightRequest)
            MyBase.New
            Me.getAverageHerdWeightRequest = getAverageHerdWeightRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getAverageHerdWeightResponse1

        ''' <summary>
        ''' Holds the decoded reply, and the result is read as
        ''' getAverageHerdWeightResponse.responseMessage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public getAverageHerdWeightResponse As getAverageHerdWeightResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getAverageHerdWeightResponse As getAverageHerdWeightResponse)
            MyBase.New
            Me.getAverageHerdWeightResponse = getAverageHerdWeightResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class listHerdPedigreeRequest

        ''' <summary>
        ''' The request layout again: context at Order 0, pedigree query at Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' listHerdPedigreeRequestType carries the query; an unset value drops the element from the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As listHerdPedigreeRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class listHerdPedigreeResponse

        ''' <summary>
        ''' First child of the pedigree reply, ahead of the listing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

        ''' <summary>
        ''' The pedigree listing. It is Nothing when the reply has no responseMessage element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property responseMessage() As listHerdPedigreeResponseType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class listHerdPedigreeRequest1

        ''' <summary>
        ''' Body member for the pedigree query, named after this field in the animalMessages
        ''' namespace.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public listHerdPedigreeRequest As listHerdPedigreeRequest

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal listHerdPedigreeRequest As listHerdPedigreeRequest)
            MyBase.New
            Me.listHerdPedigreeRequest = listHerdPedigreeRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class listHerdPedigreeResponse1

        ''' <summary>
        ''' Receives the pedigree reply element. A wrapper built with the parameterless constructor
        ''' holds Nothing here.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public listHerdPedigreeResponse As listHerdPedigreeResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal listHerdPedigreeResponse As listHerdPedigreeResponse)
            MyBase.New
            Me.listHerdPedigreeResponse = listHerdPedigreeResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class addAnimalIndicationRequest

        ''' <summary>
        ''' Context at Order 0, as in every request here, then the indication data at Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' addAnimalIndicationRequestType holds the data for the add call. If it is Nothing, the
        ''' body carries only the context.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As addAnimalIndicationRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class addAnimalIndicationResponse

        ''' <summary>
        ''' The add reply has serviceMessage as its only child.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class addAnimalIndicationRequest1

        ''' <summary>
        ''' Unwrapped body member that carries the add request element under the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public addAnimalIndicationRequest As addAnimalIndicationRequest

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal addAnimalIndicationRequest As addAnimalIndicationRequest)
            MyBase.New
            Me.addAnimalIndicationRequest = addAnimalIndicationRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class addAnimalIndicationResponse1

        ''' <summary>
        ''' Holds the add reply element after a call; serviceMessage is reached through it.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public addAnimalIndicationResponse As addAnimalIndicationResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal addAnimalIndicationResponse As addAnimalIndicationResponse)
            MyBase.New
            Me.addAnimalIndicationResponse = addAnimalIndicationResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class listAnimalIndicationRequest

        ''' <summary>
        ''' The context-then-request pair for the indication listing.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' listAnimalIndicationRequestType carries the listing query.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As listAnimalIndicationRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class listAnimalIndicationResponse

        ''' <summary>
        ''' serviceMessage comes first in the indication listing reply.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

        ''' <summary>
        ''' The indication listing. It is Nothing if the reply omits the element.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property responseMessage() As listAnimalIndicationResponseType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class listAnimalIndicationRequest1

        ''' <summary>
        ''' Outgoing body element for the indication listing.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public listAnimalIndicationRequest As listAnimalIndicationRequest

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal listAnimalIndicationRequest As listAnimalIndicationRequest)
            MyBase.New
            Me.listAnimalIndicationRequest = listAnimalIndicationRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class listAnimalIndicationResponse1

        ''' <summary>
        ''' Reply body; the listing is read as listAnimalIndicationResponse.responseMessage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public listAnimalIndicationResponse As listAnimalIndicationResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal listAnimalIndicationResponse As listAnimalIndicationResponse)
            MyBase.New
            Me.listAnimalIndicationResponse = listAnimalIndicationResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class modifyAnimalIndicationRequest

        ''' <summary>
        ''' Same layout as the add indication request, with the modify request type at Order 1.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' modifyAnimalIndicationRequestType carries the data for the modify call.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As modifyAnimalIndicationRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class modifyAnimalIndicationResponse

        ''' <summary>
        ''' Modify reply with serviceMessage only, which matches the other add, delete and modify
        ''' replies in this file.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class modifyAnimalIndicationRequest1

        ''' <summary>
        ''' Body member named modifyAnimalIndicationRequest on the wire, a name taken from this
        ''' field.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public modifyAnimalIndicationRequest As modifyAnimalIndicationRequest

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal modifyAnimalIndicationRequest As modifyAnimalIndicationRequest)
            MyBase.New
            Me.modifyAnimalIndicationRequest = modifyAnimalIndicationRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class modifyAnimalIndicationResponse1

        ''' <summary>
        ''' Holds the decoded modify reply after a call.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public modifyAnimalIndicationResponse As modifyAnimalIndicationResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal modifyAnimalIndicationResponse As modifyAnimalIndicationResponse)
            MyBase.New
            Me.modifyAnimalIndicationResponse = modifyAnimalIndicationResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class getFoodChainInfoAvailableRequest

        ''' <summary>
        ''' Context at Order 0 and the query at Order 1, the same as every other request class.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property contextMessage() As contextMessage

        ''' <summary>
        ''' getFoodChainInfoAvailableRequestType carries this call's data.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=1)>  _
        Public Property requestMessage() As getFoodChainInfoAvailableRequestType

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://ws.crvholding.com/animalMessages/"),  _
     System.Xml.Serialization.XmlRootAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", IsNullable:=false)>  _
    Partial Public Class getFoodChainInfoAvailableResponse

        ''' <summary>
        ''' serviceMessage is written before the repeated responseMessage elements.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute(Order:=0)>  _
        Public Property serviceMessage() As serviceMessage

        ''' <summary>
        ''' A named XmlElement on an array writes each item as its own responseMessage element
        ''' directly under the response, with no enclosing list element. For example, three items
        ''' produce three sibling responseMessage elements after serviceMessage, and reading
        ''' collects them back into the array.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute("responseMessage", Order:=1)>  _
        Public Property responseMessage() As animalChainValueAvailable()

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getFoodChainInfoAvailableRequest1

        ''' <summary>
        ''' Outgoing body for this call; the field name is the element name under the SOAP body.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public getFoodChainInfoAvailableRequest As getFoodChainInfoAvailableRequest

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getFoodChainInfoAvailableRequest As getFoodChainInfoAvailableRequest)
            MyBase.New
            Me.getFoodChainInfoAvailableRequest = getFoodChainInfoAvailableRequest
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0"),  _
     System.ServiceModel.MessageContractAttribute(IsWrapped:=false)>  _
    Partial Public Class getFoodChainInfoAvailableResponse1

        ''' <summary>
        ''' Incoming reply; the array of results is reached through
        ''' getFoodChainInfoAvailableResponse.responseMessage.
        ''' </summary>
        <System.ServiceModel.MessageBodyMemberAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/", Order:=0)>  _
        Public getFoodChainInfoAvailableResponse As getFoodChainInfoAvailableResponse

        Public Sub New()
            MyBase.New
        End Sub

        Public Sub New(ByVal getFoodChainInfoAvailableResponse As getFoodChainInfoAvailableResponse)
            MyBase.New
            Me.getFoodChainInfoAvailableResponse = getFoodChainInfoAvailableResponse
        End Sub

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/commonTypes/")>  _
    Partial Public Class contextMessageDetail

        ''' <summary>
        ''' The type itself is named in the commonTypes namespace, but its two elements are
        ''' qualified with the common namespace. Changing either URI changes the qualified names
        ''' that are written and matched.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=0)>  _
        Public Property contextCode() As String

        ''' <summary>
        ''' contextValue is written after contextCode; either one left Nothing is omitted from the
        ''' XML.
        ''' </summary>
        <System.Xml.Serialization.XmlElementAttribute([Namespace]:="http://ws.crvholding.com/common/", Order:=1)>  _
        Public Property contextValue() As String

    End Class

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://ws.crvholding.com/animalMessages/")>  _
    Partial Public Class modifyAnimalManagementRequestType

    End Class

End Namespace
