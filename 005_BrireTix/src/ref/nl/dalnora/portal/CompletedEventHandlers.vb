Option Strict Off
Option Explicit On

Namespace ref.nl.dalnora.portal

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteFdorRelationArticleCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteFdorRelationArticleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteSlinChainCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteSlinChainCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteSlinInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteSlinInvoiceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteSlinPaymethodCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteSlinPaymethodCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mDeleteStadRelationArticleCompletedEventHandler(ByVal sender As Object, ByVal e As mDeleteStadRelationArticleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mExecuteMultipleCompletedEventHandler(ByVal sender As Object, ByVal e As mExecuteMultipleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAddressTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAddressTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalBreedCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalBreedCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalClassificationCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalClassificationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalGenderCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalGenderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalGroupCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalHaircolorCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalHaircolorCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalHealthProblemCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalHealthProblemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalHealthStateCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalHealthStateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalMovementTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalMovementTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalProductionTargetCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalProductionTargetCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalRemarkCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalRemarkCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalSlaughterColorGroupsCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalSlaughterColorGroupsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalSlaughterFatCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalSlaughterFatCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalSlaughterSeuropCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalSlaughterSeuropCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseAnimalSlaughterTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseAnimalSlaughterTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseArticleCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseArticleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseArticleContentTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseArticleContentTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseArticleGroupCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseArticleGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseCountryCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseCountryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseLanguageCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseLanguageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseMailAddressTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseMailAddressTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseOrderCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseOrderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseOrderStateCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseOrderStateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBasePackagingGroupCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBasePackagingGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBasePhoneTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBasePhoneTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseRelationCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseRelationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseRelationHerdTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseRelationHerdTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseRelationNumberTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseRelationNumberTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseUnitCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseUnitCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetBaseUserCompletedEventHandler(ByVal sender As Object, ByVal e As mGetBaseUserCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchAnimalInfoCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchAnimalInfoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchAnimalInfoOverviewCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchAnimalInfoOverviewCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchCodelistCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchCodelistCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchExportDataCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchExportDataCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchHbMeasurementCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchHbMeasurementCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchImportDataCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchImportDataCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchMessageCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchMessageCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchMessageTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchMessageTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchRelationStampCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchRelationStampCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchRelationTemplateCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchRelationTemplateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetExchTreatmentCompletedEventHandler(ByVal sender As Object, ByVal e As mGetExchTreatmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetSlhsOrderCompletedEventHandler(ByVal sender As Object, ByVal e As mGetSlhsOrderCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetSlinInvoiceStateCompletedEventHandler(ByVal sender As Object, ByVal e As mGetSlinInvoiceStateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mGetStadRelationWeeksheetPartAnimalMovementCompletedEventHandler(ByVal sender As Object, ByVal e As mGetStadRelationWeeksheetPartAnimalMovementCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mIsAvailableCompletedEventHandler(ByVal sender As Object, ByVal e As mIsAvailableCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveBaseAnimalCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveBaseAnimalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveBaseAnimalMovementGroupCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveBaseAnimalMovementGroupCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveBaseAnimalMovementGroupItemCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveBaseAnimalMovementGroupItemCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveBaseArticleCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveBaseArticleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveBaseDeliveryMomentCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveBaseDeliveryMomentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveBasePackagingCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveBasePackagingCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveBaseRelationAnimalCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveBaseRelationAnimalCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveBaseRelationCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveBaseRelationCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveBaseRelationHerdCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveBaseRelationHerdCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveExchTreatmentCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveExchTreatmentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveFdorArticleProductionTypeCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveFdorArticleProductionTypeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveFdorDeliveryMomentCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveFdorDeliveryMomentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveFdorRelationArticleCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveFdorRelationArticleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveSlhsProductCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveSlhsProductCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveSlinChainCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveSlinChainCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveSlinInvoiceCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveSlinInvoiceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveSlinPaymethodCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveSlinPaymethodCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveStadRelationArticleCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveStadRelationArticleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSaveStadScheduleCompletedEventHandler(ByVal sender As Object, ByVal e As mSaveStadScheduleCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSessionCloseCompletedEventHandler(ByVal sender As Object, ByVal e As mSessionCloseCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSessionOpenCompletedEventHandler(ByVal sender As Object, ByVal e As mSessionOpenCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mSessionRecoveryCompletedEventHandler(ByVal sender As Object, ByVal e As mSessionRecoveryCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "4.6.1590.0")>  _
    Public Delegate Sub mUpdateFdorOrderStateCompletedEventHandler(ByVal sender As Object, ByVal e As mUpdateFdorOrderStateCompletedEventArgs)
    
End Namespace
