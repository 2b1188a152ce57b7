' XmlSerializer mappings for three record types inside a slaughter-file message in the
' SlaughterFileToBeImported namespace: a party record, a slaughter-lot record and a document
' record. Each is declared as an anonymous type, so it is written as a child element of whatever
' property uses it and not as a named schema type. None of the three has a Specified flag, so
' every value-type field is always written and every string field is written only when it is not
' Nothing. The lot type mixes numeric, date and text fields, and its two date fields are handled
' differently.
Namespace ref.be.sanitrace.sanitel

    ''' <summary>
    ''' All party fields are strings, so no conversion happens. A field left as Nothing is dropped
    ''' from the output, while an empty string produces an empty element.
    ''' </summary>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterFileToBeImported")>  _
    Public Class SlaughterFileImportSlaughterFileParty
        
        Private fUNC_CDEField As String
        
        Private sLPT_CDEField As String
        
        Private cTRY_CDEField As String
        
        ''' <summary>
        ''' REF_NBR also appears in the lot and document types, but it is a separate field in each
        ''' class, so setting one never affects the others.
        ''' </summary>
        Private rEF_NBRField As String
        
        Private nAMField As String
        
        Private tPHField As String
        
        Private rLM_RGS_NBRField As String
        
        Private tRS_REG_NBRField As String
        
        '''<remarks/>
        Public Property FUNC_CDE() As String
            Get
                Return Me.fUNC_CDEField
            End Get
            Set
                Me.fUNC_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SLPT_CDE() As String
            Get
                Return Me.sLPT_CDEField
            End Get
            Set
                Me.sLPT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CTRY_CDE() As String
            Get
                Return Me.cTRY_CDEField
            End Get
            Set
                Me.cTRY_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NAM() As String
            Get
                Return Me.nAMField
            End Get
            Set
                Me.nAMField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TPH() As String
            Get
                Return Me.tPHField
            End Get
            Set
                Me.tPHField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property RLM_RGS_NBR() As String
            Get
                Return Me.rLM_RGS_NBRField
            End Get
            Set
                Me.rLM_RGS_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property TRS_REG_NBR() As String
            Get
                Return Me.tRS_REG_NBRField
            End Get
            Set
                Me.tRS_REG_NBRField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterFileToBeImported")>  _
    Public Class SlaughterFileImportSlaughterFileSlaughterLot
        
        ''' <summary>
        ''' Lot properties serialize as child elements in declaration order, REF_NBR first and
        ''' NOTF_ID last.
        ''' </summary>
        Private rEF_NBRField As String
        
        Private fCL_REF_NBRField As String
        
        Private aNM_REF_NBRField As String
        
        ''' <summary>
        ''' CNT is a Decimal with no Specified flag, so it is always written. An unset count goes
        ''' out as 0 rather than being omitted, and a value such as 2.5 is written as 2.5 because
        ''' Decimal keeps the fraction.
        ''' </summary>
        Private cNTField As Decimal
        
        ''' <summary>
        ''' WGH_KG is always written too, so once serialized a weight of 0 looks the same as a
        ''' weight that was never set.
        ''' </summary>
        Private wGH_KGField As Decimal
        
        Private wGHC_CDEField As String
        
        Private aNCO_CDEField As String
        
        Private sLKD_CDEField As String
        
        ''' <summary>
        ''' The BTH_DTE property is marked with DataType date, so only the calendar day is written.
        ''' Any time of day is dropped on output, and a value read back has its time at midnight.
        ''' </summary>
        Private bTH_DTEField As Date
        
        Private aGEC_CDEField As String
        
        ''' <summary>
        ''' SLG_DTE is a String, not a Date, so unlike BTH_DTE it gets no date formatting or
        ''' parsing. The text is sent exactly as assigned.
        ''' </summary>
        Private sLG_DTEField As String
        
        Private sLCA_CDEField As String
        
        Private gNDR_CDEField As String
        
        ''' <summary>
        ''' ISR_FLG is text rather than Boolean, so the serializer does not map it to true or false.
        ''' </summary>
        Private iSR_FLGField As String
        
        ''' <summary>
        ''' NOTF_ID is a String here but a Long in the status-update notification type, so a value
        ''' moving between the two needs an explicit conversion.
        ''' </summary>
        Private nOTF_IDField As String
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property FCL_REF_NBR() As String
            Get
                Return Me.fCL_REF_NBRField
            End Get
            Set
                Me.fCL_REF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANM_REF_NBR() As String
            Get
                Return Me.aNM_REF_NBRField
            End Get
            Set
                Me.aNM_REF_NBRField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property CNT() As Decimal
            Get
                Return Me.cNTField
            End Get
            Set
                Me.cNTField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WGH_KG() As Decimal
            Get
                Return Me.wGH_KGField
            End Get
            Set
                Me.wGH_KGField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property WGHC_CDE() As String
            Get
                Return Me.wGHC_CDEField
            End Get
            Set
                Me.wGHC_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ANCO_CDE() As String
            Get
                Return Me.aNCO_CDEField
            End Get
            Set
                Me.aNCO_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SLKD_CDE() As String
            Get
                Return Me.sLKD_CDEField
            End Get
            Set
                Me.sLKD_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(DataType:="date")>  _
        Public Property BTH_DTE() As Date
            Get
                Return Me.bTH_DTEField
            End Get
            Set
                Me.bTH_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property AGEC_CDE() As String
            Get
                Return Me.aGEC_CDEField
            End Get
            Set
                Me.aGEC_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SLG_DTE() As String
            Get
                Return Me.sLG_DTEField
            End Get
            Set
                Me.sLG_DTEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property SLCA_CDE() As String
            Get
                Return Me.sLCA_CDEField
            End Get
            Set
                Me.sLCA_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property GNDR_CDE() As String
            Get
                Return Me.gNDR_CDEField
            End Get
            Set
                Me.gNDR_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property ISR_FLG() As String
            Get
                Return Me.iSR_FLGField
            End Get
            Set
                Me.iSR_FLGField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property NOTF_ID() As String
            Get
                Return Me.nOTF_IDField
            End Get
            Set
                Me.nOTF_IDField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute(AnonymousType:=true, [Namespace]:="http://Sanitel.EAI/SanitelRepository/SanitelServices/SlaughterFileToBeImported")>  _
    Public Class SlaughterFileImportSlaughterFileDocument
        
        ''' <summary>
        ''' The document record carries ID, DOCT_CDE and REF_NBR as plain strings, written in that
        ''' order, and each one is omitted when it is Nothing.
        ''' </summary>
        Private idField As String
        
        Private dOCT_CDEField As String
        
        Private rEF_NBRField As String
        
        '''<remarks/>
        Public Property ID() As String
            Get
                Return Me.idField
            End Get
            Set
                Me.idField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property DOCT_CDE() As String
            Get
                Return Me.dOCT_CDEField
            End Get
            Set
                Me.dOCT_CDEField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property REF_NBR() As String
            Get
                Return Me.rEF_NBRField
            End Get
            Set
                Me.rEF_NBRField = value
            End Set
        End Property
    End Class
    
End Namespace
