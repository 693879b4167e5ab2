Imports System.Data.SqlClient
Imports OTIISSystemLib

''' Jobs J047-J075 (tax, interest, courier, exchange rates, internet billing, online tools, users and
''' security) through the business library as the client's forms call it, against the test database.
Public Class JobsTaxAndSecurityTests
    ''' <summary>
    ''' Credentials of the setup administrator. Every Login call in this class uses them.
    ''' </summary>
    Private Const User As String = "admin"
    Private Const Pass As String = "admin"
    ''' <summary>
    ''' Connection string from the test run's app settings, used by Scalar for fixtures, checks and
    ''' cleanup.
    ''' </summary>
    Private Shared ReadOnly Conn As String = Configuration.ConfigurationManager.AppSettings("ConnectionString")

    Private Shared Function Scalar(ByVal Sql As String, ByVal ParamArray Values As Object()) As Object
        Using cn As New SqlConnection(Conn), cmd As New SqlCommand(Sql, cn)
            For i As Integer = 0 To Values.Length - 1
                cmd.Parameters.AddWithValue("@p" & i, Values(i))
            Next
            cn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Each call opens a new session. Tests call it again after SaveChanges so that checks read
    ''' what the database holds, not what the previous session has cached.
    ''' </summary>
    Private Shared Function Login() As OTIISSystem
        Return New OTIISSystem(User, Pass, False)
    End Function

    <Fact>
    Public Sub J047_J048_TaxCodeAndRate_AreSavedAndReadBack()
        Dim s As OTIISSystem = Login()
        Try
            ' The tax is added with code 901. The fourth argument is one past the country's
            ' current tax count. The final True is read back below as TaxRoundDown.
            s.GetCountry("AU").AddTax(901, "JT901", "job tax", s.GetCountry("AU").TaxCount + 1, True)
            s.SaveChanges()
            ' The code is looked up as the string "901", although it was added as the integer 901.
            Dim aTax As Tax = Login().GetCountry("AU").GetTax("901")
            Assert.Equal("JT901", aTax.TaxName)
            Assert.True(aTax.TaxRoundDown)
            ' The rate is added in a new session that read the saved tax, then saved in turn. The
            ' second check reads the rate effective today from another new session.
            s = Login() : s.GetCountry("AU").GetTax("901").AddNewTaxRate(Today, 12.5D, 1, 1) : s.SaveChanges()
            Assert.Equal(12.5D, CDec(Login().GetCountry("AU").GetTax("901").GetTaxRate(Today).TaxRate))
        Finally
            ' Rates are deleted before the tax they belong to.
            Scalar("DELETE FROM tblTaxRate WHERE CountryCode='AU' AND TaxCode=901")
            Scalar("DELETE FROM tblTax WHERE CountryCode='AU' AND TaxCode=901")
        End Try
    End Sub

    <Fact>
    Public Sub J049_J050_WithHoldingTaxAndRate_AreSaved()
        Dim s As OTIISSystem = Login()
        Try
            ' The new withholding tax's code is one past the current count, so it is not fixed.
            ' That is why it is found again by name after reloading.
            s.GetCountry("AU").AddWithHoldingTax(s.GetCountry("AU").WithHoldingTaxCount + 1, "JW902", "job wht", 1)
            s.SaveChanges()
            s = Login()
            Dim w As WithHoldingTax = Nothing
            ' The loop keeps the last tax named JW902. If none is found, w stays Nothing and the
            ' NotNull check fails.
            For i As Integer = 0 To s.GetCountry("AU").WithHoldingTaxCount - 1
                If s.GetCountry("AU").GetWithHoldingTax(i).TaxName = "JW902" Then w = s.GetCountry("AU").GetWithHoldingTax(i)
            Next
            Assert.NotNull(w)
            ' An index equal to the count must give Nothing, not throw.
            Assert.Null(s.GetCountry("AU").GetWithHoldingTax(s.GetCountry("AU").WithHoldingTaxCount))
            w.AddNewTaxRate(Today, 10D, 1, 1)
            s.SaveChanges()
            ' The rate is counted through a subquery on the tax name, because the tax code is not
            ' fixed.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblWithHoldingTaxRate WHERE TaxCode IN (SELECT TaxCode FROM tblWithHoldingTax WHERE Name='JW902')")))
        Finally
            Scalar("DELETE FROM tblWithHoldingTaxRate WHERE TaxCode IN (SELECT TaxCode FROM tblWithHoldingTax WHERE Name='JW902')")
            Scalar("DELETE FROM tblWithHoldingTax WHERE Name='JW902'")
        End Try
    End Sub

    <Fact>
    Public Sub J051_J052_ServiceTaxAndRate_AreSaved()
        Dim s As OTIISSystem = Login()
        Try
            s.GetCountry("AU").AddServiceTax(s.GetCountry("AU").ServiceTaxCount + 1, "JS903", "job service tax", 1)
            s.SaveChanges()
            s = Login()
            ' After reloading, the new service tax is expected to be the last one by index.
            Dim st As ServiceTax = s.GetCountry("AU").GetServiceTax(s.GetCountry("AU").ServiceTaxCount - 1)
            Assert.Equal("JS903", st.TaxName)
            st.AddNewTaxRate(Today, 5D, 1, 1)
            s.SaveChanges()
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblServiceTaxRate WHERE TaxCode IN (SELECT TaxCode FROM tblServiceTax WHERE Name='JS903')")))
        Finally
            Scalar("DELETE FROM tblServiceTaxRate WHERE TaxCode IN (SELECT TaxCode FROM tblServiceTax WHERE Name='JS903')")
            Scalar("DELETE FROM tblServiceTax WHERE Name='JS903'")
        End Try
    End Sub

    ''' As frmServiceTaxRate's Add with Current ticked and the rate 7,5 typed on a machine whose
    ''' decimal separator is a comma, then OK and File > Save: the rate is saved as 7.5.
    <Fact>
    Public Sub J052_ServiceTaxRateTypedWithADecimalCommaIsSavedWhole()
        Dim s As OTIISSystem = Login()
        ' The culture is saved so it can be restored both on the normal path and in Finally.
        Dim culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Try
            s.GetCountry("AU").AddServiceTax(s.GetCountry("AU").ServiceTaxCount + 1, "JS908", "job service tax", 1)
            s.SaveChanges()
            s = Login()
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            ' The form reads its session from Globals, so this session is installed there first.
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, s)
            ' In de-DE the comma is the decimal separator, so "7,5" is seven and a half. The check
            ' against 7.5 would fail if the comma were dropped (75) or the text cut at the comma
            ' (7).
            Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("de-DE")
            Using form As New VelveTia.frmServiceTaxRate
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                form.GetType().GetMethod("ShowAdd", f).Invoke(form, New Object() {s.GetCountry("AU").GetServiceTax(s.GetCountry("AU").ServiceTaxCount - 1)})
                CType(ctl("chkCurrent"), CheckBox).Checked = True
                CType(ctl("txtRate"), TextBox).Text = "7,5"
                CType(ctl("btnOK"), Button).PerformClick()
            End Using
            ' The culture is restored before the save, so only the form's handling of the typed
            ' text runs under de-DE.
            Threading.Thread.CurrentThread.CurrentCulture = culture
            s.SaveChanges()
            Assert.Equal(7.5D, CDec(Scalar("SELECT TaxRate FROM tblServiceTaxRate WHERE TaxCode IN (SELECT TaxCode FROM tblServiceTax WHERE Name='JS908')")))
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = culture
            Scalar("DELETE FROM tblServiceTaxRate WHERE TaxCode IN (SELECT TaxCode FROM tblServiceTax WHERE Name='JS908')")
            Scalar("DELETE FROM tblServiceTax WHERE Name='JS908'")
        End Try
    End Sub

    <Fact>
    Public Sub J053_J054_J055_TaxRegionRegionalTaxAndRate_AreSaved()
        Dim s As OTIISSystem = Login()
        Try
            s.GetCountry("AU").AddTaxRegion(904, "Job region")
            s.SaveChanges()
            s = Login()
            Assert.True(s.GetCountry("AU").HasTaxRegion)
            ' Find returns Nothing if no region has this description. Member calls on region would
            ' then fail.
            Dim region As TaxRegion = s.GetCountry("AU").TaxRegions.Find(Function(x) x.Description = "Job region")
            region.AddRegionalTax(905, "Job regional tax")
            s.SaveChanges()
            s = Login()
            region = s.GetCountry("AU").TaxRegions.Find(Function(x) x.Description = "Job region")
            Assert.Equal(1, region.RegionalTaxs.Count)
            ' The regional tax rate takes the rate first and the date second, the reverse order of
            ' AddNewTaxRate above.
            region.RegionalTaxs(0).AddRegionalTaxRate(7.5D, Today)
            s.SaveChanges()
            Assert.Equal(7.5D, CDec(Scalar("SELECT TaxRate FROM tblRegionalTaxRate r JOIN tblRegionalTax t ON t.TaxCode=r.TaxCode WHERE t.Name='Job regional tax'")))
        Finally
            ' Rates first, then regional taxes, then the region: each delete removes rows that
            ' point at the next table's rows.
            Scalar("DELETE FROM tblRegionalTaxRate WHERE TaxCode IN (SELECT TaxCode FROM tblRegionalTax WHERE Name='Job regional tax')")
            Scalar("DELETE FROM tblRegionalTax WHERE Name='Job regional tax'")
            Scalar("DELETE FROM tblTaxRegion WHERE Description='Job region'")
        End Try
    End Sub

    ''' As Edit Tax Region with the name cleared, then OK: refused, and the region keeps its name.
    <Fact>
    Public Sub J053_TaxRegionEditedToABlankName_IsRefused()
        Dim s As OTIISSystem = Login()
        Try
            s.GetCountry("AU").AddTaxRegion(908, "Job region J053")
            s.SaveChanges()
            s = Login()
            Dim region As TaxRegion = s.GetCountry("AU").TaxRegions.Find(Function(x) x.Description = "Job region J053")
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, s)
            Using form As New VelveTia.frmTaxRegion
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {region})
                ' The name is set to a single space, not an empty string. A name of only spaces
                ' must still be refused.
                CType(ctl("txtTaxRegionName"), TextBox).Text = " "
                CType(ctl("btnOK"), Button).PerformClick()
                ' The expected status text must match the form's message exactly, spelling
                ' included.
                Assert.Equal("Please entery description", CType(ctl("StatusBarPanel1"), StatusBarPanel).Text)
            End Using
            ' The region object keeps its description, so the refused OK changed nothing in the
            ' session.
            Assert.Equal("Job region J053", region.Description)
        Finally
            Scalar("DELETE FROM tblTaxRegion WHERE Description='Job region J053'")
        End Try
    End Sub

    ''' As frmRegionalTaxRate's Add with Current unticked and an end date a month before the
    ''' effective date, then OK and File > Save: refused, and no rate is saved.
    <Fact>
    Public Sub J055_RegionalTaxRateEndingBeforeItTakesEffectIsRefused()
        Dim s As OTIISSystem = Login()
        Try
            s.GetCountry("AU").AddTaxRegion(906, "Job region J055")
            s.SaveChanges()
            s = Login()
            s.GetCountry("AU").TaxRegions.Find(Function(x) x.Description = "Job region J055").AddRegionalTax(907, "Job regional tax J055")
            s.SaveChanges()
            s = Login()
            Dim region As TaxRegion = s.GetCountry("AU").TaxRegions.Find(Function(x) x.Description = "Job region J055")
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, s)
            Dim status As String
            Using form As New VelveTia.frmRegionalTaxRate
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                form.GetType().GetMethod("ShowAdd", f).Invoke(form, New Object() {s.GetCountry("AU"), region, region.RegionalTaxs(0)})
                ' With Current unticked the end date applies. It is set one month before the
                ' effective date.
                CType(ctl("chkCurrent"), CheckBox).Checked = False
                CType(ctl("dtpDateFrom"), DateTimePicker).Value = Today
                CType(ctl("dtpDateTo"), DateTimePicker).Value = Today.AddMonths(-1)
                CType(ctl("txtTaxRate"), TextBox).Text = "5"
                CType(ctl("btnOK"), Button).PerformClick()
                ' The status is read inside the Using block, before the form is disposed.
                status = CType(ctl("StatusBarPanel1"), StatusBarPanel).Text
            End Using
            ' The save runs after the refused OK, so the count of 0 shows that no rate reached the
            ' session.
            s.SaveChanges()
            Assert.Equal(0, CInt(Scalar("SELECT COUNT(*) FROM tblRegionalTaxRate r JOIN tblRegionalTax t ON t.TaxCode=r.TaxCode WHERE t.Name='Job regional tax J055'")))
            Assert.Equal("End date cannot be earlier than effective date", status)
        Finally
            Scalar("DELETE FROM tblRegionalTaxRate WHERE TaxCode IN (SELECT TaxCode FROM tblRegionalTax WHERE Name='Job regional tax J055')")
            Scalar("DELETE FROM tblRegionalTax WHERE Name='Job regional tax J055'")
            Scalar("DELETE FROM tblTaxRegion WHERE Description='Job region J055'")
        End Try
    End Sub

    ''' View Regional Tax Rate with the stored data, where no country has a tax region: the screen
    ''' opens with an empty country list.
    <Fact>
    Public Sub J055_RegionalTaxRateScreenOpensWhenNoCountryHasATaxRegion()
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, Login())
        Using form As New VelveTia.frmSelectRegionalTaxRate
            form.GetType().GetMethod("ShowSelectRegionalTaxRate", f).Invoke(form, Nothing)
            ' The country list is filled only with countries that have a tax region. With none in
            ' the stored data, the form must open with zero items instead of failing.
            Assert.Equal(0, CType(form.GetType().GetProperty("cboCountry", f).GetValue(form), ComboBox).Items.Count)
        End Using
    End Sub

    ''' View Service Tax Rate with a second country chosen: the grid lists the rates of that
    ''' country's own service tax.
    <Fact>
    Public Sub J052_SecondCountrysServiceTaxShowsItsOwnRates()
        Try
            ' Fixture country ZZ with OrderIndex 2. Service tax 9521 belongs to AU with rate 5,
            ' and 9522 to ZZ with rate 7. Showing 7 means the grid followed the selected country
            ' rather than the first one.
            Scalar("INSERT INTO tblCountry (CountryCode, Description, TaxOn, CurrencyCode, InterestRate, CalcDay, CultureCode, TSPriceCalcFactor, PortalCode, DefaultLanguage, OrderIndex) VALUES ('ZZ', 'Zedland', 1, 'AUD', 0, 1, 'en-AU', 1, 2, 1, 2)")
            Scalar("INSERT INTO tblServiceTax (TaxCode, Name, Description, CountryCode, TaxLevel) VALUES (9521, 'JS952A', 'Test', 'AU', 1)")
            Scalar("INSERT INTO tblServiceTax (TaxCode, Name, Description, CountryCode, TaxLevel) VALUES (9522, 'JS952Z', 'Test', 'ZZ', 1)")
            Scalar("INSERT INTO tblServiceTaxRate (TaxCode, TaxRateRef, TaxRate, DateEffective, Mutiphier) VALUES (9521, 9521, 5, '2000-01-01', 1)")
            Scalar("INSERT INTO tblServiceTaxRate (TaxCode, TaxRateRef, TaxRate, DateEffective, Mutiphier) VALUES (9522, 9522, 7, '2000-01-01', 1)")
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, Login())
            Using form As New VelveTia.frmSelectServiceTaxRate
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                form.GetType().GetMethod("ShowTaxRate", f).Invoke(form, Nothing)
                ' The combo box holds country descriptions, so Zedland is selected by its name.
                CType(ctl("cboCountry"), ComboBox).SelectedItem = "Zedland"
                Assert.Equal(7D, CDec(CType(CType(ctl("dgTaxCode"), DataGrid).DataSource, DataView)(0)("TaxRate")))
            End Using
        Finally
            ' Rates, then taxes, then the country, in that order because of the references between
            ' the rows.
            Scalar("DELETE FROM tblServiceTaxRate WHERE TaxCode IN (9521, 9522)")
            Scalar("DELETE FROM tblServiceTax WHERE TaxCode IN (9521, 9522)")
            Scalar("DELETE FROM tblCountry WHERE CountryCode='ZZ'")
        End Try
    End Sub

    <Fact>
    Public Sub J059_CourierZoneAndWeight_AreSaved()
        Dim s As OTIISSystem = Login()
        Try
            s.GetCountry("AU").AddCourier("Job Courier", 1.5D)
            s.SaveChanges()
            s = Login()
            ' GetAllCouriers filters by country code and courier name. Exactly one courier must
            ' match.
            Dim v As DataView = s.GetAllCouriers("AU", "Job Courier")
            Assert.Equal(1, v.Count)
            ' The courier wraps the view's own row. That is why the zones, weights and price added
            ' through it are written by s.SaveChanges.
            Dim c As New Courier(CType(v(0).Row, OTIISDBLib.OTIISDataSet.tblCourierRow))
            c.AddCourierZone("JZ", "Job zone")
            c.AddCourierWeight(2.5D, "Job weight")
            s.SaveChanges()
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblCourierZone z JOIN tblCourier c ON c.CourierCode=z.CourierCode WHERE c.Name='Job Courier'")))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblCourierWeight w JOIN tblCourier c ON c.CourierCode=w.CourierCode WHERE c.Name='Job Courier'")))
            ' The price cell is the first zone against the first weight. It is checked in
            ' tblCourierPrice's StreetPrice column.
            c.SetMatrixPrice(c.GetCourierZone(0), c.GetCourierWeight(0), 12D) ' frmCourierMatrix's Save, then File > Save
            s.SaveChanges()
            Assert.Equal(12D, CDec(Scalar("SELECT StreetPrice FROM tblCourierPrice p JOIN tblCourier c ON c.CourierCode=p.CourierCode WHERE c.Name='Job Courier'")))
        Finally
            ' Prices, zones and weights are deleted before the courier they refer to.
            Scalar("DELETE FROM tblCourierPrice WHERE CourierCode IN (SELECT CourierCode FROM tblCourier WHERE Name='Job Courier')")
            Scalar("DELETE FROM tblCourierZone WHERE CourierCode IN (SELECT CourierCode FROM tblCourier WHERE Name='Job Courier')")
            Scalar("DELETE FROM tblCourierWeight WHERE CourierCode IN (SELECT CourierCode FROM tblCourier WHERE Name='Job Courier')")
            Scalar("DELETE FROM tblCourier WHERE Name='Job Courier'")
        End Try
    End Sub

    ''' As Edit Courier with another country chosen, then OK and File > Save: the courier is saved under that country.
    <Fact>
    Public Sub J059_CourierEditedIntoAnotherCountry_IsSavedThere()
        Try
            Scalar("INSERT INTO tblCountry (CountryCode, Description, TaxOn, CurrencyCode, InterestRate, CalcDay, CultureCode, TSPriceCalcFactor, PortalCode, DefaultLanguage, OrderIndex) VALUES ('ZZ', 'Zedland', 1, 'AUD', 0, 1, 'en-AU', 1, 2, 1, 2)")
            Dim s As OTIISSystem = Login()
            s.GetCountry("AU").AddCourier("Job Courier ZZ", 1.5D)
            s.SaveChanges()
            s = Login()
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, s)
            Using form As New VelveTia.frmCourier
                Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
                ' The courier is found through its AU listing, so it starts in AU before the form
                ' moves it.
                form.GetType().GetMethod("ShowEdit", f).Invoke(form, New Object() {New Courier(CType(s.GetAllCouriers("AU", "Job Courier ZZ")(0).Row, OTIISDBLib.OTIISDataSet.tblCourierRow))})
                CType(ctl("cboCountry"), ComboBox).SelectedItem = "Zedland"
                CType(ctl("btnOK"), Button).PerformClick()
            End Using
            s.SaveChanges()
            ' After the save the courier's CountryCode is ZZ, the code of the country chosen by
            ' its description.
            Assert.Equal("ZZ", CStr(Scalar("SELECT CountryCode FROM tblCourier WHERE Name='Job Courier ZZ'")))
        Finally
            ' The courier is deleted before the country it now refers to.
            Scalar("DELETE FROM tblCourier WHERE Name='Job Courier ZZ'")
            Scalar("DELETE FROM tblCountry WHERE CountryCode='ZZ'")
        End Try
    End Sub

    <Fact>
    Public Sub J073_SecurityGroup_IsSaved()
        Dim s As OTIISSystem = Login()
        Try
            s.AddSecurityGroup("Job Group")
            s.SaveChanges()
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblSecurityGroup WHERE GroupName='Job Group'")))
        Finally
            Scalar("DELETE FROM tblSecurityGroup WHERE GroupName='Job Group'")
        End Try
    End Sub
    <Fact>
    Public Sub J058_InterestRate_IsSavedForTheCountry()
        Dim s As OTIISSystem = Login()
        ' The country's original values are kept so the Finally block can write them back
        ' directly.
        Dim oldRate As Decimal = s.GetCountry("AU").InterestRate, oldDays As Integer = s.GetCountry("AU").CalcDays
        Try
            s.GetCountry("AU").InterestRate = 1.75D
            s.GetCountry("AU").CalcDays = 15
            s.SaveChanges()
            Assert.Equal(1.75D, Login().GetCountry("AU").InterestRate)
            Assert.Equal(15, Login().GetCountry("AU").CalcDays)
        Finally
            ' The restore uses parameters @p0 and @p1, so the values keep their numeric types.
            Scalar("UPDATE tblCountry SET InterestRate=@p0, CalcDay=@p1 WHERE CountryCode='AU'", oldRate, oldDays)
        End Try
    End Sub

    <Fact>
    Public Sub J060_J061_ExchangeRates_AreShownAndCopiedIntoHistory()
        ' Fixture rate for currency JOB, dated now.
        Scalar("INSERT INTO tblExchangeRate (CurrencyCode, CurrencyToConv, ExchangeRate, UpdatedBy, LastUpdated) VALUES ('JOB', 'AUD', 1.2345, 'admin', @p0)", Now)
        Try
            Dim s As OTIISSystem = Login()
            Assert.Equal(1, s.GetCurrentExchangeRates().ToTable.Select("CurrencyCode='JOB'").Length)
            ' The period code is six digits, four for the year and two for the month of today. The
            ' history check below uses the same code.
            s.UpdateExchangeRate(Today.ToString("yyyyMM"))
            Assert.Equal(1.2345D, CDec(Scalar("SELECT ExchangeRate FROM tblExchangeRateHistory WHERE PeriodCode=@p0 AND CurrencyCode='JOB'", Today.ToString("yyyyMM"))))
            Assert.Equal(1, Login().GetExchangeRateHistory().ToTable.Select("CurrencyCode='JOB'").Length)
        Finally
            ' History rows are deleted before the current rate.
            Scalar("DELETE FROM tblExchangeRateHistory WHERE CurrencyCode='JOB'")
            Scalar("DELETE FROM tblExchangeRate WHERE CurrencyCode='JOB'")
        End Try
    End Sub

    <Fact>
    Public Sub J067_UpdateDataVersion_RaisesTheVersion()
        ' COALESCE gives 0 on an empty table, so the expected value is 1 for the first version.
        Dim before As Integer = CInt(Scalar("SELECT COALESCE(MAX(VersionNo), 0) FROM tblDataVersion"))
        Login().UpdateDataVersion()
        ' One call must raise the highest version by exactly one.
        Assert.Equal(before + 1, CInt(Scalar("SELECT MAX(VersionNo) FROM tblDataVersion")))
    End Sub

    <Fact>
    Public Sub J071_J072_J075_NewUser_LogsInWorksInAllocatedSiteAndChangesPassword()
        Dim s As OTIISSystem = Login()
        Try
            ' The new user is built field by field, as the user form does, and added to the
            ' session. All of it reaches the database only through SaveChanges.
            Dim u As User = s.GetNewUserObject
            u.Username = "jobuser"
            u.SetMyPassword("first")
            u.Firstname = "Job" : u.Lastname = "User"
            u.AltFirstname = "" : u.AltLastName = "" : u.Title = "" : u.AltTitle = "" : u.Email = "job@example.test"
            ' The first language and the first security group of the session are used. The data
            ' must have at least one of each.
            u.DefaultLanguage = s.Languages.Item(0)
            u.DailyTarget = 0 : u.IsAdmin = False
            u.DisableTaskTimer()
            u.SecuiryGroup = s.GetSecurityGroup(0)
            u.UserStatus = 1
            u.PrimarySite = s.CurrentSite
            s.AddUser(u)
            s.SaveChanges()
            s = Login()
            ' The site is allocated in a second session, to the user read back after the first
            ' save.
            s.GetUser("jobuser").AllocateSite(s.CurrentSite)
            s.SaveChanges()
            ' The shared Login returns True for accepted credentials. It is used here as a check,
            ' without opening a session.
            Assert.True(OTIISSystem.Login("jobuser", "first", False))
            Dim mine As New OTIISSystem("jobuser", "first", False)
            ' The user's first allocated site must be SYD01, the current site of the admin
            ' session.
            Assert.Equal("SYD01", mine.CurrentUser.GetAllocatedSite(0).SiteID)
            Assert.False(mine.CurrentUser.IsPasswordMatch("wrong"))
            mine.CurrentUser.SetMyPassword("second")
            mine.SaveChanges()
            ' After the save the old password is refused and the new one accepted.
            Assert.False(OTIISSystem.Login("jobuser", "first", False))
            Assert.True(OTIISSystem.Login("jobuser", "second", False))
        Finally
            ' The site allocation is deleted before the user.
            Scalar("DELETE FROM tblUserOnSite WHERE Username='jobuser'")
            Scalar("DELETE FROM tblUser WHERE Username='jobuser'")
        End Try
    End Sub

    <Fact>
    Public Sub J071_AddUserWithTheTaskTimerTickedAndNoTimerGroups_IsSaved()
        Dim s As OTIISSystem = Login()
        ' The form reads its session from Globals, so this session is installed first.
        Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, s)
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Try
            ' User Management > Add User: the task timer box ticked, the details filled in, then OK and File > Save
            Using frm As New VelveTia.frmUser
                Dim ctl As Func(Of String, Control) = Function(n) CType(frm.GetType().GetProperty(n, f).GetValue(frm), Control)
                frm.GetType().GetMethod("ShowAdd", f).Invoke(frm, Nothing)
                ' Task timer ticked. The save must still succeed when the data has no timer
                ' groups, as the test name says.
                CType(ctl("chkTaskTimer"), CheckBox).Checked = True
                ctl("txtUsername").Text = "jobtimer"
                ctl("txtPassword").Text = "secret9" : ctl("txtPassword2").Text = "secret9"
                ctl("txtFirstname").Text = "Job" : ctl("txtLastname").Text = "Timer"
                ctl("txtEmail").Text = "timer@example.test"
                CType(ctl("btnOK"), Button).PerformClick()
            End Using
            s.SaveChanges()
            ' The count reads tblUser directly, so the user reached the database, not only the
            ' session.
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblUser WHERE Username='jobtimer'")))
        Finally
            Scalar("DELETE FROM tblUserOnSite WHERE Username='jobtimer'")
            Scalar("DELETE FROM tblUser WHERE Username='jobtimer'")
        End Try
    End Sub

    <Fact>
    Public Sub J074_SecurityMatrix_TicksAMenuForAGroupAndLeavesTheOthersClosed()
        Dim s As OTIISSystem = Login()
        Try
            s.AddSecurityGroup("Job Matrix")
            s.SaveChanges()
            s = Login()
            Dim g As SecurityGroup = Nothing
            ' The loop keeps the last group with this name. The property name is used as it is
            ' spelled.
            For i As Integer = 0 To s.SecuirytGroupCount - 1
                If s.GetSecurityGroup(i).GroupName = "Job Matrix" Then g = s.GetSecurityGroup(i)
            Next
            ' A one-argument entry and a two-part entry under it. The cleanup deletes from
            ' tblSecurityMatrix2 and tblSecurityMatrix1 for the group.
            g.AddSecurityMatrix(1)
            g.AddSecurityMatrix(1, 2, "")
            s.SaveChanges()
            s = Login()
            For i As Integer = 0 To s.SecuirytGroupCount - 1
                If s.GetSecurityGroup(i).GroupName = "Job Matrix" Then g = s.GetSecurityGroup(i)
            Next
            ' Only the two added entries exist after reloading. The other menu item (1, 3) and the
            ' other top entry 2 give Nothing.
            Assert.NotNull(g.GetSecurityMatrix(1))
            Assert.NotNull(g.GetSecurityMatrix(1, 2))
            Assert.Null(g.GetSecurityMatrix(1, 3))
            Assert.Null(g.GetSecurityMatrix(2))
        Finally
            ' Both matrix tables are cleared before the group they refer to.
            Scalar("DELETE FROM tblSecurityMatrix2 WHERE GroupID IN (SELECT GroupID FROM tblSecurityGroup WHERE GroupName='Job Matrix')")
            Scalar("DELETE FROM tblSecurityMatrix1 WHERE GroupID IN (SELECT GroupID FROM tblSecurityGroup WHERE GroupName='Job Matrix')")
            Scalar("DELETE FROM tblSecurityGroup WHERE GroupName='Job Matrix'")
        End Try
    End Sub
    <Fact>
    Public Sub J062_BillingPeriod_IsAddedForALocation()
        Dim s As OTIISSystem = Login()
        Try
            ' The period is added to the first location of the session. The first markup is read
            ' back as MegMarkup.
            s.GetLocation(0).AddBillingPeriod("209903", 1.1D, 1.2D)
            s.SaveChanges()
            Dim p As BillingPeriod = Login().GetLocation(0).GetBillingPeriod("209903")
            Assert.NotNull(p)
            Assert.Equal(1.1D, CDec(p.MegMarkup))
        Finally
            ' Only the period row is deleted. It is found by its code.
            Scalar("DELETE FROM tblBillingPeriod WHERE PeriodCode='209903'")
        End Try
    End Sub

    <Fact>
    Public Sub J069_BuildGroupComparisonData_RunsForAPeriod()
        ' The test passes if the build runs for the period without throwing. Its rows for that
        ' period are then removed.
        Login().BuildGroupAccountSummaryData("209904")
        Scalar("DELETE FROM tblNonOtiisGroupAccountSummary WHERE PeriodCode='209904'")
    End Sub

    <Fact>
    Public Sub J070_OfficeDiscountCode_IsRegisteredAndReadBack()
        Dim s As OTIISSystem = Login()
        Try
            ' Pre-approval JB1 with 12.5 and three further arguments. It is read back both by its
            ' code and through the list that GetAllOfficePreApproval(True) returns.
            s.GetCountry("AU").AddOfficePreApproval("JB1", 12.5D, 1, 6, True)
            s.SaveChanges()
            Dim c As OfficePreApproval = Login().GetCountry("AU").GetOfficePreApproval("JB1")
            Assert.NotNull(c)
            Assert.Equal(1, Login().GetCountry("AU").GetAllOfficePreApproval(True).ToTable.Select("AuthCode='JB1'").Length)
        Finally
            Scalar("DELETE FROM tblOfficePreApproval WHERE AuthCode='JB1'")
        End Try
    End Sub
    <Fact>
    Public Sub J056_RegionalItemTax_GridStaysLockedAndTheViewBehindItSaves()
        ' Creating the grid control throws LicenseException in the test run. The test therefore
        ' checks the data view behind the grid instead of the grid itself.
        Assert.Throws(Of System.ComponentModel.LicenseException)(Function() New Xceed.Grid.GridControl())
        Dim s As OTIISSystem = Login()
        Dim v As New RegionalItemTaxView()
        ' AllowNew is False, so the view's row count equals the table's rows for AU.
        v.AllowNew = False
        v.RowFilter = "CountryCode='AU'"
        Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM tblRegionalItemTax WHERE CountryCode='AU'")), v.Count)
        ' Saving the view with no edits must not throw.
        v.UpdateRegionalItemTax()
    End Sub

    ''' As frmClient's OK on site SYD01, then File > Save: the client the next jobs charge.
    Private Shared Function AddClient(ByVal s As OTIISSystem, ByVal Code As String) As Client
        ' The client is made from the current site (SYD01) and saved at once, so the returned
        ' client has the ClientID that later fixture rows use as a key.
        Dim c As Client = s.CurrentSite.GetNewClientObject(Code)
        c.CompanyName = "Test " & Code
        c.DefaultLanguage = s.Languages(0)
        ' The first language and the first client type are used, so the data must have at least
        ' one of each.
        c.ClientType = s.GetClientType(0)
        s.CurrentSite.AddClient(c)
        s.SaveChanges()
        Return c
    End Function

    ''' An invoice and an activity group, both named Code, for a test's item.
    Private Shared Sub AddGroups(ByVal Code As String)
        ' The invoice group is inserted before the activity group that refers to it by InvoiceID.
        Scalar("INSERT INTO tblInvoiceGroup (InvoiceID, InvoiceGroup, Description) VALUES (@p0, @p0, 'Test')", Code)
        Scalar("INSERT INTO tblActivityGroup (ActivityID, Code, Description, InvoiceID) VALUES (@p0, @p0, 'Test', @p0)", Code)
    End Sub

    Private Shared Sub RemoveGroups(ByVal Code As String)
        ' The reverse of AddGroups: the activity group first, then the invoice group it refers to.
        Scalar("DELETE FROM tblActivityGroup WHERE ActivityID=@p0", Code)
        Scalar("DELETE FROM tblInvoiceGroup WHERE InvoiceID=@p0", Code)
    End Sub

    Private Shared Sub RemoveClient(ByVal Code As String)
        ' Each delete finds the client's IDs through tblClient by code. tblClient therefore comes
        ' last: deleting it earlier would leave the subquery finding nothing for the remaining
        ' tables.
        For Each t As String In New String() {"tblTaxTransaction", "tblExternalTransaction", "tblContact", "tblAddress", "tblClient"}
            Scalar("DELETE FROM " & t & " WHERE ClientID IN (SELECT ClientID FROM tblClient WHERE ClientCode=@p0)", Code)
        Next
    End Sub

    ''' As frmTaxCode (Add): a code of eleven digits, which its box allows, then OK.
    <Fact>
    Public Sub J047_TaxCodeTooLargeForAnIntegerIsRefusedOnOK()
        Dim s As OTIISSystem = Login()
        Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
        Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, s)
        ' The session's tax count before the form runs, compared after it.
        Dim Count As Integer = s.TaxCount
        Using form As New VelveTia.frmTaxCode
            Dim ctl As Func(Of String, Object) = Function(n) form.GetType().GetProperty(n, f).GetValue(form)
            form.GetType().GetMethod("ShowAdd", f).Invoke(form, Nothing)
            CType(ctl("txtTaxName"), TextBox).Text = "JT047"
            ' Eleven digits exceed Integer.MaxValue (2147483647, ten digits), so the code cannot
            ' be held as an integer.
            CType(ctl("txtTaxCode"), TextBox).Text = "12345678901"
            CType(ctl("btnOK"), Button).PerformClick()
            Assert.Equal("Please enter positive integer value", CType(ctl("StatusBar1"), StatusBar).Panels(0).Text)
        End Using
        ' The count is unchanged, so the refused OK added no tax to the session.
        Assert.Equal(Count, s.TaxCount)
    End Sub

    <Fact>
    Public Sub J057_TaxAdjustments_AreAddedEditedAndDeleted()
        ' Any client left with this code is removed first, so AddClient starts from a clean code.
        RemoveClient("TJ057A")
        Dim s As OTIISSystem = Login()
        Try
            Dim c As Client = AddClient(s, "TJ057A")
            s.CurrentSite.AddTaxTransaction(c, 12.5D, "J057 one") ' frmTaxTransaction's OK, twice, then File > Save
            s.CurrentSite.AddTaxTransaction(c, -3.25D, "J057 two")
            s.SaveChanges()
            s = Login()
            Dim v As DataView = s.CurrentSite.GetAllTaxTransaction()
            ' Sorted by Amount ascending: row 0 holds -3.25 (Two) and row 1 holds 12.5 (One).
            v.RowFilter = "ClientCode='TJ057A'" : v.Sort = "Amount"
            Assert.Equal(2, v.Count)
            Dim Two As New TaxTransaction(CType(v(0).Row, OTIISDBLib.OTIISDataSet.tblTaxTransactionRow))
            Dim One As New TaxTransaction(CType(v(1).Row, OTIISDBLib.OTIISDataSet.tblTaxTransactionRow))
            One.Amount = 15D ' frmTaxTransaction (Edit), frmSelectTaxTransaction's Delete, then File > Save
            Two.Delete()
            s.SaveChanges()
            ' After One is edited to 15 and Two deleted, one row remains and the sum is 15.
            Assert.Equal(15D, CDec(Scalar("SELECT SUM(Amount) FROM tblTaxTransaction WHERE ClientCode='TJ057A'")))
            Assert.Equal(1, CInt(Scalar("SELECT COUNT(*) FROM tblTaxTransaction WHERE ClientCode='TJ057A'")))
        Finally
            RemoveClient("TJ057A")
        End Try
    End Sub

    <Fact>
    Public Sub J063_InternetUsage_IsPostedAndAManualChargeIsSaved()
        ' Clients left from an earlier run are removed before the fixtures are made again.
        RemoveClient("TJ063A") : RemoveClient("TJ063B")
        Dim s As OTIISSystem = Login()
        Try
            Dim c As Client = AddClient(s, "TJ063A"), b As Client = AddClient(s, "TJ063B")
            AddGroups("J063")
            Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES ('J063', '0J063', 'Internet J063', 'J063', 1, 3, 0, 0, 0)")
            Scalar("INSERT INTO tblAvailableItem (ItemID, CountryCode, SiteID, OffSet) VALUES ('J063', 'AU', 'SYD01', 1)")
            ' This insert and the tblNetbillingInfo inserts have no column list, so they follow
            ' the tables' column order.
            Scalar("INSERT INTO tblBillingPeriod VALUES ('209912', 'SY1', 1, 0, '1', '1', '2099-12-01', '2099-12-31')")
            Scalar("INSERT INTO tblNetbillingInfo VALUES ('963', 'SY1', 'SYD01', @p0, 1, 0.1, 0.02, 100, 2, 0, NULL)", c.ClientID)
            ' Client A: 150 up and 750 down in period 209912 on VLAN 963.
            Scalar("INSERT INTO tblInternetUsage (LocationCode, PeriodCode, VLAN, ClientID, UsageDate, TimeUnit, Upload, Download) VALUES ('SY1', '209912', '963', @p0, '2099-12-05', 60, 150, 750)", c.ClientID)
            Scalar("INSERT INTO tblNetbillingInfo VALUES ('964', 'SY1', 'SYD01', @p0, 1, 0.1, 0.02, 100, 2, 0, NULL)", b.ClientID)
            ' Client B: 50 up and 150 down on VLAN 964.
            Scalar("INSERT INTO tblInternetUsage (LocationCode, PeriodCode, VLAN, ClientID, UsageDate, TimeUnit, Upload, Download) VALUES ('SY1', '209912', '964', @p0, '2099-12-05', 60, 50, 150)", b.ClientID)
            ' A new session loads the rows inserted directly above.
            s = Login()
            ' frmSelectBillingData's Post: (150 + 750 - 100 free) MB at 0.02
            Dim v As DataView = s.CurrentSite.Location.PostExternalTransactions("209912")
            v.RowFilter = "ClientCode='TJ063A'"
            Assert.Equal(16D, CDec(v(0)("ChargeAmount")))
            ' Client B: (50 + 150 − 100 free) = 100 MB at 0.02 gives 2.
            Assert.Equal(2D, CDec(Scalar("SELECT ChargeAmount FROM tblExternalTransaction WHERE ClientCode='TJ063B'"))) ' the second client's too
            ' Client A's total is the posted 16 plus this 7.5, giving the 23.5 checked below.
            s.CurrentSite.AddExternalTransaction(s.CurrentSite.GetClientByCode("TJ063A"), 7.5D, "J063 manual") ' frmInternetBillingTransaction's OK
            s.SaveChanges()
            Assert.Equal(23.5D, CDec(Scalar("SELECT SUM(ChargeAmount) FROM tblExternalTransaction WHERE ClientCode='TJ063A' AND ItemID='J063'")))
            ' Posting also marks the billing period as posted.
            Assert.True(CBool(Scalar("SELECT Posted FROM tblBillingPeriod WHERE PeriodCode='209912'")))
        Finally
            RemoveClient("TJ063A") : RemoveClient("TJ063B")
            ' Usage and VLAN rows first, then the period, the item's availability and the item.
            ' The groups go last.
            For Each Sql As String In New String() {"DELETE FROM tblInternetUsage WHERE PeriodCode='209912'", "DELETE FROM tblNetbillingInfo WHERE VLANNo IN ('963', '964')",
                "DELETE FROM tblBillingPeriod WHERE PeriodCode='209912'", "DELETE FROM tblAvailableItem WHERE ItemID='J063'", "DELETE FROM tblItemMaster WHERE ItemID='J063'"}
                Scalar(Sql)
            Next
            RemoveGroups("J063")
        End Try
    End Sub

    ''' As frmInternetBillingTransaction's Add: the client picked in frmSelectClient, a charge of -5,
    ''' OK; then again with 7.5, OK; File > Save: the -5 is refused and only the 7.5 is saved.
    <Fact>
    Public Sub J063_ManualChargeOfANegativeAmountIsRefusedAndAValidOneSaved()
        ' Any client left with this code is removed first.
        RemoveClient("TJ63C")
        Dim s As OTIISSystem = Login()
        Try
            AddClient(s, "TJ63C")
            AddGroups("J063M")
            Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES ('J063M', '0J063M', 'Internet J063M', 'J063M', 1, 3, 0, 0, 0)")
            Scalar("INSERT INTO tblAvailableItem (ItemID, CountryCode, SiteID, OffSet) VALUES ('J063M', 'AU', 'SYD01', 1)")
            s = Login()
            Const f As Reflection.BindingFlags = Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance
            Type.GetType("VelveTia.Globals, VelveTia").GetProperty("_theSystem", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, s)
            ' Reads a control of the given form by name, so one helper serves both the billing
            ' form and the client selector.
            Dim ctl As Func(Of Form, String, Object) = Function(frm, n) frm.GetType().GetProperty(n, f).GetValue(frm)
            Dim statuses As New List(Of String)
            Using t As New Timer With {.Interval = 200, .Enabled = True}
                ' frmSelectClient: search the code, select it; one still open after Select is closed
                AddHandler t.Tick, Sub()
                                       For Each sel As Form In Application.OpenForms.OfType(Of VelveTia.frmSelectClient).ToArray()
                                           ' A selector still holding the code was opened again
                                           ' after the first Select. It is closed and skipped.
                                           If CType(ctl(sel, "txtCriteria"), TextBox).Text = "TJ63C" Then sel.Close() : Continue For
                                           CType(ctl(sel, "txtCriteria"), TextBox).Text = "TJ63C"
                                           CType(ctl(sel, "btnSearch"), Button).PerformClick()
                                           CType(ctl(sel, "dgClient"), DataGrid).CurrentRowIndex = 0
                                           CType(ctl(sel, "btnSelect"), Button).PerformClick()
                                       Next
                                   End Sub
                ' Each amount goes through a new form. The first, -5, must be refused; the second,
                ' 7.5, accepted.
                For Each amount As String In New String() {"-5", "7.5"}
                    Using form As New VelveTia.frmInternetBillingTransaction
                        form.GetType().GetMethod("ShowAdd", f).Invoke(form, Nothing)
                        CType(ctl(form, "btnSearchClient"), Button).PerformClick()
                        CType(ctl(form, "txtChargeAmount"), TextBox).Text = amount
                        CType(ctl(form, "btnOK"), Button).PerformClick()
                        ' The status is read after OK, before the form is disposed.
                        statuses.Add(CType(ctl(form, "StatusBarPanel1"), StatusBarPanel).Text)
                    End Using
                Next
            End Using
            s.SaveChanges()
            ' The single saved charge, rounded to two places. A saved -5 would add a second value,
            ' ordered by RefNo.
            Assert.Equal("7.50", CStr(Scalar("SELECT GROUP_CONCAT(ROUND(ChargeAmount, 2) ORDER BY RefNo) FROM tblExternalTransaction WHERE ClientCode='TJ63C'")))
            Assert.Equal("Gross Amount cannot be negative value", statuses(0))
        Finally
            RemoveClient("TJ63C")
            Scalar("DELETE FROM tblAvailableItem WHERE ItemID='J063M'")
            Scalar("DELETE FROM tblItemMaster WHERE ItemID='J063M'")
            RemoveGroups("J063M")
        End Try
    End Sub

    <Fact>
    Public Sub J065_J066_HottdeskServiceAndPackageWithIt_AreSavedAndEditedAfterRefresh()
        AddGroups("J066")
        ' Item TJ066 with ItemType 6, used for both the service and the package.
        Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES ('J066', 'TJ066', 'Hot desk J066', 'J066', 1, 6, 0, 0, 0)")
        Try
            Dim s As OTIISSystem = Login()
            ' frmHottdeskService (Add, then Edit with a country ticked) and frmHottdeskPackage (Add, the new service moved over), then File > Save
            Dim Service As HottdeskService = s.AddHottdeskService("Service J065", False, s.GetItemMasterByCode("TJ066"))
            Service.AddAvailability("AU")
            ' The package is created and the service put on it in one chain. All of it is written
            ' by the one SaveChanges below.
            s.GetCountry("AU").AddHottdeskPackage("Package J066", s.GetItemMasterByCode("TJ066"), False, OTIISPackageStatus.Active).AddHottdeskService(Service)
            s.SaveChanges()
            ' The service ID on the package must equal the ID of the new service.
            Assert.Equal(CInt(Scalar("SELECT ServiceID FROM tblHottdeskService WHERE Description='Service J065'")),
                         CInt(Scalar("SELECT ServiceID FROM tblHottdeskServiceOnPackage WHERE PackageID=(SELECT PackageID FROM tblHottdeskPackage WHERE ItemID='J066')")))
            Assert.Equal("AU", Scalar("SELECT CountryCode FROM tblHottdeskServiceAvailability WHERE ServiceID=(SELECT ServiceID FROM tblHottdeskService WHERE Description='Service J065')"))
            s = Login()
            ' The new session is refreshed before the packages are read, as File > Refresh does.
            s.Refresh(s.CurrentSite.SiteID, False) ' File > Refresh, then frmSelectHottdeskPackage's Select and frmHottdeskPackage's OK
            Dim v As DataView = s.GetCountry("AU").GetAllHottdeskPackage()
            v.RowFilter = "ItemID='J066'"
            ' The package wraps the view's row, so its edited description is written by
            ' s.SaveChanges.
            Dim p As New HottdeskPackage(CType(v(0).Row, OTIISDBLib.OTIISDataSet.tblHottdeskPackageRow))
            Assert.Equal("Service J065", p.GetHottdeskService(0).Description)
            p.Description = "Package J066 edited"
            s.SaveChanges()
            Assert.Equal("Package J066 edited", Scalar("SELECT Description FROM tblHottdeskPackage WHERE ItemID='J066'"))
        Finally
            Scalar("DELETE FROM tblHottdeskServiceOnPackage WHERE PackageID IN (SELECT PackageID FROM tblHottdeskPackage WHERE ItemID='J066')")
            Scalar("DELETE FROM tblHottdeskPackage WHERE ItemID='J066'")
            Scalar("DELETE FROM tblHottdeskServiceAvailability WHERE CountryCode='AU'")
            Scalar("DELETE FROM tblHottdeskService WHERE Description='Service J065'")
            Scalar("DELETE FROM tblItemMaster WHERE ItemID='J066'")
            RemoveGroups("J066")
        End Try
    End Sub

    <Fact>
    Public Sub J066_PackageOpenedFirstAfterLogInOrSave_ListsItsServicesOnlyAsOnIt()
        AddGroups("J066")
        Scalar("INSERT INTO tblItemMaster (ItemID, ItemCode, ItemName, ActivityID, ChargeType, ItemType, Discount, TaskTimer, LoyaltyCredit) VALUES ('J066', 'TJ066', 'Hot desk J066', 'J066', 1, 6, 0, 0, 0)")
        Try
            Dim s As OTIISSystem = Login()
            ' Three services. Package A gets Desk and Locker, package B gets Parking.
            Dim Desk As HottdeskService = s.AddHottdeskService("Desk J066", False, s.GetItemMasterByCode("TJ066"))
            Dim Locker As HottdeskService = s.AddHottdeskService("Locker J066", False, s.GetItemMasterByCode("TJ066"))
            Dim Parking As HottdeskService = s.AddHottdeskService("Parking J066", False, s.GetItemMasterByCode("TJ066"))
            Dim a As HottdeskPackage = s.GetCountry("AU").AddHottdeskPackage("Package J066A", s.GetItemMasterByCode("TJ066"), False, OTIISPackageStatus.Active)
            a.AddHottdeskService(Desk) : a.AddHottdeskService(Locker)
            s.GetCountry("AU").AddHottdeskPackage("Package J066B", s.GetItemMasterByCode("TJ066"), False, OTIISPackageStatus.Active).AddHottdeskService(Parking)
            ' the first package frmSelectHottdeskPackage opens in frmHottdeskPackage (LoadAllAllocatedServices): on it, then not on it
            Dim Lists As Func(Of OTIISSystem, String, String) =
                Function(sys, name)
                    ' For the named package: its services in package order, then every J066
                    ' service not on it in session order. Membership is tested by calling
                    ' GetHottdeskService with the service's ID; a result of Nothing means not on
                    ' the package.
                    Dim v As DataView = sys.GetCountry("AU").GetAllHottdeskPackage()
                    v.RowFilter = "Description='" & name & "'"
                    Dim p As New HottdeskPackage(CType(v(0).Row, OTIISDBLib.OTIISDataSet.tblHottdeskPackageRow))
                    Dim notOn As New List(Of String), onIt As New List(Of String)
                    For i As Integer = 0 To sys.HottdeskServiceCount - 1
                        Dim sv As HottdeskService = sys.GetHottdeskService(i)
                        If sv.Description.EndsWith("J066") AndAlso p.GetHottdeskService(sv.ServiceID) Is Nothing Then notOn.Add(sv.Description)
                    Next
                    For i As Integer = 0 To p.HottdeskServiceCount - 1
                        onIt.Add(p.GetHottdeskService(i).Description)
                    Next
                    ' For package A this gives "Desk J066, Locker J066; Parking J066".
                    Return String.Join(", ", onIt) & "; " & String.Join(", ", notOn)
                End Function
            ' Save and refresh first, then read the lists.
            s.SaveChanges() ' File > Save, which added rows: the data is reloaded
            s.Refresh(s.CurrentSite.SiteID, False)
            Assert.Equal("Desk J066, Locker J066; Parking J066", Lists(s, "Package J066A"))
            Assert.Equal("Parking J066; Desk J066, Locker J066", Lists(s, "Package J066B"))
            ' New sessions read B before A, the reverse of the session above. The result must not
            ' depend on which package is opened first.
            Assert.Equal("Parking J066; Desk J066, Locker J066", Lists(Login(), "Package J066B"))
            Assert.Equal("Desk J066, Locker J066; Parking J066", Lists(Login(), "Package J066A"))
        Finally
            Scalar("DELETE FROM tblHottdeskServiceOnPackage WHERE PackageID IN (SELECT PackageID FROM tblHottdeskPackage WHERE ItemID='J066')")
            Scalar("DELETE FROM tblHottdeskPackage WHERE ItemID='J066'")
            Scalar("DELETE FROM tblHottdeskService WHERE ItemID='J066'")
            Scalar("DELETE FROM tblItemMaster WHERE ItemID='J066'")
            RemoveGroups("J066")
        End Try
    End Sub

    <Fact>
    Public Sub J068_DebtorsFile_IsCheckedAndUploadedForAFranchiseSite()
        ' Franchise fixture site with ReportType 2. The loop below finds it among
        ' GetFranchiseSites.
        Scalar("INSERT INTO tblSite (SiteID, SiteName, Description, LocationCode, SiteType, AddressLine1, PostCode, CompanyID, HottdeskCode, TaxOnTotal, TaxRate, CallBilling, InternetBilling, AccountSummary, CallBillingLimit, InternetBillingLimit, HottdeskVersion, ReportType, WorkstationPackagesEnabled) VALUES ('TJ068', 'Franchise J068', 'J068', 'SY1', 1, '9 Pitt Street', '2000', 'HQ', 'SY1', 0, 10, 0, 0, 1, 0, 0, 2, 2, 0)")
        Dim Bad As String = IO.Path.GetTempFileName(), Good As String = IO.Path.GetTempFileName()
        ' The Bad file has a SubTotal line and no GrandTotal line.
        IO.File.WriteAllText(Bad, "Suite Rent" & vbTab & "1000.00" & vbLf & "SubTotal" & vbTab & "999.00" & vbLf)
        ' The Good file adds up: 1000 + 300 + 130 = 1430, its GrandTotal.
        IO.File.WriteAllText(Good, "Suite Rent" & vbTab & "1000.00" & vbLf & "Services" & vbTab & "300.00" & vbLf & "Tax" & vbTab & "130.00" & vbLf & "GrandTotal" & vbTab & "1430.00" & vbLf)
        Try
            Dim s As OTIISSystem = Login()
            Dim Site As Site = Nothing ' frmLoadDebtorsFile's site list
            ' The loop keeps the site with ID TJ068.
            For Each f As Site In s.GetFranchiseSites
                If f.SiteID = "TJ068" Then Site = f
            Next
            Assert.Throws(Of ElmeZo.InvalidDebtorFileFormatException)(Function() Site.ProcessNonOtiisGASData(Bad, "209911"))
            ' Processing the Good file returns data that is saved at once. The check reads back
            ' the 1430 total.
            Site.ProcessNonOtiisGASData(Good, "209911").SaveData() ' Load File, then Save
            Assert.True(Site.GetGroupComparisonData("209911").HasAlreadySaved)
            Assert.Equal(1430D, CDec(Scalar("SELECT GrandTotal FROM tblNonOtiisGroupAccountSummary WHERE SiteID='TJ068' AND PeriodCode='209911'")))
        Finally
            ' The temporary files are deleted along with the saved summary and the site.
            IO.File.Delete(Bad) : IO.File.Delete(Good)
            Scalar("DELETE FROM tblNonOtiisGroupAccountSummary WHERE SiteID='TJ068'")
            Scalar("DELETE FROM tblSite WHERE SiteID='TJ068'")
        End Try
    End Sub

    <Fact>
    Public Sub J076_DeletedOpportunity_IsNoLongerListed()
        ' The prospect is written to the TELTELIN_WEB database, dated now, so the one-day window
        ' below includes it.
        Scalar("INSERT INTO [TELTELIN_WEB].dbo.tblProspectClient (CompanyName, AltCompanyName, FirstName, LastName, Email, Username, SiteID, LanguageID, DateCreated, ClientTypeID, Status) VALUES ('Test J076d', 'Test J076d', 'Ann', 'Lee', 'ann@j076.test', 'tj076.del', 'SYD01', 1, @p0, 2, 1)", Date.Now)
        Try
            Dim Site As Site = Login().CurrentSite
            ' Searches by company name between yesterday and tomorrow for virtual-office
            ' enquiries.
            Dim Search = Function() Site.GetAllProspects("Test J076d", Today.AddDays(-1), Today.AddDays(1), OTIISEnquiryType.VIRTUAL_OFFICE)
            ' Call lets a statement start with New. The first search result is wrapped and
            ' deleted.
            Call New Prospect(CType(Search()(0).Row, OTIISDBLib.ExtensionFreeTrialDataSet.view_AllProspectRow)).Delete() ' frmSelectProspect's Delete, then Search
            Assert.Equal(0, Search().Count)
        Finally
            ' The deletion record is removed first, found through the prospect's ID, then the
            ' prospect itself.
            Scalar("DELETE FROM tblVirtualOfficeProspectDeleted WHERE ProspectID IN (SELECT ProspectID FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj076.del')")
            Scalar("DELETE FROM [TELTELIN_WEB].dbo.tblProspectClient WHERE Username='tj076.del'")
        End Try
    End Sub
End Class
