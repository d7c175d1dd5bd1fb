''' <summary>
''' One test a job, each through IVendorManagementProxyService as ModuleInitializer registers it, over
''' WCF to the stand-in service. Names and numbers are made unique, since the stand-in keeps what
''' every test stored.
''' </summary>
Public Class JobTests

    ''' <summary>
    ''' One generator shared by every test in the class, so all unique values come from a single
    ''' sequence.
    ''' </summary>
    Private Shared ReadOnly _random As New Random()

    ''' <summary>
    ''' Random.Next excludes its upper bound, so each value lies from 100000 to Integer.MaxValue -
    ''' 1; for example, 483920 turns "J1-" into "J1-483920". No test ever draws a negative number or
    ''' a number below six digits, though a repeat stays possible.
    ''' </summary>
    Private Shared Function Unique() As Integer
        Return _random.Next(100000, Integer.MaxValue)
    End Function

    ''' <summary>
    ''' Saves a fresh vendor record and returns the vendor object as sent, not as read back. A test
    ''' that needs the stored values must query for them.
    ''' </summary>
    Private Shared Function SaveNewVendor(ByVal vendors As IVendorManagementProxyService, ByVal storeName As String, ByVal ffVendorID As Integer, Optional ByVal city As String = Nothing) As Vendor
        Dim entity = vendors.GetNewVendor()
        ' Takes the first vendor on the assumption that GetNewVendor answers exactly one, which
        ' VendorRecordIsCreatedSavedAndReadBack asserts.
        Dim vendor = entity.VendorList(0)
        vendor.StoreName = storeName
        vendor.FFVendorID = ffVendorID
        ' The address is added only when a city is given. Its Vend_ID ties it to this vendor, so
        ' the search by city can find the vendor.
        If city IsNot Nothing Then
            vendor.VendorAddressList = {New VendorAddress With {.ID = Guid.NewGuid(), .Vend_ID = vendor.ID, .City = city, .StreetAddrLine1 = "1 Main Street"}}
        End If
        ' The vendor's own ID goes with the whole entity, so any lists set on the vendor, such as
        ' addresses, are saved with it.
        vendors.SaveVendor(vendor.ID, entity)
        Return vendor
    End Function

    <Theory>
    <InlineData(True)>
    <InlineData(False)>
    Public Sub ModuleStartRegistersTheProxyAndConnectedPicksTheEndpoint(ByVal isConnected As Boolean)
        ' The code is drawn fresh so that alerts left by earlier runs or tests cannot match this
        ' query.
        Dim code = "J1-" & Unique()
        ' The same code is stored on both sides under different vendor IDs. The Vend_ID of the
        ' single answer therefore shows which service the proxy reached.
        Dim viaConnected = Guid.NewGuid(), viaLocal = Guid.NewGuid()
        Connected.StatusAlerts.Add(New VendorStatusAlerts With {.Vend_ID = viaConnected, .VendorStatusCd = code})
        Local.StatusAlerts.Add(New VendorStatusAlerts With {.Vend_ID = viaLocal, .VendorStatusCd = code})
        ' The theory runs this once with True and once with False. The assertion below expects the
        ' Connected alert for True and the Local one for False.
        Dim vendors = TestShell.Vendors(StartModule(isConnected))

        Dim alerts = vendors.VendorStatusAlerts(code, Nothing, Nothing, Nothing)

        Assert.IsType(Of VendorManagementProxyService)(vendors)
        ' Assert.Single also fails if both services answered or neither did.
        Assert.Equal(If(isConnected, viaConnected, viaLocal), Assert.Single(alerts.VendorStatusAlertsList).Vend_ID)
    End Sub

    <Fact>
    Public Sub VendorRecordIsCreatedSavedAndReadBack()
        Dim vendors = TestShell.Vendors(StartModule())
        Dim entity = vendors.GetNewVendor()
        Dim vendor = Assert.Single(entity.VendorList)
        Assert.True(vendor.isNew)
        vendor.StoreName = "Corner Market"
        vendor.FFVendorID = 4711

        vendors.SaveVendor(vendor.ID, entity)

        ' The count is taken after the save, so the comparison below covers only the read. Equal
        ' counts mean any channel the read opened was closed or aborted before it returned.
        Dim open = OpenChannels.Count
        Dim readBack = Assert.Single(vendors.GetVendor(vendor.ID).VendorList)
        Assert.Equal("Corner Market", readBack.StoreName)
        Assert.Equal(4711, readBack.FFVendorID)
        Assert.Equal(open, OpenChannels.Count)
    End Sub

    <Fact>
    Public Sub VendorSearchAnswersTheVendorsThatMatchTheFilters()
        Dim vendors = TestShell.Vendors(StartModule())
        ' Both cities are made unique, so only this test's first vendor can match. The second
        ' vendor shows that a vendor in another city is left out.
        Dim city = "Springfield " & Unique()
        Dim found = SaveNewVendor(vendors, "Corner Market", Unique(), city)
        SaveNewVendor(vendors, "Other Market", Unique(), "Shelbyville " & Unique())

        ' The city is the third argument, and every other filter is Nothing.
        Dim rows = vendors.GetVendorSearchExpanded(Nothing, Nothing, city, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing, Nothing)

        Dim row = Assert.Single(rows.SearchVendorDatasetList)
        Assert.Equal(found.ID, row.ID)
        Assert.Equal("Corner Market", row.StoreName)
        Assert.Equal(city, row.City)
    End Sub

    <Fact>
    Public Sub AllVendorsReadOnlyHoldTheSavedVendorsAndTheNumberCheckAnswersTheStoreName()
        Dim vendors = TestShell.Vendors(StartModule())
        ' Unique FFVendorIDs let the lookups below use Single, even though earlier tests leave
        ' their vendors in the store.
        Dim first = SaveNewVendor(vendors, "First Store " & Unique(), Unique())
        Dim second = SaveNewVendor(vendors, "Second Store " & Unique(), Unique())

        Dim all = vendors.GetAllVendorReadOnly().VendorReadOnlyList

        Assert.Equal(first.StoreName, all.Single(Function(v) v.FFVendorID = first.FFVendorID).StoreName)
        Assert.Equal(second.StoreName, all.Single(Function(v) v.FFVendorID = second.FFVendorID).StoreName)
        ' The number check takes the number as a string and answers the store name of the vendor
        ' with that FFVendorID.
        Assert.Equal(second.StoreName, vendors.GetVendorIsValid(second.FFVendorID.ToString()))
    End Sub

    <Fact>
    Public Sub VendorNumberCheckAnswersAnEmptyStringWhenNoVendorHasTheNumber()
        Dim vendors = TestShell.Vendors(StartModule())
        ' A vendor is saved first so the store is not empty. "-1" lies outside Unique's range, so
        ' none of these tests can have stored it.
        SaveNewVendor(vendors, "Corner Market", Unique())

        Assert.Equal(String.Empty, vendors.GetVendorIsValid("-1"))
    End Sub

    <Fact>
    Public Sub ChainsAreSavedAndReadByShortDcAndAsReadOnly()
        Dim vendors = TestShell.Vendors(StartModule())
        ' Two chains carry shortDc as their Status and the third carries "X". The query by shortDc
        ' must answer only the first two, while the read-only list also holds the third.
        Dim shortDc = "C" & Unique()
        vendors.SaveVendorChains(shortDc, New ChainsDatasetEntity With {.VendorChainList = {
            New VendorChain With {.ID = Guid.NewGuid(), .Name = "North " & shortDc, .Status = shortDc},
            New VendorChain With {.ID = Guid.NewGuid(), .Name = "South " & shortDc, .Status = shortDc},
            New VendorChain With {.ID = Guid.NewGuid(), .Name = "Closed " & shortDc, .Status = "X"}}})

        ' The names are sorted before comparing, so the order the service answers in does not
        ' matter ("North" sorts before "South").
        Assert.Equal({"North " & shortDc, "South " & shortDc}, vendors.GetVendorChains(shortDc).VendorChainList.Select(Function(c) c.Name).OrderBy(Function(n) n))
        ' The overload without an argument answers chains of every status, which the "Closed"
        ' chain shows.
        Dim readOnlyNames = vendors.GetVendorChains().VendorChainReadOnlyList.Select(Function(c) c.Name).ToList()
        Assert.Contains("North " & shortDc, readOnlyNames)
        Assert.Contains("Closed " & shortDc, readOnlyNames)
    End Sub

    <Fact>
    Public Sub OwnersAreSavedAndReadByShortDcAndAsReadOnly()
        Dim vendors = TestShell.Vendors(StartModule())
        ' This follows the chains test: two owners with Status shortDc are answered by
        ' GetOwners(shortDc), and "Cy" with "X" appears only in the read-only list.
        Dim shortDc = "O" & Unique()
        vendors.SaveOwners(shortDc, New OwnerDatasetEntity With {.VendorOwnerList = {
            New VendorOwner With {.ID = Guid.NewGuid(), .Name = "Ann " & shortDc, .Status = shortDc},
            New VendorOwner With {.ID = Guid.NewGuid(), .Name = "Bob " & shortDc, .Status = shortDc},
            New VendorOwner With {.ID = Guid.NewGuid(), .Name = "Cy " & shortDc, .Status = "X"}}})

        Assert.Equal({"Ann " & shortDc, "Bob " & shortDc}, vendors.GetOwners(shortDc).VendorOwnerList.Select(Function(o) o.Name).OrderBy(Function(n) n))
        Dim readOnlyNames = vendors.GetOwners().VendorOwnerReadOnlyList.Select(Function(o) o.Name).ToList()
        Assert.Contains("Ann " & shortDc, readOnlyNames)
        Assert.Contains("Cy " & shortDc, readOnlyNames)
    End Sub

    <Fact>
    Public Sub WholesalersAreSavedAndReadByShortDcAndAsReadOnly()
        Dim vendors = TestShell.Vendors(StartModule())
        ' This follows the chains test: "Fruit" with Status "X" must be absent from
        ' GetWholesaler(shortDc) but present in GetWholesalers.
        Dim shortDc = "W" & Unique()
        vendors.SaveWholesaler(shortDc, New WholesalersDatasetEntity With {.WholesalerList = {
            New Wholesaler With {.ID = Guid.NewGuid(), .Name = "Dairy " & shortDc, .Status = shortDc},
            New Wholesaler With {.ID = Guid.NewGuid(), .Name = "Grain " & shortDc, .Status = shortDc},
            New Wholesaler With {.ID = Guid.NewGuid(), .Name = "Fruit " & shortDc, .Status = "X"}}})

        Assert.Equal({"Dairy " & shortDc, "Grain " & shortDc}, vendors.GetWholesaler(shortDc).WholesalerList.Select(Function(w) w.Name).OrderBy(Function(n) n))
        Dim readOnlyNames = vendors.GetWholesalers().WholesalerReadOnlyList.Select(Function(w) w.Name).ToList()
        Assert.Contains("Dairy " & shortDc, readOnlyNames)
        Assert.Contains("Fruit " & shortDc, readOnlyNames)
    End Sub

    <Fact>
    Public Sub FIIsSavedAndReadByItsNumber()
        Dim vendors = TestShell.Vendors(StartModule())
        Dim number = Unique()
        ' The second FI's number "0" lies outside Unique's range, so a single answer shows GetFI
        ' filters by number. SaveFI takes the number as a string, while GetFI takes it as an
        ' Integer.
        Dim fi As New FI With {.ID = Guid.NewGuid(), .FI_Nr = number.ToString()}
        vendors.SaveFI(number.ToString(), New FIDatasetEntity With {.FIList = {fi, New FI With {.ID = Guid.NewGuid(), .FI_Nr = "0"}}})

        Assert.Equal(fi.ID, Assert.Single(vendors.GetFI(number).FIList).ID)
    End Sub

    <Fact>
    Public Sub GroupTrainingIsSavedAndReadBack()
        Dim vendors = TestShell.Vendors(StartModule())
        Dim first As New Training With {.ID = Guid.NewGuid(), .TrainComment = "Annual"}
        Dim second As New Training With {.ID = Guid.NewGuid(), .TrainComment = "Initial"}
        Dim attendee As New TVendor With {.ID = Guid.NewGuid(), .StoreName = "Corner Market"}
        vendors.SaveGroupTraining(New GroupTrainingDatasetEntity With {.TrainingList = {first, second}, .TVendorList = {attendee}})

        Dim training = vendors.GetGroupTraining()

        ' Records are found by ID, since the list also holds trainings that other tests saved.
        Assert.Equal("Annual", training.TrainingList.Single(Function(t) t.ID = first.ID).TrainComment)
        Assert.Equal("Initial", training.TrainingList.Single(Function(t) t.ID = second.ID).TrainComment)
        Assert.Equal("Corner Market", training.TVendorList.Single(Function(t) t.ID = attendee.ID).StoreName)
    End Sub

    <Fact>
    Public Sub PriceSurveyIsSavedAndItsProductsAndPeerGroupPricesAreRead()
        Dim vendors = TestShell.Vendors(StartModule())
        Dim survey As New PriceSurvey With {.ID = Guid.NewGuid(), .Name = "Spring survey"}
        Dim surveyVendor = Guid.NewGuid(), detailProduct = Guid.NewGuid(), peerGroup = Guid.NewGuid()
        ' Milk and bread share the survey vendor queried below. The third product has another
        ' SV_ID and must be left out.
        Dim milk As New SurveyProduct With {.ID = Guid.NewGuid(), .SV_ID = surveyVendor, .PriceAmt = 3.5D}
        Dim bread As New SurveyProduct With {.ID = Guid.NewGuid(), .SV_ID = surveyVendor, .PriceAmt = 2.25D}
        ' The second price row shares the detail product but has another peer group, so only this
        ' row must come back. Ordered amounts are 2.25 and 3.5.
        Dim price As New DetailProductPGReadOnly With {.ID = Guid.NewGuid(), .DP_ID = detailProduct, .PG_ID = peerGroup, .PriceAmt = 4D}
        vendors.SavePriceSurvey(New PriceSurveyDatasetEntity With {
            .PriceSurveyList = {survey},
            .SurveyProductList = {milk, bread, New SurveyProduct With {.ID = Guid.NewGuid(), .SV_ID = Guid.NewGuid()}},
            .DetailProductPGReadOnlyList = {price, New DetailProductPGReadOnly With {.ID = Guid.NewGuid(), .DP_ID = detailProduct, .PG_ID = Guid.NewGuid()}}})

        Assert.Equal("Spring survey", vendors.GetPriceSurvey().PriceSurveyList.Single(Function(s) s.ID = survey.ID).Name)
        Assert.Equal({2.25D, 3.5D}, vendors.GetSurveyProduct(surveyVendor).SurveyProductList.Select(Function(p) p.PriceAmt.Value).OrderBy(Function(a) a))
        Assert.Equal(price.ID, Assert.Single(vendors.GetVendorDetailProductPeerGroup(detailProduct, peerGroup).DetailProductPGReadOnlyList).ID)
    End Sub

    <Fact>
    Public Sub VendorPeerGroupIsReadByVendor()
        Dim vendors = TestShell.Vendors(StartModule())
        Dim vendorID = Guid.NewGuid()
        ' The peer groups are written straight to Connected with a session from IssueSession
        ' rather than through the proxy. The third group belongs to another vendor and must be
        ' excluded.
        Connected.SaveVendorPeerGroup(vendorID, New VendorPeerGroupDatasetEntity With {
            .SessionID = StandIn.VendorManagementService.IssueSession(),
            .VendorPeerGroupList = {New VendorPeerGroup With {.ID = Guid.NewGuid(), .Vend_ID = vendorID, .GeographicCd = "U"},
                                    New VendorPeerGroup With {.ID = Guid.NewGuid(), .Vend_ID = vendorID, .GeographicCd = "R"},
                                    New VendorPeerGroup With {.ID = Guid.NewGuid(), .Vend_ID = Guid.NewGuid(), .GeographicCd = "X"}}})
        Dim open = OpenChannels.Count

        ' Only the two codes of vendorID, sorted, must come back: "R" then "U".
        Assert.Equal({"R", "U"}, vendors.GetVendorPeerGroup(vendorID).VendorPeerGroupList.Select(Function(p) p.GeographicCd).OrderBy(Function(c) c))
        Assert.Equal(open, OpenChannels.Count)
    End Sub

    <Fact>
    Public Sub RSRVendorIsSavedAndReadWithinTheDates()
        Dim vendors = TestShell.Vendors(StartModule())
        Dim id = Guid.NewGuid()
        ' RecordedDt, 1 March 2026, falls inside these dates, so the read must find the record.
        Dim startDate = New Date(2026, 1, 1), endDate = New Date(2026, 12, 31)
        vendors.SaveRSRVendor(id, startDate, endDate, New VendorRSRDatasetEntity With {
            .RSRVendorList = {New RSRVendor With {.ID = id, .StoreName = "Corner Market", .RecordedDt = New Date(2026, 3, 1)}}})
        Dim open = OpenChannels.Count

        Assert.Equal("Corner Market", Assert.Single(vendors.GetRSRVendor(id, startDate, endDate).RSRVendorList).StoreName)
        Assert.Equal(open, OpenChannels.Count)
    End Sub

    <Fact>
    Public Sub OversightAlertsAnswerTheItemsOfTheirCodes()
        Dim vendors = TestShell.Vendors(StartModule())
        ' One per-test prefix plus a suffix per kind keeps each query to this test's rows. Entries
        ' ending in "X" are never asked for and must not appear.
        Dim code = "A" & Unique()
        Dim pendingApp = Guid.NewGuid(), pending = Guid.NewGuid(), feedback = Guid.NewGuid(), training = Guid.NewGuid(), buyTest = Guid.NewGuid()
        Connected.StatusAlerts.AddRange({New VendorStatusAlerts With {.Vend_ID = pendingApp, .VendorStatusCd = code & "PA"},
                                         New VendorStatusAlerts With {.Vend_ID = pending, .VendorStatusCd = code & "P"},
                                         New VendorStatusAlerts With {.Vend_ID = Guid.NewGuid(), .VendorStatusCd = code & "X"}})
        Connected.DateAlerts.AddRange({New VendorDateAlerts With {.Vend_ID = feedback, .CodeType = code & "FB"},
                                       New VendorDateAlerts With {.Vend_ID = training, .CodeType = code & "TR"}})
        Connected.OversightCounts.AddRange({New VendorOversightCounts With {.Vend_ID = buyTest, .Code = code & "BT", .Count = 3},
                                            New VendorOversightCounts With {.Vend_ID = Guid.NewGuid(), .Code = code & "X", .Count = 1}})

        ' Only "PA" and "P" are asked for, so of the three status alerts only the first two
        ' qualify.
        Dim status = vendors.VendorStatusAlerts(code & "PA", code & "P", 30, Nothing)
        ' Four date codes are asked for, but only "FB" and "TR" were stored, so those two vendors
        ' are expected.
        Dim dates = vendors.VendorDateAlerts(code & "FB", code & "IN", code & "MS", code & "TR", 2)
        ' Of "BT" and "AU", only "BT" was stored, so a single count of 3 is expected.
        Dim counts = vendors.GetAllVendorOversights(code & "BT", code & "AU", Nothing)

        ' Both sides are sorted by Guid, so the comparison ignores the answer's order.
        Assert.Equal({pendingApp, pending}.OrderBy(Function(g) g), status.VendorStatusAlertsList.Select(Function(a) a.Vend_ID).OrderBy(Function(g) g))
        Assert.Equal({feedback, training}.OrderBy(Function(g) g), dates.VendorDateAlertsList.Select(Function(a) a.Vend_ID).OrderBy(Function(g) g))
        Dim count = Assert.Single(counts.VendorOversightCountsList)
        Assert.Equal(buyTest, count.Vend_ID)
        Assert.Equal(3, count.Count)
    End Sub

    <Fact>
    Public Sub FIRedemptionIsLookedUpByTransactionNumberWithOrWithoutVendor()
        Dim vendors = TestShell.Vendors(StartModule())
        Dim transaction = "T" & Unique()
        Dim firstVendor = Guid.NewGuid()
        ' Two redemptions share the transaction under different vendors. A third belongs to
        ' firstVendor but another transaction and must never appear.
        Connected.FIRedemptions.AddRange({Tuple.Create(firstVendor, transaction, New FiRedemption With {.CardNr = "0011"}),
                                          Tuple.Create(Guid.NewGuid(), transaction, New FiRedemption With {.CardNr = "0022"}),
                                          Tuple.Create(firstVendor, "other", New FiRedemption With {.CardNr = "0033"})})

        ' Without a vendor, both redemptions of the transaction come back, "0011" and "0022". With
        ' firstVendor only "0011" does.
        Assert.Equal({"0011", "0022"}, vendors.GetFIRedemption(Nothing, transaction).FiRedemptionList.Select(Function(r) r.CardNr).OrderBy(Function(c) c))
        Assert.Equal("0011", Assert.Single(vendors.GetFIRedemption(firstVendor, transaction).FiRedemptionList).CardNr)
    End Sub

    <Fact>
    Public Sub ParticipantRatiosAreReadByZipCode()
        Dim vendors = TestShell.Vendors(StartModule())
        Dim zip = Unique().ToString()
        ' Suffixes 1, 2 and 3 give three distinct zip codes. Only the first two are asked for, so
        ' the expected totals are 4 and 7, not 9.
        Connected.ParticipantRatios.AddRange({New VendorParticipantRatio With {.ZipCode = zip & "1", .TotalVendors = 4},
                                              New VendorParticipantRatio With {.ZipCode = zip & "2", .TotalVendors = 7},
                                              New VendorParticipantRatio With {.ZipCode = zip & "3", .TotalVendors = 9}})

        ' The answer is cast with CType to reach its list of ratios.
        Dim ratios = CType(vendors.GetVendorParticipantRatios(zip & "1", zip & "2", Nothing, Nothing, Nothing), VendorParticipantRatioDatasetEntity)

        Assert.Equal({4, 7}, ratios.VendorParticipantRatioList.Select(Function(r) r.TotalVendors).OrderBy(Function(t) t))
    End Sub

    <Fact>
    Public Sub ARFD4SearchAnswersTheVendorsCardTransactionsWithinTheDates()
        Dim vendors = TestShell.Vendors(StartModule())
        Dim entity = vendors.GetNewVendor()
        Dim vendor = entity.VendorList(0)
        ' Of four transactions, 10 and 20 have this card and a 2026 date. The 30 is dated 2025 and
        ' the 40 has card 1, so only {10, 20} should be found.
        Dim card = 600012345678D
        vendor.ARFList = {New ARF With {.ID = Guid.NewGuid(), .Vend_ID = vendor.ID, .ARFD4List = {
            New ARFD4 With {.ID = Guid.NewGuid(), .CardNr = card, .PaidAmt = 10D, .LocalTxnDtTime = New DateTimeOffset(2026, 5, 1, 10, 0, 0, TimeSpan.Zero)},
            New ARFD4 With {.ID = Guid.NewGuid(), .CardNr = card, .PaidAmt = 20D, .LocalTxnDtTime = New DateTimeOffset(2026, 6, 1, 10, 0, 0, TimeSpan.Zero)},
            New ARFD4 With {.ID = Guid.NewGuid(), .CardNr = card, .PaidAmt = 30D, .LocalTxnDtTime = New DateTimeOffset(2025, 5, 1, 10, 0, 0, TimeSpan.Zero)},
            New ARFD4 With {.ID = Guid.NewGuid(), .CardNr = 1D, .PaidAmt = 40D, .LocalTxnDtTime = New DateTimeOffset(2026, 5, 1, 10, 0, 0, TimeSpan.Zero)}}}}
        ' The ARFD4 rows are nested in the vendor's ARF list, so SaveVendor stores them.
        vendors.SaveVendor(vendor.ID, entity)
        Dim open = OpenChannels.Count

        Dim found = vendors.SearchARFD4(vendor.ID, card, New Date(2026, 1, 1), New Date(2026, 12, 31))

        Assert.Equal({10D, 20D}, found.ARFD4List.Select(Function(r) r.PaidAmt).OrderBy(Function(a) a))
        Assert.Equal(open, OpenChannels.Count)
    End Sub

    <Fact>
    Public Sub SessionCheckAnswersTrueForTheSignedInSession()
        ' StartModule returns the root WorkItem, so the same object serves for resolving the proxy
        ' and for checking the session item.
        Dim root = StartModule()

        Assert.True(TestShell.Vendors(root).IsMySessionGood())
        ' The "SessionID" item being present shows that sign-in ran while the module started.
        Assert.True(root.Items.Contains("SessionID"))
    End Sub

End Class
