Imports ValbeRel
Imports ValbeRel.Utils
Imports ValbeRel.CustomControl.DataGridFormat
Imports System.Text.RegularExpressions

Public Class ValbeRelTests

    <Fact>
    Public Sub DateFormatter_ConvertsAndCountsMonths()
        Assert.Equal("'2024-03-05 13:14:15.000'", ParseDate(New Date(2024, 3, 5, 13, 14, 15)))
        Assert.Equal(New Date(2024, 3, 5), ConvertDateStringToDate("20240305"))
        Assert.Equal("20240305", ConvertDateToString(New Date(2024, 3, 5)))
        ' The day comes first and the year has two digits, so "05/03/24" is 5 March 2024.
        Assert.Equal(New Date(2024, 3, 5, 13, 14, 15), ConvertDateTimeStringDD_MM_YY_H24_mm_SSToDate("05/03/24 13:14:15"))
        ' 1 hour, 2 minutes and 3 seconds is 3600 + 120 + 3 = 3723 seconds.
        Assert.Equal(3723, ConvertTimeStringH24_mm_SSToSec("01:02:03"))
        ' The difference is the same whichever date comes first.
        Assert.Equal(14, GetMonthDifference(New Date(2023, 1, 1), New Date(2024, 3, 10)))
        ' Both orders give 14: twelve months to January 2024 plus two to March, and the later day
        ' of the month adds none.
        Assert.Equal(14, GetMonthDifference(New Date(2024, 3, 10), New Date(2023, 1, 1)))
    End Sub

    <Fact>
    Public Sub StandardFormatter_AmountsByDecimalPlaces()
        ' With 0 places, 1234.5 rounds up to 1,235 rather than down to the even 1,234.
        Assert.Equal("1,235", GetAmountString(1234.5D, 0))
        Assert.Equal("1,234.50", GetAmountString(1234.5D, 2))
        Assert.Equal("1,234.5000", GetAmountString(1234.5D, 4))
        ' For 5 places the expected text is the value's plain ToString, with no grouping or
        ' padding.
        Assert.Equal((1234.5D).ToString, GetAmountString(1234.5D, 5))
        ' The unknown format name "XYZ" is expected to give the "dd MMMM, yyyy" layout.
        Assert.Equal(Format(New Date(2024, 3, 5), "dd MMMM, yyyy"), GetDateString(New Date(2024, 3, 5), "XYZ"))
    End Sub

    <Fact>
    Public Sub TextUtility_KeepsOnlyAllowedCharacters()
        ' The hyphen, space and '!' are dropped.
        Assert.Equal("ab12c", TrimToAlphaNumeric("ab-12 c!"))
        ' Spaces and '.' are kept here, while '-', '!' and the tab are dropped.
        Assert.Equal("ab12 c.", TrimToAlphaNumericWithSpace("ab-12 c.!" & vbTab))
        Assert.Equal("", TrimToAlphaNumeric(""))
    End Sub

    <Fact>
    Public Sub TeltelinPassword_GeneratesRequestedLengthFromAllowedCharacters()
        ' The password is random, so twenty tries check the length and character set more than
        ' once.
        For i As Integer = 1 To 20
            Dim pwd As String = TeltelinPassword.GenerateNewPassword(12)
            Assert.Equal(12, pwd.Length)
            Assert.Matches("^[A-Za-z!]+$", pwd)
        Next
    End Sub

    <Fact>
    Public Sub SearchQuery_JoinsClausesWithAndAndEscapesQuotes()
        Dim q As New SearchQuery()
        q.addLike("ClientName", "O'Neil")
        ' An empty value adds no LIKE clause, but an empty string passed to addEqual still adds
        ' Code = ''.
        q.addLike("Ignored", "")
        q.addEqual("SiteID", 7)
        q.addEqual("IsActive", True)
        q.addEqual("Code", "")
        ' The quote is doubled, True is written as 1, and every clause is followed by a space, so
        ' a query with no clauses gives a single space.
        Assert.Equal("ClientName LIKE '%O''Neil%' AND SiteID = 7 AND IsActive = 1 AND Code = '' ", q.GetString)
        Assert.Equal(" ", New SearchQuery().GetString)
    End Sub

    <Fact>
    Public Sub TeltelinRegex_EmailAndPostcodes()
        Assert.Matches(TELTELIN_REGEX.REGEX_EMAIL, "first.last@mail.example.com")
        ' A domain without a dot is rejected.
        Assert.DoesNotMatch(TELTELIN_REGEX.REGEX_EMAIL, "user@host")
        Assert.Matches(TELTELIN_REGEX.REGEX_US_CA_POSTCODE, "12345-6789")
        ' Both the ZIP+4 form and the letter-digit form with a space are accepted, while four
        ' digits alone are not.
        Assert.Matches(TELTELIN_REGEX.REGEX_US_CA_POSTCODE, "A1B 2C3")
        Assert.DoesNotMatch(TELTELIN_REGEX.REGEX_US_CA_POSTCODE, "1234")
    End Sub

    <Fact>
    Public Sub DataGridFormatColumn_HandlerChoosesBrushesPerCell()
        Dim table As New DataTable()
        table.Columns.Add("Name")
        table.Rows.Add("a")
        table.Rows.Add("b")
        Dim grid As New DataGrid()
        Dim style As New DataGridTableStyle() With {.MappingName = table.TableName}
        Dim col As New DataGridFormattableTextBoxColumn(0) With {.MappingName = "Name"}
        Dim seen As New List(Of Integer)
        AddHandler col.SetCellFormat, Sub(sender As Object, e As DataGridFormatCellEventArgs)
                                          seen.Add(e.Row)
                                          Assert.Equal(0, e.Column)
                                          ' Only row 1 gets a red back brush, while seen records
                                          ' every row the column asked about.
                                          If e.Row = 1 Then e.BackBrush = Brushes.Red
                                      End Sub
        style.GridColumnStyles.Add(col)
        grid.TableStyles.Add(style)
        grid.Dock = DockStyle.Fill
        Using form As New Form() With {.Size = New Size(300, 200)}
            form.Controls.Add(grid)
            grid.DataSource = table
            form.Show()
            grid.Refresh()
            ' DoEvents lets the pending paint messages run before the form is disposed, so the
            ' handler has been called for both rows.
            Application.DoEvents()
        End Using
        ' Checked after the form is gone, from the rows the handler recorded.
        Assert.Contains(0, seen)
        Assert.Contains(1, seen)
    End Sub

    <Fact>
    Public Sub DataGridFormatImageColumn_PaintsWithoutAnImageChosen()
        Dim table As New DataTable()
        table.Columns.Add("ICON")
        table.Rows.Add("a")
        Dim grid As New DataGrid() With {.Dock = DockStyle.Fill}
        Dim style As New DataGridTableStyle() With {.MappingName = table.TableName}
        Dim col As New DataGridFormattableImageColumn(0) With {.MappingName = "ICON"}
        ' One image is added, so the list is not empty even though no cell picks an image.
        col.ImageList.Add(New Bitmap(16, 16))
        style.GridColumnStyles.Add(col)
        grid.TableStyles.Add(style)
        Using form As New Form() With {.Size = New Size(300, 200)}, bmp As New Bitmap(300, 200)
            form.Controls.Add(grid)
            grid.DataSource = table
            ' The test has no assertion: it passes as long as showing the grid and drawing it into
            ' the bitmap do not throw.
            form.Show()
            ' No SetCellImageFormat handler, so ImageIndex stays at -1 and no image is drawn.
            grid.DrawToBitmap(bmp, New Rectangle(0, 0, 300, 200))
        End Using
    End Sub
End Class
