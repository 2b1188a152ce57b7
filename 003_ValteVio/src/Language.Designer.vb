'''<summary>
'''  A strongly-typed resource class, for looking up localized strings, etc.
'''</summary>
Partial Public Class Language
    
    Private Shared resourceCulture As Global.System.Globalization.CultureInfo
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ARTICLECONTENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARTICLECONTENT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ARTICLEDIVIDING() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARTICLEDIVIDING", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ARTICLEFEEDTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARTICLEFEEDTYPE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ARTICLEFEEDTYPES() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARTICLEFEEDTYPES", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ARTICLEGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARTICLEGROUP", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ARTICLEGROUP_MAIN() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARTICLEGROUP_MAIN", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ARTICLES() As String
        Get
            Return ResourceManager.GetString("GENERAL_ARTICLES", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ASCENDING() As String
        Get
            Return ResourceManager.GetString("GENERAL_ASCENDING", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ASSIGN() As String
        Get
            Return ResourceManager.GetString("GENERAL_ASSIGN", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ASSIGNED() As String
        Get
            Return ResourceManager.GetString("GENERAL_ASSIGNED", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ASSIGNMENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ASSIGNMENT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ATTACHMENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_ATTACHMENT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ATTACHMENTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ATTACHMENTS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_ATTENTIONS() As String
        Get
            Return ResourceManager.GetString("GENERAL_ATTENTIONS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_AUGUST() As String
        Get
            Return ResourceManager.GetString("GENERAL_AUGUST", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_AUGUST_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_AUGUST_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_AUTOMATIC() As String
        Get
            Return ResourceManager.GetString("GENERAL_AUTOMATIC", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_AVAILABLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_AVAILABLE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_AVERAGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_AVERAGE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_AVERAGE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_AVERAGE_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_AVERAGEUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_AVERAGEUP", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_AVERAGEUP_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_AVERAGEUP_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_AXIS_X() As String
        Get
            Return ResourceManager.GetString("GENERAL_AXIS_X", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_AXIS_Y() As String
        Get
            Return ResourceManager.GetString("GENERAL_AXIS_Y", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BACK() As String
        Get
            Return ResourceManager.GetString("GENERAL_BACK", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BACON() As String
        Get
            Return ResourceManager.GetString("GENERAL_BACON", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BALANCE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BALANCE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BARCODE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BARCODE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BASEDON() As String
        Get
            Return ResourceManager.GetString("GENERAL_BASEDON", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BATCHNUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_BATCHNUMBER", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BATCHNUMBER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_BATCHNUMBER_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BATTERY() As String
        Get
            Return ResourceManager.GetString("GENERAL_BATTERY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BEEFINESS() As String
        Get
            Return ResourceManager.GetString("GENERAL_BEEFINESS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BEGIN() As String
        Get
            Return ResourceManager.GetString("GENERAL_BEGIN", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BIRTH() As String
        Get
            Return ResourceManager.GetString("GENERAL_BIRTH", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BIRTH_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BIRTH_DATE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BIRTH_DATE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_BIRTH_DATE_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BIRTH_FACILITY() As String
        Get
            Return ResourceManager.GetString("GENERAL_BIRTH_FACILITY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BIRTH_IN() As String
        Get
            Return ResourceManager.GetString("GENERAL_BIRTH_IN", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BIRTH_WEIGHT() As String
        Get
            Return ResourceManager.GetString("GENERAL_BIRTH_WEIGHT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BLOCKING_STATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BLOCKING_STATE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BLOCKING_STATE_COMMENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_BLOCKING_STATE_COMMENT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BLOOD() As String
        Get
            Return ResourceManager.GetString("GENERAL_BLOOD", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BLOODTUBE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BLOODTUBE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BOAR() As String
        Get
            Return ResourceManager.GetString("GENERAL_BOAR", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BOAR_NO() As String
        Get
            Return ResourceManager.GetString("GENERAL_BOAR_NO", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BOVINE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BOVINE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BOVINE_YOUNG() As String
        Get
            Return ResourceManager.GetString("GENERAL_BOVINE_YOUNG", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BOX() As String
        Get
            Return ResourceManager.GetString("GENERAL_BOX", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BOX_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_BOX_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BREED() As String
        Get
            Return ResourceManager.GetString("GENERAL_BREED", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BREED_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_BREED_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BREED_TYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BREED_TYPE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BRIGHTCODE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BRIGHTCODE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BRIGHTMAIL() As String
        Get
            Return ResourceManager.GetString("GENERAL_BRIGHTMAIL", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BROWSERTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BROWSERTYPE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BULKTRUCK() As String
        Get
            Return ResourceManager.GetString("GENERAL_BULKTRUCK", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BUSYDOWNLOADING() As String
        Get
            Return ResourceManager.GetString("GENERAL_BUSYDOWNLOADING", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BUSYLOADING() As String
        Get
            Return ResourceManager.GetString("GENERAL_BUSYLOADING", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BY() As String
        Get
            Return ResourceManager.GetString("GENERAL_BY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BYFIRSTDELIVERYDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BYFIRSTDELIVERYDATE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BYLASTDELIVERYDATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_BYLASTDELIVERYDATE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BYPRODUCT() As String
        Get
            Return ResourceManager.GetString("GENERAL_BYPRODUCT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BYPRODUCT_CUMULATIVE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_BYPRODUCT_CUMULATIVE_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BYPRODUCT_DAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_BYPRODUCT_DAY_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_BYPRODUCT_FEEDING_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_BYPRODUCT_FEEDING_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CALCULATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CALCULATE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CALCULATE_BASEDON_FEEDDELIVERIES() As String
        Get
            Return ResourceManager.GetString("GENERAL_CALCULATE_BASEDON_FEEDDELIVERIES", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CALCULATE_BASEDON_HERDDETAILS() As String
        Get
            Return ResourceManager.GetString("GENERAL_CALCULATE_BASEDON_HERDDETAILS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CALCULATE_BASEDONFEEDSCHEDULE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CALCULATE_BASEDONFEEDSCHEDULE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CALCULATE_INTERESTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_CALCULATE_INTERESTS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CALCULATE_NORMS() As String
        Get
            Return ResourceManager.GetString("GENERAL_CALCULATE_NORMS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CALCULATED() As String
        Get
            Return ResourceManager.GetString("GENERAL_CALCULATED", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CALCULATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_CALCULATION", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CALF() As String
        Get
            Return ResourceManager.GetString("GENERAL_CALF", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CANALIZATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_CANALIZATION", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CANCEL() As String
        Get
            Return ResourceManager.GetString("GENERAL_CANCEL", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CARCASS() As String
        Get
            Return ResourceManager.GetString("GENERAL_CARCASS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CARD() As String
        Get
            Return ResourceManager.GetString("GENERAL_CARD", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CATTLE_YOUNG() As String
        Get
            Return ResourceManager.GetString("GENERAL_CATTLE_YOUNG", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CERTIFICATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CERTIFICATE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHAIN() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHAIN", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHAINS() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHAINS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHAINS_PERC() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHAINS_PERC", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHANGE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHANGE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHART() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHART", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHECK() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHECK", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHECKED() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHECKED", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHECKLIST() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHECKLIST", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHECKLIST_BASED_ON_HBMEASUREMENTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHECKLIST_BASED_ON_HBMEASUREMENTS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHECKLIST_BASED_ON_HBMEASUREMENTS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHECKLIST_BASED_ON_HBMEASUREMENTS_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHECKLIST_CORRECT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHECKLIST_CORRECT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHECKLIST_DOUBLE_IN_CHECKLIST() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHECKLIST_DOUBLE_IN_CHECKLIST", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHECKLIST_ON_CHECKLIST_NOT_IN_STABLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHECKLIST_ON_CHECKLIST_NOT_IN_STABLE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHECKLIST_ON_STABLE_NOT_IN_CHECKLIST() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHECKLIST_ON_STABLE_NOT_IN_CHECKLIST", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CHOOSE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CHOOSE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CITY() As String
        Get
            Return ResourceManager.GetString("GENERAL_CITY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CLEAR() As String
        Get
            Return ResourceManager.GetString("GENERAL_CLEAR", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CLIENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CLIENT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CLIENTS() As String
        Get
            Return ResourceManager.GetString("GENERAL_CLIENTS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COARSE() As String
        Get
            Return ResourceManager.GetString("GENERAL_COARSE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CODE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CODE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CODE_NOT_UNIQUE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CODE_NOT_UNIQUE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COLLECTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_COLLECTION", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COLOR() As String
        Get
            Return ResourceManager.GetString("GENERAL_COLOR", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COLORGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_COLORGROUP", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COLUMNS() As String
        Get
            Return ResourceManager.GetString("GENERAL_COLUMNS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COMEOSCODE() As String
        Get
            Return ResourceManager.GetString("GENERAL_COMEOSCODE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COMMUNICATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_COMMUNICATION", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COMPACT() As String
        Get
            Return ResourceManager.GetString("GENERAL_COMPACT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COMPANIES() As String
        Get
            Return ResourceManager.GetString("GENERAL_COMPANIES", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COMPANY() As String
        Get
            Return ResourceManager.GetString("GENERAL_COMPANY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COMPARE() As String
        Get
            Return ResourceManager.GetString("GENERAL_COMPARE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COMPARE_WITH_RELATIONHERD() As String
        Get
            Return ResourceManager.GetString("GENERAL_COMPARE_WITH_RELATIONHERD", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COMPLETED() As String
        Get
            Return ResourceManager.GetString("GENERAL_COMPLETED", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONCENTRATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONCENTRATE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONCENTRATE_CUMULATIVE_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONCENTRATE_CUMULATIVE_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONCENTRATE_DAY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONCENTRATE_DAY_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONCENTRATE_FEEDING_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONCENTRATE_FEEDING_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONCEPTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONCEPTION", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONDITION() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONDITION", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONFIRMATION() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONFIRMATION", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONFIRMATIONCOPY() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONFIRMATIONCOPY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONSUMPTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONSUMPTION", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONTACT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONTACT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONTENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONTENT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONTENTTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONTENTTYPE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CONTINUE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CONTINUE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COPY() As String
        Get
            Return ResourceManager.GetString("GENERAL_COPY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CORRECTION_INCREASE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CORRECTION_INCREASE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CORRECTION_MILK() As String
        Get
            Return ResourceManager.GetString("GENERAL_CORRECTION_MILK", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COST() As String
        Get
            Return ResourceManager.GetString("GENERAL_COST", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COSTFORMULA() As String
        Get
            Return ResourceManager.GetString("GENERAL_COSTFORMULA", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COSTGROUP() As String
        Get
            Return ResourceManager.GetString("GENERAL_COSTGROUP", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COUNTER() As String
        Get
            Return ResourceManager.GetString("GENERAL_COUNTER", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COUNTRY() As String
        Get
            Return ResourceManager.GetString("GENERAL_COUNTRY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_COUNTRY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_COUNTRY_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CRATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CRATE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CREATEACCOUNT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CREATEACCOUNT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CREATEDBY() As String
        Get
            Return ResourceManager.GetString("GENERAL_CREATEDBY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CREATEDBY_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CREATEDBY_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CREATEDON() As String
        Get
            Return ResourceManager.GetString("GENERAL_CREATEDON", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CREDIT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CREDIT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CREDITORNUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_CREDITORNUMBER", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CTPKG() As String
        Get
            Return ResourceManager.GetString("GENERAL_CTPKG", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CUMULATIVE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CUMULATIVE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CUMULATIVE_KG_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CUMULATIVE_KG_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CURES() As String
        Get
            Return ResourceManager.GetString("GENERAL_CURES", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CURRENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CURRENT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CURRENT_SELECTION() As String
        Get
            Return ResourceManager.GetString("GENERAL_CURRENT_SELECTION", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CUSTOMER() As String
        Get
            Return ResourceManager.GetString("GENERAL_CUSTOMER", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CUSTOMER_ARTICLE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CUSTOMER_ARTICLE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CUSTOMER_SETTINGS() As String
        Get
            Return ResourceManager.GetString("GENERAL_CUSTOMER_SETTINGS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CUT_IN() As String
        Get
            Return ResourceManager.GetString("GENERAL_CUT_IN", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CUTOUT() As String
        Get
            Return ResourceManager.GetString("GENERAL_CUTOUT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CUTTING() As String
        Get
            Return ResourceManager.GetString("GENERAL_CUTTING", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_CUTTYPE() As String
        Get
            Return ResourceManager.GetString("GENERAL_CUTTYPE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DASHBOARD() As String
        Get
            Return ResourceManager.GetString("GENERAL_DASHBOARD", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DATA() As String
        Get
            Return ResourceManager.GetString("GENERAL_DATA", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DATABASE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DATABASE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DATAPROVIDER() As String
        Get
            Return ResourceManager.GetString("GENERAL_DATAPROVIDER", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DATE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DATE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DATE_AFTER_TODAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_DATE_AFTER_TODAY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DATEFROM() As String
        Get
            Return ResourceManager.GetString("GENERAL_DATEFROM", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DATEFROM_BEFORE_DATEUNTIL() As String
        Get
            Return ResourceManager.GetString("GENERAL_DATEFROM_BEFORE_DATEUNTIL", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DATETIME() As String
        Get
            Return ResourceManager.GetString("GENERAL_DATETIME", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DATEUNTIL() As String
        Get
            Return ResourceManager.GetString("GENERAL_DATEUNTIL", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DAY() As String
        Get
            Return ResourceManager.GetString("GENERAL_DAY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DAYAFTERTOMORROW() As String
        Get
            Return ResourceManager.GetString("GENERAL_DAYAFTERTOMORROW", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DAYS() As String
        Get
            Return ResourceManager.GetString("GENERAL_DAYS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DAYS_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_DAYS_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DAYSONFARM() As String
        Get
            Return ResourceManager.GetString("GENERAL_DAYSONFARM", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DEAD() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEAD", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DEALER() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEALER", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DEBTORNUMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEBTORNUMBER", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DECEMBER() As String
        Get
            Return ResourceManager.GetString("GENERAL_DECEMBER", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DECEMBER_SHORT() As String
        Get
            Return ResourceManager.GetString("GENERAL_DECEMBER_SHORT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DECIMALS() As String
        Get
            Return ResourceManager.GetString("GENERAL_DECIMALS", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DECLINE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DECLINE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DEFAULT() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEFAULT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DEFAULT_QUANTITY() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEFAULT_QUANTITY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DEFAULT_SILO() As String
        Get
            Return ResourceManager.GetString("GENERAL_DEFAULT_SILO", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELETE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELETE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELETE_INFORMATIONOF() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELETE_INFORMATIONOF", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELETING_FAILED() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELETING_FAILED", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELETING_FAILED_CREATEDBYEXTERNALCLIENT() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELETING_FAILED_CREATEDBYEXTERNALCLIENT", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELETING_FAILED_RELATIONALINUSE() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELETING_FAILED_RELATIONALINUSE", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELETING_OK() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELETING_OK", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELIVERDCALF() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELIVERDCALF", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELIVERED() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELIVERED", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELIVERIES() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELIVERIES", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELIVERY() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELIVERY", resourceCulture)
        End Get
    End Property
    
    '''<summary>
    '''  Returns common text.
    '''</summary>
    Public Shared ReadOnly Property GENERAL_DELIVERY_INVOICES() As String
        Get
            Return ResourceManager.GetString("GENERAL_DELIVERY_INVOICES", resourceCulture)
        End Get
    End Property
End Class
