Imports BrireTix.NServices.NFidin
Imports BrireTix.NServices.NFidin.NModels
Imports StandIns
Imports Xunit

Public Class FidinTests
    ''' <summary>
    ''' One host is started for the whole class and shared by every test, so products added by one
    ''' test stay in the handler for later tests unless a test calls mClear first.
    ''' </summary>
    Private Shared ReadOnly _host As Host = Host.mStart()

    ''' <summary>One version's entry class, set up as a caller does: URL, then login.</summary>
    Private Class Client
        ''' <summary>
        ''' Handler behind this version's endpoint. Tests seed it with mAdd and read counters such
        ''' as pMaxParallel from it.
        ''' </summary>
        Public pHandler As FidinHandler
        ''' <summary>
        ''' Takes the EAN and the internal code. Each version's call is adapted to this one shape so
        ''' the same tests run unchanged for versions 3 to 6.
        ''' </summary>
        Public mGetProduct As Func(Of String, Long, Product)
        Public mGetProducts As Func(Of IList(Of Product))
        Public mIsAvailable As Func(Of Boolean)
    End Class

    ''' <summary>
    ''' Any version other than 3, 4 or 5 falls to Case Else and gets the version 6 service. The user
    ''' name is always "fidin", and passing another iPassword gives a client whose calls are
    ''' refused.
    ''' </summary>
    Private Shared Function mClient(iVersion As Integer, Optional iPassword As String = "fidin") As Client
        Select Case iVersion
            Case 3
                Dim vService As New VetMessage()
                vService.mSetUrl(_host.mUrl(Of FidinVetMessage)()) : vService.mSetAuthentication("fidin", iPassword)
                ' Version 3's mGetProduct takes only the EAN, so the lambda drops the internal
                ' code. For that reason GetsOneProductByEan expects pInternalCode 0 for version 3.
                Return New Client With {.pHandler = _host.mGet(Of FidinVetMessage)(), .mGetProduct = Function(e, i) vService.mGetProduct(e), .mGetProducts = AddressOf vService.mGetProducts, .mIsAvailable = AddressOf vService.mIsAvailable}
            Case 4
                Dim vService As New VetMessageV4()
                vService.mSetUrl(_host.mUrl(Of FidinVetMessageV4)()) : vService.mSetAuthentication("fidin", iPassword)
                Return New Client With {.pHandler = _host.mGet(Of FidinVetMessageV4)(), .mGetProduct = AddressOf vService.mGetProduct, .mGetProducts = AddressOf vService.mGetProducts, .mIsAvailable = AddressOf vService.mIsAvailable}
            Case 5
                Dim vService As New VetMessageV5()
                vService.mSetUrl(_host.mUrl(Of FidinVetMessageV5)()) : vService.mSetAuthentication("fidin", iPassword)
                Return New Client With {.pHandler = _host.mGet(Of FidinVetMessageV5)(), .mGetProduct = AddressOf vService.mGetProduct, .mGetProducts = AddressOf vService.mGetProducts, .mIsAvailable = AddressOf vService.mIsAvailable}
            Case Else
                Dim vService As New VetMessageV6()
                vService.mSetUrl(_host.mUrl(Of FidinVetMessageV6)()) : vService.mSetAuthentication("fidin", iPassword)
                Return New Client With {.pHandler = _host.mGet(Of FidinVetMessageV6)(), .mGetProduct = AddressOf vService.mGetProduct, .mGetProducts = AddressOf vService.mGetProducts, .mIsAvailable = AddressOf vService.mIsAvailable}
        End Select
    End Function

    ''' <summary>
    ''' The internal code is 5000 plus the id, so product 7 gets 5007, the number
    ''' GetsOneProductByEan passes back. Each part is "name=value".
    ''' </summary>
    Private Shared Function mProduct(iEan As String, iId As Integer) As FidinProduct
        Return New FidinProduct With {.pEanCode = iEan, .pInternalCode = 5000 + iId, .pId = iId, .pName = "Product " & iId,
            .pRegistrationNumber = "REG NL " & iId, .pBrandName = "Brand " & iId, .pProducer = "Producer " & iId, .pParts = {"Dosering=1 ml/10 kg", "Verpakking=100 ml"}}
    End Function

    ''' <summary>A 13-digit EAN with its check digit.</summary>
    Private Shared Function mEan(iNumber As Integer) As String
        ' "87" plus the number padded to ten digits gives the twelve digits that precede the check
        ' digit.
        Dim vCode = "87" & iNumber.ToString("D10")
        ' Digits at even positions weigh 1 and those at odd positions weigh 3. For mEan(1) the
        ' code is "870000000001": 8×1 + 7×3 + 1×3 = 32.
        Dim vSum = vCode.Select(Function(c, i) (AscW(c) - 48) * If(i Mod 2 = 0, 1, 3)).Sum()
        ' With a sum of 32 the check digit is (10 − 2) Mod 10 = 8, giving "8700000000018". The
        ' outer Mod 10 turns a sum ending in 0 into digit 0 rather than 10.
        Return vCode & ((10 - vSum Mod 10) Mod 10).ToString()
    End Function

    <Theory, InlineData(3), InlineData(4), InlineData(5), InlineData(6)>
    Public Sub GetsOneProductByEan(iVersion As Integer)
        Dim vClient = mClient(iVersion)
        vClient.pHandler.mAdd(mProduct("4006381333931", 7))

        Dim vProduct = vClient.mGetProduct("4006381333931", 5007)
        Assert.Equal("Product 7", vProduct.pName)
        Assert.Equal(7, vProduct.pId)
        Assert.Equal("REG NL 7", vProduct.pRegistrationNumber)
        Assert.Equal("Producer 7", vProduct.pProducer.pName)
        Assert.Equal(107, vProduct.pProducer.pId)
        ' The "name=value" parts come back as properties split at the "=", in their original
        ' order.
        Assert.Equal({"Dosering", "Verpakking"}, vProduct.pProperties.Select(Function(p) p.pName))
        Assert.Equal("100 ml", vProduct.pProperties(1).pValue)
        Assert.Equal(If(iVersion = 3, 0L, 5007L), vProduct.pInternalCode)
        ' Only versions 5 and 6 carry the brand name; older versions leave it Nothing.
        Assert.Equal(If(iVersion >= 5, "Brand 7", Nothing), vProduct.pBrandName)
    End Sub

    <Theory, InlineData(3), InlineData(4), InlineData(5), InlineData(6)>
    Public Sub GetsTheWholeCatalogueInParallel(iVersion As Integer)
        Dim vClient = mClient(iVersion)
        ' Clearing first makes the catalogue exactly these 30 products, whatever earlier tests
        ' added.
        vClient.pHandler.mClear()
        For i = 1 To 30
            vClient.pHandler.mAdd(mProduct(mEan(i), i))
        Next

        Dim vProducts = vClient.mGetProducts()
        ' Ids are sorted before comparing because parallel fetches may return products in any
        ' order.
        Assert.Equal(Enumerable.Range(1, 30), vProducts.Select(Function(p) p.pId).OrderBy(Function(i) i))
        ' A pMaxParallel above 1 shows that the handler saw overlapping requests during
        ' mGetProducts.
        Assert.True(vClient.pHandler.pMaxParallel > 1)
        Assert.True(vClient.mIsAvailable())
    End Sub

    <Fact>
    Public Sub OnlyCodesWithAValidCheckDigitAreFetched()
        Dim vClient = mClient(5)
        vClient.pHandler.mClear()
        ' Index 4 differs from index 0 only in its last digit, index 5 is index 0 without its last
        ' digit, and index 6 holds letters. Only indices 0 to 3, with 13, 12, 8 and 14 digits, are
        ' expected back.
        Dim vCodes = {"4006381333931", "036000291452", "96385074", "04006381333931", "4006381333932", "400638133393", "ABCDEFGHIJKLM"}
        For i = 0 To vCodes.Length - 1
            vClient.pHandler.mAdd(mProduct(vCodes(i), i))
        Next

        Assert.Equal({0, 1, 2, 3}, vClient.mGetProducts().Select(Function(p) p.pId).OrderBy(Function(i) i))
    End Sub

    <Theory, InlineData(3), InlineData(4), InlineData(5), InlineData(6)>
    Public Sub AWrongLoginOrAnUnknownCodeGivesNoProduct(iVersion As Integer)
        Dim vClient = mClient(iVersion)
        vClient.pHandler.mAdd(mProduct("4006381333931", 7))
        ' An EAN that the handler does not hold gives Nothing rather than an exception.
        Assert.Null(vClient.mGetProduct("5449000000996", 1))

        Dim vWrong = mClient(iVersion, "wrong")
        ' With a wrong password the three calls fail in three different ways: a single product
        ' comes back as Nothing, the catalogue call throws, and availability reports False.
        Assert.Null(vWrong.mGetProduct("4006381333931", 5007))
        Assert.ThrowsAny(Of Exception)(Function() vWrong.mGetProducts())
        Assert.False(vWrong.mIsAvailable())
    End Sub
End Class
