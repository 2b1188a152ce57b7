' Holds the modules of a licensed product and exposes selected module values as typed properties.
' Each read-only property calls mGetValue, which finds the module through mGetModule by its
' number. A property returns Nothing when no module with that number is in the list.
Namespace NServices.NBSLicense.NModels

    Public Class Product

        Public Sub New()
            ' Starts with an empty list, so lookups return Nothing instead of failing before
            ' pModules is assigned.
            _modules = New List(Of ProductModule)
        End Sub

        ''' <summary>
        ''' Returns the first module whose pNumber equals the enum value, so with duplicate numbers
        ''' the earliest entry wins; returns Nothing when none matches. Throws if pModules was set
        ''' to Nothing.
        ''' </summary>
        Public Function mGetModule(ByVal iNumber As BrireTix.NServices.NBSLicense.NEnums.EModuleNumber) As ProductModule
            Return _modules.Where(Function(q) q.pNumber = iNumber).Select(Function(q) q).FirstOrDefault
        End Function

        ''' <summary>
        ''' Boxes the module's Integer pValue, so a missing module is the only way to get Nothing.
        ''' </summary>
        Private Function mGetValue(ByVal iNumber As BrireTix.NServices.NBSLicense.NEnums.EModuleNumber) As Object

            Dim vValue As Object = Nothing

            Dim vModule As ProductModule = mGetModule(iNumber)
            If vModule IsNot Nothing Then
                vValue = vModule.pValue
            End If

            Return vValue

        End Function

#Region " Attributes "

        Private _modules As IList(Of ProductModule)

#End Region

#Region " Properties "

        Public Property pModules As IList(Of ProductModule)
            Get
                Return _modules
            End Get
            Set(ByVal value As IList(Of ProductModule))
                _modules = value
            End Set
        End Property

        Public ReadOnly Property pDealerNumber As System.Nullable(Of Integer)
            Get
                ' Converts the boxed Integer to a nullable Integer, so a missing module gives
                ' Nothing instead of 0.
                Return CType(mGetValue(BrireTix.NServices.NBSLicense.NEnums.EModuleNumber.DEALERNUMBER), System.Nullable(Of Integer))
            End Get
        End Property

        Public ReadOnly Property pLicenseHolder As System.Nullable(Of Integer)
            Get
                Return CType(mGetValue(BrireTix.NServices.NBSLicense.NEnums.EModuleNumber.LICENSEHOLDER), System.Nullable(Of Integer))
            End Get
        End Property

        Public ReadOnly Property pRelationNumber As System.Nullable(Of Integer)
            Get
                Return CType(mGetValue(BrireTix.NServices.NBSLicense.NEnums.EModuleNumber.RELATIONNUMBER), System.Nullable(Of Integer))
            End Get
        End Property

        Public ReadOnly Property pLimitYear As System.Nullable(Of Integer)
            Get
                Return CType(mGetValue(BrireTix.NServices.NBSLicense.NEnums.EModuleNumber.LIMITYEAR), System.Nullable(Of Integer))
            End Get
        End Property

        Public ReadOnly Property pLimitMonth As System.Nullable(Of Integer)
            Get
                Return CType(mGetValue(BrireTix.NServices.NBSLicense.NEnums.EModuleNumber.LIMITMONTH), System.Nullable(Of Integer))
            End Get
        End Property

        Public ReadOnly Property pActive As Nullable(Of Boolean)
            Get

                Dim vActive As Nullable(Of Boolean) = Nothing

                Dim vValue As Object = mGetValue(BrireTix.NServices.NBSLicense.NEnums.EModuleNumber.ACTIVE)
                If vValue IsNot Nothing Then
                    ' True only when the value is exactly 1, so 0 gives False and 2 also gives
                    ' False.
                    vActive = (vValue = 1)
                End If

                Return vActive

            End Get
        End Property

#End Region

    End Class

End Namespace
