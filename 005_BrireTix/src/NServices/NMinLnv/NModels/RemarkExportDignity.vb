Imports BrireTix.NServices.NCommon.NModels
Imports BrireTix.NServices.NMinLnv.NEnums

Namespace NServices.NMinLnv.NModels
    ''' <summary>
    ''' Pairs an export dignity code with a measure code. Either may be Nothing.
    ''' </summary>
    <Serializable>
    Public Class RemarkExportDignity
        ''' <summary>
        ''' Backing field for pCodeExportDignity; because the class is marked Serializable, this
        ''' field rather than the property is what field-based serialization writes and reads.
        ''' </summary>
        Private _codeExportDignity As Codelist(Of EExportDignity)
        Private _measureCode As Codelist(Of EMeasureCode)

        ''' <summary>
        ''' The setter stores the given value as is, with no check and no copy, so assigning Nothing
        ''' simply clears the code.
        ''' </summary>
        Public Property pCodeExportDignity As Codelist(Of EExportDignity)
            Get
                Return _codeExportDignity
            End Get
            Set(value As Codelist(Of EExportDignity))
                _codeExportDignity = value
            End Set
        End Property

        ''' <summary>
        ''' The getter returns _measureCode directly and the setter assigns without checks, the same
        ''' as pCodeExportDignity.
        ''' </summary>
        Public Property pMeasureCode As Codelist(Of EMeasureCode)
            Get
                Return _measureCode
            End Get
            Set(value As Codelist(Of EMeasureCode))
                _measureCode = value
            End Set
        End Property
    End Class
End Namespace
